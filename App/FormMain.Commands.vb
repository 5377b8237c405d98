' Runs the main form's commands: menu and toolbar clicks that open the communication, compare,
' export and event-log dialogs, the login panel that picks a central-unit model, and detection of
' that model over the serial port or from a configuration file. A model choice flows through
' CPU_TYPE into setWorkingCU, which loads the matching lkp_TipiCentrale row into TipoCentrale,
' sets limits and byte order, and replaces CurrentData. Every caller here sets CPU_TYPE first and
' loads configuration data only afterwards. TIPOCU carries a detected model into the login combo
' boxes, whose change handlers refill the list through FillCUCombo. The cached serial password in
' PasswordSeriale is cleared by uxTmrSerialPass, which DoLogin restarts after each successful
' login.
Imports System.IO
Imports obdelia
Imports DALRITRO.DbMgr
Imports System.Security.Cryptography
Imports GALDALOR.Communication
Imports Galdalor.Common

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Database Interface"

    ''' <summary>
    ''' Show the AccessLog Form
    ''' </summary>
    Private Sub AccessLogToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccessLogToolStripButton.Click

        AccessLog()

    End Sub

    Private Sub InfoToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoToolStripButton.Click
        Info()
    End Sub

#End Region

#Region "Serial Communication"

    ''' <summary>
    ''' Fires once after the last successful serial login: it drops the cached password, so the next
    ''' DoLogin prompts again, and stops itself until DoLogin starts it again.
    ''' </summary>
    Private Sub uxTmrSerialPass_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles uxTmrSerialPass.Tick
        PasswordSeriale = ""
        uxTmrSerialPass.Stop()
    End Sub

    Private Sub SequenzaSendToCPUToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SequenzaSendToCPUToolStripMenuItem.Click


        ' Controllare lo stato della utenza
        If TipoCentrale("HardwareKey") = False Then
            ' Only models whose HardwareKey is False need the CPU password check. On failure the
            ' label's current text is shown as the warning.
            If Not VerifyCPUPassword() Then
                MessageBox.Show(CPUPasswordToolStripLabel.Text, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        ' Salvo la configurazione
        If CurrentData.DatasetConfig.HasChanges OrElse CurrentData.ConfigurationChanged Then
            ' Answering No still opens the upload dialog without saving.
            If MsgBox(My.Resources.Resources.strSaveDownload, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                SalvaConfig(False)
            End If
        End If

        Dim f As New FormCommunication
        ' The dialog needs the model's byte order, which setWorkingCU set from the Kinetis column.
        f.isBigEndian = isBigEndian
        f.CommunicationType = FormCommunication.CommunicationTypeEnum.UploadConfiguration
        f.ShowDialog()

    End Sub
    Private Sub CompareToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompareToolStripMenuItem.Click
        Dim frmComp As New FormCompare
        frmComp.ShowDialog()
    End Sub

    Private Sub ToolStripButtonCompare_Click(sender As Object, e As EventArgs) Handles ToolStripButtonCompare.Click
        Dim frmComp As New FormCompare
        frmComp.ShowDialog()
    End Sub

    Private Sub ToolStripButtonSequenzaSendToCPU_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSequenzaSendToCPU.Click
        ' The toolbar button runs the menu handler, so the password and save checks apply to both.
        SequenzaSendToCPUToolStripMenuItem_Click(SequenzaSendToCPUToolStripMenuItem, EventArgs.Empty)
    End Sub

#End Region

#Region "Carica LogEventi"
    Private Sub ExportFullSystemMenuItem_Click(sender As Object, e As EventArgs) Handles ExportFullSystemMenuItem.Click
        If CurrentData Is Nothing Then Exit Sub

        Dim fd As New SaveFileDialog
        fd.Filter = "Excel (*.xls)|*.xls"
        ' With OverwritePrompt off, picking an existing file gives no confirmation before
        ' ExportToExcel runs.
        fd.OverwritePrompt = False

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CurrentData.ExportToExcel(fd.FileName)
        End If
    End Sub

    Private Sub LoadEventLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadEventLogToolStripMenuItem.Click
        Dim f As New FormCommunication
        f.isBigEndian = isBigEndian
        f.CommunicationType = FormCommunication.CommunicationTypeEnum.LoadEventLog
        f.ShowDialog()
    End Sub

#End Region

#Region "Export Configuration"

    Private Sub ExportRelaysConfigurationMenuItem_Click(sender As Object, e As EventArgs) Handles ExportRelaysConfigurationMenuItem.Click
        If CurrentData Is Nothing Then Exit Sub

        Dim fd As New SaveFileDialog
        fd.Filter = "Text File|*.txt"
        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CurrentData.ExportToTextFile(fd.FileName)
        End If
    End Sub

#End Region

#Region "ConfigurationInfo"

    Private Sub ConfigurationInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfigurationInfoToolStripMenuItem.Click, ToolStripMenuItem1.Click
    End Sub

#End Region

#Region "Open From SD"

    Private Sub uxOpenFromSD_Click(sender As Object, e As EventArgs) Handles uxOpenFromSD.Click
        Dim fd As New FolderBrowserDialog
        ' Imports an SD card folder. It runs only when the folder holds both CONFIG.ZIP and
        ' LOGFILE.BIN. The configuration becomes the working one, and the log is converted and
        ' opened in the event-log viewer.
        fd.RootFolder = Environment.SpecialFolder.MyComputer
        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Carico il config
            If Not System.IO.File.Exists(fd.SelectedPath & "\CONFIG.ZIP") OrElse Not System.IO.File.Exists(fd.SelectedPath & "\LOGFILE.BIN") Then
                MessageBox.Show(My.Resources.Resources.strInvalidSD, My.Resources.Resources.strError, MessageBoxButtons.OK)
                Exit Sub
            End If

            Dim tmpDir As String = System.IO.Path.GetTempPath()
            Dim myConfigDir As String
            Dim myConfig As String
            Dim OldProfilePath As String
            Dim ms1 As DataSet
            Dim uID As Object
            Dim PagesCanali As Object
            Dim PreviousVer As Long

            ' A GUID-named folder under the temp path gives each import its own working folder.
            myConfigDir = tmpDir & Guid.NewGuid.ToString

            If System.IO.Directory.Exists(myConfigDir) Then
                System.IO.Directory.Delete(myConfigDir)
            End If
            System.IO.Directory.CreateDirectory(myConfigDir)

            SevenZipUnzip(fd.SelectedPath & "\CONFIG.ZIP", myConfigDir & "\temp.tmp")
            myConfig = System.IO.Path.Combine(myConfigDir, "myconfig")
            Dim dirInfo As New System.IO.DirectoryInfo(myConfigDir)

            ' Copies the first file in the new folder, whatever its name, to a fixed name so
            ' ReadXml and ImportOldConfig can find it.
            System.IO.File.Copy(dirInfo.GetFiles()(0).FullName, myConfig, True)

            OldProfilePath = "C:\profile.xml"
            ms1 = New DataSet
            ms1.ReadXml(myConfig, XmlReadMode.Auto)

            ' The model comes from IDTipoCent in the first tab_Centrale row of the SD
            ' configuration. It must also exist in lkp_TipiCentrale, or the (0) index throws and
            ' the import stops.
            CPU_TYPE = CurrentData.DatasetConfig.Tables("lkp_TipiCentrale").Select("IDTipoCent = '" & ms1.Tables("tab_Centrale").Select("")(0)("IDTipoCent") & "'")(0)("IDTipoCent")
            ' setWorkingCU replaces CurrentData with a new GaldalorData, so NewConfig and
            ' ImportOldConfig must come after it. Anything loaded into the previous CurrentData is
            ' dropped.
            setWorkingCU()
            NewConfig(CPU_TYPE)
            CurrentData.ImportOldConfig(myConfig, OldProfilePath)
            ' The imported configuration is started on the pages, as OpenConfig does after its import.
            StartConfig()
            SetupMenus()
            VerifyCPUPassword()

            uID = 2048
            PagesCanali = 64

            'Verifico qual'è la centrale selezionata e quindi l'UID
            Select Case CPU_TYPE
                Case 2          'LPU
                    uID = 292
                    PagesCanali = 28
                Case 41 To 56   ' Intervallo per le CPU
                    uID = 1023
                    PagesCanali = 64
            End Select
            ' Saves the imported configuration as a backup file inside the temp folder.
            CurrentData.SaveConfig(System.IO.Path.Combine(myConfigDir, "MyConfig.backup"), False)

            ' The size of CONFIG.ZIP divided by PagesCanali, rounded to a whole number when stored
            ' in a Long. For example, 6400 bytes with 64 gives 100. It must fit in 16 bits,
            ' because the CType calls below throw OverflowException above 65535 or, in the Int16
            ' branch, above 32767.
            PreviousVer = New FileInfo(fd.SelectedPath & "\CONFIG.ZIP").Length / PagesCanali
            Dim binaryHeader As New MemoryStream
            Dim bw As New BinaryWriter(binaryHeader)

            ' BinaryWriter writes in the host's order, so where the model's order differs each
            ' field is byte-swapped first and lands in the model's order, as ConvertiEventLog
            ' reads it: 0x1234 is written as 12 34 for a big-endian model.
            ' The header is 8 bytes: signature, PreviousVer and two zero words, followed by the
            ' raw LOGFILE.BIN contents.
            If BitConverter.IsLittleEndian = isBigEndian Then
                ' The two-element array is replaced at once by the array GetBytes returns.
                Dim bytes(0 To 1) As Byte
                bytes = BitConverter.GetBytes(CType(TipoCentrale("EventLogSignature"), UInt16))
                Array.Reverse(bytes)
                bw.Write(BitConverter.ToUInt16(bytes, 0))
                bytes = BitConverter.GetBytes(CType(PreviousVer, UInt16))
                Array.Reverse(bytes)
                bw.Write(BitConverter.ToUInt16(bytes, 0))
            Else
                bw.Write(CType(TipoCentrale("EventLogSignature"), Int16))
                bw.Write(CType(PreviousVer, Int16))
            End If

            bw.Write(CType(0, UInt16))
            bw.Write(CType(0, UInt16))

            ' The raw log bytes follow the header unchanged.
            bw.Write(IO.File.ReadAllBytes(fd.SelectedPath & "\LOGFILE.BIN"))

            File.WriteAllBytes(myConfigDir & "\log.log", binaryHeader.ToArray)

            Dim cms As New FormCommunication
            cms.isBigEndian = isBigEndian
            ' The converter reads the header using the same isBigEndian setting the header was
            ' written with.
            cms.ConvertiEventLog(myConfigDir & "\log.log")

            Dim eventlogpath As String
            ' The "\.\" segment resolves to the same folder, so logs go to a Logs subfolder of
            ' CFGDATAPATH, which is created when absent.
            eventlogpath = Configuration.GetApplicationVariable("CFGDATAPATH") & "\.\Logs"
            If Not Directory.Exists(eventlogpath) Then
                Directory.CreateDirectory(eventlogpath)
            End If
            ' The name is stamped to the second. File.Copy does not overwrite, so two imports
            ' within the same second would throw on the second copy.
            Dim eventlogfile As String = eventlogpath & "\Log_" & Format(Now, "yyyyMMdd-HHmmss") & ".elog"
            File.Copy(myConfigDir & "\log.log", eventlogfile)

            Dim f As New FormEventLog
            f.config = CurrentData.DatasetConfig
            f.FileDaAprire = eventlogfile
            f.ShowDialog()
        End If
    End Sub
#End Region

#Region "Loading Ui"

    Private Sub TabControlMain_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControlMain.SelectedIndexChanged
        Select Case TabControlMain.SelectedIndex
            ' Each time the modules tab is selected, a new OleDbMgr is given to the overview
            ' before SyncBindings rebinds it.
            Case TabControlMain.TabPages.IndexOf(TabPageModuli)
                ' Carica la pagina moduli
                Dim db As String = System.IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "GALDALOR.gmsdb")
                PageModuli1.uxOverviewModuli.db = New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db & ";")
                PageModuli1.SyncBindings()
            Case TabControlMain.TabPages.IndexOf(TabPageCanaliIn)
                ' Selecting the input-channels tab always resets its inner tab control to its
                ' first page.
                PageCanali1.TabControl1.SelectedTab = PageCanali1.TabControl1.TabPages(0)
        End Select
    End Sub

#End Region

#Region "Cambio Password Utente"

    Private Sub uxChangeSerialPwd_Click(sender As Object, e As EventArgs) Handles uxChangeSerialPwd.Click
        Dim fc As New FormChangeSerialPwd
        fc.ShowDialog()
    End Sub

#End Region

#Region "Login"

    Private Sub pbOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click, pbOk.Click
        ' A combo value of 0 blocks login and shows lblNoProceed's text.
        If cmbCU.SelectedValue <> 0 Then
            Dim ul As New userLogObject
            PanelLogin.Visible = False
            PanelStart.Visible = True
            ' CPU_TYPE must be set before setWorkingCU, which looks up its lkp_TipiCentrale row
            ' and replaces CurrentData.
            CPU_TYPE = CInt(cmbCU.SelectedValue)
            setWorkingCU()
            PanelStart.BringToFront()
            ManagePanelStart()
            LabelUser.Text = "User: " & CurrentUser.Name & " " & CurrentUser.SurName & " (" & CurrentUser.CategoryName & ")"
            LoginToolStripMenuItem.Visible = True
            UserManagerToolStripButton.Visible = True
            LogoutToolStripButton.Visible = True
            AccessLogToolStripButton.Visible = True
            ToolStripSeparator2.Visible = True
            CommunicationToolStripMenuItem.Visible = True
            ReportsToolStripMenuItem.Visible = True
            TestToolStripButton.Visible = True
            SequenzaReceiveFromCPUToolStripMenuItem.Visible = True
            uxOpenEventLog.Visible = True
            LoadEventLogToolStripMenuItem.Visible = True
            ToolStripButtonSequenzaReceiveFromCPU.Visible = True
            ToolStripSeparator4.Visible = True
            SettingsToolStripMenuItem.Visible = True
            NewToolStripMenuItem.Visible = True
            NewToolStripButton.Visible = True
            OpenToolStripMenuItem.Visible = True
            ToolStripSeparator1.Visible = True
            OpenToolStripButton.Visible = True
            TabControlMain.SelectedIndex = 0
            ' The access log entry is written with the logged-in user's id and the code 2.
            ul.AddLog(CurrentUser.Id, 2)
            CPUUsersManagementToolStripMenuItem.Visible = True
        Else
            MsgBox(lblNoProceed.Text, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub pbCancel_Click(sender As Object, e As EventArgs) Handles pbCancel.Click, btnCancel.Click
        Close()
    End Sub

#End Region

#Region "Riconoscimento Centrale"

    Private Sub btnAutoDetection_Click(sender As Object, e As EventArgs) Handles btnAutoDetection.Click
        ' Detection chooses among enabled models whose CodFw equals the firmware code, sorted by
        ' IDTipoCent. For codes 110 to 112, hardware revision 2 with more than one match picks the
        ' lowest non-rack model; otherwise the lowest rack model is picked. Code 100 picks the
        ' highest match, so IDs 41 and 45 give 45. Any other code picks the lowest.
        If AutoDetectCentralUnit() Then
            Dim filter As String = "Disabled = False"
            Dim dv As DataView = CurrentData.GetCentralUnits(filter)
            Dim rows() As DataRow = dv.ToTable().Select("CodFw = '" & _curDeviceType.ToString() & "'", "IDTipoCent")
            If rows.Length = 0 Then
                TIPOCU = 0
                MsgBox(lblCUNotRec.Text, MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            If _curDeviceType = 110 Or _curDeviceType = 111 Or _curDeviceType = 112 Then
                If _hwRev = 2 AndAlso rows.Length > 1 Then
                    TIPOCU = CInt(dv.ToTable().Select("CodFw = '" & _curDeviceType.ToString() & "' AND NOT Rack", "IDTipoCent")(0)("IDTipoCent"))
                Else
                    ' If no rack model matches here, the (0) index throws, and nothing in this
                    ' handler catches it.
                    TIPOCU = CInt(dv.ToTable().Select("CodFw = '" & _curDeviceType.ToString() & "' AND Rack", "IDTipoCent")(0)("IDTipoCent"))
                End If
            ElseIf _curDeviceType = 100 Then
                TIPOCU = CInt(rows(rows.Length - 1)("IdTipoCent"))
            Else
                TIPOCU = CInt(rows(0)("IdTipoCent"))
            End If
            If TIPOCU <> 0 Then
                ' The SIL, park and rack controls are set first, because their handlers clear the
                ' combo and refill it. The detected value is selected only after the last refill.
                UpdateCUComboSelection()
                FillCUCombo()
                cmbCU.SelectedValue = TIPOCU
                TIPO_CENTRALE = TIPOCU
            End If
        Else
            TIPOCU = 0
            MsgBox(lblCUNotRec.Text, MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub UpdateCUComboSelection()
        If TIPOCU <> 0 Then
            Dim filter As String = "IdTipoCent <> 1 and IdTipoCent <> 6 and IdTipoCent <> 8 and IdTipoCent <> 9 and IdTipoCent <> 20 and IdTipoCent <> 21 and IdTipoCent <> 22 and IdTipoCent <> 23"
            Dim rows() As DataRow = CurrentData.GetCentralUnits(filter).Table.Select("IDTipoCent = '" & TIPOCU.ToString() & "'")
            If rows.Length > 0 Then
                ' A null SIL counts as 1. Setting the SIL combo first fires
                ' cmbSILCU_SelectedIndexChanged, which unchecks park and rack. The checks below
                ' therefore run after that reset and are kept.
                cmbSILCU.SelectedValue = Nz(rows(0)("SIL"), 1)
                If Nz(rows(0)("FormatoConfig"), "") = "PARK" Then
                    chkParkCU.Checked = True
                Else
                    chkParkCU.Checked = False
                End If
                ' Park is disabled again here for SIL 2, because the SIL handler runs only when
                ' the selection actually changes.
                If cmbSILCU.SelectedValue = 2 Then
                    chkParkCU.Enabled = False
                End If
                If Nz(rows(0)("Rack"), False) = True Then
                    chkRackCU.Checked = True
                Else
                    chkRackCU.Checked = False
                End If
            End If
        End If
    End Sub

    Private Function AutoDetectCentralUnit() As Boolean
        ' Opens the port and queries the firmware. It returns False only when the port cannot be
        ' opened and the user cancels the settings dialog.
        _serialComm = SerialCommunicator.GetInstance(Logger, CPU_TYPE)
        Dim serialParams As String = Globali.DEFAULTSERIALSETTINGS
        Dim ds As New SerialSettingsDataSet
        If File.Exists(Configuration.GetApplicationVariable("AppDataPath") & "\SerialSettings.xml") Then
            ds.ReadXml(Configuration.GetApplicationVariable("AppDataPath") & "\SerialSettings.xml")
            If ds.Settings.Rows.Count > 0 Then
                ComPortNumber = CInt(ds.Settings.Rows(0)("PortName"))
                ' The saved baud rate replaces the text "115200" inside the default settings
                ' string. If that text is absent, the string is left as is.
                serialParams = serialParams.Replace("115200", CStr(ds.Settings.Rows(0)("BoundRate")))
            End If
        End If
        If Not _serialComm.Open(ComPortNumber, serialParams) Then
            MessageBox.Show(My.Resources.Resources.strComKo, My.Resources.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim fs As New SerialSettings
            fs.ShowDialog()
            If fs.DialogResult = Windows.Forms.DialogResult.OK Then
                fs.Dispose()
                ' Each OK in the settings dialog retries the whole open, rereading
                ' SerialSettings.xml, with no limit on attempts.
                Return AutoDetectCentralUnit()
            Else
                fs.Dispose()
                Return False
            End If
        Else
            Try
                _serialComm.ConfigMode()
                ' The port is held in config mode for 500 ms before the firmware query.
                ' BackToSCADA runs on both the success and exception paths before the port closes.
                Threading.Thread.Sleep(500)
                GetFirmwareVersion()
                _serialComm.BackToSCADA()
            Catch ex As Exception
                _serialComm.BackToSCADA()
            End Try
            _serialComm.Close()
            Beep()
            ' True means only that the port opened. If the firmware query returned False,
            ' _curDeviceType is 0, which no model has.
            Return True
        End If
    End Function

    Private Function DoLogin() As Boolean
        ' A cached password is tried first. On success the timer is stopped and started again,
        ' which restarts its interval, so the cache lives for one more full interval.
        If PasswordSeriale <> "" AndAlso _serialComm.Login(PasswordSeriale) Then
            uxTmrSerialPass.Stop()
            uxTmrSerialPass.Start()
            Return True
        Else
            Dim fp As New FormSerialPwd
            If fp.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' A wrong password returns False without caching it. Only a password the unit
                ' accepts is stored in PasswordSeriale.
                If Not _serialComm.Login(fp.Password) Then
                    fp.Dispose()
                    Return False
                Else
                    PasswordSeriale = fp.Password
                    fp.Dispose()
                    MainForm.uxTmrSerialPass.Stop()
                    MainForm.uxTmrSerialPass.Start()
                    Return True
                End If
            Else
                fp.Dispose()
                Return False
            End If
        End If
    End Function

    Private Function DoLogout() As Boolean
        ' Returns the result of _serialComm.Logout as is.
        If Not _serialComm.Logout() Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Function GetFirmwareVersion() As Boolean
        ' A failed query leaves _curDeviceType at 0, which no lkp_TipiCentrale CodFw is matched
        ' against in btnAutoDetection_Click.
        If Not _serialComm.GetFirmwareVersion(CurrentData.DatasetConfig.Tables("lkp_TipiCentrale")) Then
            _curDeviceType = 0
            Return False
        Else
            Try
                _curDeviceType = _serialComm.ReturnValue.Code
                _hwRev = CInt(_serialComm.ReturnValue.HwVersion)
                _protocol = _serialComm.ReturnValue.Protocol
            Catch ex As Exception
                ' If reading the returned fields throws, the device type falls back to 50 and True
                ' is still returned. _hwRev and _protocol then keep any values set before the
                ' exception.
                _curDeviceType = 50
            End Try
            Return True
        End If
    End Function

    Private Sub setWorkingCU()
        ' CPU_TYPE must match an IDTipoCent row, or the (0) index throws before any state changes.
        TipoCentrale = CurrentData.DatasetConfig.Tables("lkp_TipiCentrale").Select("IDTipoCent=" & CPU_TYPE)(0)
        TIPO_CENTRALE = CInt(TipoCentrale("IDTipoCent"))
        MAX_NUM_INPUT_MODULE = CInt(TipoCentrale("MaxInputMod"))
        MAX_NUM_OUTPUT_MODULE = CInt(TipoCentrale("MaxOutputMod"))
        MAX_NUM_EQUAZIONI = CInt(TipoCentrale("MaxNumEquazioni"))
        ' Models with Kinetis False are treated as big-endian. This flag goes to every
        ' FormCommunication created in this form.
        isBigEndian = (TipoCentrale("Kinetis") = False)
        FixUserProfile()
        Try
            ' CurrentData is replaced before Init runs, so if Init fails, its message is shown and
            ' the new, uninitialised object remains in CurrentData.
            CurrentData = New DALRITRO.GaldalorData.GaldalorData()
            CurrentData.Init(System.IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_MIROZA"), "Profile.gmsp"), System.IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "GALDALOR.gmsdb"), System.IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), TIPO_CENTRALE)
            MainForm = Me
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
        ' The default configuration and log folders are the model's folder names under the user's
        ' Personal folder.
        ConfigAutoSaveFolder = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), TipoCentrale("DefaultConfigFolder").ToString())
        LogsAutoSaveFolder = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), TipoCentrale("DefaultLogFolder").ToString())
        lblMultisystem.Text = TipoCentrale("DescTipoCent").ToString()
        Me.Text = lblMultisystem.Text
    End Sub

    Private Sub cmbSILCU_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSILCU.SelectedIndexChanged
        ' SIL 2 disables park and leaves rack enabled. Any other SIL enables both. In both cases
        ' the checks are cleared, which can also fire their own handlers, and the combo is unbound
        ' before FillCUCombo rebuilds it.
        If cmbSILCU.SelectedValue = 2 Then
            chkParkCU.Checked = False
            chkRackCU.Checked = False
            chkParkCU.Enabled = False
            chkRackCU.Enabled = True
            cmbCU.DataSource = Nothing
        Else
            chkParkCU.Enabled = True
            chkRackCU.Enabled = True
            chkParkCU.Checked = False
            chkRackCU.Checked = False
            cmbCU.DataSource = Nothing
        End If
        FillCUCombo()
    End Sub

    Private Sub chkParkCU_CheckedChanged(sender As Object, e As EventArgs) Handles chkParkCU.CheckedChanged
        FillCUCombo()
    End Sub

    Private Sub chkRackCU_CheckedChanged(sender As Object, e As EventArgs) Handles chkRackCU.CheckedChanged
        FillCUCombo()
    End Sub

#End Region

#Region "Salvataggio Configurazione"

    Private Sub CentralUnitFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CentralUnitFileToolStripMenuItem.Click
        ' An empty name from SalvaConfig means nothing was saved, so nothing is reopened.
        Dim fileName As String = SalvaConfig(True)
        If fileName <> "" Then
            OpenConfig(fileName)
        End If
    End Sub

    Private Sub BlackMagicFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlackMagicFileToolStripMenuItem.Click
        Dim fc As New FormCommunication
        fc.isBigEndian = isBigEndian
        Dim sfd As New SaveFileDialog
        sfd.Filter = " Black Magic File (*.zip)|*.zip"
        If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim tmpDir As String = System.IO.Path.GetTempPath() & Guid.NewGuid().ToString()
            Directory.CreateDirectory(tmpDir)
            ' SistemaCanali runs on CurrentData before the upload files are prepared.
            CurrentData.SistemaCanali()
            Dim prepared As CommunicationReturnValue = fc.PrepareFilesForUpload(tmpDir)
            Try
                ' Each failing step throws an IOException that the catch shows as a warning: a
                ' nonzero preparation code with its description, a failed cfg.7z, or a nonzero
                ' 7-Zip exit code. The archive holds everything in the temp folder.
                If prepared.Code <> 0 Then Throw New IOException(prepared.Description)
                If Not fc.ZipConfig2(tmpDir & "\cfg.7z") Then Throw New IOException(tmpDir & "\cfg.7z")
                Dim exitCode As Integer = SevenZip(tmpDir & "\*", sfd.FileName, False)
                If exitCode <> 0 Then Throw New IOException("7za.exe " & exitCode & ": " & sfd.FileName)
            Catch ex As Exception
                MessageBox.Show(ex.Message, My.Resources.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End If
    End Sub

#End Region

#Region "Riconoscimento da File"

    Private Sub btnConfigDetect_Click(sender As Object, e As EventArgs) Handles btnConfigDetect.Click
        ' The application database is located by removing "\bin" from the startup path.
        Dim appPath As String = Application.StartupPath.Replace("\bin", "")
        Dim dbConfig As IDbMgr = Nothing
        Dim dbApp As IDbMgr = Nothing
        Dim dt As DataTable = Nothing
        Dim ofd As New OpenFileDialog
        dbApp = New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & appPath & "\App_Data\GALDALOR.gmsdb;")
        dt = dbApp.Read("SELECT DISTINCT FileExt FROM lkp_TipiCentrale")
        ofd.Filter = "Configuration File|"
        For Each row As DataRow In dt.Rows
            ' One pattern is added per distinct FileExt. For extensions abc and def the filter
            ' becomes "Configuration File|*.abc;*.def;".
            ofd.Filter = ofd.Filter & "*." & row("FileExt") & ";"
        Next
        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                dbConfig = New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ofd.FileName & ";Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")
                ' The chosen file is opened as a Jet database. Its tab_Centrale IDTipoCent becomes
                ' TIPOCU, and the app database maps it to a firmware code. Any failure resets
                ' TIPOCU to 0 and stops.
                TIPOCU = CInt(dbConfig.ReadScalar("SELECT IDTipoCent FROM tab_Centrale"))
                _curDeviceType = CInt(dbApp.ReadScalar("SELECT CodFw FROM lkp_TipiCentrale WHERE IDTipoCent = @n", TIPOCU))
                UpdateCUComboSelection()
                FillCUCombo()
                cmbCU.SelectedValue = TIPOCU
                TIPO_CENTRALE = TIPOCU
            Catch ex As Exception
                TIPOCU = 0
                MsgBox(lblCUNotRec.Text, MsgBoxStyle.OkOnly)
                Exit Sub
            End Try
            If MessageBox.Show(LinkLabelOpenFile.Text & "?", "Multiscan Configuration", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
                ' PerformClick runs pbOk_Click with the combo already set to TIPOCU, so
                ' setWorkingCU builds the new CurrentData before OpenConfig loads the file into
                ' it.
                btnOk.PerformClick()
                OpenConfig(ofd.FileName)
            End If
        End If
    End Sub

#End Region

#Region "Conversione Configurazione"

    Private Sub ConvertConfigToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConvertConfigToolStripMenuItem.Click
        ' Counts the used channels outside module addresses 1001 and 1002 whose Status is above 2.
        ' Inputs have neither relay field; relays have TipoRelay.
        Dim inputChannels() As DataRow = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr <> 1001 AND ModAddr <> 1002 AND Status > 2 AND TipoRelay IS NULL AND IDTipoEvtRelay IS NULL")
        Dim relayChannels() As DataRow = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr <> 1001 AND ModAddr <> 1002 AND Status > 2 AND TipoRelay IS NOT NULL")
        Dim sil As Byte = CByte(TipoCentrale("SIL"))
        Dim formatoFilter As String = CStr(IIf(Nz(TipoCentrale("FormatoConfig"), "") = "PARK", " AND FormatoConfig = 'PARK'", " AND FormatoConfig IS NULL"))
        ' Candidates must hold at least the used input and relay channel counts and share the
        ' current SIL and configuration format. When no unit type matches, the list is left empty.
        Dim candidates() As DataRow = CurrentData.DatasetConfig.Tables("lkp_TipiCentrale").Select("MaxInputMod >= " & inputChannels.Length & " AND MaxOutputMod >= " & relayChannels.Length & " AND NOT Disabled AND SIL = " & sil & formatoFilter)
        ' Clone gives an empty table with the same columns, so ValueMember and DisplayMember still
        ' bind.
        Dim dtCentrali As DataTable = If(candidates.Length > 0, candidates.CopyToDataTable(), CurrentData.DatasetConfig.Tables("lkp_TipiCentrale").Clone())
        ' The list is filled, showing the current model, with the pick handler off: only a model
        ' the user picks converts.
        RemoveHandler ConvertConfigToolStripComboBox.SelectedIndexChanged, AddressOf ConvertConfigToolStripComboBox_SelectedIndexChanged
        ConvertConfigToolStripComboBox.ComboBox.BindingContext = Me.BindingContext
        ConvertConfigToolStripComboBox.ComboBox.DataSource = dtCentrali
        ConvertConfigToolStripComboBox.ComboBox.ValueMember = "IDTipoCent"
        ConvertConfigToolStripComboBox.ComboBox.DisplayMember = "DescTipoCent"
        ConvertConfigToolStripComboBox.ComboBox.SelectedValue = TIPO_CENTRALE
        AddHandler ConvertConfigToolStripComboBox.SelectedIndexChanged, AddressOf ConvertConfigToolStripComboBox_SelectedIndexChanged
    End Sub

    Private Sub ConvertConfigToolStripComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ConvertConfigToolStripComboBox.SelectedIndexChanged
        ' setWorkingCU gives the picked model a new, empty CurrentData: the open configuration
        ' moves into it and takes the picked model.
        Dim ds As DataSet = CurrentData.DatasetConfig
        CPU_TYPE = CInt(ConvertConfigToolStripComboBox.ComboBox.SelectedValue)
        setWorkingCU()
        CurrentData.DatasetConfig = ds
        StartConfig()
        ' The model id is written into the first tab_Centrale row only after StartConfig, so the
        ' saved configuration records the model it was converted to.
        ds.Tables("tab_Centrale").Rows(0)("IDTipoCent") = TIPO_CENTRALE
        SetupMenus()
    End Sub

#End Region

End Class
