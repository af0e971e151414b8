''' <summary>
''' Builds a pizza order from button clicks and turns it into a priced text summary. Base and size
''' buttons each store a name and a price or multiplier in the form's fields, and highlight the
''' chosen button in Aqua. Topping buttons toggle on and off and keep a shared count and running
''' cost. A timer shows the calculate button only once a base, a size and at least two toppings are
''' set. The calculate handler then reads the discount box and the discount-mode button, prices the
''' order and writes the summary, which saving copies into a field other forms can read.
''' </summary>
Public Class Form1

    'PRIVATE VARIABLES (accessible only within this class)
    Private val_BASE As String
    ''' <summary>
    ''' Stays 0 until a base button is clicked; the timer treats 0 as no base chosen.
    ''' </summary>
    Private val_BASEcost As Decimal

    Private val_SIZE As String
    ''' <summary>
    ''' A multiplier on base plus toppings, not an amount: 1 for small, 1.4 for big, and 0 until
    ''' chosen, which keeps the calculate button hidden.
    ''' </summary>
    Private val_SIZEcost As Decimal

    ''' <summary>
    ''' Count of toppings currently highlighted; each toggle adds or removes one, and pricing needs
    ''' at least two.
    ''' </summary>
    Private val_TOPPINGS As Integer = 0
    ''' <summary>
    ''' Running topping total at 0.50 per topping, kept in step with val_TOPPINGS by the same
    ''' handlers, so three toppings give 1.50.
    ''' </summary>
    Private val_TOPPINGScost As Decimal = 0

    Private val_DISCOUNT As Boolean = False
    ''' <summary>
    ''' Filled from the discount box at calculation time; it holds pounds or a percentage depending
    ''' on the discount button's text.
    ''' </summary>
    Private val_DISCOUNTcost As Decimal = 0

    Private val_CUSTOMER As String
    Private val_ORDERNUMBER As String

    Private val_TOTAL As Decimal
    ''' <summary>
    ''' Multiplier that adds 20% VAT, which is why the summary's VAT share is total / 6 (0.2 / 1.2 =
    ''' 1/6).
    ''' </summary>
    Private val_VAT As Decimal = 1.2

    ''' <summary>
    ''' Friend so other forms in the assembly can read the saved summary.
    ''' </summary>
    Friend val_ORDER As String

    Private Sub btn_base_thin_Click(sender As Object, e As EventArgs) Handles btn_base_thin.Click 'Press a button! multiple-choice buttons, each button sets a value
        btn_base_thin.BackColor = Color.Aqua 'Update visually the selected value (each button is a different color) + remove color from others.
        btn_base_stuffed.BackColor = Color.Orange
        btn_base_pan.BackColor = Color.Orange
        val_BASE = "Thin" 'Here we set the value of val_BASE: This variable will then hold this value until the value is changed
        val_BASEcost = 6.99 'Here we set the value of val_BASEcost: This variable will then hold this value until the value is changed
        ' The label is a fixed string, so changing this price means updating both this line and
        ' val_BASEcost.
        lbl_cost_base.Text = "" & "£6.99"
    End Sub

    Private Sub btn_base_stuffed_Click(sender As Object, e As EventArgs) Handles btn_base_stuffed.Click
        btn_base_thin.BackColor = Color.Orange
        btn_base_stuffed.BackColor = Color.Aqua
        btn_base_pan.BackColor = Color.Orange
        val_BASE = "Stuffed Crust"
        val_BASEcost = 10.99
        lbl_cost_base.Text = "" & "£10.99"
    End Sub

    Private Sub btn_base_pan_Click(sender As Object, e As EventArgs) Handles btn_base_pan.Click
        btn_base_thin.BackColor = Color.Orange
        btn_base_stuffed.BackColor = Color.Orange
        btn_base_pan.BackColor = Color.Aqua
        val_BASE = "Pan"
        val_BASEcost = 8.99
        lbl_cost_base.Text = "" & "£8.99"
    End Sub

    ''' <summary>
    ''' Size stores a multiplier rather than a price, so its label shows it as x1.00.
    ''' </summary>
    Private Sub btn_size_small_Click(sender As Object, e As EventArgs) Handles btn_size_small.Click
        btn_size_small.BackColor = Color.Aqua
        btn_size_big.BackColor = Color.Orange
        val_SIZE = "Small"
        val_SIZEcost = 1
        lbl_cost_size.Text = "" & "x1.00"
    End Sub

    Private Sub btn_size_big_Click(sender As Object, e As EventArgs) Handles btn_size_big.Click
        btn_size_small.BackColor = Color.Orange
        btn_size_big.BackColor = Color.Aqua
        val_SIZE = "Big"
        val_SIZEcost = 1.4
        lbl_cost_size.Text = "" & "x1.40"
    End Sub

    Private Sub btn_discount_Click(sender As Object, e As EventArgs) Handles btn_discount.Click ' Discount switch button

        ' The button text is the only record of the discount mode; btn_calculate_Click picks its
        ' formula by comparing against exactly "%" or "£", and any other text makes both branches
        ' fail.
        If btn_discount.Text = "%" Then 'If the text on the button is % and you click it, the text becomes £...
            btn_discount.Text = "£" 'Changes button's text
        ElseIf btn_discount.Text = "£" Then 'If the text is £ and you click, the text becomes %
            btn_discount.Text = "%" 'Changes button's text
        End If

    End Sub

    ''' <summary>
    ''' Each of the seven topping handlers follows this same pattern with steps of 1 and 0.50, so
    ''' changing the topping price means changing it in all seven.
    ''' </summary>
    Private Sub btn_mushrooms_Click(sender As Object, e As EventArgs) Handles btn_mushrooms.Click
        ' The button colour is the topping's selected state: Orange means off, and any other
        ' colour is treated as on, so a click then turns it off and subtracts.
        If btn_mushrooms.BackColor = Color.Orange Then 'Two same-states, one color/one each, buttons: Each buttons uses the same toppings count and toppings costs = same color
            btn_mushrooms.BackColor = Color.Aqua
            val_TOPPINGS = val_TOPPINGS + 1
            val_TOPPINGScost = val_TOPPINGScost + 0.5
        Else
            btn_mushrooms.BackColor = Color.Orange
            val_TOPPINGS = val_TOPPINGS - 1
            val_TOPPINGScost = val_TOPPINGScost - 0.5
        End If

        ' Refreshed after either branch so the label always matches val_TOPPINGScost.
        lbl_cost_toppings.Text = "£" & val_TOPPINGScost
    End Sub

    Private Sub btn_pepperoni_Click(sender As Object, e As EventArgs) Handles btn_pepperoni.Click
        If btn_pepperoni.BackColor = Color.Orange Then
            btn_pepperoni.BackColor = Color.Aqua
            val_TOPPINGS = val_TOPPINGS + 1
            val_TOPPINGScost = val_TOPPINGScost + 0.5
        Else
            btn_pepperoni.BackColor = Color.Orange
            val_TOPPINGS = val_TOPPINGS - 1
            val_TOPPINGScost = val_TOPPINGScost - 0.5
        End If
        lbl_cost_toppings.Text = "£" & val_TOPPINGScost
    End Sub

    Private Sub btn_mozzarella_Click(sender As Object, e As EventArgs) Handles btn_mozzarella.Click
        If btn_mozzarella.BackColor = Color.Orange Then
            btn_mozzarella.BackColor = Color.Aqua
            val_TOPPINGS = val_TOPPINGS + 1
            val_TOPPINGScost = val_TOPPINGScost + 0.5
        Else
            btn_mozzarella.BackColor = Color.Orange
            val_TOPPINGS = val_TOPPINGS - 1
            val_TOPPINGScost = val_TOPPINGScost - 0.5
        End If

        lbl_cost_toppings.Text = "£" & val_TOPPINGScost
    End Sub

    Private Sub btn_ham_Click(sender As Object, e As EventArgs) Handles btn_ham.Click
        If btn_ham.BackColor = Color.Orange Then
            btn_ham.BackColor = Color.Aqua
            val_TOPPINGS = val_TOPPINGS + 1
            val_TOPPINGScost = val_TOPPINGScost + 0.5
        Else
            btn_ham.BackColor = Color.Orange
            val_TOPPINGS = val_TOPPINGS - 1
            val_TOPPINGScost = val_TOPPINGScost - 0.5
        End If

        lbl_cost_toppings.Text = "£" & val_TOPPINGScost
    End Sub

    Private Sub btn_chicken_Click(sender As Object, e As EventArgs) Handles btn_chicken.Click
        If btn_chicken.BackColor = Color.Orange Then
            btn_chicken.BackColor = Color.Aqua
            val_TOPPINGS = val_TOPPINGS + 1
            val_TOPPINGScost = val_TOPPINGScost + 0.5
        Else
            btn_chicken.BackColor = Color.Orange
            val_TOPPINGS = val_TOPPINGS - 1
            val_TOPPINGScost = val_TOPPINGScost - 0.5
        End If

        lbl_cost_toppings.Text = "£" & val_TOPPINGScost
    End Sub

    Private Sub btn_pineapple_Click(sender As Object, e As EventArgs) Handles btn_pineapple.Click
        If btn_pineapple.BackColor = Color.Orange Then
            btn_pineapple.BackColor = Color.Aqua
            val_TOPPINGS = val_TOPPINGS + 1
            val_TOPPINGScost = val_TOPPINGScost + 0.5
        Else
            btn_pineapple.BackColor = Color.Orange
            val_TOPPINGS = val_TOPPINGS - 1
            val_TOPPINGScost = val_TOPPINGScost - 0.5
        End If

        lbl_cost_toppings.Text = "£" & val_TOPPINGScost
    End Sub

    Private Sub btn_garlic_Click(sender As Object, e As EventArgs) Handles btn_garlic.Click
        If btn_garlic.BackColor = Color.Orange Then
            btn_garlic.BackColor = Color.Aqua
            val_TOPPINGS = val_TOPPINGS + 1
            val_TOPPINGScost = val_TOPPINGScost + 0.5
        Else
            btn_garlic.BackColor = Color.Orange
            val_TOPPINGS = val_TOPPINGS - 1
            val_TOPPINGScost = val_TOPPINGScost - 0.5
        End If

        lbl_cost_toppings.Text = "£" & val_TOPPINGScost
    End Sub

    Private Sub btn_calculate_Click(sender As Object, e As EventArgs) Handles btn_calculate.Click
        ' Both branches need at least two toppings and a numeric discount box; if the box is empty
        ' or not a number, neither branch runs and the summary keeps its old text. The base and
        ' size checks are left to the timer, which hides this button until both are set.
        If btn_discount.Text = "£" And val_TOPPINGS >= 2 And IsNumeric(txt_discount.Text) = True Then 'Here we use a IF to determine what equation will be used: if a certain condition is met

            ' Implicit conversion of the text to Decimal; IsNumeric in the condition is checked
            ' first, so text such as "abc" never reaches this line.
            val_DISCOUNTcost = txt_discount.Text
            val_CUSTOMER = txt_customer.Text
            val_ORDERNUMBER = txt_ordernumber.Text
            ' Pounds come off after the size multiplier and before VAT. For stuffed crust, three
            ' toppings, big and £2 off: (10.99 + 1.50) * 1.4 = 17.486, minus 2 = 15.486, times 1.2
            ' = 18.5832.
            val_TOTAL = ((val_BASEcost + val_TOPPINGScost) * val_SIZEcost - val_DISCOUNTcost) * val_VAT ' If customer inputs a pounds discount, the total is calculated by subtraction
            ' The VAT share shown is val_TOTAL / 6, which is 3.0972 in that example; values are
            ' concatenated without formatting, so they can show many decimal places.
            txt_calculate.Text = "Pizza Base: " & val_BASE & vbNewLine & _
                                 "--cost: " & val_BASEcost & vbNewLine & _
                                 "Pizza Size: " & val_SIZE & vbNewLine & _
                                 "--cost: " & val_SIZEcost & vbNewLine & _
                                 "Toppings: " & val_TOPPINGS & vbNewLine & _
                                 "--cost: " & val_TOPPINGScost & vbNewLine & _
                                 "--discount: " & "£" & val_DISCOUNTcost & vbNewLine & _
                                 "TOTAL: " & val_TOTAL & " (VAT included = " & "£" & val_TOTAL / 6 & ")" & vbNewLine & vbNewLine & _
                                 "Customer: " & val_CUSTOMER & vbNewLine & _
                                 "Order Number: " & val_ORDERNUMBER

        ElseIf btn_discount.Text = "%" And val_TOPPINGS >= 2 And IsNumeric(txt_discount.Text) = True Then

            ' Here the box holds a percentage, so 10 means 10% off.
            val_DISCOUNTcost = txt_discount.Text
            val_CUSTOMER = txt_customer.Text
            val_ORDERNUMBER = txt_ordernumber.Text
            ' For the same pizza at 10%: (10.99 + 1.50) * 1.4 * (1 - 10 * 0.01) * 1.2 = 18.88488.
            val_TOTAL = (val_BASEcost + val_TOPPINGScost) * val_SIZEcost * (1 - val_DISCOUNTcost * 0.01) * val_VAT ' Instead, if the customer selects a percentage discount, it is calculated accordingly
            ' Same layout as the pounds summary, except that the discount line ends in % instead
            ' of starting with £.
            txt_calculate.Text = "Pizza Base: " & val_BASE & vbNewLine & _
                     "--cost: " & val_BASEcost & vbNewLine & _
                     "Pizza Size: " & val_SIZE & vbNewLine & _
                     "--cost: " & val_SIZEcost & vbNewLine & _
                     "Toppings: " & val_TOPPINGS & vbNewLine & _
                     "--cost: " & val_TOPPINGScost & vbNewLine & _
                     "--discount: " & val_DISCOUNTcost & "%" & vbNewLine & _
                     "TOTAL: " & val_TOTAL & " (VAT included = " & "£" & val_TOTAL / 6 & ")" & vbNewLine & vbNewLine & _
                     "Customer: " & val_CUSTOMER & vbNewLine & _
                     "Order Number: " & val_ORDERNUMBER
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btn_load_Click(sender As Object, e As EventArgs) Handles btn_load.Click
        ' Opens Form2 through its default instance without closing or hiding this form.
        Form2.Show()
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        ' Copies whatever the summary box holds into val_ORDER, even if Calculate has not been
        ' pressed yet.
        val_ORDER = txt_calculate.Text
    End Sub

    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick 'If you are buying at least 2 toppings AND have chosen a size AND have chosen the base: Calculate button appears

        ' Checked on every tick, so the button hides again if toppings drop below two;
        ' val_TOPPINGS > 1 is the same rule as the >= 2 check in btn_calculate_Click.
        If val_TOPPINGS > 1 And val_BASEcost <> 0 And val_SIZEcost <> 0 Then
            btn_calculate.Visible = True
        Else
            btn_calculate.Visible = False
        End If

    End Sub

    Private Sub txt_discount_TextChanged(sender As Object, e As EventArgs) Handles txt_discount.TextChanged

    End Sub

    Private Sub txt_calculate_TextChanged(sender As Object, e As EventArgs) Handles txt_calculate.TextChanged

    End Sub

End Class
