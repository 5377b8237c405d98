''' <summary>
''' The small window ExportToExcel shows while it fills the workbook: its caption names the part
''' being written and pgbConf counts the rows.
''' </summary>
Public Class FormProgressbar
  Inherits System.Windows.Forms.Form

  Friend WithEvents pgbConf As System.Windows.Forms.ProgressBar

  Public Sub New()
    Me.pgbConf = New System.Windows.Forms.ProgressBar()
    Me.SuspendLayout()
    Me.pgbConf.Location = New System.Drawing.Point(12, 12)
    Me.pgbConf.Size = New System.Drawing.Size(360, 23)
    Me.ClientSize = New System.Drawing.Size(384, 47)
    Me.Controls.Add(Me.pgbConf)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Export"
    Me.ResumeLayout(False)
  End Sub

End Class
