<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EventsOverview
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.uxImgOv = New System.Windows.Forms.PictureBox()
        Me.uxImgA1 = New System.Windows.Forms.PictureBox()
        Me.uxImgA2 = New System.Windows.Forms.PictureBox()
        Me.uxImgA3 = New System.Windows.Forms.PictureBox()
        Me.uxImgFlt = New System.Windows.Forms.PictureBox()
        Me.uxImgUndr = New System.Windows.Forms.PictureBox()
        Me.uxOverrange = New System.Windows.Forms.Label()
        Me.uxAlarm1 = New System.Windows.Forms.Label()
        Me.uxAlarm2 = New System.Windows.Forms.Label()
        Me.uxAlarm3 = New System.Windows.Forms.Label()
        Me.uxFault = New System.Windows.Forms.Label()
        Me.uxUnderscale = New System.Windows.Forms.Label()
        CType(Me.uxImgOv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxImgA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxImgA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxImgA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxImgFlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxImgUndr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Overrange"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Alarm 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Alarm 2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Alarm 3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Fault"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Underscale"
        '
        'uxImgOv
        '
        Me.uxImgOv.Image = Global.My.Resources.Resources.event_connector
        Me.uxImgOv.Location = New System.Drawing.Point(75, 0)
        Me.uxImgOv.Name = "uxImgOv"
        Me.uxImgOv.Size = New System.Drawing.Size(34, 21)
        Me.uxImgOv.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxImgOv.TabIndex = 1
        Me.uxImgOv.TabStop = False
        '
        'uxImgA1
        '
        Me.uxImgA1.Image = Global.My.Resources.Resources.event_connector
        Me.uxImgA1.Location = New System.Drawing.Point(75, 20)
        Me.uxImgA1.Name = "uxImgA1"
        Me.uxImgA1.Size = New System.Drawing.Size(34, 21)
        Me.uxImgA1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxImgA1.TabIndex = 1
        Me.uxImgA1.TabStop = False
        '
        'uxImgA2
        '
        Me.uxImgA2.Image = Global.My.Resources.Resources.event_connector
        Me.uxImgA2.Location = New System.Drawing.Point(75, 40)
        Me.uxImgA2.Name = "uxImgA2"
        Me.uxImgA2.Size = New System.Drawing.Size(34, 21)
        Me.uxImgA2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxImgA2.TabIndex = 1
        Me.uxImgA2.TabStop = False
        '
        'uxImgA3
        '
        Me.uxImgA3.Image = Global.My.Resources.Resources.event_connector
        Me.uxImgA3.Location = New System.Drawing.Point(75, 60)
        Me.uxImgA3.Name = "uxImgA3"
        Me.uxImgA3.Size = New System.Drawing.Size(34, 21)
        Me.uxImgA3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxImgA3.TabIndex = 1
        Me.uxImgA3.TabStop = False
        '
        'uxImgFlt
        '
        Me.uxImgFlt.Image = Global.My.Resources.Resources.event_connector
        Me.uxImgFlt.Location = New System.Drawing.Point(75, 80)
        Me.uxImgFlt.Name = "uxImgFlt"
        Me.uxImgFlt.Size = New System.Drawing.Size(34, 21)
        Me.uxImgFlt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxImgFlt.TabIndex = 1
        Me.uxImgFlt.TabStop = False
        '
        'uxImgUndr
        '
        Me.uxImgUndr.Image = Global.My.Resources.Resources.event_connector
        Me.uxImgUndr.Location = New System.Drawing.Point(75, 100)
        Me.uxImgUndr.Name = "uxImgUndr"
        Me.uxImgUndr.Size = New System.Drawing.Size(34, 21)
        Me.uxImgUndr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxImgUndr.TabIndex = 1
        Me.uxImgUndr.TabStop = False
        '
        'uxOverrange
        '
        Me.uxOverrange.AutoSize = True
        Me.uxOverrange.Location = New System.Drawing.Point(125, 4)
        Me.uxOverrange.Name = "uxOverrange"
        Me.uxOverrange.Size = New System.Drawing.Size(57, 13)
        Me.uxOverrange.TabIndex = 0
        Me.uxOverrange.Text = "Overrange"
        '
        'uxAlarm1
        '
        Me.uxAlarm1.AutoSize = True
        Me.uxAlarm1.Location = New System.Drawing.Point(125, 24)
        Me.uxAlarm1.Name = "uxAlarm1"
        Me.uxAlarm1.Size = New System.Drawing.Size(42, 13)
        Me.uxAlarm1.TabIndex = 0
        Me.uxAlarm1.Text = "Alarm 1"
        '
        'uxAlarm2
        '
        Me.uxAlarm2.AutoSize = True
        Me.uxAlarm2.Location = New System.Drawing.Point(125, 44)
        Me.uxAlarm2.Name = "uxAlarm2"
        Me.uxAlarm2.Size = New System.Drawing.Size(42, 13)
        Me.uxAlarm2.TabIndex = 0
        Me.uxAlarm2.Text = "Alarm 2"
        '
        'uxAlarm3
        '
        Me.uxAlarm3.AutoSize = True
        Me.uxAlarm3.Location = New System.Drawing.Point(125, 64)
        Me.uxAlarm3.Name = "uxAlarm3"
        Me.uxAlarm3.Size = New System.Drawing.Size(42, 13)
        Me.uxAlarm3.TabIndex = 0
        Me.uxAlarm3.Text = "Alarm 3"
        '
        'uxFault
        '
        Me.uxFault.AutoSize = True
        Me.uxFault.Location = New System.Drawing.Point(125, 84)
        Me.uxFault.Name = "uxFault"
        Me.uxFault.Size = New System.Drawing.Size(30, 13)
        Me.uxFault.TabIndex = 0
        Me.uxFault.Text = "Fault"
        '
        'uxUnderscale
        '
        Me.uxUnderscale.AutoSize = True
        Me.uxUnderscale.Location = New System.Drawing.Point(125, 104)
        Me.uxUnderscale.Name = "uxUnderscale"
        Me.uxUnderscale.Size = New System.Drawing.Size(61, 13)
        Me.uxUnderscale.TabIndex = 0
        Me.uxUnderscale.Text = "Underscale"
        '
        'EventsOverview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.uxUnderscale)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.uxFault)
        Me.Controls.Add(Me.uxAlarm3)
        Me.Controls.Add(Me.uxImgOv)
        Me.Controls.Add(Me.uxAlarm2)
        Me.Controls.Add(Me.uxImgUndr)
        Me.Controls.Add(Me.uxAlarm1)
        Me.Controls.Add(Me.uxOverrange)
        Me.Controls.Add(Me.uxImgA1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.uxImgA2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.uxImgA3)
        Me.Controls.Add(Me.uxImgFlt)
        Me.Name = "EventsOverview"
        Me.Size = New System.Drawing.Size(270, 123)
        CType(Me.uxImgOv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxImgA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxImgA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxImgA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxImgFlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxImgUndr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents uxImgOv As System.Windows.Forms.PictureBox
    Friend WithEvents uxImgA1 As System.Windows.Forms.PictureBox
    Friend WithEvents uxImgA2 As System.Windows.Forms.PictureBox
    Friend WithEvents uxImgA3 As System.Windows.Forms.PictureBox
    Friend WithEvents uxImgFlt As System.Windows.Forms.PictureBox
    Friend WithEvents uxImgUndr As System.Windows.Forms.PictureBox
    Friend WithEvents uxOverrange As System.Windows.Forms.Label
    Friend WithEvents uxAlarm1 As System.Windows.Forms.Label
    Friend WithEvents uxAlarm2 As System.Windows.Forms.Label
    Friend WithEvents uxAlarm3 As System.Windows.Forms.Label
    Friend WithEvents uxFault As System.Windows.Forms.Label
    Friend WithEvents uxUnderscale As System.Windows.Forms.Label

End Class
