<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtlSogliaEditor
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxTrack = New System.Windows.Forms.TrackBar()
        Me.uxValue = New System.Windows.Forms.NumericUpDown()
        Me.uxLatch = New LatchButton()
        CType(Me.uxTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxTrack
        '
        Me.uxTrack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uxTrack.Name = "uxTrack"
        Me.uxTrack.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.uxTrack.TickStyle = System.Windows.Forms.TickStyle.None
        Me.uxTrack.TabIndex = 0
        '
        'uxValue
        '
        Me.uxValue.DecimalPlaces = 2
        Me.uxValue.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uxValue.Name = "uxValue"
        Me.uxValue.TabIndex = 1
        '
        'uxLatch
        '
        Me.uxLatch.Dock = System.Windows.Forms.DockStyle.Top
        Me.uxLatch.Name = "uxLatch"
        Me.uxLatch.Size = New System.Drawing.Size(60, 20)
        Me.uxLatch.TabIndex = 2
        '
        'CtlSogliaEditor
        '
        Me.Controls.Add(Me.uxTrack)
        Me.Controls.Add(Me.uxValue)
        Me.Controls.Add(Me.uxLatch)
        Me.Name = "CtlSogliaEditor"
        Me.Size = New System.Drawing.Size(60, 150)
        CType(Me.uxTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxTrack As System.Windows.Forms.TrackBar
    Friend WithEvents uxValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents uxLatch As LatchButton

End Class
