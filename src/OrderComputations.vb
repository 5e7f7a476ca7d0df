Option Strict On
Option Explicit On
Option Infer Off

''' <summary>
''' Each instance holds one item's price and quantity, while the subtotal is Shared, so every
''' instance adds into the same running total.
''' </summary>
Public Class OrderComputations

    Dim priceDecimal As Decimal
    Dim quantityInteger As Integer
    Dim extendedPriceDecimal As Decimal
    ''' <summary>
    ''' Nothing in this class resets this field, so it keeps growing for as long as the process
    ''' runs.
    ''' </summary>
    Shared subTotalDecimal As Decimal

    ''' <summary>
    ''' A zero or negative value throws with Source set to "Price" and leaves the previously stored
    ''' price unchanged.
    ''' </summary>
    WriteOnly Property Price() As Decimal
        Set(ByVal Value As Decimal)
            If Value > 0 Then
                priceDecimal = Value
            Else
                Throw New ApplicationException("Price must be greater than zero.") With {.Source = "Price"}
            End If
        End Set
    End Property
    WriteOnly Property Quantity() As Integer
        Set(ByVal Value As Integer)
            If Value > 0 Then
                quantityInteger = Value
            Else
                Throw New ApplicationException("Quantity must be greater than zero.") With {.Source = "Quantity"}
            End If
        End Set
    End Property
    ReadOnly Property ExtendedPrice() As Decimal
        Get
            Return extendedPriceDecimal
        End Get
    End Property
    Shared ReadOnly Property SubTotal() As Decimal
        Get
            Return subTotalDecimal
        End Get
    End Property
    ''' <summary>
    ''' Price and Quantity must be set first, because unset fields are still zero, which gives zero;
    ''' for example, 10 * 3 = 30.
    ''' </summary>
    Public Sub ComputeExtendedPrice()
        extendedPriceDecimal = priceDecimal * quantityInteger
    End Sub
    ''' <summary>
    ''' Calling this twice without recomputing adds the same extended price twice.
    ''' </summary>
    Public Sub ComputeSubTotal()
        subTotalDecimal += extendedPriceDecimal
    End Sub
End Class
