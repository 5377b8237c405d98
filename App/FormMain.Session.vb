' Handles the session side of the main configuration editor: login, enabling controls from
' permissions, and creating, saving, closing and logging out of a panel configuration. A
' successful login shows the panel-detection panel. NewConfig fills a fresh dataset with default
' panel users, built-in modules and relay channels, then SetupMenus and StartConfig bind the tab
' pages and reset change tracking. Each save path first pushes pending edits with WriteFocusedBox
' and EndEdit, then SalvaConfig writes the file. CloseAction asks to save when the dataset or
' ConfigurationChanged reports edits, and the selected module and channel addresses are kept in
' fields and announced through CurrentChannelChanged.
Imports GaldalorCommon.Configuration
Imports System.IO
Imports GALDALORData
Imports DALRITRO.DbMgr

Partial Public Class FormMain
    Inherits Form

#Region "Setup"


    ''' <summary>
    ''' Shows the commands that apply while a configuration is open, and removes tab pages the
    ''' current panel type does not use. CPU user management and the CPU password indicator are
    ''' shown only when the panel type's HardwareKey value is false; the Nz call supplies False as
    ''' the default.
    ''' </summary>
    Private Sub SetupMenus()

        ReportsToolStripMenuItem.Visible = True
        CPUUsersManagementToolStripMenuItem.Visible = (Nz(TipoCentrale("HardwareKey"), False) = False)
        CPUPasswordToolStripLabel.Visible = (Nz(TipoCentrale("HardwareKey"), False) = False)
        CPUPasswordToolStripButton.Visible = (Nz(TipoCentrale("HardwareKey"), False) = False)

        SaveToolStripMenuItem.Visible = True
        CloseToolStripMenuItem.Visible = True
        ToolStripButtonClose.Visible = True
        SequenzaSendToCPUToolStripMenuItem.Visible = True
        SaveToolStripButton.Visible = True
        ToolStripButtonDuplicate.Visible = True
        ToolStripButtonCompare.Visible = True
        ToolStripButtonSequenzaSendToCPU.Visible = True
        CompareToolStripMenuItem.Visible = True
        DuplicateToolStripMenuItem.Visible = True
        SaveAsToolStripMenuItem.Visible = True
        uxChangeSerialPwd.Visible = True


        If Nz(TipoCentrale("Zone"), False) = False Then
            ' Pages are removed rather than hidden. The Contains check means running this again on
            ' the same form does nothing extra.
            If TabControlMain.TabPages.Contains(TabPageAreas) Then
                TabControlMain.TabPages.Remove(TabPageAreas)
            End If
        End If
        'Disable Modules dashboard if NumBus is 0
        If TipoCentrale("NumBus") = 0 Then
            If TabControlMain.TabPages.Contains(TabPageModuli) Then
                TabControlMain.TabPages.Remove(TabPageModuli)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the CPU password icons from whether tab_UtentiCentrale has at least one row with a
    ''' non-empty password for each of user types 1, 2 and 3. Panel types with a hardware key skip
    ''' the check and count as complete. The password dialogs call this after they close, so the
    ''' icons follow the user's edits.
    ''' </summary>
    Private Function VerifyCPUPassword() As Boolean
        'returns true if all 3 types of users have a password

        If Nz(TipoCentrale("HardwareKey"), False) Then
            Return True
        End If


        Dim arRowsAdmin As DataRow() = CurrentData.DatasetConfig.Tables("tab_UtentiCentrale").Select("IDTipoUtente = 1 and password<>''", "")
        Dim arRowsUser As DataRow() = CurrentData.DatasetConfig.Tables("tab_UtentiCentrale").Select("IDTipoUtente=2 and password<>''", "")
        Dim arRowsTec As DataRow() = CurrentData.DatasetConfig.Tables("tab_UtentiCentrale").Select("IDTipoUtente=3 and password<>''", "")

        ' If any of the three sets is empty, the result is False: the no-key image goes on both
        ' the toolbar button and the menu item, and the warning label is shown.
        If arRowsAdmin.Length = 0 Or arRowsTec.Length = 0 Or arRowsUser.Length = 0 Then
            'something is missing
            CPUPasswordToolStripLabel.Visible = True
            CPUPasswordToolStripButton.Image = My.Resources.noKey
            CPUUsersManagementToolStripMenuItem.Image = My.Resources.noKey
            Return False

        Else
            'all 3 are defined
            CPUPasswordToolStripLabel.Visible = False
            CPUPasswordToolStripButton.Image = My.Resources.yesKey
            CPUUsersManagementToolStripMenuItem.Image = My.Resources.yesKey
            Return True
        End If

    End Function

    ''' <summary>
    ''' Adds three default panel users, one for each user type, but only when the logged-in
    ''' application user has one particular name. Each user is added only if no row already has its
    ''' password, so running this on a dataset that already holds them adds nothing. The fixed
    ''' IDUtenteCent values are 0, 32 and 48.
    ''' </summary>
    Private Function SetDefaultCPUPasswords() As Boolean

        'only for Renriren, add default users to config
        If CurrentUser.Name = "Renriren" Then
            If CurrentData.DatasetConfig.Tables("Tab_UtentiCentrale").Select("Password = '0000'").Length = 0 Then
                Dim newUser As DataRow = CurrentData.DatasetConfig.Tables("Tab_UtentiCentrale").NewRow
                newUser("IDUtenteCent") = 0
                newUser("Nome") = "User"
                newUser("Password") = "0000"
                newUser("IDTipoUtente") = 1
                CurrentData.DatasetConfig.Tables("Tab_UtentiCentrale").Rows.Add(newUser)
            End If
            If CurrentData.DatasetConfig.Tables("Tab_UtentiCentrale").Select("Password = '1111'").Length = 0 Then
                Dim newUser As DataRow = CurrentData.DatasetConfig.Tables("Tab_UtentiCentrale").NewRow
                newUser("IDUtenteCent") = 32
                newUser("Nome") = "Maintainer"
                newUser("Password") = "1111"
                newUser("IDTipoUtente") = 2
                CurrentData.DatasetConfig.Tables("Tab_UtentiCentrale").Rows.Add(newUser)
            End If
            If CurrentData.DatasetConfig.Tables("Tab_UtentiCentrale").Select("Password = '9999'").Length = 0 Then
                Dim newUser As DataRow = CurrentData.DatasetConfig.Tables("Tab_UtentiCentrale").NewRow
                newUser("IDUtenteCent") = 48
                newUser("Nome") = "Engineer"
                newUser("Password") = "9999"
                newUser("IDTipoUtente") = 3
                CurrentData.DatasetConfig.Tables("Tab_UtentiCentrale").Rows.Add(newUser)
            End If
        End If

    End Function

#End Region

#Region "New Config Setup"

#Region "New Config SetupNewConfig"

    ''' <summary>
    ''' Creates an empty configuration stamped with TIPO_CENTRALE, adds the default panel users and
    ''' the built-in modules this panel type supports, sets up the default relay channels, and then
    ''' shows the editor. The channel lookups below expect channel rows at module address 1001 once
    ''' the module loop has run. Select(...)(0) throws if none match.
    ''' </summary>
    Sub NewConfig(ByVal tipo As Integer)

        CurrentData.NewConfig()
        CurrentData.DatasetConfig.Tables("tab_Centrale").Rows(0).Item("IDTipoCent") = TIPO_CENTRALE

        SetDefaultCPUPasswords()


        ' ModSupported is a comma-separated list of module type ids. A built-in module type is
        ' added only if its IDTipoMod is in that list. For example, "3,7" adds only the kinds
        ' whose IDTipoMod is 3 or 7.
        Dim mods As String = CurrentData.DatasetConfig.Tables("lkp_TipiCentrale").Select("IDTipoCent = " & TIPO_CENTRALE)(0).Item("ModSupported")
        Dim Row As DataRow

        ' Only the three built-in module kinds named in this filter are considered. Other module
        ' types are never added here.
        For Each DtRow As DataRow In CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("DescTipoMod = 'CPU Input Module' OR DescTipoMod = 'CPU Relay Module' OR DescTipoMod = 'Relay Ext'")
            For Each modNo As String In mods.Split(",")
                If DtRow("IDTipoMod") = modNo Then
                    Row = CurrentData.DatasetConfig.Tables("tab_Moduli").NewRow
                    Row("IDZona") = 1
                    Row("DescMod") = DtRow("DescTipoMod").ToString
                    Row("Loop") = 1
                    Row("OtherInfo") = lblDefMod.Text
                    Row("IDTipoMod") = DtRow("IDTipoMod")
                    CurrentData.DatasetConfig.Tables("tab_Moduli").Rows.Add(Row)
                    ' The address is set after the row is added. The CPU input module gets 1002,
                    ' the relay extension 255 and the CPU relay module 1001, and 1001 is the
                    ' address the relay channel lookups below search for.
                    If DtRow("DescTipoMod") = "CPU Input Module" Then
                        Row("Address") = 1002
                    ElseIf DtRow("DescTipoMod") = "Relay Ext" Then  'default Relay Extension - Address = 255
                        Row("Address") = 255
                    Else
                        Row("Address") = 1001
                    End If
                End If
                CurrentData.SistemaCanali()
            Next
        Next

        ' Channel 1 of the module at address 1001 becomes a normally energised generic relay with
        ' status 2, and AddEventGeneric gives it event 10.
        Row = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = 1001 and Address = 1")(0)
        Row("Status") = 2
        Row("TipoRelay") = CInt(DALRITRO.GaldalorData.TipoRelayEnum.RelayGenerico)
        CurrentData.AddEventGeneric(Row, 10)
        Row("NormalmenteEccitato") = True

        ' Only panel types 8 and 3 get a second relay channel, which is made redundant with
        ' channel 1 through drChan1. Type 3 also gets channel 3 with event 13.
        If TIPO_CENTRALE = 8 Or TIPO_CENTRALE = 3 Then
            Row = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = 1001 and Address = 2")(0)
            Row("Status") = 2
            Row("TipoRelay") = CInt(DALRITRO.GaldalorData.TipoRelayEnum.RelayGenerico)
            Dim drChan1 As DataRow = Nothing
            drChan1 = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = 1001 and Address = 1")(0)
            CurrentData.ApplyRedundancy(drChan1, Row)
            If TIPO_CENTRALE = 3 Then
                Row = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = 1001 and Address = 3")(0)
                Row("Status") = 2
                Row("TipoRelay") = CInt(DALRITRO.GaldalorData.TipoRelayEnum.RelayGenerico)
                CurrentData.AddEventGeneric(Row, 13)
                Row("NormalmenteEccitato") = True
            End If
        End If

        ' Menus and tabs are set for the panel type before StartConfig binds the pages.
        ' StartConfig also marks all this generated content as unchanged, so an unedited new
        ' configuration closes without a save prompt.
        SetupMenus()
        StartConfig()

    End Sub

#End Region

    ''' <summary>
    ''' Binds every tab page to the current dataset and swaps the start panel for the tabs. The
    ''' modules overview gets its own Jet OLE DB connection string for GALDALOR.gmsdb in the
    ''' APPDATAPATH_X folder.
    ''' </summary>
    Private Sub StartConfig()

        PageSystemInfo1.SyncBindings()
        PageGeneralSettings1.SyncBindings()
        PageZone1.SyncBindings()

        'modulo tab
        Dim databaseFullPath As String = IO.Path.Combine(GetApplicationVariable("APPDATAPATH_X"), "GALDALOR.gmsdb")
        PageModuli1.uxOverviewModuli.db = New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & databaseFullPath & ";")
        PageModuli1.SyncBindings()
        PageCanali1.SyncBindings()
        PageRelay1.SyncBindings()

        PanelStart.Visible = False
        TabControlMain.Visible = True
        TabControlMain.BringToFront()


        ' Applies permissions with the after-open flag, so controls recreated or rebound above get
        ' their enabled state from the current user.
        ApplyPermission(True)

        ' Done last so that anything written to the dataset during the setup above is not reported
        ' as unsaved by CloseAction.
        CurrentData.DatasetConfig.AcceptChanges()
        CurrentData.ConfigurationChanged = False

        ' A new configuration has no file name yet, so the label shows the form caption instead.
        If CurrentData.FileName = "" Then
            lblMultisystem.Text = Text
        Else
            lblMultisystem.Text = New FileInfo(CurrentData.FileName).Name
        End If

        ' Resets the selection to module 0, channel 0 and raises CurrentChannelChanged, so
        ' listeners refresh for the new configuration.
        SetCurrentChannel(0, 0)

    End Sub

#End Region

#Region "Logout"

    ''' <summary>
    ''' Returns to the login panel. It hides every session command, clears the current user and the
    ''' panel-type globals, and then rebuilds the form.
    ''' </summary>
    Private Sub Logout()

        PanelLogin.Visible = True
        TabControlMain.Visible = False
        PanelStart.Visible = False

        LoginToolStripMenuItem.Visible = False

        UserManagerToolStripButton.Visible = False
        CPUPasswordToolStripButton.Visible = False
        CPUPasswordToolStripLabel.Visible = False
        CPUUsersManagementToolStripMenuItem.Visible = False
        LogoutToolStripButton.Visible = False
        AccessLogToolStripButton.Visible = False
        ToolStripSeparator2.Visible = False

        CommunicationToolStripMenuItem.Visible = False
        ReportsToolStripMenuItem.Visible = False
        SettingsToolStripMenuItem.Visible = True

        'remove Reports menu from Logout
        ReportsToolStripMenuItem.Visible = False


        NewToolStripMenuItem.Visible = False
        NewToolStripButton.Visible = False
        OpenToolStripMenuItem.Visible = False
        SaveToolStripMenuItem.Visible = False
        ConfigurationInfoToolStripMenuItem.Visible = False
        CloseToolStripMenuItem.Visible = False
        ToolStripButtonClose.Visible = False
        SequenzaSendToCPUToolStripMenuItem.Visible = False
        SaveToolStripButton.Visible = False
        ToolStripButtonDuplicate.Visible = False
        ToolStripButtonCompare.Visible = False
        ToolStripButtonSequenzaSendToCPU.Visible = False
        CompareToolStripMenuItem.Visible = False
        DuplicateToolStripMenuItem.Visible = False
        OpenToolStripButton.Visible = False
        ToolStripSeparator1.Visible = False
        SaveAsToolStripMenuItem.Visible = False
        TestToolStripButton.Visible = False

        SequenzaReceiveFromCPUToolStripMenuItem.Visible = False
        uxOpenEventLog.Visible = False
        LoadEventLogToolStripMenuItem.Visible = False
        ToolStripButtonSequenzaReceiveFromCPU.Visible = False
        SequenzaReceiveFromCPUToolStripMenuItem.Visible = False
        ToolStripButtonSequenzaReceiveFromCPU.Visible = False

        ToolStripSeparator4.Visible = False

        ' Zeroing CPU_TYPE, TIPO_CENTRALE and TIPOCU keeps the previous panel type from carrying
        ' into the next session.
        CurrentUser.Reset()
        isLoggedIn = False
        CPU_TYPE = 0
        TIPO_CENTRALE = 0
        TIPOCU = 0

        'Delete user controls
        Me.Controls.Clear()
        ' With Controls cleared, InitializeComponent recreates the designer controls from scratch
        ' and FormMain_Load runs its startup again, so state held in the old controls is dropped.
        Me.InitializeComponent()
        FormMain_Load(Nothing, Nothing)

    End Sub

#End Region

#Region "Common Code"
#Region "Current Channel Handling"

    ''' <summary>
    ''' Stores the selected module and channel addresses and notifies subscribers. The two getters
    ''' below return the stored values without raising any event.
    ''' </summary>
    Public Sub SetCurrentChannel(ByVal modAddr As Integer, ByVal chanAddr As Integer)
        _currentMod = modAddr
        _currentChan = chanAddr
        RaiseEvent CurrentChannelChanged(modAddr, chanAddr)
    End Sub

    Public Function GetCurrentChannelMod() As Integer
        Return _currentMod
    End Function
    Public Function GetCurrentChannelChan() As Integer
        Return _currentChan
    End Function

#End Region

    ''' <summary>
    ''' Closing the form goes through CloseAction. If the user cancels the save prompt or the Save
    ''' dialog, the close is cancelled and any pending language change is dropped.
    ''' </summary>
    Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If CloseAction() = Windows.Forms.DialogResult.Cancel Then
            e.Cancel = True
            continueChangingLanguage = False
        End If

    End Sub

    ' Closing, Mono validates every control of the form, and each bound box (also those whose
    ' binding SyncBindings cleared) writes its text back, changed or not, so an untouched
    ' configuration would look changed. CloseAction writes the focused box instead.
    Public Overrides Function ValidateChildren() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Writes the configuration and returns the path used, or an empty string if the Save dialog is
    ''' cancelled. Callers use the empty string to stop a close or to skip reopening. A new
    ''' configuration or Save As always asks for a path. Otherwise SaveConfig gets an empty name and
    ''' the current FileName is returned.
    ''' </summary>
    Private Function SalvaConfig(ByVal saveAs As Boolean) As String


        If CurrentData.IsNew Or saveAs Then

            Dim save As New SaveFileDialog

            ' For a panel type described as X with extension abc, the filter reads "X
            ' Configuration File (*.abc)|*.abc".
            save.Filter = TipoCentrale("DescTipoCent").ToString & " Configuration File " & "(*." & TipoCentrale("FileExt").ToString & ")|*." & TipoCentrale("FileExt").ToString

            If CurrentData.FileName = "" Then
                save.FileName = ""
            Else
                ' The dialog is offered only the current file's name, without its folder.
                save.FileName = New IO.FileInfo(CurrentData.FileName).Name
            End If

            If save.ShowDialog() = Windows.Forms.DialogResult.OK Then
                SaveLastFileName(save.FileName)
                CurrentData.SaveConfig(save.FileName, False)
                Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Config saved in " & save.FileName, CurrentUser.Name, "")
                Return save.FileName
            Else
                Return ""
            End If

        Else

            Logger.Log(DALRITRO.Logger.LogType.LTInfo, "Config saved", CurrentUser.Name, "")

            CurrentData.SaveConfig("", False)
            Return CurrentData.FileName

        End If

    End Function


#Region "Login (Logout, Login)"


    ''' <summary>
    ''' Logs in and applies permissions. If the program was started with a file path, that file is
    ''' opened: GetCommandLineArgs puts the executable at index 0, so index 1 is the first real
    ''' argument.
    ''' </summary>
    Private Sub ButtonLogin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLogin.Click

        VerifyLogin(True)
        ApplyPermission()

        If isLoggedIn Then
            Dim args() As String = System.Environment.GetCommandLineArgs()
            If args.Length > 1 Then
                OpenConfig(args(1))
            End If

        End If

    End Sub

    ''' <summary>
    ''' Checks the typed credentials. On success, or when already logged in, it clears and locks the
    ''' park and rack choices, fills the SIL combo, and shows panel detection in place of the login
    ''' panel. fromLogin decides whether a failed attempt refocuses the user name box and shows a
    ''' warning. A DataError and other failures show the same message with different icons.
    ''' </summary>
    Private Sub VerifyLogin(ByVal fromLogin As Boolean)
        Dim result As Integer = CurrentUser.Login(TextBoxUserName.Text, TextBoxPassword.Text)
        Dim l As New userLogObject
        LabelUser.Text = ""
        If result = userObject.LoginResult.Accepted Or isLoggedIn Then

            chkParkCU.Checked = False
            chkRackCU.Checked = False
            chkParkCU.Enabled = False
            chkRackCU.Enabled = False
            FillSILCombo()

            PanelCUDetection.Visible = True
            PanelCUDetection.BringToFront()
            PanelLogin.Visible = False
            isLoggedIn = True
        ElseIf result = userObject.LoginResult.DataError Then
            If fromLogin Then
                TextBoxUserName.Focus()
                TextBoxUserName.SelectAll()
                MessageBox.Show(My.Resources.Resources.strInvalidPwd, My.Resources.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            If fromLogin Then
                TextBoxUserName.Focus()
                TextBoxUserName.SelectAll()
                MessageBox.Show(My.Resources.Resources.strInvalidPwd, My.Resources.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the toolbar layout first, then runs the permission pass.
    ''' </summary>
    Private Sub ApplyPermission()
        manageToolbar()
        ApplyPermission(False)
    End Sub

    Private Sub manageToolbar()
        manageToolbar(False, False)
    End Sub

    Private Sub manageToolbar(ByVal UseRibbon As Boolean)
        manageToolbar(UseRibbon, True)
    End Sub

    ''' <summary>
    ''' Lays out the classic menu and toolbar docked at the top, whatever UseRibbon says.
    ''' changeSettings only decides whether False is stored in the useRibbon setting.
    ''' </summary>
    Private Sub manageToolbar(ByVal UseRibbon As Boolean, ByVal changeSettings As Boolean)

        If changeSettings Then
            My.Settings("useRibbon") = False
        End If

        ShowIcon = True


        ToolStrip1.Dock = DockStyle.Top
        MenuMain.Dock = DockStyle.Top

        ToolStrip1.Visible = True
        MenuMain.Visible = True

        UseAdvancedToolBarToolStripMenuItem.Checked = False


        ' Keeps the tab control's x position and moves its top to 100 pixels.
        TabControlMain.Location = New Point(TabControlMain.Location.X, 100)
        ShowIcon = True


        'hack to redraw window
        Me.Location = New Point(Me.Location.X + 1, Me.Location.Y)
        Me.Location = New Point(Me.Location.X - 1, Me.Location.Y)
    End Sub

    ''' <summary>
    ''' Each permission row of the current user names a PermID. That PermID's Controls column lists
    ''' item names separated by ';', and each named item is enabled exactly when CanModify is true.
    ''' A name is looked for first among form controls, nested ones included, then in the main menu
    ''' and its drop-downs, then in the toolbar. Only the first match changes, and a name found
    ''' nowhere is skipped.
    ''' </summary>
    Private Sub ApplyPermission(ByVal afterOpenNew As Boolean)
        Dim rows() As DataRow
        Dim cntrls() As String

        ' Doubling single quotes keeps the filter expression valid: a user name a'b becomes
        ' 'a''b'.
        rows = DirectCast(UsersDataSet.NewUserPermissions, DataTable).Select("username = '" & Replace(CurrentUser.UserName, "'", "''") & "'")


        For Each r As DataRow In rows

            ' Select(...)(0) throws if a user permission points to a PermID missing from
            ' NewPermissions. For example, "SaveToolStripButton;uxChangeSerialPwd" gives two
            ' names.
            cntrls = DirectCast(UsersDataSet.NewPermissions, DataTable).Select("PermID = " & r("PermID"))(0).Item("Controls").ToString.Split(";"c)

            For Each subCont As String In cntrls
                'standard control
                Dim c() As Control = Me.Controls.Find(subCont, True)
                If c.Length > 0 Then
                    c(0).Enabled = CBool(r("CanModify"))
                Else
                    'maybe menu item?
                    Dim c2() As ToolStripItem = FindItems(MenuMain.Items, subCont)
                    If c2.Length > 0 Then
                        c2(0).Enabled = CBool(r("CanModify"))
                    Else
                        'maybe toolstrip item?
                        Dim c3() As ToolStripItem = ToolStrip1.Items.Find(subCont, True)
                        If c3.Length > 0 Then
                            c3(0).Enabled = CBool(r("CanModify"))
                        End If
                    End If
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Items.Find(name, True): Mono's Find ignores searchAllChildren, so each drop-down's items
    ''' are searched here.
    ''' </summary>
    Private Shared Function FindItems(ByVal items As ToolStripItemCollection, ByVal name As String) As ToolStripItem()
        ' Returns the matches at this level first, then searches every drop-down item's own items,
        ' so entries at any depth are found. An empty array means no item has that name.
        Return items.Find(name, False).Concat(items.OfType(Of ToolStripDropDownItem).SelectMany(Function(i) FindItems(i.DropDownItems, name))).ToArray()
    End Function

    ''' <summary>
    ''' Replaces the active profile with a file the user picks. An existing Profile.gmsp is first
    ''' renamed to a backup prefixed with the year, month, day, hour, minute and second, and then
    ''' the chosen file is copied in. The message then asks the user to close and reopen the
    ''' program.
    ''' </summary>
    Private Sub ImportProfileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportProfileToolStripMenuItem.Click

        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.InitialDirectory = ""
        OpenFileDialog1.Filter = "Profile files (*.gmsp)|*.gmsp"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim backupPath As String = ""
            Try ' gestire eccezzione fuori banda

                If New FileInfo(GetApplicationVariable("APPDATAPATH_MIROZA") & "\Profile.gmsp").Exists Then
                    backupPath = GetApplicationVariable("APPDATAPATH_MIROZA") & "\" & ((Now.Year & Now.Month.ToString.PadLeft(2, "0") & Now.Day.ToString.PadLeft(2, "0") & Now.Hour.ToString.PadLeft(2, "0") & Now.Minute.ToString.PadLeft(2, "0") & Now.Second.ToString.PadLeft(2, "0"))) & "_Profile.gmsp"
                    System.IO.File.Move(GetApplicationVariable("APPDATAPATH_MIROZA") & "\Profile.gmsp", backupPath)
                End If

                'now copy the new file from the original location to application folder
                Dim file As New IO.FileInfo(OpenFileDialog1.FileName)
                file.CopyTo(GetApplicationVariable("APPDATAPATH_MIROZA") & "\Profile.gmsp")

                MsgBox(My.Resources.Resources.strWarning & vbNewLine & My.Resources.Resources.strNewProfImported & vbNewLine & My.Resources.Resources.strCloseReopen, MsgBoxStyle.Exclamation)

            Catch ex As Exception
                ' If a step fails after the old profile was moved away, the backup is moved back
                ' so a profile still exists. If a Profile.gmsp is already present, the backup is
                ' left where it is.
                If backupPath <> "" AndAlso Not System.IO.File.Exists(GetApplicationVariable("APPDATAPATH_MIROZA") & "\Profile.gmsp") Then
                    System.IO.File.Move(backupPath, GetApplicationVariable("APPDATAPATH_MIROZA") & "\Profile.gmsp")
                End If
                MessageBox.Show(ex.Message, My.Resources.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Opens the communication dialog in Test mode, passing the form's byte order.
    ''' </summary>
    Private Sub SetDateTimeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TestToolStripMenuItem.Click, TestToolStripButton.Click

        Dim frm As New FormCommunication
        frm.isBigEndian = isBigEndian
        frm.CommunicationType = FormCommunication.CommunicationTypeEnum.Test

        frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reads the configuration from the panel through the communication dialog. A downloaded file
    ''' name is opened like any other configuration file. An empty name leaves the editor as it was.
    ''' </summary>
    Private Sub SequenzaReceiveFromCPUToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SequenzaReceiveFromCPUToolStripMenuItem.Click, ToolStripButtonSequenzaReceiveFromCPU.Click

        Dim frm As New FormCommunication

        frm.isBigEndian = isBigEndian
        frm.CommunicationType = FormCommunication.CommunicationTypeEnum.DownloadConfiguration

        frm.ShowDialog()


        If Not frm.DownloadedConfigFileName = "" Then 'ok dovremmo agire normalmente
            OpenConfig(frm.DownloadedConfigFileName)
        End If

    End Sub

    ''' <summary>
    ''' When the user manager dialog returns OK, the in-memory Users and NewUserPermissions tables
    ''' are cleared and reloaded from XML files under the roaming application-data folder, so later
    ''' permission checks see the saved edits.
    ''' </summary>
    Private Sub ApplicationUserManagement()

        Dim frm As New FormUserManager
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then

            DirectCast(UsersDataSet.Users, DataTable).Clear()
            DirectCast(UsersDataSet.Users, DataTable).ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Miroza\GALDALOR_0" & "\" & "Users.xml")

            DirectCast(UsersDataSet.NewUserPermissions, DataTable).Clear()
            DirectCast(UsersDataSet.NewUserPermissions, DataTable).ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Miroza\GALDALOR_0" & "\" & "newuserperm.xml")
        End If
    End Sub

    Private Sub AccessLog()
        Dim frm As New FormUserLog
        frm.ShowDialog()

    End Sub
#End Region

    ''' <summary>
    ''' Pressing Enter in either login box clicks the login button.
    ''' </summary>
    Private Sub TextBoxUserName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxUserName.KeyPress
        If e.KeyChar = ChrW(13) Then
            ButtonLogin.PerformClick()
        End If
    End Sub

    Private Sub TextBoxPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPassword.KeyPress
        If e.KeyChar = ChrW(13) Then
            ButtonLogin.PerformClick()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        OpenConfig("")
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click

        ' Switches to the system information tab before NewConfig shows the tabs.
        TabControlMain.SelectedIndex = TabControlMain.TabPages.IndexOf(TabPageSystemInformation)

        NewConfig(TIPO_CENTRALE)


    End Sub

    ''' <summary>
    ''' Pending edits go into the dataset before saving. WriteFocusedBox commits the box being
    ''' edited, and the EndEdit calls commit the binding sources of the form and the two settings
    ''' pages.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        WriteFocusedBox()
        bsConfig.EndEdit()
        PageSystemInfo1.bsConfig.EndEdit()
        PageGeneralSettings1.bsConfig.EndEdit()

        SalvaConfig(False)

    End Sub

    ''' <summary>
    ''' Save As, Duplicate and the duplicate button all save under a new name and then reopen the
    ''' saved copy, so editing continues on the new file. Cancelling the dialog reopens nothing.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click, DuplicateToolStripMenuItem.Click, ToolStripButtonDuplicate.Click
        Dim filename As String = SalvaConfig(True)
        If filename <> "" Then
            OpenConfig(filename)
        End If
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        CloseAction()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        CloseApplication()

    End Sub

    ' Windows' EndEdit writes a box's edited text to the row; Mono's does not, so when the focused
    ' box, not yet validated, shows other than its row, the focus moves to the tabs before it: leaving
    ' validates the box, its clamps first, then its binding's write (Mono's Validate does nothing).
    Private Sub WriteFocusedBox()
        ' Walks down through nested containers to the innermost active control, which is the box
        ' that has keyboard focus.
        Dim focused As Control = ActiveControl
        Do While TypeOf focused Is ContainerControl
            focused = CType(focused, ContainerControl).ActiveControl
        Loop
        ' Only a text box with exactly one binding is handled. Its text is compared with the bound
        ' field of the current row. For example, text "12" against a stored 10 moves the focus,
        ' while equal values leave it in place.
        If TypeOf focused Is TextBox AndAlso focused.DataBindings.Count = 1 Then
            Dim b As Binding = focused.DataBindings(0)
            If focused.Text <> CType(b.BindingManagerBase.Current, DataRowView)(b.BindingMemberInfo.BindingField).ToString Then TabControlMain.Select()
        End If
    End Sub

    ''' <summary>
    ''' Commits pending edits and asks whether to save if anything changed. Cancel on the prompt, or
    ''' on the Save dialog, returns Cancel and leaves the configuration open. No closes without
    ''' saving. Otherwise it hides the tabs and session commands and returns OK.
    ''' </summary>
    Private Function CloseAction() As DialogResult


        WriteFocusedBox()
        bsConfig.EndEdit()
        PageSystemInfo1.bsConfig.EndEdit()
        PageGeneralSettings1.bsConfig.EndEdit()

        ' ConfigurationChanged covers the edits that GaldalorData accepts itself (zones, modules,
        ' channels, relays), which HasChanges no longer shows.
        If CurrentData.DatasetConfig.HasChanges OrElse CurrentData.ConfigurationChanged Then

            Dim r As DialogResult = MessageBox.Show(My.Resources.Resources.strConfigChanged, Text, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            If r = Windows.Forms.DialogResult.Cancel Then
                Return r
            ElseIf r = Windows.Forms.DialogResult.Yes Then
                ' Cancelling the Save dialog here stops the close, like Cancel on the prompt.
                If SalvaConfig(False) = "" Then
                    Return Windows.Forms.DialogResult.Cancel
                End If
            End If

        End If
        ' Clearing the change tracking here means the next configuration's check starts clean.
        CurrentData.DatasetConfig.AcceptChanges()
        CurrentData.ConfigurationChanged = False

        TabControlMain.Visible = False

        PanelStart.Visible = True
        PanelStart.BringToFront()

        'Remove reports from Close
        ReportsToolStripMenuItem.Visible = False


        CPUPasswordToolStripButton.Visible = False
        CPUUsersManagementToolStripMenuItem.Visible = False
        CPUPasswordToolStripLabel.Visible = False

        SaveToolStripMenuItem.Visible = False
        ConfigurationInfoToolStripMenuItem.Visible = False
        CloseToolStripMenuItem.Visible = False
        ToolStripButtonClose.Visible = False
        SequenzaSendToCPUToolStripMenuItem.Visible = False
        SaveToolStripButton.Visible = False
        ToolStripButtonDuplicate.Visible = False
        ToolStripButtonCompare.Visible = False
        ToolStripButtonSequenzaSendToCPU.Visible = False
        CompareToolStripMenuItem.Visible = False
        DuplicateToolStripMenuItem.Visible = False
        SaveAsToolStripMenuItem.Visible = False
        uxChangeSerialPwd.Visible = False

        ' continueChangingLanguage is set by SetUICulture just before it closes the form. The new
        ' process starts after SetUICulture has written the culture to the ini file.
        If continueChangingLanguage Then
            System.Diagnostics.Process.Start(My.Application.Info.AssemblyName & ".exe", "")
        End If

        ' Assigning to the function name sets the return value.
        CloseAction = Windows.Forms.DialogResult.OK

    End Function


    ''' <summary>
    ''' The serial settings dialog is disposed explicitly, because a form shown with ShowDialog is
    ''' not disposed when it closes.
    ''' </summary>
    Private Sub PortSelectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortSelectionToolStripMenuItem.Click

        Dim frm As New SerialSettings
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' Each language item carries its culture code in Tag. Items without a Tag do nothing.
    ''' </summary>
    Private Sub uxItaliano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxItaliano.Click, uxInglese.Click, uxSpagnolo.Click, uxPortoghese.Click, uxTedesco.Click
        If sender Is Nothing Then Return
        Dim sender2 As ToolStripItem = DirectCast(sender, ToolStripItem)
        If sender2.Tag IsNot Nothing Then
            SetUICulture(sender2.Tag.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Stores the new culture and closes the main form. The close goes through FormClosing and
    ''' CloseAction, and CloseAction starts a new instance so the language takes effect on restart.
    ''' </summary>
    Sub SetUICulture(ByVal culture As String)

        continueChangingLanguage = True 'all'inizio la chiusura annullata

        If isLoggedIn Then
            ' When logged in, the user must confirm first. Cancel here clears the flag and leaves
            ' the setting untouched. Cancelling the later save prompt also clears the flag, but by
            ' then the culture is already written.
            Dim result As MsgBoxResult = MsgBox(My.Resources.Resources.strWarning & vbNewLine & My.Resources.Resources.strIfSave, MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel)
            If result = MsgBoxResult.Ok Then
            Else
                continueChangingLanguage = False 'l'utente ha cliccato su annulla, non si continua il cambio lingua
            End If
        End If

        If continueChangingLanguage Then
            Ini.Write("Settings", "Culture", culture.ToLower)
            Me.Close()
        End If

    End Sub


    Private Sub UserManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserManagerToolStripMenuItem.Click
        ApplicationUserManagement()
    End Sub

    ''' <summary>
    ''' After the panel user dialog closes, VerifyCPUPassword refreshes the key icons, whatever the
    ''' dialog returned.
    ''' </summary>
    Private Sub CPUUsersManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPUUsersManagementToolStripMenuItem.Click

        Dim frm As New PasswordManagement
        frm.ShowDialog()
        VerifyCPUPassword()

    End Sub

    Private Sub LinkLabelOpenFile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelOpenFile.LinkClicked
        OpenConfig("")
    End Sub

    Private Sub LogoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutToolStripMenuItem.Click
        Logout()
    End Sub

    Private Sub UserLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserLogToolStripMenuItem.Click
        AccessLog()
    End Sub

    ''' <summary>
    ''' Opens a saved event log. The file first goes through the communication form's
    ''' ConvertiEventLog and is then shown in the event log viewer. Any exception from either step
    ''' is reported as an invalid file.
    ''' </summary>
    Private Sub OpenLogFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenLogFileToolStripMenuItem.Click


        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.InitialDirectory = LogsAutoSaveFolder
        OpenFileDialog1.Filter = "Multisystem Event Log Files (*.elog)|*.elog"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.RestoreDirectory = True
        Dim Nomefile As String = ""

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Switches to the first tab before the log is shown.
            TabControlMain.SelectedIndex = 0

            Nomefile = OpenFileDialog1.FileName

            If Not Nomefile = "" Then


                Try
                    Dim cms As New FormCommunication
                    cms.isBigEndian = isBigEndian
                    cms.ConvertiEventLog(Nomefile)
                    Dim frm As New FormEventLog
                    frm.FileDaAprire = Nomefile
                    frm.ShowDialog()
                Catch ex As Exception
                    MessageBox.Show(My.Resources.Resources.strTheFile & " " & My.Resources.Resources.strIsNotValid, My.Resources.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End Try

            End If
        End If


    End Sub

    Private Sub InfoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem1.Click
        Info()
    End Sub

#Region "ToolStrip Buttons"
    ''' <summary>
    ''' Unlike the New menu item, this button does not switch to the system information tab first.
    ''' </summary>
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        NewConfig(TIPO_CENTRALE)
    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        OpenConfig("")
    End Sub

    ''' <summary>
    ''' Same commit-then-save sequence as the Save menu item.
    ''' </summary>
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        WriteFocusedBox()
        bsConfig.EndEdit()
        PageSystemInfo1.bsConfig.EndEdit()
        PageGeneralSettings1.bsConfig.EndEdit()

        SalvaConfig(False)
    End Sub

    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonClose.Click
        CloseAction()
    End Sub

    Private Sub SerialToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerialToolStripButton.Click
        Dim frm As New SerialSettings
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub UserManagementToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserManagerToolStripButton.Click
        ApplicationUserManagement()
    End Sub

    ''' <summary>
    ''' Same as the menu command: edit the panel users, then refresh the key icons.
    ''' </summary>
    Private Sub CPUPasswordToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPUPasswordToolStripButton.Click
        Dim frm As New PasswordManagement
        frm.ShowDialog()
        VerifyCPUPassword()
    End Sub

    Private Sub LogoutToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutToolStripButton.Click
        Logout()
    End Sub

#End Region

#End Region


End Class
