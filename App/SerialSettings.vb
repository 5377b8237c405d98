''' <summary>
''' Dialog for choosing a serial port, baud rate and write timeout, backed by the first row of the
''' Settings table in DatasetSerialSettings. The constructor fills the port list, sorted by port
''' number through this class's own Compare. On Load, the saved row is copied into the controls,
''' with a default row added first if the table is empty. OK replaces the table with one row built
''' from the controls, writes it to SerialSettings.xml under the AppDataPath variable, and sets
''' ComPortNumber.
''' </summary>
Public Class SerialSettings
    Implements IComparer
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        LoadSerialPortList()
    End Sub

    Private _loading As Boolean = False
    Private Sub SerialSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _loading = True
        LoadSettingsFromDataset()
        ComboSerialSpeed()
        _loading = False
    End Sub
    Private Sub ComboSerialSpeed()
        ' Reads the first row of the table, which LoadSettingsFromDataset has just ensured exists,
        ' so this must run after it; "115200" is the value passed to Nz for a null column.
        cmbSerialSpeed.SelectedItem = Nz(DatasetSerialSettings.Settings.Select("")(0)("BoundRate"), "115200")
    End Sub
    Private Sub LoadSerialPortList()
        cmbSerialPort.Items.Clear()
        Dim PortsAll = System.IO.Ports.SerialPort.GetPortNames()
        ' Passing Me sorts with this form's Compare, so COM10 follows COM9 by number rather than
        ' by text.
        Array.Sort(PortsAll, Me)

        Dim CurrentPort As String
        For Each CurrentPort In PortsAll
            cmbSerialPort.Items.Add(CurrentPort)
        Next

    End Sub

    Private Class ValueTextPair
        Public Value As Object
        Public Text As String
        Public Sub New(NewValue As Object, NewText As String)
            Me.Value = NewValue
            Me.Text = NewText
        End Sub
        Public Overrides Function ToString() As String
            Return Me.Text
        End Function
    End Class

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Try
            ' A stored "COM3" becomes 3. No port or speed selected, or a non-numeric name, throws,
            ' and the catch keeps the dialog open.
            Dim portNumber As Integer = cmbSerialPort.SelectedItem.ToString.ToUpper.Replace("COM", "")
            Dim baudRate As Integer = cmbSerialSpeed.SelectedItem.ToString

            ' Clearing first leaves exactly one row in the saved XML, the one that
            ' LoadSettingsFromDataset later reads as row 0.
            DatasetSerialSettings.Settings.Clear()
            DatasetSerialSettings.Settings.AddSettingsRow(portNumber, baudRate, "", "", "", "", Convert.ToInt32(uxTimeout.Value), 0, 0)
            DatasetSerialSettings.WriteXml(Configuration.GetApplicationVariable("AppDataPath") + "\SerialSettings.xml")
            ComPortNumber = portNumber

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(My.Resources.strErrCheckForm, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub LoadSettingsFromDataset()
        ' An empty table, for example before any settings file is loaded, gets a default row so
        ' the row 0 reads below are always valid.
        If DatasetSerialSettings.Settings.Rows.Count <= 0 Then
            ' Add a row with the current settings (default) if table is empty
            DatasetSerialSettings.Settings.Rows.Add("1", "9600", "None", "8", "One", "None", "-1", "-1", "2000")
        End If

        If DatasetSerialSettings.Settings.Rows.Count > 0 Then
            Dim Settings As obdelia.SerialSettingsDataSet.SettingsRow

            Settings = DatasetSerialSettings.Settings.Rows(0)
            ' The stored port is a number, so "3" is matched as "COM3"; FindStringExact gives -1
            ' when no item matches, which leaves no port selected.
            If Not IsDBNull(DatasetSerialSettings.Settings.Rows(0)("PortName")) And cmbSerialPort.Items.Count > 0 Then
                cmbSerialPort.SelectedIndex = cmbSerialPort.FindStringExact("COM" + DatasetSerialSettings.Settings.Rows(0)("PortName").ToString.ToUpper)
            End If
            If IsNumeric(Settings("WriteTimeout").ToString()) Then
                ' Keeps the same 1 to 5 range as uxTimeout; a stored 0 or 7, or a non-numeric
                ' value, becomes 3 in both the control and the row.
                If Settings.WriteTimeout < 1 OrElse Settings.WriteTimeout > 5 Then
                    uxTimeout.Value = 3
                    Settings.WriteTimeout = 3
                Else
                    uxTimeout.Value = Settings.WriteTimeout
                End If
            Else
                uxTimeout.Value = 3
                Settings.WriteTimeout = 3
            End If

        End If

    End Sub

    Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
        ' Assume the ports is COM#, where # is an integer
        Dim resultCode As Integer
        ' Non-COM names leave resultCode at 0 and compare as equal; for "COM3" against "COM10", 3
        ' < 10 gives -1.
        If x Like "COM*" AndAlso y Like "COM*" Then
            ' OK, they're both in the correct form
            Dim xNum As Integer = x.ToString().Substring(3)
            Dim yNum As Integer = y.ToString().Substring(3)
            If xNum < yNum Then
                resultCode = -1
            ElseIf xNum > yNum Then
                resultCode = 1
            Else
                resultCode = 0
            End If
        End If
        Return resultCode
    End Function

    Private Sub uxTimeout_ValueChanged(sender As Object, e As EventArgs) Handles uxTimeout.ValueChanged
        ' Clamps typed values to 1..5, the range LoadSettingsFromDataset also enforces.
        If uxTimeout.Value < 1 Then uxTimeout.Value = 1
        If uxTimeout.Value > 5 Then uxTimeout.Value = 5
    End Sub
End Class
