''' <summary>
''' Dialog for adding input or output modules: the constructor fills the address, count, zone, loop,
''' description, detector-type and module-type lists from CurrentData. Changing the address, the
''' module count or the detector model re-runs CheckAddress, which shows lblWarning when a needed
''' address is taken. OK closes the dialog only when a loop is chosen, no warning is visible, and
''' both an address and a zone are set. The input flag picks the module-type list and how existing
''' devices are counted, and the remote-monitor flag changes the capacity and address checks.
''' </summary>
Public Class AddModule
    Private _action As String = "add"
    Public CurrentAddress As Integer
    Private _initialModAddr As Integer = -2
    Private _remote_monitor As Boolean = False
    Private _input As Boolean = True

    ''' <summary>
    ''' _input and _remote_monitor must be stored before CaricaComboIndirizzi runs, because it reads
    ''' both to count devices and set capacity.
    ''' </summary>
    Public Sub New(Optional ByVal input As Boolean = True, Optional remote_monitor As Boolean = False)
        InitializeComponent()

        _action = "add"

        _input = input
        _remote_monitor = remote_monitor

        CaricaComboIndirizzi()
        CaricaComboAree()
        CaricaComboDescrizioni()
        CaricaComboLoop()
        CaricaComboSensori()
        If input Then
            CaricaComboModuliIN()
        Else
            CaricaComboModuliOUT()
        End If


    End Sub

    Private Sub CaricaComboIndirizzi()
        Dim v As List(Of Integer) = Globali.CurrentData.GetAddresses(False)

        'Modello della centrale (IDTipoCent)
        Dim idTipoCent As UInt32 = CurrentData.DatasetConfig.Tables("tab_Centrale").Rows(0)("IDTipoCent")
        Dim nCurrentDevices As UInt32 = 0
        If _input Then
            ' Counts existing channels with Status above 2, leaving out those at ModAddr 1001 or
            ' 1002. Input modules are the ones with IDProf set, and output modules are the ones
            ' with IDProf null.
            nCurrentDevices = CurrentData.DatasetConfig.Tables("tab_Channels").Select("Status > 2 AND ModAddr <> 1002 AND ModAddr <> 1001 AND IDProf IS NOT NULL").Length
        Else
            nCurrentDevices = CurrentData.DatasetConfig.Tables("tab_Channels").Select("Status > 2 AND ModAddr <> 1002 AND ModAddr <> 1001 AND IDProf IS NULL").Length
        End If


        ' In remote-monitor mode existing devices are not subtracted, so the panel model's whole
        ' maximum is offered.
        If _remote_monitor Then nCurrentDevices = 0

        Dim nFreeDevices As Integer = 0

        If idTipoCent > 56 Then
            ' For panel models with IDTipoCent above 56, this drops the 156 entries at indices 99
            ' to 254. The first 99 addresses are kept, plus any entries after index 254.
            v.RemoveRange(99, 156)
        End If

        ComboBoxAddress.Items.Clear()

        For Each item As Integer In v
            ComboBoxAddress.Items.Add(item)
        Next

        If _input Then
            ' Capacity is the model's MaxInputMod minus the devices counted. For example, a
            ' maximum of 240 with 40 in use offers counts 1 to 200, and if nothing is free the
            ' list stays empty.
            nFreeDevices = CUInt(CurrentData.DatasetConfig.Tables("lkp_TipiCentrale").Select("IDTipoCent = " & idTipoCent)(0)("MaxInputMod")) - nCurrentDevices
        Else
            ' Output capacity follows the same rule, capped at 255.
            nFreeDevices = Math.Min(CUInt(CurrentData.DatasetConfig.Tables("lkp_TipiCentrale").Select("IDTipoCent = " & idTipoCent)(0)("MaxOutputMod")) - nCurrentDevices, 255)
        End If

        'Numero di sensori inseribili
        For i As Integer = 1 To nFreeDevices
            ComboBoxNSensors.Items.Add(i)
        Next
        ' Selects the count 1 so CheckAddress starts by checking a single address.
        ComboBoxNSensors.SelectedItem = 1

    End Sub


    Private Sub CaricaComboDescrizioni()
        Dim d As List(Of String) = Globali.CurrentData.GetModuleDescriptions()
        For Each item As String In d
            ComboBoxDescription.Items.Add(item)
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The checks run in order: loop, then any active address warning, then address and zone.
        ' The dialog stays open until all three pass.
        If uxLoop.SelectedValue Is Nothing Then
            MsgBox(lblSelLoop.Text)
            Exit Sub
        End If

        If lblWarning.Visible Then
            MessageBox.Show(lblWarning.Text, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If Not IsNothing(ComboBoxAddress.SelectedItem) And Not IsNothing(uxZona.SelectedValue) Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox(My.Resources.strFillZoneAddr)
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public Property AbilitaSelezioneSensore() As Boolean
        Get
            Return Me.uxSensorGroup.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.uxSensorGroup.Visible = value
        End Set
    End Property

    Private Sub CaricaComboAree()
        uxZona.ValueMember = "IDZona"
        uxZona.DisplayMember = "DescZona"
        uxZona.DataSource = CurrentData.GetZones()
    End Sub

    Private Sub CaricaComboLoop()
        uxLoop.ValueMember = "Loop"
        uxLoop.DisplayMember = "Descr"
        uxLoop.DataSource = CurrentData.GetLoops()
    End Sub

    ''' <summary>
    ''' Shared by address changes and by committed changes to the module count, since either one
    ''' changes the range of addresses to check.
    ''' </summary>
    Public Sub ComboBoxAddress_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAddress.SelectedIndexChanged, ComboBoxNSensors.SelectionChangeCommitted
        CheckAddress()
    End Sub

    Private Sub CheckAddress()
        lblWarning.Visible = False
        ' A remote monitor is stored at its address + 2000 (and + 3000), so that address is checked
        ' too: the panel's module file gives it the typed address, beside the other modules'.
        Dim offset As Integer = IIf(_remote_monitor, 2000, 0)
        Dim taken = Function(address As Integer) CurrentData.IsModuleAddressTaken(address, _initialModAddr) OrElse
                        (offset <> 0 AndAlso CurrentData.IsModuleAddressTaken(address + offset, _initialModAddr))
        ' Se non c'è modifica esce subito
        If Not IsNumeric(ComboBoxAddress.Text) OrElse CurrentAddress = CInt(ComboBoxAddress.Text) + offset Then
            Return
        End If

        ' Checks every address the new modules would occupy. Address 10 with count 3 checks 10, 11
        ' and 12, each also at +2000 for a remote monitor.
        For i As Integer = CInt(ComboBoxAddress.Text) To CInt(ComboBoxAddress.Text) + CInt(ComboBoxNSensors.SelectedItem) - 1 Step 1
            If taken(i) Then
                lblWarning.Visible = True
                lblWarning.Text = Label10.Text
                Exit Sub
            End If
        Next

        If taken(CInt(ComboBoxAddress.Text)) Then
            lblWarning.Visible = True
            lblWarning.Text = Label10.Text
            Exit Sub
        End If

        If DetectorModel.SelectedItem Is Nothing = False Then
            ' A detector model whose NumAddr is above 1 also takes the following addresses.
            ' NumAddr 3 at address 20 checks 21 and 22, without the remote-monitor offset, and
            ' names the clashing one in the warning.
            For i As Integer = 1 To Globali.Nz(DetectorModel.SelectedItem("NumAddr"), 0) - 1 Step 1
                Dim addr As Integer = CInt(ComboBoxAddress.Text) + i
                If CurrentData.IsModuleAddressTaken(addr, _initialModAddr) Then
                    lblWarning.Visible = True
                    lblWarning.Text = Label10.Text & " (" & addr & ")"
                    Exit Sub
                End If
            Next
        End If
    End Sub

    Private Sub CaricaComboSensori()
        DetectorModel.DisplayMember = "DescTipoMod"
        DetectorModel.ValueMember = "IDTipoMod"
        DetectorModel.DataSource = CurrentData.GetSensorTypes()
    End Sub


    Private Sub CaricaComboModuliIN()
        ModuleModel.DisplayMember = "DescTipoMod"
        ModuleModel.ValueMember = "IDTipoMod"
        ModuleModel.DataSource = CurrentData.GetINModuleTypes()
    End Sub
    Private Sub CaricaComboModuliOUT()
        ModuleModel.DisplayMember = "DescTipoMod"
        ModuleModel.ValueMember = "IDTipoMod"
        ModuleModel.DataSource = CurrentData.GetOUTModuleTypes()
    End Sub

    Private Sub DetectorModel_SelectedValueChanged(sender As Object, e As EventArgs) Handles DetectorModel.SelectedValueChanged
        CheckAddress()
    End Sub

    Private Sub AddModule_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If IsNumeric(ComboBoxAddress.Text) Then
            ' An address already present when the form is shown is kept as _initialModAddr and
            ' passed to every IsModuleAddressTaken call. The sensor-type warning is also shown.
            ' Otherwise -1 is used, replacing the -2 set before the form is shown.
            _initialModAddr = CInt(ComboBoxAddress.Text)
            lblSensorTypeWarning.Text = Label15.Text
            lblSensorTypeWarning.Visible = True
        Else
            _initialModAddr = -1
        End If
    End Sub
End Class
