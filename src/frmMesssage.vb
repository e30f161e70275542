''' <summary>
''' Simple dialog that puts OK first in tab order on load; clicking it closes the form.
''' </summary>
Public Class frmMesssage

    Private Sub frmMesssage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnOK.TabIndex = 0
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
