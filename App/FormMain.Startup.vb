' Startup path of the main form. The constructor reads command-line switches and refreshes the
' per-user data folder from the application folder. It then applies the UI culture stored in
' Config.ini and builds the shared CurrentData object. The Load handler then starts file logging,
' reads the serial and user/permission XML tables, and shows only the login panel. OpenConfig runs
' later: it loads a chosen configuration file, then calls StartConfig, SetupMenus and the CPU
' password setup and check, in that order.
Imports DALRITRO
Imports DALRITRO.Logger
Imports DALRITRO.GaldalorData
Imports galdaLor.MainLibrary
Imports SC.GALDALOR
Imports System.IO
Imports System.IO.Ports
Imports obdelia
Imports SC.GALDALOR.Communication

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private TIPOCU As Integer = 0
    Private _currentMod As Integer = 0
    Private _currentChan As Integer = 0
    Public isLoggedIn As Boolean = False

    ''' <summary>
    ''' Declared without an As clause, so its type is not fixed by this declaration.
    ''' </summary>
    Public isBigEndian = True

    Dim SERIAL_TRACE As Boolean = False

    Private continueChangingLanguage = False


    Public Sub New()
        Dim cArgs As String() = System.Environment.GetCommandLineArgs()

        ' Index 0 is the executable path, and the switch tests are case-sensitive. "-post"
        ' refreshes the profile and ends the process at once, so any argument after it is never
        ' checked.
        For ix As Integer = 0 To cArgs.Length - 1
            If cArgs(ix) = "-post" Then
                FixUserProfile()
                End
            ElseIf cArgs(ix) = "-trace" Then
                SERIAL_TRACE = True
            End If
        Next

        ' Runs before Config.ini is read, so the APPDATAPATH folder exists and the per-user files
        ' are current.
        FixUserProfile()
        Ini = New IniFile(Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH"), "Config.ini"))
        ' Falls back to "en" when the Settings/Culture key is missing.
        Dim lingua As String = Ini.Read("Settings", "Culture", "en")
        ' Set before InitializeComponent so the form's localized resources load in the chosen
        ' culture.
        ChangeAppCulture(lingua)

        InitializeComponent()


        ' Skipped in the designer. At run time, a failed data Init shows the message and ends the
        ' application, so the form never opens with CurrentData half-built.
        If Not Me.DesignMode Then
            'qui mettiamo le chiamate che fa di solito GaldalorData.GaldalorData
            Try
                CurrentData = New DALRITRO.GaldalorData.GaldalorData
                CurrentData.Init(Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_MIROZA"), "Profile.gmsp"), _
                                   Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "GALDALOR.gmsdb"), _
                                   Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), _
                                   Globali.TIPO_CENTRALE)
                ' MainForm is assigned only after Init has succeeded.
                MainForm = Me
            Catch ex As Exception
                MsgBox(ex.Message)
                End
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Errors are swallowed, so an invalid culture name leaves the current UI culture in place.
    ''' </summary>
    Private Sub ChangeAppCulture(ByVal culture As String)
        Try
            My.Application.ChangeUICulture(culture)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim logPath As String = GetApplicationVariable("LOGPATH")

        ' The log folder must exist before AbilitaLogSuFile points the logger at mslog.txt inside
        ' it.
        If Not Directory.Exists(logPath) Then
            Directory.CreateDirectory(logPath)
        End If

        Logger = New Logger()
        Logger.AbilitaLogSuFile(GetApplicationVariable("LOGPATH") & "\mslog.txt")
        Logger.Log(LogType.LTInfo, "Multisystem starting", "", "")

        'SerialSettings table initialization
        DatasetSerialSettings = New SerialSettingsDataSet
        Dim filename As String = GetApplicationVariable("AppDataPath") & _
                                                "\SerialSettings.xml"
        DatasetSerialSettings.ReadXml(filename)

        'Users data
        UsersDataSet = New UserManagerDataSet
        ' Constraints are off so each permission table can be loaded on its own, whatever order
        ' the files are read in.
        UsersDataSet.EnforceConstraints = False
        filename = GetApplicationVariable("AppDataPath") & _
                                               "\category.xml"
        UsersDataSet.Category.ReadXml(filename)
        filename = GetApplicationVariable("AppDataPath") & _
                                               "\Users.xml"
        UsersDataSet.Users.ReadXml(filename)
        filename = GetApplicationVariable("AppDataPath") & _
                                               "\newpermdef.xml"
        UsersDataSet.NewPermissionsDefaults.ReadXml(filename)
        filename = GetApplicationVariable("AppDataPath") & _
                                        "\newperm.xml"
        UsersDataSet.NewPermissions.ReadXml(filename)
        filename = GetApplicationVariable("AppDataPath") & _
                                "\newuserperm.xml"
        UsersDataSet.NewUserPermissions.ReadXml(filename)

        'Localizziamo le tabelle degli utenti
        DALRITRO.GaldalorData.GaldalorData.SistemaLinguaTabelle(UsersDataSet.Tables("newpermissions"), "PermissionDesc")

        ' Until login, the main tabs and three menu items stay hidden and only the login panel is
        ' shown.
        lblMultisystem.Text = lblTitle.Text : Text = lblMultisystem.Text
        TabControlMain.Visible = False
        PanelLogin.Visible = True
        PanelLogin.BringToFront()
        uxVersion.Text = "Vers. " & Globali.Versione
        Me.ToolStripMenuItem2.Visible = False
        Me.ConfigurationInfoToolStripMenuItem.Visible = False
        Me.HelpToolStripMenuItem.Visible = False
    End Sub


    ''' <summary>
    ''' Builds a three-row list, from SIL1/1 to SIL3/3. ValueMember and DisplayMember are set before
    ''' DataSource so the binding uses them at once.
    ''' </summary>
    Private Sub FillSILCombo()
        Dim tmptbl As New DataTable
        Dim row As DataRow
        Dim i As Integer

        i = 1
        tmptbl.Columns.Add("Text", GetType(String))
        tmptbl.Columns.Add("Value", GetType(Integer))
        Do Until i > 3
            row = tmptbl.NewRow
            row("Text") = "SIL" & i.ToString
            row("Value") = i

            tmptbl.Rows.Add(row)
            i += 1
        Loop

        cmbSILCU.ValueMember = "Value"
        cmbSILCU.DisplayMember = "Text"
        cmbSILCU.DataSource = tmptbl

    End Sub
    Private Sub FillCUCombo()
        Dim ADOFilter As String = ""
        ' Device types 74-76 and 80-82 also list their own central unit even when it is disabled.
        If _curDeviceType = 74 Or _curDeviceType = 75 Or _curDeviceType = 76 Or _curDeviceType = 80 Or _curDeviceType = 81 Or _curDeviceType = 82 Then
            ADOFilter = "(Disabled = False OR CodFw = " & _curDeviceType & ")"
        Else
            ADOFilter = "Disabled = False"
        End If

        ' For example, device 75, SIL 2 and Park unchecked give "(Disabled = False OR CodFw = 75)
        ' AND SIL = 2 AND (FormatoConfig Is NULL OR FormatoConfig <> 'PARK')".
        ADOFilter = ADOFilter & " AND SIL = " & cmbSILCU.SelectedValue
        If chkParkCU.Checked = True Then
            ADOFilter = ADOFilter & " AND FormatoConfig = 'PARK'"
        Else
            ' The NULL test is needed because a comparison with a NULL FormatoConfig does not
            ' match <> 'PARK'.
            ADOFilter = ADOFilter & " AND (FormatoConfig Is NULL OR FormatoConfig <> 'PARK')"
        End If

        Dim tbl As DataTable = CurrentData.GetCentralUnits(ADOFilter).ToTable
        Dim row As DataRow
        ' A placeholder row with id 0 is inserted at the top and selected, so no real unit is
        ' chosen by default.
        row = tbl.NewRow
        row("IdTipoCent") = 0
        row("DescTipoCent") = Me.lblCUSel.Text
        tbl.Rows.InsertAt(row, 0)
        cmbCU.ValueMember = "IdTipoCent"
        cmbCU.DisplayMember = "DescTipoCent"
        cmbCU.DataSource = tbl
        cmbCU.SelectedValue = 0

    End Sub


    ''' <summary>
    ''' Function that checks if some files in Appdatapath folder are more update
    ''' than files stored in user profile folder.
    ''' </summary>
    ''' <remarks>
    ''' Every time multisystem is launched, it's checked if profile folder is more updated
    ''' than Application folder
    ''' </remarks>
    Private Sub FixUserProfile()
        Dim SourcePath As String = GetApplicationVariable("APPDATAPATH_X")
        Dim DestPath As String = GetApplicationVariable("APPDATAPATH")
        Dim ScadaPath As String = GetApplicationVariable("SCADAPATH")

        If Not Directory.Exists(DestPath) Then
            Directory.CreateDirectory(DestPath)
        End If

        ' The Compare folder is deleted and copied again from the source on every run, so files
        ' removed from the source also go away here.
        If Directory.Exists(Path.Combine(DestPath, "Compare")) Then
            Directory.Delete(Path.Combine(DestPath, "Compare"), True)
        End If
        Globali.CopyDirectory(Path.Combine(SourcePath, "Compare"), Path.Combine(DestPath, "Compare"), False, ".svn")

        ' Only top-level files of the source folder are checked.
        For Each srcFile In New DirectoryInfo(SourcePath).GetFiles
            Dim DestFileInfo As New FileInfo(Path.Combine(DestPath, srcFile.Name))

            ' Listed files are never overwritten, which keeps the user's own config, database and
            ' event codes. The config.ini test ignores case; the other name tests are case-sensitive.
            If Not String.Equals(srcFile.Name, "config.ini", StringComparison.OrdinalIgnoreCase) And srcFile.Name <> "GALDALOR.gmsdb" And srcFile.Name <> "Profile.gmsp" And srcFile.Name <> "Config.base" And srcFile.Name <> "CodiciEventi.txt" Then
                If Not DestFileInfo.Exists() Then
                    srcFile.CopyTo(DestFileInfo.FullName)
                Else
                    ' An existing copy is replaced only when the source is newer, so a per-user
                    ' file edited later than the source is kept.
                    If srcFile.LastWriteTime > DestFileInfo.LastWriteTime Then
                        srcFile.CopyTo(DestFileInfo.FullName, True)
                    End If
                End If
            ElseIf srcFile.Name = "Profile.gmsp" Then
                ' Profile.gmsp goes to the shared MIROZA path, and only when it is not there
                ' yet, so an existing profile is never replaced.
                Dim AllUsersFileInfo As New FileInfo(Path.Combine(GetApplicationVariable("APPDATAPATH_MIROZA"), srcFile.Name))
                If Not AllUsersFileInfo.Exists() Then
                    srcFile.CopyTo(AllUsersFileInfo.FullName)
                End If

            End If
        Next

        ' Read-only flags are cleared on every file in the destination folder, so later saves
        ' there are not refused.
        For Each filePath In Directory.GetFiles(DestPath)
            Dim f As New FileInfo(filePath)
            If f.IsReadOnly Then
                File.SetAttributes(f.FullName, FileAttributes.Normal)
            End If
        Next

    End Sub

    Public Sub OpenConfig(ByVal fileName As String)
        ' With an empty name, a dialog filtered on the TipoCentrale description and file extension
        ' asks for the file. Cancelling leaves without any change.
        If fileName = "" Then
            Dim ofd As New OpenFileDialog
            ofd.Filter = TipoCentrale("DescTipoCent").ToString & " Configuration File (*." & TipoCentrale("FileExt").ToString & ")|*." & TipoCentrale("FileExt").ToString
            If ofd.ShowDialog <> DialogResult.OK Then
                Exit Sub
            End If

            fileName = ofd.FileName
        End If
        ' A path that does not exist gives a warning, and the method returns before logging or
        ' saving the last file name.
        If Not File.Exists(FileName) Then
            MessageBox.Show(My.Resources.Resources.strTheFile & " " & FileName & " " & My.Resources.Resources.strIsNotValid, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Logger.Log(LogType.LTInfo, "Open file " & fileName, CurrentUser.Name, "")
        SaveLastFileName(FileName)

        ' Old-format files are imported using profile.xml in APPDATAPATH, and others are loaded
        ' directly. Either way CurrentData holds the configuration before StartConfig runs.
        If DALRITRO.GaldalorData.GaldalorData.CheckIfOldConfig(fileName) Then
            CurrentData.ImportOldConfig(fileName, System.IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH"), "profile.xml"))
        Else
            CurrentData.LoadConfig(fileName)
        End If

        Me.StartConfig()
        SetupMenus()

        ' Default CPU passwords are set before the check, so VerifyCPUPassword works on the
        ' freshly loaded configuration.
        Me.SetDefaultCPUPasswords()
        Me.VerifyCPUPassword()
    End Sub

End Class
