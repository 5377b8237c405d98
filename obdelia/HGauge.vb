''' <summary>
''' Horizontal twin of VGauge: the red bar grows from the left by Value percent of the width.
''' </summary>
Public Class HGauge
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
        Label1.Width = Me.Width * Value / 100
    End Sub

    Private Sub HGauge_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ResizeGauge()
    End Sub
End Class
