' Runs one serial session with the panel from a dialog. The Start click loads any saved port
' settings, opens the port, runs the job chosen through CommunicationType, restores the buttons,
' logs out after an abort and always closes the port. Abort only sets flags while a job runs, and
' the Start handler reads them afterwards to choose the logout and the final status text. Each
' step helper announces itself and reports its outcome through AddFeedbackText, which advances the
' progress bar, colours and logs the status line and pumps messages. DoLogin tries the cached
' serial password first, and DoLogout clears it.
Imports GALDALOR.SerialCommunication
Imports GALDALOR.Communication
Imports obdelia

Partial Public Class FormCommunication
    Inherits System.Windows.Forms.Form

#Region "Declarations"
#End Region

#Region "Properties"
    Public Property isBigEndian() As Boolean
        Get
            Return _isBigEndian
        End Get
        Set(ByVal value As Boolean)
            _isBigEndian = value
        End Set
    End Property
#End Region

#Region "Form handling"
    Private Sub uxStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxStart.Click
        ' Abort is enabled during the run because AddFeedbackText pumps messages, so its click can
        ' be handled while the job is still blocking this handler.
        uxStart.Enabled = False
        uxAbort.Enabled = True
        uxClose.Enabled = False

        ' The bar always spans 0 to 100, and each job sets its own step size: PerformTest uses 30.
        uxProgress.Minimum = 0
        uxProgress.Maximum = 100
        uxProgress.Value = 0

        ' The flags are reset so an abort from a previous run cannot stop or relabel this one.
        _abort = False
        _userAborted = False
        _systemAborted = False

        ' Without the file, or with an empty Settings table, ComPortNumber and serial_settings
        ' keep whatever values they already held.
        If IO.File.Exists(Configuration.GetApplicationVariable("AppDataPath") & "\" & "SerialSettings.xml") Then
            Dim ser_set As New obdelia.SerialSettingsDataSet
            ser_set.ReadXml(Configuration.GetApplicationVariable("AppDataPath") & "\" & "SerialSettings.xml")
            If ser_set.Settings.Rows.Count > 0 Then
                ComPortNumber = ser_set.Settings.Rows(0)("PortName")
                serial_settings = Globali.DEFAULTSERIALSETTINGS
                ' Every "115200" in the default string is replaced by the stored rate, so a stored
                ' 9600 turns each occurrence into 9600. If the default has no such text, it stays
                ' unchanged.
                serial_settings = serial_settings.Replace("115200", ser_set.Settings.Rows(0)("BoundRate"))
            End If
        End If
        ' When opening fails, no job runs, but the buttons are still restored and Close is still
        ' called below.
        If Not _serialComm.Open(ComPortNumber, serial_settings) Then
            MessageBox.Show(My.Resources.strComKo, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' A type not listed here runs nothing and only resets the buttons and closes the port.
            Select Case _commType
                Case CommunicationTypeEnum.Test
                    PerformTest()
                Case CommunicationTypeEnum.LoadEventLog
                    PerformDownloadEventLog()
                Case CommunicationTypeEnum.DownloadConfiguration
                    PerformDownloadConfiguration(False, False)
                Case CommunicationTypeEnum.UploadConfiguration
                    PerformUploadConfiguration()
            End Select
        End If

        uxAbort.Enabled = False
        uxStart.Enabled = True
        uxClose.Enabled = True

        ' After an abort, a logout is sent before the port is closed. A successful logout also
        ' clears the cached serial password; after an abort its reason stays shown.
        If _userAborted Then
            DoLogout()
            uxStatus.Text = My.Resources.strUserAborted
            uxStatus.ForeColor = Color.Red
        ElseIf _systemAborted Then
            ' DoLogout writes its own text into uxStatus through AddFeedbackText, so the abort
            ' reason is saved first and put back afterwards.
            Dim err As String = uxStatus.Text
            DoLogout()
            uxStatus.Text = err
            uxStatus.ForeColor = Color.Red
        Else
            ' On a normal finish, the last step's text stays shown and only its colour is reset.
            uxStatus.ForeColor = SystemColors.ControlText
        End If

        _serialComm.Close()
        uxProgress.Value = 0
        Beep()
    End Sub

    Private Sub uxAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxAbort.Click
        Dim risp As DialogResult

        ' Answering No leaves every flag untouched, so the job goes on.
        risp = MessageBox.Show(My.Resources.strAskAbort, My.Resources.strWarning, MessageBoxButtons.YesNo)
        If risp = Windows.Forms.DialogResult.Yes Then
            Logger.Log(DALRITRO.Logger.LogType.LTWarning, "User aborted", CurrentUser.Name, "Serial-COM")
            _abort = True
            _userAborted = True
        End If
    End Sub

    Private Sub uxClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxClose.Click
        Me.Close()
    End Sub

    Public Property CommunicationType() As CommunicationTypeEnum
        Get
            Return _commType
        End Get
        Set(ByVal value As CommunicationTypeEnum)
            _commType = value
            ' Setting a value not listed here leaves the previous caption, and that stale caption
            ' is what gets logged.
            Select Case _commType
                Case CommunicationTypeEnum.DownloadConfiguration
                    uxAmbito.Text = My.Resources.strDownloadConfiguration
                Case CommunicationTypeEnum.LoadEventLog
                    uxAmbito.Text = My.Resources.strDownloadEventLog
                Case CommunicationTypeEnum.Test
                    uxAmbito.Text = My.Resources.strTestCmd
                Case CommunicationTypeEnum.UploadConfiguration
                    uxAmbito.Text = My.Resources.strUploadConfiguration
            End Select

            Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Communication type set to " & uxAmbito.Text, CurrentUser.Name, "Serial-COM")
        End Set
    End Property
#End Region

#Region "Serial Communication handling"
    ''' <summary>
    ''' Returns True when either the cached password or the one typed in the prompt is accepted. It
    ''' returns False when the prompt is cancelled or its password is refused. On success, the main
    ''' form's password timer is stopped and started again, which restarts its countdown.
    ''' </summary>
    Private Function DoLogin() As Boolean
        Dim fserial_pwd As FormSerialPwd

        AddFeedbackText(FBStatus._Warning, Label1.Text, "")
        If PasswordSeriale <> "" Then
            If _serialComm.Login(PasswordSeriale) Then
                MainForm.uxTmrSerialPass.Stop()
                MainForm.uxTmrSerialPass.Start()
                Return True
            End If
            ' The refusal of the cached password does not abort the job: the prompt decides.
            _systemAborted = False
        End If
        fserial_pwd = New FormSerialPwd
        If fserial_pwd.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Not _serialComm.Login(fserial_pwd.Password) Then
                AddFeedbackText(FBStatus._HiError, "Login", _serialComm.ReturnValue.Description)
                fserial_pwd.Dispose()
                Return False
            Else
                AddFeedbackText(FBStatus._HiOK, "Login", Label2.Text)
                ' The typed password is cached only after the panel accepts it, so a rejected one
                ' never replaces the cache.
                PasswordSeriale = fserial_pwd.Password
                fserial_pwd.Dispose()
                MainForm.uxTmrSerialPass.Stop()
                MainForm.uxTmrSerialPass.Start()
                Return True
            End If
        Else
            fserial_pwd.Dispose()
            Return False
        End If
    End Function

    ''' <summary>
    ''' The cached password is cleared only when the panel confirms the logout. After a failed
    ''' logout, the next DoLogin still tries the cached value.
    ''' </summary>
    Private Function DoLogout() As Boolean
        AddFeedbackText(FBStatus._Warning, Label3.Text, "")
        If Not _serialComm.Logout() Then
            AddFeedbackText(FBStatus._HiError, "Logout", _serialComm.ReturnValue.Description)
            Return False
        Else
            AddFeedbackText(FBStatus._HiOK, "Logout", Label2.Text)
            PasswordSeriale = ""
            Return True
        End If
    End Function

    ''' <summary>
    ''' Failures here are reported with _Error rather than _HiError, so they show in red without the
    ''' stronger category that login and logout use.
    ''' </summary>
    Private Function EndConfig() As Boolean
        AddFeedbackText(FBStatus._Warning, Label4.Text, "")
        If Not _serialComm.EndConfig() Then
            AddFeedbackText(FBStatus._Error, Label5.Text, _serialComm.ReturnValue.Description)
            Return False
        Else
            AddFeedbackText(FBStatus._OK, Label5.Text, Label2.Text)
            Return True
        End If
    End Function

    Private Function VerifyPassword() As Boolean
        Dim ret As Boolean = True
        ' All three user types (1, 2 and 3) need at least one row with a non-empty password. If
        ' types 1 and 2 are set but type 3 is blank, rowsI is empty and the result is False.
        Dim rowsC As DataRow() = CurrentData.DatasetConfig.Tables("tab_UtentiCentrale").Select("IDTipoUtente=1 and password<>''", "")
        Dim rowsU As DataRow() = CurrentData.DatasetConfig.Tables("tab_UtentiCentrale").Select("IDTipoUtente=2 and password<>''", "")
        Dim rowsI As DataRow() = CurrentData.DatasetConfig.Tables("tab_UtentiCentrale").Select("IDTipoUtente=3 and password<>''", "")
        If rowsC.Length = 0 Or rowsI.Length = 0 Or rowsU.Length = 0 Then
            ret = False
            AddFeedbackText(FBStatus._HiError, Label6.Text, Label7.Text)
        End If
        Return ret
    End Function

    Private Function SetDateTime() As Boolean
        AddFeedbackText(FBStatus._Warning, Label8.Text, "")
        ' The panel clock is set from the PC's local time at the moment of the call.
        If Not _serialComm.SetDate(Now) Then
            AddFeedbackText(FBStatus._Error, Label9.Text, _serialComm.ReturnValue.Description)
            Return False
        Else
            AddFeedbackText(FBStatus._OK, Label9.Text, Label2.Text)
            Return True
        End If
    End Function

    Private Function DeleteFlash() As Boolean
        AddFeedbackText(FBStatus._Warning, Label10.Text, "")
        If Not _serialComm.EraseFlash Then
            AddFeedbackText(FBStatus._Error, Label11.Text, _serialComm.ReturnValue.Description)
            Return False
        Else
            AddFeedbackText(FBStatus._OK, Label11.Text, Label2.Text)
            Return True
        End If
    End Function

    Private Function DeleteEventLog() As Boolean
        AddFeedbackText(FBStatus._Warning, Label12.Text, "")
        If Not _serialComm.ResetEventLog Then
            AddFeedbackText(FBStatus._Error, Label13.Text, _serialComm.ReturnValue.Description)
            Return False
        Else
            AddFeedbackText(FBStatus._OK, Label13.Text, Label2.Text)
            Return True
        End If
    End Function

#End Region

#Region "Feedback handling"
    Private Sub AddFeedbackText(ByVal status As FBStatus, ByVal context As String, ByVal content As String)
        Dim _text As String

        ' The bar steps on every call, warnings included. With a step of 30 and a login through
        ' the prompt, the bar reads 30, 60, 90 and then 100, because ProgressBar clamps the value
        ' at Maximum. The later logout messages leave it at 100.
        uxProgress.PerformStep()
        _text = context
        ' With empty content, only the context is shown, without a trailing colon.
        If Not content = "" Then _text = _text & ": " & content
        Select Case status
            Case FBStatus._OK
                uxStatus.ForeColor = SystemColors.ControlText
            Case FBStatus._HiOK
                uxStatus.ForeColor = Color.Green
            Case FBStatus._Error
                _text = My.Resources.strError & "! " & _text
                uxStatus.ForeColor = Color.Red
            Case FBStatus._HiError
                _text = My.Resources.strError & "! " & _text
                uxStatus.ForeColor = Color.Red
            Case FBStatus._Warning
                _text = My.Resources.strWarning & "! " & _text
                uxStatus.ForeColor = Color.Blue
        End Select
        Logger.Log(DALRITRO.Logger.LogType.LTInfo, _text, CurrentUser.Name, "Serial-COM")
        uxStatus.Text = _text
        ' DoEvents repaints the status and lets the Abort click run. Start stays disabled, so a
        ' second session cannot be started re-entrantly.
        Application.DoEvents()
    End Sub
#End Region

#Region "Communication functions"

    Private Function PerformTest() As Boolean
        uxProgress.Step = 30
        Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Start Test Command", CurrentUser.Name, "Serial-COM")

        Try
            If Not DoLogin() Then
                Return False
            End If
            AddFeedbackText(FBStatus._Warning, Label14.Text, "")
            ' The Boolean result of SetDate is ignored. Success is judged from ReturnValue.Code
            ' below, once the abort check has had its chance.
            _serialComm.SetDate(Now)
            ' Returning here skips the logout, which the Start handler then sends itself when the
            ' user aborted.
            If MustAbort() Then Return False

            If _serialComm.ReturnValue.Code <> Return_Code.SUCCESS Then
                AddFeedbackText(FBStatus._Error, Label9.Text, _serialComm.ReturnValue.Description)
                Return False
            Else
                AddFeedbackText(FBStatus._OK, My.Resources.strTestOk, "")
            End If

            If Not DoLogout() Then
                Return False
            End If
            Return True
        Catch ex As TimeoutException
            AddFeedbackText(FBStatus._Error, "Timeout", "")
        Catch ex As Exception
            AddFeedbackText(FBStatus._Error, My.Resources.strError, ex.Message)
        End Try
    End Function

#End Region

End Class
