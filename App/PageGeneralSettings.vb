Partial Public Class PageGeneralSettings

    Private _loading As Boolean = False

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub SyncBindings()
        ' Keeps IDTipoBus_SelectedValueChanged from writing the row and calling
        ' FixModulesForLoopChanged while the data source and bindings are being rebuilt.
        _loading = True
        bsConfig.DataSource = CurrentData.DatasetConfig.Tables("tab_Centrale")
        ' Bindings are cleared first because WinForms throws if the same property is bound twice,
        ' and SyncBindings can run more than once.
        WarmupTime.DataBindings.Clear()
        IDTipoBus.DataBindings.Clear()
        SlaveAddr.DataBindings.Clear()
        MaintenanceTime.DataBindings.Clear()
        BuzzerReactTime.DataBindings.Clear()

        ' The column name depends on the UI language, e.g. "it" gives "DescTipoBusit", so
        ' lkp_TipiBus needs one description column per language.
        IDTipoBus.DisplayMember = "DescTipoBus" & Nz(My.Application.UICulture.TwoLetterISOLanguageName.ToLower, "en")
        IDTipoBus.ValueMember = "IDTipoBus"

        If TipoCentrale("NumBus") = 0 Then
            'Centrale con loop interno, disattivo il comboBox e lo fisso su tipo default
            IDTipoBus.Enabled = False
            ' Assumes tab_Centrale has at least one row. In this branch the combo gets no filtered
            ' data source.
            CurrentData.DatasetConfig.Tables("tab_Centrale").Rows(0).Item("IDTipoBus") = Nz(bsConfig.Current("IDTipoBus"), 1)
        ElseIf TipoCentrale("NumBus") = 1 Then
            'Centrale con 1 BUS, bloccata su BUS radio? Questo controllo non deve entrare
            IDTipoBus.DataSource = New DataView(CurrentData.DatasetConfig.Tables("lkp_TipiBus"), "LoopAperti = True AND NumLoop = 1", "Pos", DataViewRowState.CurrentRows)
        ElseIf TipoCentrale("SIL") = 2 Then
            'Multiscan
            If TipoCentrale("NumBus") = 4 Then
                'Multiscan Park 8 swing, è configurabile come vuole, fino a 4 loop
                IDTipoBus.DataSource = New DataView(CurrentData.DatasetConfig.Tables("lkp_TipiBus"), "LoopAperti = False", "Pos", DataViewRowState.CurrentRows)
            Else
                'Multiscan Park 2/4 swing, ComboBox solo loop a singola parte (TN)
                IDTipoBus.DataSource = New DataView(CurrentData.DatasetConfig.Tables("lkp_TipiBus"), "LoopAperti = False AND NumLoop = 1", "Pos", DataViewRowState.CurrentRows)
            End If
        ElseIf TipoCentrale("SIL") = 1 Then
            'GALDALOR
            If TipoCentrale("NumBus") = 4 Then
                'GALDALOR4 swing: 1 o 2 loop aperti e configurabili come si preferisce
                IDTipoBus.DataSource = New DataView(CurrentData.DatasetConfig.Tables("lkp_TipiBus"), "NOT (LoopAperti = True AND NumLoop = 1)", "Pos", DataViewRowState.CurrentRows)
            Else
                'GALDALOR 2 swing (Parking medio): 1 loop aperto, l'altro chiuso (non specificato se singolo o doppio) 
                IDTipoBus.DataSource = New DataView(CurrentData.DatasetConfig.Tables("lkp_TipiBus"), "(NumLoop = 2 AND LoopAperti = True) OR (NumLoop = 1 AND LoopAperti = False)", "Pos", DataViewRowState.CurrentRows)
            End If
        ElseIf TipoCentrale("SIL") = 3 Then
            'Galileo
            If TipoCentrale("DescTipoCent") <> "Galileo 8" Then
                'Se non è un G8 (quindi è 2 o 4), limito la scelta a TN singolo
                IDTipoBus.DataSource = New DataView(CurrentData.DatasetConfig.Tables("lkp_TipiBus"), "LoopAperti = False AND NumLoop = 1", "Pos", DataViewRowState.CurrentRows)
            Else
                ' Galileo 8: every bus type.
                IDTipoBus.DataSource = New DataView(CurrentData.DatasetConfig.Tables("lkp_TipiBus"), "", "Pos", DataViewRowState.CurrentRows)
            End If
        End If
        ' Under Mono a combo on a view of the data set loses its selection, with no event, each
        ' time the data set accepts its changes (StartConfig, SaveConfig); a copy of the rows keeps it.
        If TypeOf IDTipoBus.DataSource Is DataView Then IDTipoBus.DataSource = CType(IDTipoBus.DataSource, DataView).ToTable()

        ' Poi creo i bindings
        WarmupTime.DataBindings.Add(New Binding("Text", bsConfig, "WarmupTime", True))
        ' SelectedValue binding relies on the ValueMember set above.
        IDTipoBus.DataBindings.Add(New Binding("SelectedValue", bsConfig, "IDTipoBus", True))
        SlaveAddr.DataBindings.Add(New Binding("Text", bsConfig, "SlaveAddr", True))
        MaintenanceTime.DataBindings.Add(New Binding("Text", bsConfig, "MaintenanceTime", True))
        BuzzerReactTime.DataBindings.Add(New Binding("Text", bsConfig, "BuzzerReactTime", True))
        ' The stored bus type stays shown; the first item only stands in for one the list lacks.
        If IDTipoBus.SelectedIndex = -1 Then IDTipoBus.SelectedIndex = 0
        ' The row write and FixModulesForLoopChanged are done here because the handler skipped
        ' them while _loading was True.
        CurrentData.DatasetConfig.Tables("tab_Centrale").Rows(0)("IDTipoBus") = Nz(CurrentData.DatasetConfig.Tables("tab_Centrale").Rows(0)("IDTipoBus"), IDTipoBus.SelectedValue)
        CurrentData.FixModulesForLoopChanged()
        ' The first matching case wins, so the "8" models must be tested before the plain
        ' "Multiscan" check.
        Select Case True
            Case TipoCentrale("DescTipoCent").ToString.Contains("Multiscan++ 8") OrElse TipoCentrale("DescTipoCent").ToString.Contains("Multiscan Park 8")
                uxImgCentrale2.Image = My.Resources.multiscan8
            Case TipoCentrale("DescTipoCent").ToString.Contains("Multiscan")
                uxImgCentrale2.Image = My.Resources.multiscan
            Case TipoCentrale("DescTipoCent").ToString.Contains("Multisystem")
                uxImgCentrale2.Image = My.Resources.galdalor
            Case TipoCentrale("DescTipoCent").ToString.Contains("PL4")
                uxImgCentrale2.Image = My.Resources.PL4_D
            Case Else
                uxImgCentrale2.Image = My.Resources.mini
        End Select
        _loading = False
    End Sub

    Private Sub IDTipoBus_SelectedValueChanged(sender As Object, e As EventArgs) Handles IDTipoBus.SelectedValueChanged
        If _loading = False Then
            ' An empty selection is reset to the first item before the value is written to the
            ' row.
            If IDTipoBus.SelectedIndex = -1 Then IDTipoBus.SelectedIndex = 0
            ' Mono raises this event again, with the bus type unchanged, when the data set
            ' accepts its changes (SaveConfig); writing it back would leave the panel row edited
            ' where SaveConfig needs it unchanged.
            If Nz(CurrentData.DatasetConfig.Tables("tab_Centrale").Rows(0)("IDTipoBus"), 0) = Nz(IDTipoBus.SelectedValue, 1) Then Return
            CurrentData.DatasetConfig.Tables("tab_Centrale").Rows(0)("IDTipoBus") = Nz(IDTipoBus.SelectedValue, 1)
            CurrentData.FixModulesForLoopChanged()
        End If
    End Sub

    Private Sub WarmupTime_Validating(sender As Object, e As EventArgs) Handles WarmupTime.Validating
        ' Clamps to 2..10, so 15 becomes 10 and 1 becomes 2, before the binding writes the text to
        ' the row. Val reads an empty or non-numeric text as 0, which clamps to the minimum.
        If Val(WarmupTime.Text) > 10 Then
            WarmupTime.Text = 10
        ElseIf Val(WarmupTime.Text) < 2 Then
            WarmupTime.Text = 2
        End If
    End Sub

    Private Sub MaintenanceTime_Validating(sender As Object, e As EventArgs) Handles MaintenanceTime.Validating
        ' Clamps to 10..60.
        If Val(MaintenanceTime.Text) > 60 Then
            MaintenanceTime.Text = 60
        ElseIf Val(MaintenanceTime.Text) < 10 Then
            MaintenanceTime.Text = 10
        End If
    End Sub

    ''' <summary>
    ''' Clamps to 20..120.
    ''' </summary>
    Private Sub BuzzerReactTime_Validating(sender As Object, e As EventArgs) Handles BuzzerReactTime.Validating
        If Val(BuzzerReactTime.Text) > 120 Then
            BuzzerReactTime.Text = 120
        ElseIf Val(BuzzerReactTime.Text) < 20 Then
            BuzzerReactTime.Text = 20
        End If
    End Sub

End Class
