''' <summary>
''' Builds an invoice on a Windows form: the user picks a customer and contact, adds item lines, and
''' then saves. On load, the item-type and customer combos are filled from clsItemType and the
''' shared g_Customers collection. The contacts combo is always rebuilt from the customer whose name
''' matches the customer combo's text, both when the selection changes and after contacts are
''' edited. Pressing Enter in an item field moves focus along the entry chain toward the Add button.
''' Save checks the invoice and reports the result through a modal frmMesssage dialog.
''' </summary>
Public Class frmInvoice
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' One message dialog serves both outcomes; every failed check adds a line to it, so the
        ' user sees all problems in one showing.
        Dim objMessage As New frmMesssage()

        If lstItems.Items.Count = 0 Then
            objMessage.lstMessages.Items.Add("Items not addedd")
        End If

        If txtDiscount1.Text.Length = 0 Then
            objMessage.lstMessages.Items.Add("Standard Discount not added.")
        End If

        ' Passes as soon as the contacts combo holds any entry, whatever is currently selected in
        ' it.
        If cmbContacts.Items.Count = 0 Then
            objMessage.lstMessages.Items.Add("Primary Contact not selected.")
        End If

        ' Any message at this point is a validation failure, so the dialog is shown as an error
        ' and the form stays open.
        If objMessage.lstMessages.Items.Count > 0 Then
            objMessage.lblMsgTypeData.Text = "Error"
            objMessage.lblMsgTypeData.ForeColor = Color.Red

            objMessage.ShowDialog()
            objMessage.Dispose()

            Exit Sub
        End If

        objMessage.lstMessages.Items.Add("Invoice generated successfully")
        objMessage.lblMsgTypeData.Text = "Success"
        objMessage.lblMsgTypeData.ForeColor = Color.Blue
        objMessage.ShowDialog()
        objMessage.Dispose()

        ' The invoice form closes only after a successful save.
        Close()
    End Sub

    Private Sub frmInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbItemTypes.Items.Clear()
        Dim objItemTypes As New clsItemType
        With cmbItemTypes.Items
            .Add(objItemTypes.DesktopComputer)
            .Add(objItemTypes.Fan)
            .Add(objItemTypes.HardDisk)
            .Add(objItemTypes.Keyboard)
            .Add(objItemTypes.Laptop)
            .Add(objItemTypes.Mobile)
            .Add(objItemTypes.Monitor)
            .Add(objItemTypes.Mouse)
            .Add(objItemTypes.PenDrive)
            .Add(objItemTypes.Printer)
            .Add(objItemTypes.Television)
            .Add(objItemTypes.WashingMachine)
        End With
        ' Index 0 is always valid here, because twelve item types were just added.
        cmbItemTypes.SelectedIndex = 0

        LoadCustomers()
    End Sub

    ''' <summary>
    ''' Precondition: g_Customers must contain at least one customer, because setting SelectedIndex
    ''' to 0 on an empty ComboBox raises an exception. Setting the index also fires
    ''' cmbCustomers_SelectedIndexChanged, which fills the contacts combo.
    ''' </summary>
    Private Sub LoadCustomers()
        cmbCustomers.Items.Clear()
        For Each objCustomer As clsCustomer In g_Customers
            cmbCustomers.Items.Add(objCustomer.CustomerName)
        Next
        cmbCustomers.SelectedIndex = 0
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub cmbCompanyType_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            btnSave.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus through item type, quantity, price and tax, then to the Add button, so a
    ''' line can be entered without the mouse.
    ''' </summary>
    Private Sub cmbItemTypes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbItemTypes.KeyPress
        If e.KeyChar = vbCr Then
            txtQuantity.Select()
        End If
    End Sub

    Private Sub txtQuantity_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtQuantity.KeyPress
        If e.KeyChar = vbCr Then
            txtPrice.Select()
        End If
    End Sub

    Private Sub txtPrice_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPrice.KeyPress
        If e.KeyChar = vbCr Then
            txtTax.Select()
        End If
    End Sub

    Private Sub txtTax_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTax.KeyPress
        If e.KeyChar = vbCr Then
            btnAdd.Select()
        End If
    End Sub

    ''' <summary>
    ''' Starts a new item line: it unlocks the item group, clears the inputs and clears the list
    ''' selection, so Delete stays disabled until the user picks a line again.
    ''' </summary>
    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        grpItem.Enabled = True
        btnDelete.Enabled = False
        lstItems.ClearSelected()
        txtQuantity.Text = ""
        txtPrice.Text = ""
        txtTax.Text = ""
        cmbItemTypes.SelectedIndex = 0
        cmbItemTypes.Select()
    End Sub

    Private Sub lstItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstItems.SelectedIndexChanged
        btnDelete.Enabled = lstItems.SelectedIndex >= 0
    End Sub

    ''' <summary>
    ''' Each empty field takes focus and stops the add, so only one missing field is reported per
    ''' click. Only the lengths are checked; the text is not parsed as a number.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If txtQuantity.Text.Length = 0 Then
            txtQuantity.Select()
            Exit Sub
        End If

        If txtPrice.Text.Length = 0 Then
            txtPrice.Select()
            Exit Sub
        End If

        If txtTax.Text.Length = 0 Then
            txtTax.Select()
            Exit Sub
        End If

        ' Only the type and quantity appear in the list text, for example "Laptop (2)"; price and
        ' tax are required but not kept.
        lstItems.Items.Add(cmbItemTypes.Text & " (" & txtQuantity.Text & ")")
        btnInsert.Select()

        grpItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Delete is enabled only while a line is selected, so SelectedItem refers to an existing
    ''' entry.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        lstItems.Items.Remove(lstItems.SelectedItem)
    End Sub

    Private Sub rdbNewCustomer_CheckedChanged(sender As Object, e As EventArgs) Handles rdbNewCustomer.CheckedChanged
        btnCreateCustomer.Enabled = True
    End Sub

    Private Sub btnCreateCustomer_Click(sender As Object, e As EventArgs) Handles btnCreateCustomer.Click
        Dim frmCustomer1 As New frmCustomer()
        frmCustomer1.ShowDialog()
        ' A non-Nothing ObjCustomer after the dialog closes counts as a newly created customer.
        ' The list is reloaded, and setting Text selects that name, which refreshes the contacts.
        If Not frmCustomer1.ObjCustomer Is Nothing Then
            LoadCustomers()
            cmbCustomers.Text = frmCustomer1.ObjCustomer.CustomerName
        End If
        frmCustomer1.Dispose()
    End Sub

    Private Sub btnNewContacts_Click(sender As Object, e As EventArgs) Handles btnNewContacts.Click
        Dim frmContact1 As New frmContacts()

        ' Customers are matched by name, and the first match wins. If no name matches, the
        ' contacts dialog is never shown.
        For Each objCustomer As clsCustomer In g_Customers
            If cmbCustomers.Text = objCustomer.CustomerName Then
                frmContact1.objCurCustomer = objCustomer

                frmContact1.ShowDialog()
                ' Contacts are rebuilt from the same customer object passed to the dialog, so
                ' edits made there to its Contacts show up here.
                cmbContacts.Items.Clear()
                For Each strContact As String In objCustomer.Contacts
                    cmbContacts.Items.Add(strContact)
                Next
                If cmbContacts.Items.Count > 0 Then cmbContacts.SelectedIndex = 0
                Exit For
            End If
        Next
        frmContact1.Dispose()
    End Sub

    Private Sub cmbCustomers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCustomers.SelectedIndexChanged
        ' Cleared first so that a customer with no contacts leaves the combo empty, and Save then
        ' reports a missing contact.
        cmbContacts.Items.Clear()
        For Each objCustomer As clsCustomer In g_Customers
            If cmbCustomers.Text = objCustomer.CustomerName Then
                For Each strContact As String In objCustomer.Contacts
                    cmbContacts.Items.Add(strContact)
                Next
                Exit For
            End If
        Next
        If cmbContacts.Items.Count > 0 Then cmbContacts.SelectedIndex = 0
    End Sub

    Private Sub rdbExistingCustomer_CheckedChanged(sender As Object, e As EventArgs) Handles rdbExistingCustomer.CheckedChanged
        btnCreateCustomer.Enabled = False
    End Sub
End Class
