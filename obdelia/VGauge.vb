''' <summary>
''' Shows Value as a percentage by sizing Label1 to that share of the control height, on each set
''' and paint.
''' </summary>
Public Class VGauge
    Private _value As Decimal
    Public Property Value() As Decimal
        Get
            Return _value
        End Get
        Set(ByVal value As Decimal)
            _value = value
            ResizeGauge()
        End Set
    End Property

    Private Sub ResizeGauge()
        ' For example, Value 25 on a 200 pixel control gives 50.
        Label1.Height = Me.Height * Value / 100
    End Sub

    Private Sub VGauge_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ResizeGauge()
    End Sub
End Class
