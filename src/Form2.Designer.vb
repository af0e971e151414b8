<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.lbl_orders = New System.Windows.Forms.Label()
        Me.txt_number = New System.Windows.Forms.TextBox()
        Me.lbl_ordernumber = New System.Windows.Forms.Label()
        Me.txt_order = New System.Windows.Forms.RichTextBox()
        Me.btn_find = New System.Windows.Forms.Button()
        Me.lbl_available = New System.Windows.Forms.Label()
        Me.btn_load = New System.Windows.Forms.Button()
        Me.txt_available = New System.Windows.Forms.RichTextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lbl_orders
        '
        Me.lbl_orders.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_orders.Font = New System.Drawing.Font("Haettenschweiler", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_orders.ForeColor = System.Drawing.Color.White
        Me.lbl_orders.Location = New System.Drawing.Point(12, 9)
        Me.lbl_orders.Name = "lbl_orders"
        Me.lbl_orders.Size = New System.Drawing.Size(348, 53)
        Me.lbl_orders.TabIndex = 26
        Me.lbl_orders.Text = "Orders"
        Me.lbl_orders.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txt_number
        '
        Me.txt_number.BackColor = System.Drawing.Color.Orange
        Me.txt_number.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_number.Font = New System.Drawing.Font("Haettenschweiler", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_number.ForeColor = System.Drawing.Color.White
        Me.txt_number.Location = New System.Drawing.Point(366, 65)
        Me.txt_number.Multiline = True
        Me.txt_number.Name = "txt_number"
        Me.txt_number.Size = New System.Drawing.Size(179, 53)
        Me.txt_number.TabIndex = 28
        Me.txt_number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_ordernumber
        '
        Me.lbl_ordernumber.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_ordernumber.Font = New System.Drawing.Font("Haettenschweiler", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ordernumber.ForeColor = System.Drawing.Color.White
        Me.lbl_ordernumber.Location = New System.Drawing.Point(366, 9)
        Me.lbl_ordernumber.Name = "lbl_ordernumber"
        Me.lbl_ordernumber.Size = New System.Drawing.Size(249, 53)
        Me.lbl_ordernumber.TabIndex = 29
        Me.lbl_ordernumber.Text = "Order Number"
        Me.lbl_ordernumber.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txt_order
        '
        Me.txt_order.BackColor = System.Drawing.Color.White
        Me.txt_order.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_order.Font = New System.Drawing.Font("Haettenschweiler", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_order.ForeColor = System.Drawing.Color.Orange
        Me.txt_order.Location = New System.Drawing.Point(12, 65)
        Me.txt_order.Name = "txt_order"
        Me.txt_order.ReadOnly = True
        Me.txt_order.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txt_order.Size = New System.Drawing.Size(348, 277)
        Me.txt_order.TabIndex = 30
        Me.txt_order.Text = "Pizza Base:" & Global.Microsoft.VisualBasic.ChrW(10) & "--cost:" & Global.Microsoft.VisualBasic.ChrW(10) & "Pizza Size:" & Global.Microsoft.VisualBasic.ChrW(10) & "--cost:" & Global.Microsoft.VisualBasic.ChrW(10) & "Toppings" & _
                      ":" & Global.Microsoft.VisualBasic.ChrW(10) & "--cost:" & Global.Microsoft.VisualBasic.ChrW(10) & "--discount:" & Global.Microsoft.VisualBasic.ChrW(10) & "TOTAL:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Customer:" & Global.Microsoft.VisualBasic.ChrW(10) & "Order " & _
                      "Number:" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btn_find
        '
        Me.btn_find.BackColor = System.Drawing.Color.Orange
        Me.btn_find.FlatAppearance.BorderSize = 0
        Me.btn_find.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_find.Font = New System.Drawing.Font("Haettenschweiler", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_find.ForeColor = System.Drawing.Color.White
        Me.btn_find.Location = New System.Drawing.Point(551, 65)
        Me.btn_find.Name = "btn_find"
        Me.btn_find.Size = New System.Drawing.Size(64, 53)
        Me.btn_find.TabIndex = 31
        Me.btn_find.Text = "FIND"
        Me.btn_find.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_find.UseVisualStyleBackColor = False
        '
        'lbl_available
        '
        Me.lbl_available.BackColor = System.Drawing.Color.LightCoral
        Me.lbl_available.Font = New System.Drawing.Font("Haettenschweiler", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_available.ForeColor = System.Drawing.Color.White
        Me.lbl_available.Location = New System.Drawing.Point(366, 121)
        Me.lbl_available.Name = "lbl_available"
        Me.lbl_available.Size = New System.Drawing.Size(249, 53)
        Me.lbl_available.TabIndex = 32
        Me.lbl_available.Text = "Available Orders"
        Me.lbl_available.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'btn_load
        '
        Me.btn_load.BackColor = System.Drawing.Color.Orange
        Me.btn_load.FlatAppearance.BorderSize = 0
        Me.btn_load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_load.Font = New System.Drawing.Font("Haettenschweiler", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_load.ForeColor = System.Drawing.Color.White
        Me.btn_load.Location = New System.Drawing.Point(12, 348)
        Me.btn_load.Name = "btn_load"
        Me.btn_load.Size = New System.Drawing.Size(348, 53)
        Me.btn_load.TabIndex = 33
        Me.btn_load.Text = "LOAD"
        Me.btn_load.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_load.UseVisualStyleBackColor = False
        '
        'txt_available
        '
        Me.txt_available.BackColor = System.Drawing.Color.White
        Me.txt_available.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_available.Font = New System.Drawing.Font("Haettenschweiler", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_available.ForeColor = System.Drawing.Color.Orange
        Me.txt_available.Location = New System.Drawing.Point(366, 177)
        Me.txt_available.Name = "txt_available"
        Me.txt_available.ReadOnly = True
        Me.txt_available.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txt_available.Size = New System.Drawing.Size(249, 224)
        Me.txt_available.TabIndex = 34
        Me.txt_available.Text = ""
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(627, 411)
        Me.Controls.Add(Me.txt_available)
        Me.Controls.Add(Me.btn_load)
        Me.Controls.Add(Me.lbl_available)
        Me.Controls.Add(Me.btn_find)
        Me.Controls.Add(Me.txt_order)
        Me.Controls.Add(Me.lbl_ordernumber)
        Me.Controls.Add(Me.txt_number)
        Me.Controls.Add(Me.lbl_orders)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(643, 449)
        Me.MinimumSize = New System.Drawing.Size(643, 449)
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.Text = "Pizza Galore"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_orders As System.Windows.Forms.Label
    Friend WithEvents txt_number As System.Windows.Forms.TextBox
    Friend WithEvents lbl_ordernumber As System.Windows.Forms.Label
    Friend WithEvents txt_order As System.Windows.Forms.RichTextBox
    Friend WithEvents btn_find As System.Windows.Forms.Button
    Friend WithEvents lbl_available As System.Windows.Forms.Label
    Friend WithEvents btn_load As System.Windows.Forms.Button
    Friend WithEvents txt_available As System.Windows.Forms.RichTextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
