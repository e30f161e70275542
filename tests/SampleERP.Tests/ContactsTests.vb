''' <summary>
''' Drives the contacts screen from the main menu over the four customers the main window loads, and
''' checks both the dialog text and each customer's stored Contacts. The message dialog opens
''' modally inside an Add or Save click, so its answer runs while that click is still pending.
''' Collecting every dialog into shown proves no other one appeared, since an unanswered dialog
''' would stay open and fail Drive.
''' </summary>
Public Class ContactsTests

    <Fact>
    Public Sub SaveReplacesTheChosenCustomersContacts()
        Dim shown As New List(Of String)
        Using main = StartMain()
            Drive(Sub() main.ContactsToolStripMenuItem.PerformClick(),
                  Answer(Of frmContacts)(Sub(f)
                                             f.cmbCustomers.SelectedItem = "BRICS"
                                             f.btnInsertContact.PerformClick()
                                             AddContact(f, "Zara", "zara@brics.in", "9876543210")
                                             f.lstContacts.SelectedItem = "Rita"
                                             f.btnRemoveContact.PerformClick()
                                             f.btnSave.PerformClick()
                                         End Sub),
                  Message(shown))
        End Using
        Assert.Equal({"Success: Contacts saved successfully"}, shown)
        ' The saved list comes back alphabetical, with Zara in and Rita out, not in the load order
        ' Dinesh, Mohan, Rita, Prakash, Naveen, so the screen's own order is what gets saved.
        Assert.Equal({"Dinesh", "Mohan", "Naveen", "Prakash", "Zara"}, Customer("BRICS").Contacts)
    End Sub

    <Fact>
    Public Sub AddNeedsNameEmailAndMobileAndRefusesADuplicateName()
        Dim shown As New List(Of String)
        Using main = StartMain()
            Drive(Sub() main.ContactsToolStripMenuItem.PerformClick(),
                  Answer(Of frmContacts)(Sub(f)
                                             f.btnInsertContact.PerformClick()
                                             ' None of these three refused adds opens a dialog,
                                             ' since shown ends up holding only the duplicate
                                             ' error, and the count stays at the four contacts of
                                             ' ABB, the customer chosen on opening.
                                             AddContact(f, "", "ann@abb.in", "98")
                                             AddContact(f, "Ann", "", "98")
                                             AddContact(f, "Ann", "ann@abb.in", "")
                                             Assert.Equal(4, f.lstContacts.Items.Count)
                                             Assert.True(f.grpContact.Enabled)
                                             ' This matches Gopal despite the spaces and case, so
                                             ' the duplicate check trims and ignores case, while a
                                             ' two-digit mobile passes.
                                             AddContact(f, " gOPAL ", "gopal@abb.in", "98")
                                             Assert.Equal(4, f.lstContacts.Items.Count)
                                             f.btnCancel.PerformClick()
                                         End Sub),
                  Message(shown))
        End Using
        ' The error quotes the name as typed, and its spaces give the doubled gaps.
        Assert.Equal({"Error:  gOPAL  already added"}, shown)
        ' Cancel after the refused adds leaves ABB's contacts in load order.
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
        ' The spelling is the screen's own, and Cancel after the failed save discards the emptied
        ' list, so ABB keeps its four.
        Assert.Equal({"Error: Contacts not addedd"}, shown)
        Assert.Equal(4, Customer("ABB").Contacts.Count)
    End Sub

End Class
