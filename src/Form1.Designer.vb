<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.pct_logo = New System.Windows.Forms.PictureBox()
        Me.lbl_base = New System.Windows.Forms.Label()
        Me.btn_base_thin = New System.Windows.Forms.Button()
        Me.lbl_cost_base = New System.Windows.Forms.Label()
        Me.btn_base_stuffed = New System.Windows.Forms.Button()
        Me.btn_base_pan = New System.Windows.Forms.Button()
        Me.lbl_size = New System.Windows.Forms.Label()
        Me.lbl_cost_size = New System.Windows.Forms.Label()
        Me.btn_size_big = New System.Windows.Forms.Button()
        Me.btn_size_small = New System.Windows.Forms.Button()
        Me.lbl_toppings = New System.Windows.Forms.Label()
        Me.lbl_cost_toppings = New System.Windows.Forms.Label()
        Me.btn_mushrooms = New System.Windows.Forms.Button()
        Me.btn_pepperoni = New System.Windows.Forms.Button()
        Me.btn_mozzarella = New System.Windows.Forms.Button()
        Me.btn_ham = New System.Windows.Forms.Button()
        Me.btn_chicken = New System.Windows.Forms.Button()
        Me.btn_pineapple = New System.Windows.Forms.Button()
        Me.btn_garlic = New System.Windows.Forms.Button()
        Me.lbl_discount = New System.Windows.Forms.Label()
        Me.txt_discount = New System.Windows.Forms.TextBox()
        Me.lbl_customer = New System.Windows.Forms.Label()
        Me.txt_customer = New System.Windows.Forms.TextBox()
        Me.btn_discount = New System.Windows.Forms.Button()
        Me.txt_ordernumber = New System.Windows.Forms.TextBox()
        Me.lbl_order = New System.Windows.Forms.Label()
        Me.txt_calculate = New System.Windows.Forms.RichTextBox()
        Me.btn_calculate = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_load = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pct_logo,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'pct_logo
        '
        Me.pct_logo.Image = Global.Pizza_Galore.My.Resources.Resources.pizzagalore
        Me.pct_logo.Location = New System.Drawing.Point(1, 12)
        Me.pct_logo.Name = "pct_logo"
        Me.pct_logo.Size = New System.Drawing.Size(158, 139)
        Me.pct_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pct_logo.TabIndex = 0
        Me.pct_logo.TabStop = false
        '
        'lbl_base
        '
        Me.lbl_base.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_base.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_base.ForeColor = System.Drawing.Color.White
        Me.lbl_base.Location = New System.Drawing.Point(165, 12)
        Me.lbl_base.Name = "lbl_base"
        Me.lbl_base.Size = New System.Drawing.Size(437, 53)
        Me.lbl_base.TabIndex = 1
        Me.lbl_base.Text = "Pizza Base"
        Me.lbl_base.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'btn_base_thin
        '
        Me.btn_base_thin.BackColor = System.Drawing.Color.Orange
        Me.btn_base_thin.FlatAppearance.BorderSize = 0
        Me.btn_base_thin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_base_thin.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_base_thin.ForeColor = System.Drawing.Color.White
        Me.btn_base_thin.Location = New System.Drawing.Point(165, 68)
        Me.btn_base_thin.Name = "btn_base_thin"
        Me.btn_base_thin.Size = New System.Drawing.Size(142, 53)
        Me.btn_base_thin.TabIndex = 2
        Me.btn_base_thin.Text = "Thin Base"
        Me.btn_base_thin.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_base_thin.UseVisualStyleBackColor = false
        '
        'lbl_cost_base
        '
        Me.lbl_cost_base.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_cost_base.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_cost_base.ForeColor = System.Drawing.Color.White
        Me.lbl_cost_base.Location = New System.Drawing.Point(165, 12)
        Me.lbl_cost_base.Name = "lbl_cost_base"
        Me.lbl_cost_base.Size = New System.Drawing.Size(247, 53)
        Me.lbl_cost_base.TabIndex = 3
        Me.lbl_cost_base.Text = "£0.00"
        Me.lbl_cost_base.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btn_base_stuffed
        '
        Me.btn_base_stuffed.BackColor = System.Drawing.Color.Orange
        Me.btn_base_stuffed.FlatAppearance.BorderSize = 0
        Me.btn_base_stuffed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_base_stuffed.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_base_stuffed.ForeColor = System.Drawing.Color.White
        Me.btn_base_stuffed.Location = New System.Drawing.Point(313, 68)
        Me.btn_base_stuffed.Name = "btn_base_stuffed"
        Me.btn_base_stuffed.Size = New System.Drawing.Size(175, 53)
        Me.btn_base_stuffed.TabIndex = 4
        Me.btn_base_stuffed.Text = "Stuffed Crust"
        Me.btn_base_stuffed.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_base_stuffed.UseVisualStyleBackColor = false
        '
        'btn_base_pan
        '
        Me.btn_base_pan.BackColor = System.Drawing.Color.Orange
        Me.btn_base_pan.FlatAppearance.BorderSize = 0
        Me.btn_base_pan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_base_pan.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_base_pan.ForeColor = System.Drawing.Color.White
        Me.btn_base_pan.Location = New System.Drawing.Point(494, 68)
        Me.btn_base_pan.Name = "btn_base_pan"
        Me.btn_base_pan.Size = New System.Drawing.Size(108, 53)
        Me.btn_base_pan.TabIndex = 5
        Me.btn_base_pan.Text = "Pan"
        Me.btn_base_pan.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_base_pan.UseVisualStyleBackColor = false
        '
        'lbl_size
        '
        Me.lbl_size.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_size.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_size.ForeColor = System.Drawing.Color.White
        Me.lbl_size.Location = New System.Drawing.Point(165, 124)
        Me.lbl_size.Name = "lbl_size"
        Me.lbl_size.Size = New System.Drawing.Size(437, 53)
        Me.lbl_size.TabIndex = 6
        Me.lbl_size.Text = "Pizza Size"
        Me.lbl_size.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl_cost_size
        '
        Me.lbl_cost_size.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_cost_size.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_cost_size.ForeColor = System.Drawing.Color.White
        Me.lbl_cost_size.Location = New System.Drawing.Point(165, 124)
        Me.lbl_cost_size.Name = "lbl_cost_size"
        Me.lbl_cost_size.Size = New System.Drawing.Size(247, 53)
        Me.lbl_cost_size.TabIndex = 7
        Me.lbl_cost_size.Text = "x0.00"
        Me.lbl_cost_size.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btn_size_big
        '
        Me.btn_size_big.BackColor = System.Drawing.Color.Orange
        Me.btn_size_big.FlatAppearance.BorderSize = 0
        Me.btn_size_big.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_size_big.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_size_big.ForeColor = System.Drawing.Color.White
        Me.btn_size_big.Location = New System.Drawing.Point(392, 180)
        Me.btn_size_big.Name = "btn_size_big"
        Me.btn_size_big.Size = New System.Drawing.Size(210, 53)
        Me.btn_size_big.TabIndex = 8
        Me.btn_size_big.Text = "Big"
        Me.btn_size_big.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_size_big.UseVisualStyleBackColor = false
        '
        'btn_size_small
        '
        Me.btn_size_small.BackColor = System.Drawing.Color.Orange
        Me.btn_size_small.FlatAppearance.BorderSize = 0
        Me.btn_size_small.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_size_small.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_size_small.ForeColor = System.Drawing.Color.White
        Me.btn_size_small.Location = New System.Drawing.Point(165, 180)
        Me.btn_size_small.Name = "btn_size_small"
        Me.btn_size_small.Size = New System.Drawing.Size(221, 53)
        Me.btn_size_small.TabIndex = 9
        Me.btn_size_small.Text = "Small"
        Me.btn_size_small.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_size_small.UseVisualStyleBackColor = false
        '
        'lbl_toppings
        '
        Me.lbl_toppings.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_toppings.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_toppings.ForeColor = System.Drawing.Color.White
        Me.lbl_toppings.Location = New System.Drawing.Point(165, 236)
        Me.lbl_toppings.Name = "lbl_toppings"
        Me.lbl_toppings.Size = New System.Drawing.Size(437, 53)
        Me.lbl_toppings.TabIndex = 10
        Me.lbl_toppings.Text = "Toppings"
        Me.lbl_toppings.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl_cost_toppings
        '
        Me.lbl_cost_toppings.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_cost_toppings.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_cost_toppings.ForeColor = System.Drawing.Color.White
        Me.lbl_cost_toppings.Location = New System.Drawing.Point(165, 236)
        Me.lbl_cost_toppings.Name = "lbl_cost_toppings"
        Me.lbl_cost_toppings.Size = New System.Drawing.Size(247, 53)
        Me.lbl_cost_toppings.TabIndex = 11
        Me.lbl_cost_toppings.Text = "£0.00"
        Me.lbl_cost_toppings.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btn_mushrooms
        '
        Me.btn_mushrooms.BackColor = System.Drawing.Color.Orange
        Me.btn_mushrooms.FlatAppearance.BorderSize = 0
        Me.btn_mushrooms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_mushrooms.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_mushrooms.ForeColor = System.Drawing.Color.White
        Me.btn_mushrooms.Location = New System.Drawing.Point(165, 292)
        Me.btn_mushrooms.Name = "btn_mushrooms"
        Me.btn_mushrooms.Size = New System.Drawing.Size(149, 53)
        Me.btn_mushrooms.TabIndex = 12
        Me.btn_mushrooms.Text = "Mushrooms"
        Me.btn_mushrooms.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_mushrooms.UseVisualStyleBackColor = false
        '
        'btn_pepperoni
        '
        Me.btn_pepperoni.BackColor = System.Drawing.Color.Orange
        Me.btn_pepperoni.FlatAppearance.BorderSize = 0
        Me.btn_pepperoni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pepperoni.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_pepperoni.ForeColor = System.Drawing.Color.White
        Me.btn_pepperoni.Location = New System.Drawing.Point(320, 292)
        Me.btn_pepperoni.Name = "btn_pepperoni"
        Me.btn_pepperoni.Size = New System.Drawing.Size(138, 53)
        Me.btn_pepperoni.TabIndex = 13
        Me.btn_pepperoni.Text = "Pepperoni"
        Me.btn_pepperoni.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_pepperoni.UseVisualStyleBackColor = false
        '
        'btn_mozzarella
        '
        Me.btn_mozzarella.BackColor = System.Drawing.Color.Orange
        Me.btn_mozzarella.FlatAppearance.BorderSize = 0
        Me.btn_mozzarella.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_mozzarella.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_mozzarella.ForeColor = System.Drawing.Color.White
        Me.btn_mozzarella.Location = New System.Drawing.Point(464, 292)
        Me.btn_mozzarella.Name = "btn_mozzarella"
        Me.btn_mozzarella.Size = New System.Drawing.Size(138, 53)
        Me.btn_mozzarella.TabIndex = 14
        Me.btn_mozzarella.Text = "Mozzarella"
        Me.btn_mozzarella.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_mozzarella.UseVisualStyleBackColor = false
        '
        'btn_ham
        '
        Me.btn_ham.BackColor = System.Drawing.Color.Orange
        Me.btn_ham.FlatAppearance.BorderSize = 0
        Me.btn_ham.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_ham.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_ham.ForeColor = System.Drawing.Color.White
        Me.btn_ham.Location = New System.Drawing.Point(165, 348)
        Me.btn_ham.Name = "btn_ham"
        Me.btn_ham.Size = New System.Drawing.Size(80, 53)
        Me.btn_ham.TabIndex = 15
        Me.btn_ham.Text = "Ham"
        Me.btn_ham.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_ham.UseVisualStyleBackColor = false
        '
        'btn_chicken
        '
        Me.btn_chicken.BackColor = System.Drawing.Color.Orange
        Me.btn_chicken.FlatAppearance.BorderSize = 0
        Me.btn_chicken.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_chicken.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_chicken.ForeColor = System.Drawing.Color.White
        Me.btn_chicken.Location = New System.Drawing.Point(251, 348)
        Me.btn_chicken.Name = "btn_chicken"
        Me.btn_chicken.Size = New System.Drawing.Size(102, 53)
        Me.btn_chicken.TabIndex = 16
        Me.btn_chicken.Text = "Chicken"
        Me.btn_chicken.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_chicken.UseVisualStyleBackColor = false
        '
        'btn_pineapple
        '
        Me.btn_pineapple.BackColor = System.Drawing.Color.Orange
        Me.btn_pineapple.FlatAppearance.BorderSize = 0
        Me.btn_pineapple.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_pineapple.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_pineapple.ForeColor = System.Drawing.Color.White
        Me.btn_pineapple.Location = New System.Drawing.Point(359, 348)
        Me.btn_pineapple.Name = "btn_pineapple"
        Me.btn_pineapple.Size = New System.Drawing.Size(125, 53)
        Me.btn_pineapple.TabIndex = 17
        Me.btn_pineapple.Text = "Pineapple"
        Me.btn_pineapple.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_pineapple.UseVisualStyleBackColor = false
        '
        'btn_garlic
        '
        Me.btn_garlic.BackColor = System.Drawing.Color.Orange
        Me.btn_garlic.FlatAppearance.BorderSize = 0
        Me.btn_garlic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_garlic.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_garlic.ForeColor = System.Drawing.Color.White
        Me.btn_garlic.Location = New System.Drawing.Point(490, 348)
        Me.btn_garlic.Name = "btn_garlic"
        Me.btn_garlic.Size = New System.Drawing.Size(112, 53)
        Me.btn_garlic.TabIndex = 18
        Me.btn_garlic.Text = "Garlic"
        Me.btn_garlic.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_garlic.UseVisualStyleBackColor = false
        '
        'lbl_discount
        '
        Me.lbl_discount.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_discount.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_discount.ForeColor = System.Drawing.Color.White
        Me.lbl_discount.Location = New System.Drawing.Point(12, 154)
        Me.lbl_discount.Name = "lbl_discount"
        Me.lbl_discount.Size = New System.Drawing.Size(147, 53)
        Me.lbl_discount.TabIndex = 19
        Me.lbl_discount.Text = "Discount"
        Me.lbl_discount.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txt_discount
        '
        Me.txt_discount.BackColor = System.Drawing.Color.Orange
        Me.txt_discount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_discount.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_discount.ForeColor = System.Drawing.Color.White
        Me.txt_discount.Location = New System.Drawing.Point(41, 210)
        Me.txt_discount.Multiline = true
        Me.txt_discount.Name = "txt_discount"
        Me.txt_discount.Size = New System.Drawing.Size(118, 53)
        Me.txt_discount.TabIndex = 20
        Me.txt_discount.Text = "0"
        Me.txt_discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_customer
        '
        Me.lbl_customer.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_customer.Font = New System.Drawing.Font("Haettenschweiler", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_customer.ForeColor = System.Drawing.Color.White
        Me.lbl_customer.Location = New System.Drawing.Point(12, 266)
        Me.lbl_customer.Name = "lbl_customer"
        Me.lbl_customer.Size = New System.Drawing.Size(147, 53)
        Me.lbl_customer.TabIndex = 21
        Me.lbl_customer.Text = "Customer and Order Number"
        Me.lbl_customer.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txt_customer
        '
        Me.txt_customer.BackColor = System.Drawing.Color.Orange
        Me.txt_customer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_customer.Font = New System.Drawing.Font("Haettenschweiler", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_customer.ForeColor = System.Drawing.Color.White
        Me.txt_customer.Location = New System.Drawing.Point(12, 322)
        Me.txt_customer.MaxLength = 100
        Me.txt_customer.Multiline = true
        Me.txt_customer.Name = "txt_customer"
        Me.txt_customer.Size = New System.Drawing.Size(147, 53)
        Me.txt_customer.TabIndex = 22
        Me.txt_customer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn_discount
        '
        Me.btn_discount.BackColor = System.Drawing.Color.Orange
        Me.btn_discount.FlatAppearance.BorderSize = 0
        Me.btn_discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_discount.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_discount.ForeColor = System.Drawing.Color.White
        Me.btn_discount.Location = New System.Drawing.Point(12, 210)
        Me.btn_discount.Name = "btn_discount"
        Me.btn_discount.Size = New System.Drawing.Size(29, 53)
        Me.btn_discount.TabIndex = 23
        Me.btn_discount.Text = "£"
        Me.btn_discount.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_discount.UseVisualStyleBackColor = false
        '
        'txt_ordernumber
        '
        Me.txt_ordernumber.BackColor = System.Drawing.Color.Orange
        Me.txt_ordernumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_ordernumber.Font = New System.Drawing.Font("Haettenschweiler", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_ordernumber.ForeColor = System.Drawing.Color.White
        Me.txt_ordernumber.Location = New System.Drawing.Point(12, 381)
        Me.txt_ordernumber.Multiline = true
        Me.txt_ordernumber.Name = "txt_ordernumber"
        Me.txt_ordernumber.Size = New System.Drawing.Size(147, 20)
        Me.txt_ordernumber.TabIndex = 24
        Me.txt_ordernumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_order
        '
        Me.lbl_order.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_order.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_order.ForeColor = System.Drawing.Color.White
        Me.lbl_order.Location = New System.Drawing.Point(628, 12)
        Me.lbl_order.Name = "lbl_order"
        Me.lbl_order.Size = New System.Drawing.Size(348, 53)
        Me.lbl_order.TabIndex = 25
        Me.lbl_order.Text = "Order"
        Me.lbl_order.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txt_calculate
        '
        Me.txt_calculate.BackColor = System.Drawing.Color.White
        Me.txt_calculate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_calculate.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_calculate.ForeColor = System.Drawing.Color.Orange
        Me.txt_calculate.Location = New System.Drawing.Point(628, 68)
        Me.txt_calculate.Name = "txt_calculate"
        Me.txt_calculate.ReadOnly = true
        Me.txt_calculate.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txt_calculate.Size = New System.Drawing.Size(348, 277)
        Me.txt_calculate.TabIndex = 26
        Me.txt_calculate.Text = "Pizza Base:" & Global.Microsoft.VisualBasic.ChrW(10) & "--cost:" & Global.Microsoft.VisualBasic.ChrW(10) & "Pizza Size:" & Global.Microsoft.VisualBasic.ChrW(10) & "--cost:" & Global.Microsoft.VisualBasic.ChrW(10) & "Toppings:" & Global.Microsoft.VisualBasic.ChrW(10) & "--cost:" & Global.Microsoft.VisualBasic.ChrW(10) & "--discount:" & Global.Microsoft.VisualBasic.ChrW(10) & "TOTAL:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Customer:" & Global.Microsoft.VisualBasic.ChrW(10) & "Order N"& _ 
    "umber:"&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btn_calculate
        '
        Me.btn_calculate.BackColor = System.Drawing.Color.Orange
        Me.btn_calculate.FlatAppearance.BorderSize = 0
        Me.btn_calculate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_calculate.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_calculate.ForeColor = System.Drawing.Color.White
        Me.btn_calculate.Location = New System.Drawing.Point(628, 348)
        Me.btn_calculate.Name = "btn_calculate"
        Me.btn_calculate.Size = New System.Drawing.Size(112, 53)
        Me.btn_calculate.TabIndex = 27
        Me.btn_calculate.Text = "Calculate"
        Me.btn_calculate.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_calculate.UseVisualStyleBackColor = false
        Me.btn_calculate.Visible = false
        '
        'btn_save
        '
        Me.btn_save.BackColor = System.Drawing.Color.Orange
        Me.btn_save.FlatAppearance.BorderSize = 0
        Me.btn_save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_save.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_save.ForeColor = System.Drawing.Color.White
        Me.btn_save.Location = New System.Drawing.Point(746, 348)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(112, 53)
        Me.btn_save.TabIndex = 28
        Me.btn_save.Text = "Save"
        Me.btn_save.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_save.UseVisualStyleBackColor = false
        '
        'btn_load
        '
        Me.btn_load.BackColor = System.Drawing.Color.Orange
        Me.btn_load.FlatAppearance.BorderSize = 0
        Me.btn_load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_load.Font = New System.Drawing.Font("Haettenschweiler", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_load.ForeColor = System.Drawing.Color.White
        Me.btn_load.Location = New System.Drawing.Point(864, 348)
        Me.btn_load.Name = "btn_load"
        Me.btn_load.Size = New System.Drawing.Size(112, 53)
        Me.btn_load.TabIndex = 29
        Me.btn_load.Text = "Load"
        Me.btn_load.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_load.UseVisualStyleBackColor = false
        '
        'Timer1
        '
        Me.Timer1.Enabled = true
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(986, 411)
        Me.Controls.Add(Me.btn_load)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.btn_calculate)
        Me.Controls.Add(Me.txt_calculate)
        Me.Controls.Add(Me.lbl_order)
        Me.Controls.Add(Me.txt_ordernumber)
        Me.Controls.Add(Me.btn_discount)
        Me.Controls.Add(Me.txt_customer)
        Me.Controls.Add(Me.lbl_customer)
        Me.Controls.Add(Me.txt_discount)
        Me.Controls.Add(Me.lbl_discount)
        Me.Controls.Add(Me.btn_garlic)
        Me.Controls.Add(Me.btn_pineapple)
        Me.Controls.Add(Me.btn_chicken)
        Me.Controls.Add(Me.btn_ham)
        Me.Controls.Add(Me.btn_mozzarella)
        Me.Controls.Add(Me.btn_pepperoni)
        Me.Controls.Add(Me.btn_mushrooms)
        Me.Controls.Add(Me.lbl_cost_toppings)
        Me.Controls.Add(Me.lbl_toppings)
        Me.Controls.Add(Me.btn_size_small)
        Me.Controls.Add(Me.btn_size_big)
        Me.Controls.Add(Me.lbl_cost_size)
        Me.Controls.Add(Me.lbl_size)
        Me.Controls.Add(Me.btn_base_pan)
        Me.Controls.Add(Me.btn_base_stuffed)
        Me.Controls.Add(Me.lbl_cost_base)
        Me.Controls.Add(Me.btn_base_thin)
        Me.Controls.Add(Me.lbl_base)
        Me.Controls.Add(Me.pct_logo)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1002, 449)
        Me.MinimumSize = New System.Drawing.Size(1002, 449)
        Me.Name = "Form1"
        Me.Text = "Pizza Galore"
        CType(Me.pct_logo,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents pct_logo As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_base As System.Windows.Forms.Label
    Friend WithEvents btn_base_thin As System.Windows.Forms.Button
    Friend WithEvents lbl_cost_base As System.Windows.Forms.Label
    Friend WithEvents btn_base_stuffed As System.Windows.Forms.Button
    Friend WithEvents btn_base_pan As System.Windows.Forms.Button
    Friend WithEvents lbl_size As System.Windows.Forms.Label
    Friend WithEvents lbl_cost_size As System.Windows.Forms.Label
    Friend WithEvents btn_size_big As System.Windows.Forms.Button
    Friend WithEvents btn_size_small As System.Windows.Forms.Button
    Friend WithEvents lbl_toppings As System.Windows.Forms.Label
    Friend WithEvents lbl_cost_toppings As System.Windows.Forms.Label
    Friend WithEvents btn_mushrooms As System.Windows.Forms.Button
    Friend WithEvents btn_pepperoni As System.Windows.Forms.Button
    Friend WithEvents btn_mozzarella As System.Windows.Forms.Button
    Friend WithEvents btn_ham As System.Windows.Forms.Button
    Friend WithEvents btn_chicken As System.Windows.Forms.Button
    Friend WithEvents btn_pineapple As System.Windows.Forms.Button
    Friend WithEvents btn_garlic As System.Windows.Forms.Button
    Friend WithEvents lbl_discount As System.Windows.Forms.Label
    Friend WithEvents txt_discount As System.Windows.Forms.TextBox
    Friend WithEvents lbl_customer As System.Windows.Forms.Label
    Friend WithEvents txt_customer As System.Windows.Forms.TextBox
    Friend WithEvents btn_discount As System.Windows.Forms.Button
    Friend WithEvents txt_ordernumber As System.Windows.Forms.TextBox
    Friend WithEvents lbl_order As System.Windows.Forms.Label
    Friend WithEvents txt_calculate As System.Windows.Forms.RichTextBox
    Friend WithEvents btn_calculate As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_load As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
