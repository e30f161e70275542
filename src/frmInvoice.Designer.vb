<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoice))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.lstItems = New System.Windows.Forms.ListBox()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.grpItem = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbItemTypes = New System.Windows.Forms.ComboBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.txtTax = New System.Windows.Forms.TextBox()
        Me.lblTax = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.txtQuantity = New System.Windows.Forms.TextBox()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.lblItem = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnNewContacts = New System.Windows.Forms.Button()
        Me.cmbContacts = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblCompanyName = New System.Windows.Forms.Label()
        Me.cmbCustomers = New System.Windows.Forms.ComboBox()
        Me.btnCreateCustomer = New System.Windows.Forms.Button()
        Me.rdbNewCustomer = New System.Windows.Forms.RadioButton()
        Me.rdbExistingCustomer = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDiscount2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtDiscount1 = New System.Windows.Forms.TextBox()
        Me.lblDiscoint = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.grpItem.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.lstItems)
        Me.GroupBox1.Controls.Add(Me.btnInsert)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 152)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(364, 256)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Items"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Items Selected"
        '
        'btnDelete
        '
        Me.btnDelete.AccessibleName = "Remove Item"
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(296, 26)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(30, 30)
        Me.btnDelete.TabIndex = 14
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'lstItems
        '
        Me.lstItems.AccessibleName = "Items"
        Me.lstItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstItems.FormattingEnabled = True
        Me.lstItems.ItemHeight = 20
        Me.lstItems.Location = New System.Drawing.Point(10, 61)
        Me.lstItems.Name = "lstItems"
        Me.lstItems.Size = New System.Drawing.Size(316, 184)
        Me.lstItems.TabIndex = 12
        '
        'btnInsert
        '
        Me.btnInsert.AccessibleName = "Insert Item"
        Me.btnInsert.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.Location = New System.Drawing.Point(260, 25)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(30, 30)
        Me.btnInsert.TabIndex = 13
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'grpItem
        '
        Me.grpItem.Controls.Add(Me.Label3)
        Me.grpItem.Controls.Add(Me.Label2)
        Me.grpItem.Controls.Add(Me.Label1)
        Me.grpItem.Controls.Add(Me.cmbItemTypes)
        Me.grpItem.Controls.Add(Me.btnAdd)
        Me.grpItem.Controls.Add(Me.txtTax)
        Me.grpItem.Controls.Add(Me.lblTax)
        Me.grpItem.Controls.Add(Me.txtPrice)
        Me.grpItem.Controls.Add(Me.lblPrice)
        Me.grpItem.Controls.Add(Me.txtQuantity)
        Me.grpItem.Controls.Add(Me.lblQuantity)
        Me.grpItem.Controls.Add(Me.lblItem)
        Me.grpItem.Enabled = False
        Me.grpItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpItem.Location = New System.Drawing.Point(392, 161)
        Me.grpItem.Name = "grpItem"
        Me.grpItem.Size = New System.Drawing.Size(394, 247)
        Me.grpItem.TabIndex = 15
        Me.grpItem.TabStop = False
        Me.grpItem.Text = "Add Item"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(358, 171)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 20)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "*"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(358, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 20)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "*"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(358, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "*"
        '
        'cmbItemTypes
        '
        Me.cmbItemTypes.AccessibleName = "Item Type"
        Me.cmbItemTypes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItemTypes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbItemTypes.FormattingEnabled = True
        Me.cmbItemTypes.Items.AddRange(New Object() {"Desktop Computer", "Fan", "Hard Disk", "Keyboard", "Laptop", "Mobile", "Monitor", "Mouse", "Pen Drive", "Printer", "Television", "Watch"})
        Me.cmbItemTypes.Location = New System.Drawing.Point(122, 32)
        Me.cmbItemTypes.Name = "cmbItemTypes"
        Me.cmbItemTypes.Size = New System.Drawing.Size(229, 28)
        Me.cmbItemTypes.Sorted = True
        Me.cmbItemTypes.TabIndex = 17
        '
        'btnAdd
        '
        Me.btnAdd.AccessibleName = "Add"
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(122, 202)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(100, 33)
        Me.btnAdd.TabIndex = 24
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'txtTax
        '
        Me.txtTax.AccessibleName = "Tax"
        Me.txtTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax.Location = New System.Drawing.Point(122, 165)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.Size = New System.Drawing.Size(229, 26)
        Me.txtTax.TabIndex = 23
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTax.Location = New System.Drawing.Point(15, 171)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(34, 20)
        Me.lblTax.TabIndex = 22
        Me.lblTax.Text = "Ta&x"
        '
        'txtPrice
        '
        Me.txtPrice.AccessibleName = "Unit Price"
        Me.txtPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrice.Location = New System.Drawing.Point(122, 120)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(229, 26)
        Me.txtPrice.TabIndex = 21
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrice.Location = New System.Drawing.Point(15, 126)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(77, 20)
        Me.lblPrice.TabIndex = 20
        Me.lblPrice.Text = "&Unit Price"
        '
        'txtQuantity
        '
        Me.txtQuantity.AccessibleName = "Quantity"
        Me.txtQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantity.Location = New System.Drawing.Point(122, 75)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(229, 26)
        Me.txtQuantity.TabIndex = 19
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantity.Location = New System.Drawing.Point(15, 78)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(68, 20)
        Me.lblQuantity.TabIndex = 18
        Me.lblQuantity.Text = "&Quantity"
        '
        'lblItem
        '
        Me.lblItem.AutoSize = True
        Me.lblItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem.Location = New System.Drawing.Point(15, 32)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(79, 20)
        Me.lblItem.TabIndex = 16
        Me.lblItem.Text = "Item T&ype"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(-24, 518)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(894, 4)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleName = "Cancel"
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(676, 537)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 33)
        Me.btnCancel.TabIndex = 33
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.AccessibleName = "Generate"
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(559, 537)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 33)
        Me.btnSave.TabIndex = 32
        Me.btnSave.Text = "&Generate"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.AccessibleName = "Help"
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.Location = New System.Drawing.Point(12, 537)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(100, 33)
        Me.btnHelp.TabIndex = 31
        Me.btnHelp.Text = "&Help"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.btnCreateCustomer)
        Me.GroupBox2.Controls.Add(Me.rdbNewCustomer)
        Me.GroupBox2.Controls.Add(Me.rdbExistingCustomer)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(774, 142)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Customer"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnNewContacts)
        Me.GroupBox4.Controls.Add(Me.cmbContacts)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.lblCompanyName)
        Me.GroupBox4.Controls.Add(Me.cmbCustomers)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(325, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(439, 111)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        '
        'btnNewContacts
        '
        Me.btnNewContacts.AccessibleDescription = ""
        Me.btnNewContacts.AccessibleName = "New Contact"
        Me.btnNewContacts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewContacts.Location = New System.Drawing.Point(370, 65)
        Me.btnNewContacts.Name = "btnNewContacts"
        Me.btnNewContacts.Size = New System.Drawing.Size(58, 28)
        Me.btnNewContacts.TabIndex = 9
        Me.btnNewContacts.Text = "&New..."
        Me.btnNewContacts.UseVisualStyleBackColor = True
        '
        'cmbContacts
        '
        Me.cmbContacts.AccessibleName = "Primary Contact"
        Me.cmbContacts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbContacts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbContacts.FormattingEnabled = True
        Me.cmbContacts.Items.AddRange(New Object() {"Alex", "Brenda", "Carlos", "Dana", "Evan"})
        Me.cmbContacts.Location = New System.Drawing.Point(159, 65)
        Me.cmbContacts.Name = "cmbContacts"
        Me.cmbContacts.Size = New System.Drawing.Size(206, 28)
        Me.cmbContacts.Sorted = True
        Me.cmbContacts.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(19, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 20)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "&Primary Contact"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyName.Location = New System.Drawing.Point(19, 22)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(86, 20)
        Me.lblCompanyName.TabIndex = 5
        Me.lblCompanyName.Text = "Customer&s"
        '
        'cmbCustomers
        '
        Me.cmbCustomers.AccessibleName = "Customers"
        Me.cmbCustomers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCustomers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCustomers.FormattingEnabled = True
        Me.cmbCustomers.Items.AddRange(New Object() {"12678", "18457", "21098", "33876", "39807", "49086", "67845", "90875"})
        Me.cmbCustomers.Location = New System.Drawing.Point(159, 22)
        Me.cmbCustomers.Name = "cmbCustomers"
        Me.cmbCustomers.Size = New System.Drawing.Size(269, 28)
        Me.cmbCustomers.Sorted = True
        Me.cmbCustomers.TabIndex = 6
        '
        'btnCreateCustomer
        '
        Me.btnCreateCustomer.AccessibleName = "Create Customer"
        Me.btnCreateCustomer.Enabled = False
        Me.btnCreateCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateCustomer.Location = New System.Drawing.Point(166, 85)
        Me.btnCreateCustomer.Name = "btnCreateCustomer"
        Me.btnCreateCustomer.Size = New System.Drawing.Size(138, 33)
        Me.btnCreateCustomer.TabIndex = 3
        Me.btnCreateCustomer.Text = "Create Cust&omer"
        Me.btnCreateCustomer.UseVisualStyleBackColor = True
        '
        'rdbNewCustomer
        '
        Me.rdbNewCustomer.AccessibleName = "New Customer"
        Me.rdbNewCustomer.AutoSize = True
        Me.rdbNewCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbNewCustomer.Location = New System.Drawing.Point(19, 89)
        Me.rdbNewCustomer.Name = "rdbNewCustomer"
        Me.rdbNewCustomer.Size = New System.Drawing.Size(131, 24)
        Me.rdbNewCustomer.TabIndex = 2
        Me.rdbNewCustomer.Text = "&New Customer"
        Me.rdbNewCustomer.UseVisualStyleBackColor = True
        '
        'rdbExistingCustomer
        '
        Me.rdbExistingCustomer.AccessibleName = "Existing Customer"
        Me.rdbExistingCustomer.AutoSize = True
        Me.rdbExistingCustomer.Checked = True
        Me.rdbExistingCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbExistingCustomer.Location = New System.Drawing.Point(19, 51)
        Me.rdbExistingCustomer.Name = "rdbExistingCustomer"
        Me.rdbExistingCustomer.Size = New System.Drawing.Size(155, 24)
        Me.rdbExistingCustomer.TabIndex = 1
        Me.rdbExistingCustomer.TabStop = True
        Me.rdbExistingCustomer.Text = "&Existing Customer"
        Me.rdbExistingCustomer.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(323, 428)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 20)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "*"
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleName = "Special Note"
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(380, 448)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(396, 53)
        Me.TextBox1.TabIndex = 30
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(376, 425)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 20)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Special Note"
        '
        'txtDiscount2
        '
        Me.txtDiscount2.AccessibleName = "Special Discount"
        Me.txtDiscount2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscount2.Location = New System.Drawing.Point(178, 475)
        Me.txtDiscount2.Name = "txtDiscount2"
        Me.txtDiscount2.Size = New System.Drawing.Size(139, 26)
        Me.txtDiscount2.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 475)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(146, 20)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Special Discount %"
        '
        'txtDiscount1
        '
        Me.txtDiscount1.AccessibleName = "Standard Discount"
        Me.txtDiscount1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscount1.Location = New System.Drawing.Point(178, 425)
        Me.txtDiscount1.Name = "txtDiscount1"
        Me.txtDiscount1.Size = New System.Drawing.Size(139, 26)
        Me.txtDiscount1.TabIndex = 26
        '
        'lblDiscoint
        '
        Me.lblDiscoint.AutoSize = True
        Me.lblDiscoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscoint.Location = New System.Drawing.Point(12, 428)
        Me.lblDiscoint.Name = "lblDiscoint"
        Me.lblDiscoint.Size = New System.Drawing.Size(160, 20)
        Me.lblDiscoint.TabIndex = 25
        Me.lblDiscoint.Text = "Standard &Discount %"
        '
        'frmInvoice
        '
        Me.AccessibleName = "Generate Invoice"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 580)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.grpItem)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtDiscount1)
        Me.Controls.Add(Me.lblDiscoint)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDiscount2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Generate Invoice"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpItem.ResumeLayout(False)
        Me.grpItem.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents grpItem As GroupBox
    Friend WithEvents txtPrice As TextBox
    Friend WithEvents lblPrice As Label
    Friend WithEvents txtQuantity As TextBox
    Friend WithEvents lblQuantity As Label
    Friend WithEvents lblItem As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents btnHelp As Button
    Friend WithEvents btnInsert As Button
    Friend WithEvents btnDelete As Button
    Public WithEvents lstItems As ListBox
    Friend WithEvents txtTax As TextBox
    Friend WithEvents lblTax As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents btnAdd As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents btnCreateCustomer As Button
    Friend WithEvents rdbNewCustomer As RadioButton
    Friend WithEvents rdbExistingCustomer As RadioButton
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtDiscount2 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtDiscount1 As TextBox
    Friend WithEvents lblDiscoint As Label
    Friend WithEvents cmbItemTypes As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents btnNewContacts As Button
    Friend WithEvents cmbContacts As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents lblCompanyName As Label
    Friend WithEvents cmbCustomers As ComboBox
End Class
