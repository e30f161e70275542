''' <summary>
''' Drives the invoice screen from the main menu. It checks the item, discount and contact rules,
''' how the chosen customer fills the contacts list, and the two buttons that open the company and
''' contacts screens over it. A screen opened from a button is modal, so its answers come next in
''' the list, and the lines after that click run only once it has closed.
''' </summary>
Public Class InvoiceTests

    <Fact>
    Public Sub GenerateWithAnItemDiscountAndContactSucceedsAndCloses()
        Dim shown As New List(Of String)
        Using main = StartMain()
            Drive(Sub() main.InvoiceToolStripMenuItem.PerformClick(),
                  Answer(Of frmInvoice)(Sub(f)
                                            Assert.Equal(f.cmbItemTypes.Items.Count, f.cmbItemTypes.Items.Cast(Of String).Distinct().Count())
                                            ' ABB is chosen on opening, and Gopal, first
                                            ' alphabetically among Meena, Lalita, Gopal and
                                            ' Vikram, is the contact chosen for it.
                                            Assert.Equal({"ABB", "Gopal"}, {f.cmbCustomers.Text, f.cmbContacts.Text})
                                            f.btnInsert.PerformClick()
                                            f.cmbItemTypes.SelectedItem = "Fan"
                                            f.txtQuantity.Text = "3"
                                            f.txtPrice.Text = "1500"
                                            f.txtTax.Text = "18"
                                            f.btnAdd.PerformClick()
                                            ' Each added item shows as its type with the quantity
                                            ' in brackets.
                                            Assert.Equal({"Fan (3)"}, f.lstItems.Items.Cast(Of String))
                                            f.txtDiscount1.Text = "5"
                                            ' Save closes the screen on success, since a screen
                                            ' left open would fail Drive.
                                            f.btnSave.PerformClick()
                                        End Sub),
                  Message(shown))
        End Using
        Assert.Equal({"Success: Invoice generated successfully"}, shown)
    End Sub

    <Fact>
    Public Sub GenerateRefusesNoItemsNoDiscountAndNoContact()
        Dim shown As New List(Of String)
        Using main = StartMain()
            ' AAA has an empty contact list, and the contact error shows it is the customer chosen
            ' on opening, sorting ahead of ABB. It is added after StartMain so that the invoice
            ' screen lists it.
            g_Customers.Add(New clsCustomer With {.CustomerName = "AAA"})
            Drive(Sub() main.InvoiceToolStripMenuItem.PerformClick(),
                  Answer(Of frmInvoice)(Sub(f)
                                            f.btnSave.PerformClick()
                                            f.btnCancel.PerformClick()
                                        End Sub),
                  Message(shown))
        End Using
        ' All three refusals come in one dialog, in this order, and the spelling is the screen's
        ' own.
        Assert.Equal({"Error: Items not addedd | Standard Discount not added. | Primary Contact not selected."}, shown)
    End Sub

    <Fact>
    Public Sub ChoosingACustomerFillsItsContacts()
        Using main = StartMain()
            Drive(Sub() main.InvoiceToolStripMenuItem.PerformClick(),
                  Answer(Of frmInvoice)(Sub(f)
                                            f.cmbCustomers.SelectedItem = "TATA"
                                            ' The contacts are listed alphabetically, not in
                                            ' TATA's stored order Alex, Manoj, Deepak, Basavaraj,
                                            ' and the first one is chosen.
                                            Assert.Equal({"Alex", "Basavaraj", "Deepak", "Manoj"}, f.cmbContacts.Items.Cast(Of String))
                                            Assert.Equal("Alex", f.cmbContacts.Text)
                                            f.btnCancel.PerformClick()
                                        End Sub))
        End Using
    End Sub

    <Fact>
    Public Sub NewCustomerEnablesCreateCustomerWhichAddsAndSelectsIt()
        Dim shown As New List(Of String)
        Using main = StartMain()
            Drive(Sub() main.InvoiceToolStripMenuItem.PerformClick(),
                  Answer(Of frmInvoice)(Sub(f)
                                            f.rdbNewCustomer.Checked = True
                                            Assert.True(f.btnCreateCustomer.Enabled)
                                            ' This opens the company screen modally, so the
                                            ' frmCustomer and Message answers below run before
                                            ' this click returns. A short GSTN like 07zen passes
                                            ' there.
                                            f.btnCreateCustomer.PerformClick()
                                            ' Back on the invoice screen, the new customer is
                                            ' listed and chosen under its upper-cased name, with
                                            ' no contacts yet.
                                            Assert.Equal("ZENITH", f.cmbCustomers.Text)
                                            Assert.Empty(f.cmbContacts.Items)
                                            f.btnCancel.PerformClick()
                                        End Sub),
                  Answer(Of frmCustomer)(Sub(f)
                                             f.txtCustomerName.Text = "zenith"
                                             f.txtGSTN.Text = "07zen"
                                             f.btnSave.PerformClick()
                                         End Sub),
                  Message(shown))
        End Using
        Assert.Equal({"Success: Company Info saved successfully"}, shown)
        Assert.Equal("ZENITH", DirectCast(g_Customers(4), clsCustomer).CustomerName)
    End Sub

    <Fact>
    Public Sub NewContactEditsTheChosenCustomerAndRefreshesItsContacts()
        Dim shown As New List(Of String)
        Using main = StartMain()
            Drive(Sub() main.InvoiceToolStripMenuItem.PerformClick(),
                  Answer(Of frmInvoice)(Sub(f)
                                            f.cmbCustomers.SelectedItem = "MSPL"
                                            ' This opens the contacts screen for MSPL. On return
                                            ' the contacts list is rebuilt, so Anil appears and
                                            ' the count is MSPL's six plus one.
                                            f.btnNewContacts.PerformClick()
                                            Assert.Contains("Anil", f.cmbContacts.Items.Cast(Of String))
                                            Assert.Equal(7, f.cmbContacts.Items.Count)
                                            f.btnCancel.PerformClick()
                                        End Sub),
                  Answer(Of frmContacts)(Sub(f)
                                             Assert.Equal("MSPL", f.cmbCustomers.Text)
                                             f.btnInsertContact.PerformClick()
                                             AddContact(f, "Anil", "anil@mspl.in", "9123456780")
                                             f.btnSave.PerformClick()
                                         End Sub),
                  Message(shown))
        End Using
        Assert.Equal({"Success: Contacts saved successfully"}, shown)
    End Sub

End Class
