' Lets the user pick a customer from the global g_Customers collection, edit that customer's list
' of contact names in a list box, and write the list back to it. Loading fills the combo box with
' customer names. Choosing a name copies that customer's contacts into lstContacts and sets
' objCurCustomer, whose Contacts the save button later overwrites. The insert button enables the
' entry fields, and Enter moves focus from name to email, mobile, position and then the add
' button. Only the trimmed name goes into the list, and errors and confirmations appear in a modal
' message form.
Option Explicit On
Option Strict On
Public Class frmContacts
    ''' <summary>
    ''' Customer whose Contacts the save button replaces. A caller can set it before the form loads,
    ''' and the combo selection handler replaces it when a name matches.
    ''' </summary>
    Public objCurCustomer As clsCustomer
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim objMessages As New frmMesssage
        ' Problems are queued in the dialog's message list, and any queued message makes the save
        ' an error.
        If lstContacts.Items.Count = 0 Then
            objMessages.lstMessages.Items.Add("Contacts not addedd")
        End If

        ' On error the dialog is shown modally and the save stops before the customer is changed.
        If objMessages.lstMessages.Items.Count > 0 Then
            objMessages.lblMsgTypeData.Text = "Error"
            objMessages.lblMsgTypeData.ForeColor = Color.Red
            objMessages.ShowDialog()
            objMessages.Dispose()
            Exit Sub
        End If

        ' Clearing and then re-adding makes the customer's Contacts match the list box exactly, so
        ' items removed in the form are dropped.
        objCurCustomer.Contacts.Clear()
        For Each item As String In lstContacts.Items
            objCurCustomer.Contacts.Add(item)
        Next

        objMessages.lstMessages.Items.Add("Contacts saved successfully")
        objMessages.lblMsgTypeData.Text = "Success"
        objMessages.lblMsgTypeData.ForeColor = Color.Blue
        objMessages.ShowDialog()
        objMessages.Dispose()
        Close()
    End Sub
    Private Sub frmContacts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadCustomers()
        If Not objCurCustomer Is Nothing Then
            cmbCustomers.Text = objCurCustomer.CustomerName
        Else
            ' Selecting index 0 changes the index from -1 after the clear, which runs the
            ' selection handler and fills the contact list.
            cmbCustomers.SelectedIndex = 0
        End If

    End Sub
    Private Sub LoadCustomers()
        cmbCustomers.Items.Clear()
        ' Only names are added, so the selection handler finds customers by comparing CustomerName
        ' text.
        For Each objCustomer As clsCustomer In g_Customers
            cmbCustomers.Items.Add(objCustomer.CustomerName)
        Next
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub cmbCompanyType_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            btnSave.Select()
        End If
    End Sub

    Private Sub txtName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtName.KeyPress
        If e.KeyChar = vbCr Then
            txtEmail.Select()
        End If
    End Sub

    Private Sub txtEmail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEmail.KeyPress
        If e.KeyChar = vbCr Then
            txtMobile.Select()
        End If
    End Sub

    Private Sub txtMobile_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMobile.KeyPress
        If e.KeyChar = vbCr Then
            txtPosition.Select()
        End If
    End Sub

    Private Sub txtPosition_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPosition.KeyPress
        If e.KeyChar = vbCr Then
            btnAdd.Select()
        End If
    End Sub

    Private Sub btnAddContact_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub lstContacts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstContacts.SelectedIndexChanged
        btnRemoveContact.Enabled = lstContacts.SelectedIndex >= 0
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' The name is checked after trimming, but email and mobile are only checked for being
        ' empty, so spaces alone pass. Position is optional.
        If txtName.Text.Trim.Length = 0 Then
            txtName.Select()
            Exit Sub
        End If

        If txtEmail.Text.Length = 0 Then
            txtEmail.Select()
            Exit Sub
        End If

        If txtMobile.Text.Length = 0 Then
            txtMobile.Select()
            Exit Sub
        End If


        ' The duplicate test ignores case and surrounding spaces, so " bob " is rejected when
        ' "Bob" is already listed.
        For Each item As String In lstContacts.Items
            If item.ToUpper = txtName.Text.Trim.ToUpper Then
                Dim objForm As New frmMesssage
                objForm.lstMessages.Items.Add(txtName.Text & " already added")
                objForm.lblMsgTypeData.Text = "Error"
                objForm.lblMsgTypeData.ForeColor = Color.Red
                objForm.ShowDialog()
                objForm.Dispose()
                Exit Sub
            End If
        Next


        ' The entry group stays disabled after an add until the insert button is pressed again.
        lstContacts.Items.Add(txtName.Text.Trim)
        txtName.Text = ""
        txtEmail.Text = ""
        txtMobile.Text = ""
        txtPosition.Text = ""
        grpContact.Enabled = False
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnInsertContact_Click(sender As Object, e As EventArgs) Handles btnInsertContact.Click
        grpContact.Enabled = True
        ' Clearing the selection keeps the remove button off during entry.
        btnRemoveContact.Enabled = False
        lstContacts.ClearSelected()

        txtName.Text = ""
        txtEmail.Text = ""
        txtMobile.Text = ""
        txtPosition.Text = ""

        txtName.Select()
    End Sub

    Private Sub btnRemoveContact_Click(sender As Object, e As EventArgs) Handles btnRemoveContact.Click
        lstContacts.Items.Remove(lstContacts.SelectedItem)
    End Sub

    Private Sub cmbCustomers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCustomers.SelectedIndexChanged
        ' Rebuilds the list from the first customer whose name matches, discarding unsaved list
        ' edits. If no name matches, the list stays empty and objCurCustomer keeps its previous
        ' value.
        lstContacts.Items.Clear()
        For Each objCustomer As clsCustomer In g_Customers
            If cmbCustomers.Text = objCustomer.CustomerName Then
                For Each item As String In objCustomer.Contacts
                    lstContacts.Items.Add(item)
                Next
                objCurCustomer = objCustomer
                Exit For
            End If

        Next
    End Sub
End Class
