''' <summary>
''' Collects a new customer's details, checks them, and appends the result to the shared g_Customers
''' list. On load, the state, region and company type combo boxes are filled and their first items
''' preselected. Pressing Enter in each field moves focus to the next one, ending at Save. Save
''' gathers every validation problem into one frmMesssage dialog. Only when that list is empty does
''' it build a clsCustomer, add it to g_Customers, keep it in ObjCustomer and close the form, while
''' Cancel just closes.
''' </summary>
Public Class frmCustomer

    ''' <summary>
    ''' Set only by a successful save, to the same instance added to g_Customers. After Cancel or a
    ''' failed save it keeps its earlier value, which is Nothing on a fresh form.
    ''' </summary>
    Public ObjCustomer As clsCustomer

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click


        Dim customer As clsCustomer
        Dim dlgMsg As New frmMesssage
        ' Messages accumulate instead of returning early, so a blank name and a blank GSTN are
        ' both reported in the same dialog.
        If txtCustomerName.Text.Trim.Length = 0 Then
            dlgMsg.lstMessages.Items.Add("Company Name field is blank")
        End If

        If txtGSTN.Text.Trim.Length = 0 Then
            dlgMsg.lstMessages.Items.Add("GSTN field is blank")
        End If

        ' Stored names are trimmed and uppercased, so the typed name gets the same treatment
        ' before comparing: " acme " matches a stored "ACME". Exit For limits this to one
        ' duplicate message.
        For Each customer In g_Customers
            If customer.CustomerName = txtCustomerName.Text.Trim.ToUpper Then
                dlgMsg.lstMessages.Items.Add(customer.CustomerName & " customer already added")
                Exit For
            End If
        Next

        ' Any message at this point is an error, and the form stays open so the user can correct
        ' the fields.
        If dlgMsg.lstMessages.Items.Count > 0 Then
            dlgMsg.lblMsgTypeData.Text = "Error"
            dlgMsg.lblMsgTypeData.ForeColor = Color.Red
            dlgMsg.ShowDialog()
            dlgMsg.Dispose()
        Else
            ' The success dialog is shown and dismissed before the customer object is built and
            ' added.
            dlgMsg.lstMessages.Items.Add("Company Info saved successfully")
            dlgMsg.lblMsgTypeData.Text = "Success"
            dlgMsg.lblMsgTypeData.ForeColor = Color.Blue
            dlgMsg.ShowDialog()
            dlgMsg.Dispose()

            ObjCustomer = New clsCustomer

            With ObjCustomer
                ' The name is trimmed and uppercased to match the duplicate check above, while
                ' GSTN and PAN are only uppercased.
                .CustomerName = txtCustomerName.Text.Trim.ToUpper
                .Employees = txtEmployees.Text
                .GSTN = txtGSTN.Text.ToUpper
                .PAN = txtPAN.Text.ToUpper
                .Region = cmbRegions.Text
                .State = cmbStates.Text
                .CompanyType = cmbCompanyType.Text
                .Branches = txtBranches.Text
            End With

            g_Customers.Add(ObjCustomer)

            Me.Close()
        End If
    End Sub

    Private Sub frmCustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Items are cleared first so a repeated load does not duplicate entries. The add order
        ' sets the default, since SelectedIndex 0 picks the first item added, here AndhraPradesh.
        cmbStates.Items.Clear()
        Dim objStates As New clsStateConstants

        With cmbStates.Items
            .Add(objStates.AndhraPradesh)
            .Add(objStates.Assam)
            .Add(objStates.Bihar)
            .Add(objStates.Delhi)
            .Add(objStates.Haryana)
            .Add(objStates.HimachalPradesh)
            .Add(objStates.JammuKashmir)
            .Add(objStates.Karnataka)
            .Add(objStates.Kerala)
            .Add(objStates.Ladak)
            .Add(objStates.MadhyaPradesh)
            .Add(objStates.Maharashtra)
            .Add(objStates.Orissa)
            .Add(objStates.Puducheri)
            .Add(objStates.Punjab)
            .Add(objStates.Rajasthan)
            .Add(objStates.Tamilnadu)
            .Add(objStates.Telangana)
            .Add(objStates.UttarPradesh)
            .Add(objStates.WestBengal)
        End With
        cmbStates.SelectedIndex = 0

        cmbRegions.Items.Clear()
        Dim objRegions As New clsStateRegions
        With cmbRegions.Items
            .Add(objRegions.East)
            .Add(objRegions.North)
            .Add(objRegions.South)
            .Add(objRegions.Central)
            .Add(objRegions.West)
        End With
        cmbRegions.SelectedIndex = 0

        cmbCompanyType.Items.Clear()
        Dim objCompanyType As New clsCustomerSizeType
        With cmbCompanyType.Items
            .Add(objCompanyType.Huge)
            .Add(objCompanyType.Large)
            .Add(objCompanyType.Medium)
            .Add(objCompanyType.Small)
        End With
        cmbCompanyType.SelectedIndex = 0
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub cmbStates_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbStates.KeyPress
        If e.KeyChar = vbCr Then
            cmbRegions.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus along a fixed chain: name, state, region, GSTN, PAN, branches, employees,
    ''' company type, then Save.
    ''' </summary>
    Private Sub txtCustomerName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCustomerName.KeyPress
        If e.KeyChar = vbCr Then
            cmbStates.Select()
        End If
    End Sub

    Private Sub cmbRegions_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbRegions.KeyPress
        If e.KeyChar = vbCr Then
            txtGSTN.Select()
        End If
    End Sub

    Private Sub txtPAN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPAN.KeyPress
        If e.KeyChar = vbCr Then
            txtBranches.Select()
        End If
    End Sub

    Private Sub txtGSTN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtGSTN.KeyPress
        If e.KeyChar = vbCr Then
            txtPAN.Select()
        End If
    End Sub

    Private Sub txtBranches_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBranches.KeyPress
        If e.KeyChar = vbCr Then
            txtEmployees.Select()
        End If
    End Sub

    Private Sub txtEmployees_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEmployees.KeyPress
        If e.KeyChar = vbCr Then
            cmbCompanyType.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter here only moves focus to the Save button and does not trigger the save itself.
    ''' </summary>
    Private Sub cmbCompanyType_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbCompanyType.KeyPress
        If e.KeyChar = vbCr Then
            btnSave.Select()
        End If
    End Sub
End Class
