<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LOOPOverview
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LOOPOverview))
        Me.uxChan1 = New System.Windows.Forms.Label()
        Me.uxChan2 = New System.Windows.Forms.Label()
        Me.uxChan3 = New System.Windows.Forms.Label()
        Me.uxChan4 = New System.Windows.Forms.Label()
        Me.uxChan5 = New System.Windows.Forms.Label()
        Me.uxChan7 = New System.Windows.Forms.Label()
        Me.uxChan6 = New System.Windows.Forms.Label()
        Me.uxChan8 = New System.Windows.Forms.Label()
        Me.uxChan9 = New System.Windows.Forms.Label()
        Me.uxChan13 = New System.Windows.Forms.Label()
        Me.uxChan11 = New System.Windows.Forms.Label()
        Me.uxChan15 = New System.Windows.Forms.Label()
        Me.uxChan10 = New System.Windows.Forms.Label()
        Me.uxChan14 = New System.Windows.Forms.Label()
        Me.uxChan12 = New System.Windows.Forms.Label()
        Me.uxChan16 = New System.Windows.Forms.Label()
        Me.uxChan17 = New System.Windows.Forms.Label()
        Me.uxChan25 = New System.Windows.Forms.Label()
        Me.uxChan21 = New System.Windows.Forms.Label()
        Me.uxChan29 = New System.Windows.Forms.Label()
        Me.uxChan19 = New System.Windows.Forms.Label()
        Me.uxChan27 = New System.Windows.Forms.Label()
        Me.uxChan23 = New System.Windows.Forms.Label()
        Me.uxChan31 = New System.Windows.Forms.Label()
        Me.uxChan18 = New System.Windows.Forms.Label()
        Me.uxChan26 = New System.Windows.Forms.Label()
        Me.uxChan22 = New System.Windows.Forms.Label()
        Me.uxChan30 = New System.Windows.Forms.Label()
        Me.uxChan20 = New System.Windows.Forms.Label()
        Me.uxChan28 = New System.Windows.Forms.Label()
        Me.uxChan24 = New System.Windows.Forms.Label()
        Me.uxChan32 = New System.Windows.Forms.Label()
        Me.uxAddress = New System.Windows.Forms.Label()
        Me.uxHover = New System.Windows.Forms.PictureBox()
        Me.uxSelected = New System.Windows.Forms.PictureBox()
        CType(Me.uxHover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxChan1
        '
        Me.uxChan1.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan1.Location = New System.Drawing.Point(189, 9)
        Me.uxChan1.Name = "uxChan1"
        Me.uxChan1.Size = New System.Drawing.Size(36, 36)
        Me.uxChan1.TabIndex = 1
        Me.uxChan1.Text = " "
        Me.uxChan1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan2
        '
        Me.uxChan2.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan2.Location = New System.Drawing.Point(239, 9)
        Me.uxChan2.Name = "uxChan2"
        Me.uxChan2.Size = New System.Drawing.Size(36, 36)
        Me.uxChan2.TabIndex = 1
        Me.uxChan2.Text = " "
        Me.uxChan2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan3
        '
        Me.uxChan3.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan3.Location = New System.Drawing.Point(288, 9)
        Me.uxChan3.Name = "uxChan3"
        Me.uxChan3.Size = New System.Drawing.Size(36, 36)
        Me.uxChan3.TabIndex = 1
        Me.uxChan3.Text = " "
        Me.uxChan3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan4
        '
        Me.uxChan4.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan4.Location = New System.Drawing.Point(338, 9)
        Me.uxChan4.Name = "uxChan4"
        Me.uxChan4.Size = New System.Drawing.Size(36, 36)
        Me.uxChan4.TabIndex = 1
        Me.uxChan4.Text = " "
        Me.uxChan4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan5
        '
        Me.uxChan5.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan5.Location = New System.Drawing.Point(388, 9)
        Me.uxChan5.Name = "uxChan5"
        Me.uxChan5.Size = New System.Drawing.Size(36, 36)
        Me.uxChan5.TabIndex = 1
        Me.uxChan5.Text = " "
        Me.uxChan5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan7
        '
        Me.uxChan7.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan7.Location = New System.Drawing.Point(487, 9)
        Me.uxChan7.Name = "uxChan7"
        Me.uxChan7.Size = New System.Drawing.Size(36, 36)
        Me.uxChan7.TabIndex = 1
        Me.uxChan7.Text = " "
        Me.uxChan7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan6
        '
        Me.uxChan6.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan6.Location = New System.Drawing.Point(438, 9)
        Me.uxChan6.Name = "uxChan6"
        Me.uxChan6.Size = New System.Drawing.Size(36, 36)
        Me.uxChan6.TabIndex = 1
        Me.uxChan6.Text = " "
        Me.uxChan6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan8
        '
        Me.uxChan8.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan8.Location = New System.Drawing.Point(537, 9)
        Me.uxChan8.Name = "uxChan8"
        Me.uxChan8.Size = New System.Drawing.Size(36, 36)
        Me.uxChan8.TabIndex = 1
        Me.uxChan8.Text = " "
        Me.uxChan8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan9
        '
        Me.uxChan9.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan9.Location = New System.Drawing.Point(189, 52)
        Me.uxChan9.Name = "uxChan9"
        Me.uxChan9.Size = New System.Drawing.Size(36, 36)
        Me.uxChan9.TabIndex = 1
        Me.uxChan9.Text = " "
        Me.uxChan9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan13
        '
        Me.uxChan13.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan13.Location = New System.Drawing.Point(388, 52)
        Me.uxChan13.Name = "uxChan13"
        Me.uxChan13.Size = New System.Drawing.Size(36, 36)
        Me.uxChan13.TabIndex = 1
        Me.uxChan13.Text = " "
        Me.uxChan13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan11
        '
        Me.uxChan11.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan11.Location = New System.Drawing.Point(288, 52)
        Me.uxChan11.Name = "uxChan11"
        Me.uxChan11.Size = New System.Drawing.Size(36, 36)
        Me.uxChan11.TabIndex = 1
        Me.uxChan11.Text = " "
        Me.uxChan11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan15
        '
        Me.uxChan15.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan15.Location = New System.Drawing.Point(487, 52)
        Me.uxChan15.Name = "uxChan15"
        Me.uxChan15.Size = New System.Drawing.Size(36, 36)
        Me.uxChan15.TabIndex = 1
        Me.uxChan15.Text = " "
        Me.uxChan15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan10
        '
        Me.uxChan10.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan10.Location = New System.Drawing.Point(239, 52)
        Me.uxChan10.Name = "uxChan10"
        Me.uxChan10.Size = New System.Drawing.Size(36, 36)
        Me.uxChan10.TabIndex = 1
        Me.uxChan10.Text = " "
        Me.uxChan10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan14
        '
        Me.uxChan14.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan14.Location = New System.Drawing.Point(438, 52)
        Me.uxChan14.Name = "uxChan14"
        Me.uxChan14.Size = New System.Drawing.Size(36, 36)
        Me.uxChan14.TabIndex = 1
        Me.uxChan14.Text = " "
        Me.uxChan14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan12
        '
        Me.uxChan12.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan12.Location = New System.Drawing.Point(338, 52)
        Me.uxChan12.Name = "uxChan12"
        Me.uxChan12.Size = New System.Drawing.Size(36, 36)
        Me.uxChan12.TabIndex = 1
        Me.uxChan12.Text = " "
        Me.uxChan12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan16
        '
        Me.uxChan16.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan16.Location = New System.Drawing.Point(537, 52)
        Me.uxChan16.Name = "uxChan16"
        Me.uxChan16.Size = New System.Drawing.Size(36, 36)
        Me.uxChan16.TabIndex = 1
        Me.uxChan16.Text = " "
        Me.uxChan16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan17
        '
        Me.uxChan17.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan17.Location = New System.Drawing.Point(189, 95)
        Me.uxChan17.Name = "uxChan17"
        Me.uxChan17.Size = New System.Drawing.Size(36, 36)
        Me.uxChan17.TabIndex = 1
        Me.uxChan17.Text = " "
        Me.uxChan17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan25
        '
        Me.uxChan25.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan25.Location = New System.Drawing.Point(189, 138)
        Me.uxChan25.Name = "uxChan25"
        Me.uxChan25.Size = New System.Drawing.Size(36, 36)
        Me.uxChan25.TabIndex = 1
        Me.uxChan25.Text = " "
        Me.uxChan25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan21
        '
        Me.uxChan21.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan21.Location = New System.Drawing.Point(388, 95)
        Me.uxChan21.Name = "uxChan21"
        Me.uxChan21.Size = New System.Drawing.Size(36, 36)
        Me.uxChan21.TabIndex = 1
        Me.uxChan21.Text = " "
        Me.uxChan21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan29
        '
        Me.uxChan29.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan29.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan29.Location = New System.Drawing.Point(388, 138)
        Me.uxChan29.Name = "uxChan29"
        Me.uxChan29.Size = New System.Drawing.Size(36, 36)
        Me.uxChan29.TabIndex = 1
        Me.uxChan29.Text = " "
        Me.uxChan29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan19
        '
        Me.uxChan19.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan19.Location = New System.Drawing.Point(288, 95)
        Me.uxChan19.Name = "uxChan19"
        Me.uxChan19.Size = New System.Drawing.Size(36, 36)
        Me.uxChan19.TabIndex = 1
        Me.uxChan19.Text = " "
        Me.uxChan19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan27
        '
        Me.uxChan27.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan27.Location = New System.Drawing.Point(288, 138)
        Me.uxChan27.Name = "uxChan27"
        Me.uxChan27.Size = New System.Drawing.Size(36, 36)
        Me.uxChan27.TabIndex = 1
        Me.uxChan27.Text = " "
        Me.uxChan27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan23
        '
        Me.uxChan23.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan23.Location = New System.Drawing.Point(487, 95)
        Me.uxChan23.Name = "uxChan23"
        Me.uxChan23.Size = New System.Drawing.Size(36, 36)
        Me.uxChan23.TabIndex = 1
        Me.uxChan23.Text = " "
        Me.uxChan23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan31
        '
        Me.uxChan31.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan31.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan31.Location = New System.Drawing.Point(487, 138)
        Me.uxChan31.Name = "uxChan31"
        Me.uxChan31.Size = New System.Drawing.Size(36, 36)
        Me.uxChan31.TabIndex = 1
        Me.uxChan31.Text = " "
        Me.uxChan31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan18
        '
        Me.uxChan18.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan18.Location = New System.Drawing.Point(239, 95)
        Me.uxChan18.Name = "uxChan18"
        Me.uxChan18.Size = New System.Drawing.Size(36, 36)
        Me.uxChan18.TabIndex = 1
        Me.uxChan18.Text = " "
        Me.uxChan18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan26
        '
        Me.uxChan26.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan26.Location = New System.Drawing.Point(239, 138)
        Me.uxChan26.Name = "uxChan26"
        Me.uxChan26.Size = New System.Drawing.Size(36, 36)
        Me.uxChan26.TabIndex = 1
        Me.uxChan26.Text = " "
        Me.uxChan26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan22
        '
        Me.uxChan22.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan22.Location = New System.Drawing.Point(438, 95)
        Me.uxChan22.Name = "uxChan22"
        Me.uxChan22.Size = New System.Drawing.Size(36, 36)
        Me.uxChan22.TabIndex = 1
        Me.uxChan22.Text = " "
        Me.uxChan22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan30
        '
        Me.uxChan30.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan30.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan30.Location = New System.Drawing.Point(438, 138)
        Me.uxChan30.Name = "uxChan30"
        Me.uxChan30.Size = New System.Drawing.Size(36, 36)
        Me.uxChan30.TabIndex = 1
        Me.uxChan30.Text = " "
        Me.uxChan30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan20
        '
        Me.uxChan20.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan20.Location = New System.Drawing.Point(338, 95)
        Me.uxChan20.Name = "uxChan20"
        Me.uxChan20.Size = New System.Drawing.Size(36, 36)
        Me.uxChan20.TabIndex = 1
        Me.uxChan20.Text = " "
        Me.uxChan20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan28
        '
        Me.uxChan28.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan28.Location = New System.Drawing.Point(338, 138)
        Me.uxChan28.Name = "uxChan28"
        Me.uxChan28.Size = New System.Drawing.Size(36, 36)
        Me.uxChan28.TabIndex = 1
        Me.uxChan28.Text = " "
        Me.uxChan28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan24
        '
        Me.uxChan24.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan24.Location = New System.Drawing.Point(537, 95)
        Me.uxChan24.Name = "uxChan24"
        Me.uxChan24.Size = New System.Drawing.Size(36, 36)
        Me.uxChan24.TabIndex = 1
        Me.uxChan24.Text = " "
        Me.uxChan24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan32
        '
        Me.uxChan32.BackColor = System.Drawing.Color.LightCoral
        Me.uxChan32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan32.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan32.Location = New System.Drawing.Point(537, 138)
        Me.uxChan32.Name = "uxChan32"
        Me.uxChan32.Size = New System.Drawing.Size(36, 36)
        Me.uxChan32.TabIndex = 1
        Me.uxChan32.Text = " "
        Me.uxChan32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxAddress
        '
        Me.uxAddress.BackColor = System.Drawing.Color.Transparent
        Me.uxAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxAddress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uxAddress.Location = New System.Drawing.Point(112, 93)
        Me.uxAddress.Name = "uxAddress"
        Me.uxAddress.Size = New System.Drawing.Size(37, 22)
        Me.uxAddress.TabIndex = 2
        Me.uxAddress.Text = "1"
        Me.uxAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxHover
        '
        Me.uxHover.BackColor = System.Drawing.Color.Transparent
        Me.uxHover.Image = CType(resources.GetObject("uxHover.Image"), System.Drawing.Image)
        Me.uxHover.Location = New System.Drawing.Point(69, 44)
        Me.uxHover.Name = "uxHover"
        Me.uxHover.Size = New System.Drawing.Size(46, 46)
        Me.uxHover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxHover.TabIndex = 6
        Me.uxHover.TabStop = False
        Me.uxHover.Visible = False
        '
        'uxSelected
        '
        Me.uxSelected.BackColor = System.Drawing.Color.Transparent
        Me.uxSelected.Image = CType(resources.GetObject("uxSelected.Image"), System.Drawing.Image)
        Me.uxSelected.Location = New System.Drawing.Point(79, 92)
        Me.uxSelected.Name = "uxSelected"
        Me.uxSelected.Size = New System.Drawing.Size(46, 46)
        Me.uxSelected.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxSelected.TabIndex = 7
        Me.uxSelected.TabStop = False
        Me.uxSelected.Visible = False
        '
        'LOOPOverview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Controls.Add(Me.uxAddress)
        Me.Controls.Add(Me.uxChan32)
        Me.Controls.Add(Me.uxChan16)
        Me.Controls.Add(Me.uxChan24)
        Me.Controls.Add(Me.uxChan8)
        Me.Controls.Add(Me.uxChan28)
        Me.Controls.Add(Me.uxChan12)
        Me.Controls.Add(Me.uxChan20)
        Me.Controls.Add(Me.uxChan4)
        Me.Controls.Add(Me.uxChan30)
        Me.Controls.Add(Me.uxChan14)
        Me.Controls.Add(Me.uxChan22)
        Me.Controls.Add(Me.uxChan6)
        Me.Controls.Add(Me.uxChan26)
        Me.Controls.Add(Me.uxChan10)
        Me.Controls.Add(Me.uxChan18)
        Me.Controls.Add(Me.uxChan2)
        Me.Controls.Add(Me.uxChan31)
        Me.Controls.Add(Me.uxChan15)
        Me.Controls.Add(Me.uxChan23)
        Me.Controls.Add(Me.uxChan7)
        Me.Controls.Add(Me.uxChan27)
        Me.Controls.Add(Me.uxChan11)
        Me.Controls.Add(Me.uxChan19)
        Me.Controls.Add(Me.uxChan3)
        Me.Controls.Add(Me.uxChan29)
        Me.Controls.Add(Me.uxChan13)
        Me.Controls.Add(Me.uxChan21)
        Me.Controls.Add(Me.uxChan5)
        Me.Controls.Add(Me.uxChan25)
        Me.Controls.Add(Me.uxChan9)
        Me.Controls.Add(Me.uxChan17)
        Me.Controls.Add(Me.uxChan1)
        Me.Controls.Add(Me.uxSelected)
        Me.Controls.Add(Me.uxHover)
        Me.Name = "LOOPOverview"
        Me.Size = New System.Drawing.Size(606, 181)
        CType(Me.uxHover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxChan1 As System.Windows.Forms.Label
    Friend WithEvents uxChan2 As System.Windows.Forms.Label
    Friend WithEvents uxChan3 As System.Windows.Forms.Label
    Friend WithEvents uxChan4 As System.Windows.Forms.Label
    Friend WithEvents uxChan5 As System.Windows.Forms.Label
    Friend WithEvents uxChan7 As System.Windows.Forms.Label
    Friend WithEvents uxChan6 As System.Windows.Forms.Label
    Friend WithEvents uxChan8 As System.Windows.Forms.Label
    Friend WithEvents uxChan9 As System.Windows.Forms.Label
    Friend WithEvents uxChan13 As System.Windows.Forms.Label
    Friend WithEvents uxChan11 As System.Windows.Forms.Label
    Friend WithEvents uxChan15 As System.Windows.Forms.Label
    Friend WithEvents uxChan10 As System.Windows.Forms.Label
    Friend WithEvents uxChan14 As System.Windows.Forms.Label
    Friend WithEvents uxChan12 As System.Windows.Forms.Label
    Friend WithEvents uxChan16 As System.Windows.Forms.Label
    Friend WithEvents uxChan17 As System.Windows.Forms.Label
    Friend WithEvents uxChan25 As System.Windows.Forms.Label
    Friend WithEvents uxChan21 As System.Windows.Forms.Label
    Friend WithEvents uxChan29 As System.Windows.Forms.Label
    Friend WithEvents uxChan19 As System.Windows.Forms.Label
    Friend WithEvents uxChan27 As System.Windows.Forms.Label
    Friend WithEvents uxChan23 As System.Windows.Forms.Label
    Friend WithEvents uxChan31 As System.Windows.Forms.Label
    Friend WithEvents uxChan18 As System.Windows.Forms.Label
    Friend WithEvents uxChan26 As System.Windows.Forms.Label
    Friend WithEvents uxChan22 As System.Windows.Forms.Label
    Friend WithEvents uxChan30 As System.Windows.Forms.Label
    Friend WithEvents uxChan20 As System.Windows.Forms.Label
    Friend WithEvents uxChan28 As System.Windows.Forms.Label
    Friend WithEvents uxChan24 As System.Windows.Forms.Label
    Friend WithEvents uxChan32 As System.Windows.Forms.Label
    Friend WithEvents uxAddress As System.Windows.Forms.Label
    Friend WithEvents uxHover As System.Windows.Forms.PictureBox
    Friend WithEvents uxSelected As System.Windows.Forms.PictureBox

End Class
