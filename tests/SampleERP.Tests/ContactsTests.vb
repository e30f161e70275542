Public Class ContactsTests

    Private Shared Sub Fill(f As frmContacts, name As String, email As String, mobile As String)
        f.txtName.Text = name
        f.txtEmail.Text = email
        f.txtMobile.Text = mobile
        f.btnAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub SaveReplacesTheChosenCustomersContacts()
        Dim shown As New List(Of String)
        Using main = StartMain()
            Drive(Sub() main.ContactsToolStripMenuItem.PerformClick(),
                  Answer(Of frmContacts)(Sub(f)
                                             f.cmbCustomers.SelectedItem = "BRICS"
                                             f.btnInsertContact.PerformClick()
                                             Fill(f, "Zara", "zara@brics.in", "9876543210")
                                             f.lstContacts.SelectedItem = "Rita"
                                             f.btnRemoveContact.PerformClick()
                                             f.btnSave.PerformClick()
                                         End Sub),
                  Message(shown))
        End Using
        Assert.Equal({"Success: Contacts saved successfully"}, shown)
        Assert.Equal({"Dinesh", "Mohan", "Naveen", "Prakash", "Zara"}, Customer("BRICS").Contacts)
    End Sub

    <Fact>
    Public Sub AddNeedsNameEmailAndMobileAndRefusesADuplicateName()
        Dim shown As New List(Of String)
        Using main = StartMain()
            Drive(Sub() main.ContactsToolStripMenuItem.PerformClick(),
                  Answer(Of frmContacts)(Sub(f)
                                             f.btnInsertContact.PerformClick()
                                             Fill(f, "", "ann@abb.in", "98")
                                             Fill(f, "Ann", "", "98")
                                             Fill(f, "Ann", "ann@abb.in", "")
                                             Assert.Equal(4, f.lstContacts.Items.Count)
                                             Assert.True(f.grpContact.Enabled)
                                             Fill(f, " gOPAL ", "gopal@abb.in", "98")
                                             Assert.Equal(4, f.lstContacts.Items.Count)
                                             f.btnCancel.PerformClick()
                                         End Sub),
                  Message(shown))
        End Using
        Assert.Equal({"Error:  gOPAL  already added"}, shown)
        Assert.Equal({"Meena", "Lalita", "Gopal", "Vikram"}, Customer("ABB").Contacts)
    End Sub

    <Fact>
    Public Sub SaveRefusesAnEmptyContactList()
        Dim shown As New List(Of String)
        Using main = StartMain()
            Drive(Sub() main.ContactsToolStripMenuItem.PerformClick(),
                  Answer(Of frmContacts)(Sub(f)
                                             While f.lstContacts.Items.Count > 0
                                                 f.lstContacts.SelectedIndex = 0
                                                 f.btnRemoveContact.PerformClick()
                                             End While
                                             f.btnSave.PerformClick()
                                             f.btnCancel.PerformClick()
                                         End Sub),
                  Message(shown))
        End Using
        Assert.Equal({"Error: Contacts not addedd"}, shown)
        Assert.Equal(4, Customer("ABB").Contacts.Count)
    End Sub

End Class
