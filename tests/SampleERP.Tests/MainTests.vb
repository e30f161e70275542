''' <summary>
''' Checks the main window's load of the shared customer list, and the message dialog on its own.
''' StartMain clears g_Customers first, so the four customers come from the load alone.
''' </summary>
Public Class MainTests

    <Fact>
    Public Sub LoadLeavesTheFourCustomersWithTheirContacts()
        Using main = StartMain()
            Dim customers = g_Customers.Cast(Of clsCustomer).ToList()
            ' Customers and their contacts keep the order the load adds them in.
            Assert.Equal({"ABB", "BRICS", "MSPL", "TATA"}, customers.Select(Function(c) c.CustomerName))
            Assert.Equal({"Meena", "Lalita", "Gopal", "Vikram"}, customers(0).Contacts)
            Assert.Equal({"Dinesh", "Mohan", "Rita", "Prakash", "Naveen"}, customers(1).Contacts)
            Assert.Equal({"Sunil", "Pooja", "Rohan", "Nikhil", "Tarun", "Salim"}, customers(2).Contacts)
            Assert.Equal({"Alex", "Manoj", "Deepak", "Basavaraj"}, customers(3).Contacts)
            Dim tata = customers(3)
            Assert.Equal({"Maharashtra", "West", "46719YTGVD0912L", "BBTCO0912A", "300", "155000", "Huge"},
                         {tata.State, tata.Region, tata.GSTN, tata.PAN, tata.Branches, tata.Employees, tata.CompanyType})
        End Using
    End Sub

    <Fact>
    Public Sub MessageDialogShowsItsTypeAndMessagesUntilOk()
        Dim shown As New List(Of String)
        Using dialog As New frmMesssage
            dialog.lblMsgTypeData.Text = "Error"
            dialog.lstMessages.Items.Add("Company Name field is blank")
            dialog.lstMessages.Items.Add("GSTN field is blank")
            ' ShowDialog is the modal screen Drive answers. Pressing OK hides the dialog without
            ' disposing it, so its Visible can still be read.
            Drive(Sub() dialog.ShowDialog(), Message(shown))
            Assert.False(dialog.Visible)
        End Using
        Assert.Equal({"Error: Company Name field is blank | GSTN field is blank"}, shown)
    End Sub

End Class
