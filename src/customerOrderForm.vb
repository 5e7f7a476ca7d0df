' Windows Forms order entry screen that validates a price and a whole-number quantity, hands them
' to an AllOrderComputations object for the item's extended price and the running subtotal, and
' later turns a shipping choice and a residency flag into shipping, tax and total.
' enterButton_Click replaces MyOrder with a fresh object for each accepted item, so
' seeTotalButton_Click works on the object from the most recent entry. Input problems are shown
' through myErrorProvider, which each handler clears first so only the current problem is marked.
Option Explicit On
Option Strict On

Public Class customerOrderForm

    Dim MyOrder As New AllOrderComputations

    Private Sub enterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterButton.Click

        myErrorProvider.Clear()

        ' Checks run in order (price blank, price non-numeric, quantity blank, quantity not a
        ' whole number), so only the first problem is flagged and focused.
        If priceTextbox.Text = "" Then
            myErrorProvider.Clear()
            myErrorProvider.SetError(priceTextbox, "Price cannot be left blank.")
            priceTextbox.Focus()
        ElseIf Not IsNumeric(priceTextbox.Text) Then
            myErrorProvider.Clear()
            myErrorProvider.SetError(priceTextbox, "Price must be a valid number.")
            priceTextbox.Focus()
            priceTextbox.SelectAll()
        ElseIf quantityTextbox.Text = "" Then
            myErrorProvider.Clear()
            myErrorProvider.SetError(quantityTextbox, "Quantity cannot be left blank.")
            quantityTextbox.Focus()
        ElseIf Integer.TryParse(quantityTextbox.Text, Nothing) Then
            Dim MyExc As ApplicationException
            Try
                ' A new object is made for each accepted item, so no instance value from the
                ' previous entry carries over.
                MyOrder = New AllOrderComputations
                MyOrder.Price = CDec(priceTextbox.Text)
                MyOrder.Quantity = Integer.Parse(quantityTextbox.Text)
                MyOrder.ComputeExtendedPrice()
                MyOrder.ComputeSubTotal()
                ' "C2" formats as currency with two decimals, so 12.5 shows as $12.50 under a US
                ' culture.
                extendedPriceLabel.Text = MyOrder.ExtendedPrice.ToString("C2")
                ' SubTotal is reached through the type name, so it is shared and keeps
                ' accumulating across the fresh MyOrder objects.
                subtotalLabel.Text = OrderComputations.SubTotal.ToString("C2")
                priceTextbox.Clear()
                priceTextbox.Focus()
                quantityTextbox.Clear()
            Catch MyExc
                ' The exception's Source names the field at fault, so "Price" or "Quantity"
                ' decides which textbox gets the message, focus and selection.
                Select Case MyExc.Source
                    Case "Price"
                        myErrorProvider.Clear()
                        myErrorProvider.SetError(priceTextbox, MyExc.Message)
                        priceTextbox.Focus()
                        priceTextbox.SelectAll()
                    Case "Quantity"
                        myErrorProvider.Clear()
                        myErrorProvider.SetError(quantityTextbox, MyExc.Message)
                        quantityTextbox.Focus()
                        quantityTextbox.SelectAll()
                End Select
            End Try
        Else
            myErrorProvider.Clear()
            myErrorProvider.SetError(quantityTextbox, "Quantity must be a valid number.")
            quantityTextbox.Focus()
            quantityTextbox.SelectAll()
        End If

    End Sub

    Private Sub customerOrderForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub customerOrderForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub

    Private Sub seeTotalButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles seeTotalButton.Click

        Dim noSelection As Boolean = False

        myErrorProvider.Clear()

        ' The radio buttons map to codes 0 for UPS, 1 for USPO and 2 for FedEx. With none checked,
        ' the group box is flagged and nothing is calculated.
        If UPSRadioButton.Checked Then
            MyOrder.ShipChoice = 0
        ElseIf USPORadioButton.Checked Then
            MyOrder.ShipChoice = 1
        ElseIf FedExRadioButton.Checked Then
            MyOrder.ShipChoice = 2
        Else
            myErrorProvider.SetError(shippingGroupBox, "You must select a shipping method.")
            shippingGroupBox.Focus()
            noSelection = True
        End If

        If noSelection = False Then
            MyOrder.CalculateShipping()
            shippingLabel.Text = MyOrder.Shipping.ToString("C")
            ' ArkansasResident is set just before CalculateTax, so the object holds the checkbox
            ' state at click time when tax is computed.
            MyOrder.ArkansasResident = arResidentCheckBox.Checked
            MyOrder.CalculateTax()
            taxLabel.Text = MyOrder.Tax.ToString("C")
            MyOrder.TotalOrder()
            orderTotalLabel.Text = MyOrder.OrderTotal.ToString("C")
            ' The total form is shown only after the shipping, tax and total labels are filled.
            orderTotalForm.Instance.Show()

        End If

    End Sub

End Class
