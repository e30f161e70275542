''' <summary>
''' Drives the company screen from the main menu and checks what Save accepts, how it normalizes the
''' fields it stores, and the dialogs it shows. The screen must close after a successful save,
''' because a screen left open would fail Drive as left waiting.
''' </summary>
Public Class CustomerTests

    <Fact>
    Public Sub SaveStoresTheNewCustomerAfterSuccessAndCloses()
        Dim shown As New List(Of String)
        Dim storedWhileShown As Integer
        Using main = StartMain()
            Drive(Sub() main.CompanyToolStripMenuItem.PerformClick(),
                  Answer(Of frmCustomer)(Sub(f)
                                             f.txtCustomerName.Text = "  acme traders "
                                             f.cmbStates.SelectedItem = "Kerala"
                                             f.cmbRegions.SelectedItem = "South"
                                             f.txtGSTN.Text = "32abcde1234f1z5"
                                             f.txtPAN.Text = "abcde1234f"
                                             f.txtBranches.Text = "3"
                                             f.txtEmployees.Text = "40"
                                             f.cmbCompanyType.SelectedItem = "Medium"
                                             f.btnSave.PerformClick()
                                         End Sub),
                  Message(shown, Sub() storedWhileShown = g_Customers.Count))
        End Using
        Assert.Equal({"Success: Company Info saved successfully"}, shown)
        ' The count is read inside the success dialog and still equals the four loaded customers,
        ' so the new customer is added only after OK.
        Assert.Equal(4, storedWhileShown)
        Dim added = DirectCast(g_Customers(4), clsCustomer)
        ' The name is trimmed and upper-cased, GSTN and PAN are upper-cased, and every other field
        ' is kept as chosen or typed, with the numbers still as text.
        Assert.Equal({"ACME TRADERS", "Kerala", "South", "32ABCDE1234F1Z5", "ABCDE1234F", "3", "40", "Medium"},
                     {added.CustomerName, added.State, added.Region, added.GSTN, added.PAN, added.Branches, added.Employees, added.CompanyType})
    End Sub

    <Fact>
    Public Sub SaveRefusesBlankFieldsAndDuplicateNamesInOneErrorDialog()
        Dim shown As New List(Of String)
        Using main = StartMain()
            Drive(Sub() main.CompanyToolStripMenuItem.PerformClick(),
                  Answer(Of frmCustomer)(Sub(f) f.btnSave.PerformClick()),
                  Message(shown),
                  Answer(Of frmCustomer)(Sub(f)
                                             f.txtCustomerName.Text = " bRiCs  "
                                             f.btnSave.PerformClick()
                                             f.btnCancel.PerformClick()
                                         End Sub),
                  Message(shown))
        End Using
        ' A blank form reports only the name and GSTN, so the other fields are optional. The
        ' duplicate check compares the trimmed, upper-cased name, and all errors share one dialog.
        Assert.Equal({"Error: Company Name field is blank | GSTN field is blank",
                      "Error: GSTN field is blank | BRICS customer already added"}, shown)
        ' Neither refused save adds a customer.
        Assert.Equal(4, g_Customers.Count)
    End Sub

End Class
