Imports System.Linq
Imports System.Windows.Forms
Imports Chapter2_Sales
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the real Customer Order form; OrderComputations.SubTotal is Shared and runs across
' tests, so each test compares against the subtotal read before it acts.
Public Class CustomerOrderFormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new class instance per test, so each test gets its own order form, which is
    ''' shown right away in the constructor.
    ''' </summary>
    ReadOnly form As New customerOrderForm()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the matching forms first, because closing a form removes it from OpenForms
        ' while the loop is enumerating it.
        For Each summary As orderTotalForm In Application.OpenForms.OfType(Of orderTotalForm)().ToList()
            summary.Close()
        Next
        form.Close()
    End Sub

    ''' <summary>
    ''' Mimics a user typing both boxes and clicking Enter, so the form's own validation and
    ''' computation run.
    ''' </summary>
    Private Sub EnterItem(price As String, quantity As String)
        form.priceTextbox.Text = price
        form.quantityTextbox.Text = quantity
        form.EnterButton.PerformClick()
    End Sub

    <Fact>
    Public Sub Enter_ShowsExtendedPriceAndRunningSubtotal()
        Dim before As Decimal = OrderComputations.SubTotal
        EnterItem("10", "3")
        EnterItem("5", "2")
        ' The extended price label shows only the last item (5 * 2 = 10), while the subtotal adds
        ' both items, 30 + 10 = 40.
        Assert.Equal(10D.ToString("C2"), form.extendedPriceLabel.Text)
        Assert.Equal((before + 40D).ToString("C2"), form.subtotalLabel.Text)
        ' A price typed with the currency symbol is still accepted and adds 20, giving before +
        ' 60.
        EnterItem(10D.ToString("C"), "2")
        Assert.Equal((before + 60D).ToString("C2"), form.subtotalLabel.Text)
        ' A successful entry clears both boxes for the next item.
        Assert.Equal("", form.priceTextbox.Text)
        Assert.Equal("", form.quantityTextbox.Text)
    End Sub

    <Theory>
    <InlineData("", "2", True, "Price cannot be left blank.")>
    <InlineData("abc", "2", True, "Price must be a valid number.")>
    <InlineData("5", "", False, "Quantity cannot be left blank.")>
    <InlineData("5", "x", False, "Quantity must be a valid number.")>
    <InlineData("5", "2.5", False, "Quantity must be a valid number.")>
    <InlineData("0", "2", True, "Price must be greater than zero.")>
    <InlineData("5", "-1", False, "Quantity must be greater than zero.")>
    Public Sub Enter_RefusesBadInputBesideItsBox(price As String, quantity As String, onPrice As Boolean, message As String)
        Dim before As Decimal = OrderComputations.SubTotal
        EnterItem(price, quantity)
        ' Each error is attached to the box that failed, and a rejected entry changes neither the
        ' shared subtotal nor the quantity text.
        Dim box As TextBox = If(onPrice, form.priceTextbox, form.quantityTextbox)
        Assert.Equal(message, form.myErrorProvider.GetError(box))
        Assert.Equal(before, OrderComputations.SubTotal)
        Assert.Equal(quantity, form.quantityTextbox.Text)
    End Sub

    <Fact>
    Public Sub SeeTotal_BeforeAnyItemChargesShipping()
        ' The subtotal may already be non-zero from earlier tests, so the expected total adds only
        ' the UPS charge of 5.
        form.UPSRadioButton.Checked = True
        form.seeTotalButton.PerformClick()
        Assert.Equal(5D.ToString("C"), form.shippingLabel.Text)
        Assert.Equal((OrderComputations.SubTotal + 5D).ToString("C"), form.orderTotalLabel.Text)
    End Sub

    <Fact>
    Public Sub SeeTotal_ChargesShippingByCarrierAndArkansasTax()
        EnterItem("10", "3")
        form.seeTotalButton.PerformClick()
        ' Without a carrier, the error sits on the group box and no total is written.
        Assert.Equal("You must select a shipping method.", form.myErrorProvider.GetError(form.shippingGroupBox))
        Assert.Equal("", form.orderTotalLabel.Text)

        Dim subTotal As Decimal = OrderComputations.SubTotal
        For Each choice As Tuple(Of RadioButton, Decimal) In {
                Tuple.Create(form.UPSRadioButton, 5D),
                Tuple.Create(form.USPORadioButton, 3D),
                Tuple.Create(form.FedExRadioButton, 10D)}
            choice.Item1.Checked = True
            For Each resident As Boolean In {True, False}
                form.arResidentCheckBox.Checked = resident
                form.seeTotalButton.PerformClick()
                ' Tax is 7% of the subtotal alone, excluding shipping, and only for residents; for
                ' example, a subtotal of 30 gives 2.10.
                Dim tax As Decimal = If(resident, 0.07D * subTotal, 0D)
                Assert.Equal(choice.Item2.ToString("C"), form.shippingLabel.Text)
                Assert.Equal(tax.ToString("C"), form.taxLabel.Text)
                Assert.Equal((subTotal + choice.Item2 + tax).ToString("C"), form.orderTotalLabel.Text)
            Next
        Next
    End Sub

    <Fact>
    Public Sub SeeTotal_OpensSummaryFormOnlyWithShippingChosen()
        EnterItem("10", "3")
        form.seeTotalButton.PerformClick()
        ' The summary form must not open while the shipping error is showing.
        Assert.Empty(Application.OpenForms.OfType(Of orderTotalForm)())

        form.UPSRadioButton.Checked = True
        form.seeTotalButton.PerformClick()
        Dim first As orderTotalForm = orderTotalForm.Instance
        Assert.True(first.Visible)
        ' The summary label shows the subtotal through CStr, without currency formatting.
        Assert.Equal(CStr(OrderComputations.SubTotal), first.orderTotalLabel.Text)

        first.Close()
        form.seeTotalButton.PerformClick()
        ' After the first summary is closed, Instance hands back a new visible form instead of the
        ' closed one.
        Assert.NotSame(first, orderTotalForm.Instance)
        Assert.True(orderTotalForm.Instance.Visible)
    End Sub
End Class
