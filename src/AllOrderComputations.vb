' Extends the base order computations with shipping, tax and a grand total: callers set ShipChoice
' and ArkansasResident, then call CalculateShipping and CalculateTax before TotalOrder, which
' reads the stored results.
Option Strict On
Option Explicit On
Option Infer Off

Public Class AllOrderComputations
    Inherits OrderComputations

    Dim shippingChargeDecimal As Decimal
    Dim shipChoiceInteger As Integer
    Dim arkansasResidentBoolean As Boolean
    Dim taxDecimal As Decimal
    Dim orderTotalDecimal As Decimal

    ReadOnly Property Shipping() As Decimal
        Get
            Return shippingChargeDecimal
        End Get
    End Property
    WriteOnly Property ShipChoice() As Integer
        Set(ByVal Value As Integer)
            shipChoiceInteger = Value
        End Set
    End Property
    WriteOnly Property ArkansasResident() As Boolean
        Set(ByVal Value As Boolean)
            arkansasResidentBoolean = Value
        End Set
    End Property
    ReadOnly Property Tax() As Decimal
        Get
            Return taxDecimal
        End Get
    End Property
    ReadOnly Property OrderTotal() As Decimal
        Get
            Return orderTotalDecimal
        End Get
    End Property
    Public Sub CalculateShipping()
        ' Choice 0 charges 5, 1 charges 3 and 2 charges 10; any other value keeps the previous
        ' charge, which is 0 before any calculation.
        Select Case shipChoiceInteger
            Case 2
                shippingChargeDecimal = 10
            Case 1
                shippingChargeDecimal = 3
            Case 0
                shippingChargeDecimal = 5
        End Select
    End Sub

    Public Sub CalculateTax()
        If arkansasResidentBoolean = True Then
            ' For example, a SubTotal of 100 gives a tax of 7; non-residents get 0.
            taxDecimal = 0.07D * SubTotal
        Else
            taxDecimal = 0 * SubTotal
        End If
        'This state-specific constant value will need to change
        'if the application is used outside of Arkansas

    End Sub
    Public Sub TotalOrder()
        ' Adds whatever Shipping and Tax were last computed, so calling this before the two
        ' calculations adds zeros or stale values.
        orderTotalDecimal = SubTotal + Shipping + Tax
    End Sub
End Class
