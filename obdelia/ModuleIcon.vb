''' <summary>
''' One module in ModuleOverview: a small box showing the module's address. ModuleOverview lays
''' the icons out in one row per loop, so each icon keeps a fixed size.
''' </summary>
Public Class ModuleIcon
    Inherits System.Windows.Forms.UserControl

    Private WithEvents lblAddress As New System.Windows.Forms.Label
    Private _address As Integer

    Public Property BusType As Integer
    Public Property CUType As Integer
    Public Property ModuleType As Integer

    Public Property Address() As Integer
        Get
            Return _address
        End Get
        Set(ByVal value As Integer)
            _address = value
            lblAddress.Text = value.ToString
        End Set
    End Property

    Public Sub New()
        lblAddress.Dock = System.Windows.Forms.DockStyle.Fill
        lblAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BackColor = System.Drawing.Color.White
        Me.Size = New System.Drawing.Size(32, 25)
        Me.Controls.Add(lblAddress)
    End Sub
End Class
