<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program's own default instances, shown and clicked as a user would; each test starts fresh.
Public Class OrderWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so this field reads the default
    ''' Form1 afresh every time. Dispose clears that default instance, so each test gets a fresh
    ''' form.
    ''' </summary>
    Private ReadOnly order As Form1 = Global.Pizza_Galore.My.MyProject.Forms.Form1

    Public Sub New()
        order.Show()
    End Sub

    ''' <summary>
    ''' Assigning Nothing to a My.Forms default instance disposes that form, and the next access
    ''' creates a new one. Form2 is cleared as well, because the Load tests open it through its
    ''' default instance.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Global.Pizza_Galore.My.MyProject.Forms.Form2 = Nothing
        Global.Pizza_Galore.My.MyProject.Forms.Form1 = Nothing
    End Sub

    ' Pumps the message loop, so that the timers tick, until the condition holds or two seconds pass.
    Private Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
        ' The form's timers only tick while messages are pumped, so a plain sleep would never see
        ' the condition change.
        Dim deadline = DateTime.Now.AddSeconds(2)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        ' The condition is checked again after the loop, so a condition that turns true at the
        ' deadline still counts. A condition that never holds makes the caller wait the full two
        ' seconds.
        Return condition()
    End Function

    ' Stuffed Crust, Big, three toppings, then Calculate once it shows.
    Private Sub Calculate(discount As String, Optional sign As String = "£")
        order.btn_base_stuffed.PerformClick()
        order.btn_size_big.PerformClick()
        order.btn_ham.PerformClick()
        order.btn_chicken.PerformClick()
        order.btn_garlic.PerformClick()
        ' The discount button flips between "£" and "%" on each click, so it is clicked only when
        ' its current text differs from the sign wanted.
        If order.btn_discount.Text <> sign Then order.btn_discount.PerformClick()
        order.txt_discount.Text = discount
        order.txt_customer.Text = "Ann"
        order.txt_ordernumber.Text = "42"
        ' The Calculate button appears only after a timer tick, so the helper waits for it before
        ' clicking.
        Assert.True(WaitFor(Function() order.btn_calculate.Visible))
        order.btn_calculate.PerformClick()
    End Sub

    <Fact>
    Public Sub StartsWithLogoAndIcon()
        Assert.NotNull(order.pct_logo.Image)
        Assert.NotNull(order.Icon)
        Assert.Equal("Pizza Galore", order.Text)
    End Sub

    <Fact>
    Public Sub ChoosingABaseMarksOnlyIt()
        order.btn_base_thin.PerformClick()
        order.btn_base_pan.PerformClick()
        Assert.Equal("£8.99", order.lbl_cost_base.Text)
        Assert.Equal(Color.Aqua, order.btn_base_pan.BackColor)
        Assert.Equal(Color.Orange, order.btn_base_thin.BackColor)
        Assert.Equal(Color.Orange, order.btn_base_stuffed.BackColor)
    End Sub

    <Fact>
    Public Sub ChoosingASizeShowsItsMultiplier()
        order.btn_size_big.PerformClick()
        Assert.Equal("x1.40", order.lbl_cost_size.Text)
    End Sub

    <Fact>
    Public Sub ToppingsAddAndASecondClickTakesOneOff()
        order.btn_mushrooms.PerformClick()
        order.btn_pepperoni.PerformClick()
        order.btn_mozzarella.PerformClick()
        ' Three toppings give £1.5 and two give £1, which is £0.50 per topping.
        Assert.Equal("£1.5", order.lbl_cost_toppings.Text)
        order.btn_pepperoni.PerformClick()
        Assert.Equal("£1", order.lbl_cost_toppings.Text)
    End Sub

    <Fact>
    Public Sub DiscountSwitchTogglesPoundAndPercent()
        order.btn_discount.PerformClick()
        Assert.Equal("%", order.btn_discount.Text)
        order.btn_discount.PerformClick()
        Assert.Equal("£", order.btn_discount.Text)
    End Sub

    <Fact>
    Public Sub CalculateShowsOnlyForACompleteOrder()
        order.btn_base_thin.PerformClick()
        order.btn_size_small.PerformClick()
        order.btn_pineapple.PerformClick()
        ' Expecting False means this wait runs the whole two seconds, with one topping still too
        ' few.
        Assert.False(WaitFor(Function() order.btn_calculate.Visible))
        order.btn_mushrooms.PerformClick()
        Assert.True(WaitFor(Function() order.btn_calculate.Visible))
    End Sub

    <Fact>
    Public Sub CalculateWithAPoundDiscount()
        Calculate("2")
        ' The VAT shown is one sixth of the total: 18.5832 / 6 = 3.0972, and in the percent case
        ' 18.88488 / 6 = 3.14748.
        Assert.Contains("TOTAL: 18.5832 (VAT included = £3.0972)", order.txt_calculate.Text)
        Assert.Contains("--discount: £2", order.txt_calculate.Text)
        Assert.Contains("Customer: Ann", order.txt_calculate.Text)
        Assert.Contains("Order Number: 42", order.txt_calculate.Text)
    End Sub

    <Fact>
    Public Sub CalculateWithAPercentDiscountIncludesVAT()
        Calculate("10", "%")
        Assert.Contains("TOTAL: 18.88488 (VAT included = £3.14748)", order.txt_calculate.Text)
        Assert.Contains("--discount: 10%", order.txt_calculate.Text)
    End Sub

    <Fact>
    Public Sub ADiscountThatIsNotANumberLeavesTheSummary()
        ' The text is captured before Calculate, so the check proves the click changed nothing.
        Dim before = order.txt_calculate.Text
        Calculate("")
        Assert.Equal(before, order.txt_calculate.Text)
    End Sub

    <Fact>
    Public Sub LoadOpensTheOrdersWindowWithTheOrderNumber()
        order.txt_ordernumber.Text = "42"
        order.btn_load.PerformClick()
        Dim orders = Global.Pizza_Galore.My.MyProject.Forms.Form2
        Assert.True(orders.Visible)
        ' The orders window fills its available field after it opens, so the test waits for it.
        Assert.True(WaitFor(Function() orders.txt_available.Text = "42"))
        Dim before = orders.txt_order.Text
        orders.txt_number.Text = "7"
        orders.btn_load.PerformClick()
        ' Loading order number 7 is expected to leave the order text as it was.
        Assert.Equal(before, orders.txt_order.Text)
    End Sub

    <Fact>
    Public Sub LoadShowsTheSavedOrderNotTheCurrentOne()
        Calculate("2")
        Dim saved = order.txt_calculate.Text
        order.btn_save.PerformClick()
        ' A new discount and a second Calculate change the live summary. This makes the final
        ' equality prove that Load returns what Save stored, not the current text.
        order.txt_discount.Text = "3"
        order.btn_calculate.PerformClick()
        Assert.NotEqual(saved, order.txt_calculate.Text)
        order.btn_load.PerformClick()
        Dim orders = Global.Pizza_Galore.My.MyProject.Forms.Form2
        orders.txt_number.Text = "42"
        orders.btn_load.PerformClick()
        Assert.Equal(saved, orders.txt_order.Text)
    End Sub

End Class
