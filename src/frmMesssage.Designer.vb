<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMesssage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMesssage))
        Me.lblMsgType = New System.Windows.Forms.Label()
        Me.lblMsgTypeData = New System.Windows.Forms.Label()
        Me.lstMessages = New System.Windows.Forms.ListBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        '
        'lblMsgType
        '
        Me.lblMsgType.AutoSize = True
        Me.lblMsgType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgType.Location = New System.Drawing.Point(12, 19)
        Me.lblMsgType.Name = "lblMsgType"
        Me.lblMsgType.Size = New System.Drawing.Size(124, 20)
        Me.lblMsgType.TabIndex = 2
        Me.lblMsgType.Text = "Message Type : "
        '
        'lblMsgTypeData
        '
        Me.lblMsgTypeData.AutoSize = True
        Me.lblMsgTypeData.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgTypeData.ForeColor = System.Drawing.Color.Red
        Me.lblMsgTypeData.Location = New System.Drawing.Point(142, 19)
        Me.lblMsgTypeData.Name = "lblMsgTypeData"
        Me.lblMsgTypeData.Size = New System.Drawing.Size(186, 26)
        Me.lblMsgTypeData.TabIndex = 3
        Me.lblMsgTypeData.Text = "Message Type : "
        '
        'lstMessages
        '
        Me.lstMessages.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMessages.FormattingEnabled = True
        Me.lstMessages.ItemHeight = 20
        Me.lstMessages.Location = New System.Drawing.Point(19, 53)
        Me.lstMessages.Name = "lstMessages"
        Me.lstMessages.Size = New System.Drawing.Size(506, 164)
        Me.lstMessages.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(425, 244)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(100, 33)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(-291, 225)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(894, 4)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        '
        'frmMesssage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 293)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lstMessages)
        Me.Controls.Add(Me.lblMsgTypeData)
        Me.Controls.Add(Me.lblMsgType)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMesssage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ERP Messages"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblMsgType As Label
    Public WithEvents lblMsgTypeData As Label
    Public WithEvents lstMessages As ListBox
    Friend WithEvents btnOK As Button
    Friend WithEvents GroupBox3 As GroupBox
End Class
