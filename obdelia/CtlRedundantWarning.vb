''' <summary>
''' Warning shown by the channel and relay pages when the channel has a redundant channel.
''' </summary>
Public Class CtlRedundantWarning
    Inherits System.Windows.Forms.UserControl

    Private WithEvents lblWarning As New System.Windows.Forms.Label

    Public Sub New()
        lblWarning.Dock = System.Windows.Forms.DockStyle.Fill
        lblWarning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblWarning.ForeColor = System.Drawing.Color.Red
        lblWarning.Text = "This channel has a redundant channel."
        Me.Size = New System.Drawing.Size(280, 20)
        Me.Controls.Add(lblWarning)
    End Sub
End Class
