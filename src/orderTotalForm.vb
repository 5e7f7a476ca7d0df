Public Class orderTotalForm
    Shared aninstance As orderTotalForm
    Public Shared ReadOnly Property Instance() As orderTotalForm
    '*get creates a new object if necessary 
    'and returns a reference to the object
        Get
            ' Built only on first use or after a close; other calls share one copy.
            If aninstance Is Nothing Then
               
                aninstance = New orderTotalForm()
            End If

            Instance = aninstance
        End Get
    End Property

    Private Sub orderTotalForm_FormClosing( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles Me.FormClosing

        ' Clearing this lets the next Instance call build a fresh form instead of returning the
        ' closed one.
        aninstance = Nothing

    End Sub

    Private Sub orderTotalForm_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
        ) Handles MyBase.Load
        ' Displays the subtotal in the label control
        orderTotalLabel.Text = CStr(OrderComputations.SubTotal)

    End Sub

End Class
