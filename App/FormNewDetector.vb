''' <summary>
''' A form that collects the definition of a new detector and saves it: profile, gas, unit, full
''' scale, three alarm thresholds with their latch flags, and a model code. The choices cascade.
''' Committing a profile rebinds the gas combo, and committing a gas rebinds the unit combo.
''' Choosing a unit fixes the threshold ordering mode, the latch flags and the full scale, and a
''' full-scale change recomputes the threshold ranges and defaults. The fields setting_FS and
''' tipo_soglia are shared by every value handler, and Check_all re-evaluates whether Save is
''' allowed after each input change.
''' </summary>
Public Class FormNewDetector

    ''' <summary>
    ''' True only while this form's own code rewrites threshold values, so the ValueChanging
    ''' handlers skip the ordering veto; each place that sets it resets it to False afterwards.
    ''' </summary>
    Private setting_FS As Boolean = False
    ''' <summary>
    ''' Current ordering mode, read by Check and saved in the TipoSoglie column; it changes only in
    ''' the unit handler and in rb_CheckedChanged.
    ''' </summary>
    Private tipo_soglia As Byte = TipoSoglie.Salita
    ''' <summary>
    ''' Check enforces each mode strictly: Salita needs s1 &lt; s2 &lt; s3, Discesa needs s1 &gt; s2
    ''' &gt; s3, and Misto needs s2 &lt; s1 &lt; s3.
    ''' </summary>
    Private Enum TipoSoglie
        Salita = 1
        Discesa = 2
        Misto = 3
    End Enum

    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Only the profile combo is filled here; the gas and unit combos stay empty until a
        ' profile and then a gas is committed.
        BindComboProfili()

        CtlFS.uxLatch.Visible = False

        CtlSoglia1.EnableLatch = True
        CtlSoglia2.EnableLatch = True
        CtlSoglia3.EnableLatch = True

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Works on a copy of the profiles table, so inserting the blank row with ID 0 leaves the
    ''' shared data untouched; Check_all treats ID 0 as no profile chosen, and the filter hides
    ''' three profile IDs.
    ''' </summary>
    Private Sub BindComboProfili()
        cmbProfile.ValueMember = "IDProf"
        cmbProfile.DisplayMember = "DescProf"

        Dim dtProfile As DataTable = Globali.CurrentData.GetProfiles.Copy
        Dim strFilterProfile = "IdProf <> 9 AND IdProf <> 10 AND IdProf <> 11"

        Dim rowNull As DataRow = dtProfile.NewRow()
        rowNull.Item("IDProf") = 0
        rowNull.Item("DescProf") = ""
        dtProfile.Rows.InsertAt(rowNull, 0)

        Dim dvProfile As DataView = New DataView(dtProfile, strFilterProfile, "DescProf", DataViewRowState.CurrentRows)

        cmbProfile.DataSource = dvProfile
    End Sub

    ''' <summary>
    ''' Reads cmbProfile.SelectedValue, so it must run after a profile is committed.
    ''' </summary>
    Private Sub BindComboGas()
        cmbGas.ValueMember = "IDGas"
        cmbGas.DisplayMember = "DescGas"
        cmbGas.DataSource = Globali.CurrentData.GetGasCombo(cmbProfile.SelectedValue)
    End Sub

    Private Sub BindComboUM()

        cmbUM.ValueMember = "UM"
        cmbUM.DisplayMember = "UM"

        ' ToTable(True, ...) yields distinct IDProf/UM pairs from the existing rows. The blank row
        ' gets the selected profile ID so it survives the filter below.
        Dim dtUM As DataTable = Globali.CurrentData.DatasetProfile.Tables("tab_RivOfProf").DefaultView.ToTable(True, "IDProf", "UM")
        Dim strFilterUM = "IDProf = " & cmbProfile.SelectedValue

        Dim rowNull As DataRow = dtUM.NewRow()
        rowNull.Item("IDProf") = cmbProfile.SelectedValue
        rowNull.Item("UM") = ""
        dtUM.Rows.InsertAt(rowNull, 0)

        Dim dvUM As DataView = New DataView(dtUM, strFilterUM, "UM", DataViewRowState.CurrentRows)

        cmbUM.DataSource = dvUM
    End Sub

    ''' <summary>
    ''' Ranges and defaults scale with the full scale. For FS 100 in %LFL: min 1, max 60, step 1,
    ''' with Salita defaults 10, 20, 30. For FS 30 in Discesa: 24, 21, 18. Misto with FS 100 gives
    ''' 10, 1, 30. CtlSoglia3's default uses CtlSoglia1.Value, so threshold 1 must be set first.
    ''' </summary>
    Private Sub UpdateControls()
        CtlSoglia1.Minimum = CtlFS.Value * 0.01
        CtlSoglia1.MinimumScale = CtlFS.Value * 0.01
        CtlSoglia1.Maximum = IIf(cmbUM.Text = "%LFL", CtlFS.Value * 0.6, CtlFS.Value)
        CtlSoglia1.MaximumScale = IIf(cmbUM.Text = "%LFL", CtlFS.Value * 0.6, CtlFS.Value)
        CtlSoglia1.Value = IIf(tipo_soglia = TipoSoglie.Discesa, CtlFS.Value - CtlFS.Value * 2 / 10, CtlFS.Value * 0.1)
        CtlSoglia1.Step = CtlFS.Value * 0.01

        CtlSoglia2.Minimum = CtlFS.Value * 0.01
        CtlSoglia2.MinimumScale = CtlFS.Value * 0.01
        CtlSoglia2.Maximum = IIf(cmbUM.Text = "%LFL", CtlFS.Value * 0.6, CtlFS.Value)
        CtlSoglia2.MaximumScale = IIf(cmbUM.Text = "%LFL", CtlFS.Value * 0.6, CtlFS.Value)
        CtlSoglia2.Value = IIf(tipo_soglia = TipoSoglie.Salita, CtlFS.Value * 0.2, IIf(tipo_soglia = TipoSoglie.Misto, CtlFS.Value * 0.01, CtlFS.Value - CtlFS.Value * 3 / 10))
        CtlSoglia2.Step = CtlFS.Value * 0.01

        CtlSoglia3.Minimum = CtlFS.Value * 0.01
        CtlSoglia3.MinimumScale = CtlFS.Value * 0.01
        CtlSoglia3.Maximum = IIf(cmbUM.Text = "%LFL", CtlFS.Value * 0.6, CtlFS.Value)
        CtlSoglia3.MaximumScale = IIf(cmbUM.Text = "%LFL", CtlFS.Value * 0.6, CtlFS.Value)
        CtlSoglia3.Value = IIf(tipo_soglia = TipoSoglie.Discesa, CtlFS.Value - CtlFS.Value * 4 / 10, CtlSoglia1.Value * 3)
        CtlSoglia3.Step = CtlFS.Value * 0.01
    End Sub

    ''' <summary>
    ''' Enables the gas step and re-evaluates Save, since the profile ID is part of the Save
    ''' condition.
    ''' </summary>
    Private Sub cmbProfile_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbProfile.SelectionChangeCommitted
        cmbGas.Enabled = True

        BindComboGas()
        Check_all()
    End Sub

    ''' <summary>
    ''' The unit list depends only on the profile, but it is bound here so the user picks a gas
    ''' first.
    ''' </summary>
    Private Sub cmbGas_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbGas.SelectionChangeCommitted
        cmbUM.Enabled = True

        BindComboUM()
        Check_all()
    End Sub

    ''' <summary>
    ''' Also handles TextChanged, so assigning cmbUM.Text below re-enters this handler when the text
    ''' actually changes.
    ''' </summary>
    Private Sub cmbUM_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbUM.SelectionChangeCommitted, cmbUM.TextChanged
        CtlFS.Enabled = True
        CtlSoglia1.Enabled = True
        CtlSoglia2.Enabled = True
        CtlSoglia3.Enabled = True

        ' The listed profiles force a mode and a unit and lock the radio buttons; other profiles
        ' unlock them. Checking a radio button runs rb_CheckedChanged, which sets tipo_soglia
        ' there. In Case Else, tipo_soglia changes only if rbUp's check state actually flips.
        Select Case cmbProfile.SelectedValue
            Case 4
                tipo_soglia = TipoSoglie.Discesa
                rbDown.Checked = True

                rbDown.Enabled = False
                rbUp.Enabled = False
                rbMixed.Enabled = False
                cmbUM.Text = "% O2"
            Case 8
                tipo_soglia = TipoSoglie.Misto
                rbMixed.Checked = True

                rbDown.Enabled = False
                rbUp.Enabled = False
                rbMixed.Enabled = False
                cmbUM.Text = "% O2"
            Case 5
                tipo_soglia = TipoSoglie.Salita
                rbUp.Checked = True

                rbDown.Enabled = False
                rbUp.Enabled = False
                rbMixed.Enabled = False
                cmbUM.Text = "% O2"
            Case 1
                tipo_soglia = TipoSoglie.Salita
                rbUp.Checked = True

                rbDown.Enabled = False
                rbUp.Enabled = False
                rbMixed.Enabled = False
                cmbUM.Text = "%LFL"
            Case Else
                rbUp.Checked = True

                rbDown.Enabled = True
                rbUp.Enabled = True
                rbMixed.Enabled = True
        End Select

        ' For profile 1, thresholds 2 and 3 are forced to latch and their latch option is locked;
        ' btnSave_Click stores the lock as BlkL = Not EnableLatch.
        If cmbProfile.SelectedValue = 1 Then
            CtlSoglia1.EnableLatch = True
            CtlSoglia1.LatchOn = False

            CtlSoglia2.EnableLatch = False
            CtlSoglia2.LatchOn = True

            CtlSoglia3.EnableLatch = False
            CtlSoglia3.LatchOn = True
        Else
            CtlSoglia1.EnableLatch = True
            CtlSoglia1.LatchOn = False

            CtlSoglia2.EnableLatch = True
            CtlSoglia2.LatchOn = False

            CtlSoglia3.EnableLatch = True
            CtlSoglia3.LatchOn = False
        End If

        ' The unit text picks the full scale: text containing LFL or Vol gives 100, O2 gives 30,
        ' and anything else gives 10000.
        If cmbUM.Text.Contains("LFL") Or cmbUM.Text.Contains("Vol") Then
            CtlFS.Maximum = 100
            CtlFS.MaximumScale = 100
            CtlFS.Value = 100
        ElseIf cmbUM.Text.Contains("O2") Then
            CtlFS.Maximum = 30
            CtlFS.MaximumScale = 30
            CtlFS.Value = 30
        Else
            CtlFS.Maximum = 10000
            CtlFS.MaximumScale = 10000
            CtlFS.Value = 10000
        End If
        Check_all()
    End Sub

    ''' <summary>
    ''' Closes the form without adding anything.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Flagged so that the defaults written one by one in UpdateControls are not vetoed while the
    ''' ordering is briefly broken.
    ''' </summary>
    Private Sub CtlFS_ValueChanged(sender As Object, e As EventArgs) Handles CtlFS.ValueChanged
        setting_FS = True
        UpdateControls()
        setting_FS = False
    End Sub

    ''' <summary>
    ''' The proposed value is checked together with the other two current values. For example, in
    ''' Salita with 10, 20, 30, proposing 25 for threshold 1 fails because 25 &gt;= 20, so the
    ''' change is cancelled.
    ''' </summary>
    Private Sub CtlSoglia1_ValueChanging(sender As Object, proposedValue As Decimal, ByRef cancel As Boolean) Handles CtlSoglia1.ValueChanging
        If Not setting_FS Then
            cancel = Not Check(proposedValue, CtlSoglia2.Value, CtlSoglia3.Value, tipo_soglia)
        End If
    End Sub

    Private Sub CtlSoglia2_ValueChanging(sender As Object, proposedValue As Decimal, ByRef cancel As Boolean) Handles CtlSoglia2.ValueChanging
        If Not setting_FS Then
            cancel = Not Check(CtlSoglia1.Value, proposedValue, CtlSoglia3.Value, tipo_soglia)
        End If
    End Sub

    Private Sub CtlSoglia3_ValueChanging(sender As Object, proposedValue As Decimal, ByRef cancel As Boolean) Handles CtlSoglia3.ValueChanging
        If Not setting_FS Then
            cancel = Not Check(CtlSoglia1.Value, CtlSoglia2.Value, proposedValue, tipo_soglia)
        End If
    End Sub

    ''' <summary>
    ''' Equal values fail every mode. A tipo outside 1 to 3 always passes.
    ''' </summary>
    Private Function Check(ByVal s1 As Decimal, ByVal s2 As Decimal, ByVal s3 As Decimal, ByVal tipo As Integer) As Boolean
        Select Case tipo
            Case TipoSoglie.Salita
                If s1 >= s2 OrElse s2 >= s3 Then
                    Return False
                End If
            Case TipoSoglie.Discesa
                If s1 <= s2 OrElse s2 <= s3 Then
                    Return False
                End If
            Case TipoSoglie.Misto
                If s1 <= s2 OrElse s1 >= s3 Then
                    Return False
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Respaces thresholds 2 and 3 at 1% steps from threshold 1 to fit the new mode. For S1 = 10:
    ''' up gives 10.1 and 10.201, down gives 9.9 and 9.801, and mixed gives 9.9 and 10.1. Both the
    ''' unchecked and the checked button raise this event, but each run reads the same checked
    ''' state.
    ''' </summary>
    Private Sub rb_CheckedChanged(sender As Object, e As EventArgs) Handles rbUp.CheckedChanged, rbDown.CheckedChanged, rbMixed.CheckedChanged

        setting_FS = True
        If rbUp.Checked Then
            CtlSoglia2.Value = CtlSoglia1.Value + (CtlSoglia1.Value * 1) / 100
            CtlSoglia3.Value = CtlSoglia2.Value + (CtlSoglia2.Value * 1) / 100
            tipo_soglia = TipoSoglie.Salita
        ElseIf rbDown.Checked Then
            CtlSoglia2.Value = CtlSoglia1.Value - (CtlSoglia1.Value * 1) / 100
            CtlSoglia3.Value = CtlSoglia2.Value - (CtlSoglia2.Value * 1) / 100
            tipo_soglia = TipoSoglie.Discesa
        Else
            CtlSoglia2.Value = CtlSoglia1.Value - (CtlSoglia1.Value * 1) / 100
            CtlSoglia3.Value = CtlSoglia1.Value + (CtlSoglia1.Value * 1) / 100
            tipo_soglia = TipoSoglie.Misto
        End If
        setting_FS = False
    End Sub

    ''' <summary>
    ''' Fills one row for tab_RivOfProf and one for lkp_Rivelatori, then hands both to AddDetector
    ''' together.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        Dim newRow As DataRow = Globali.CurrentData.DatasetProfile.Tables("tab_RivOfProf").NewRow()
        Dim newRowRiv As DataRow = Globali.CurrentData.DatasetProfile.Tables("lkp_Rivelatori").NewRow()

        newRow("IDProf") = cmbProfile.SelectedValue
        newRow("IDGas") = cmbGas.SelectedValue
        newRow("UseInstantThr") = True
        newRow("Thr1") = CtlSoglia1.Value
        newRow("Thr2") = CtlSoglia2.Value
        newRow("Thr3") = CtlSoglia3.Value
        newRow("LatchingAlarm1") = CtlSoglia1.LatchOn
        newRow("LatchingAlarm2") = CtlSoglia2.LatchOn
        newRow("LatchingAlarm3") = CtlSoglia3.LatchOn
        ' The blocked-latch columns store the inverse of each control's EnableLatch.
        newRow("BlkL1") = Not CtlSoglia1.EnableLatch
        newRow("BlkL2") = Not CtlSoglia2.EnableLatch
        newRow("BlkL3") = Not CtlSoglia3.EnableLatch
        ' Overrange latching and its lock are set only for profile 1.
        newRow("LatchingOverrange") = IIf(cmbProfile.SelectedValue = 1, True, False)
        newRow("LBlkOverrange") = IIf(cmbProfile.SelectedValue = 1, True, False)

        newRow("TipoSoglie") = tipo_soglia
        newRow("LowerScale") = 0
        newRow("UnderScale") = 0

        newRow("FullScale") = CtlFS.Value
        newRow("UM") = cmbUM.Text

        ' newRow("StepValue") e newRow("NumDecimali") vanno valorizzate in base al full scale
        newRow("MinThr") = CtlSoglia1.MinimumScale
        ' The range comes from threshold 1 alone; UpdateControls gives all three thresholds the
        ' same range.
        newRow("MaxThr") = CtlSoglia1.MaximumScale

        newRow("Overrange") = CtlFS.Value

        newRow("Hysteresis") = 3
        newRow("MinHysteresis") = 0
        newRow("MaxHysteresis") = 5
        newRow("MaintenanceInterval") = 3
        newRow("ConversionFactor") = 60

        newRow("LifeTime") = 5
        newRow("StepTime") = 0

        ' Cases are tested top-down. A full scale of 10000 or 100 gives 0 decimals and step 1, 30
        ' gives 1 decimal and step 0.1, and a value from 1 up to 10 also lowers MaxHysteresis to
        ' 3. Below 1, the earlier values stay.
        Select Case CtlFS.Value
            Case Is >= 100
                newRow("NumDecimali") = 0
                newRow("StepValue") = 1
            Case Is >= 10
                newRow("NumDecimali") = 1
                newRow("StepValue") = 0.1
            Case Is >= 1
                newRow("NumDecimali") = 2
                newRow("StepValue") = 0.01
                newRow("MaxHysteresis") = 3
        End Select

        ' Only the model code is filled on the detector row.
        newRowRiv("CodRiv") = uxModel.Text

        Globali.CurrentData.AddDetector(newRow, newRowRiv)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The model code is part of the Save condition.
    ''' </summary>
    Private Sub uxModel_TextChanged(sender As Object, e As EventArgs) Handles uxModel.TextChanged
        Call Check_all()
    End Sub

    Private Sub Check_all()
        ' Save requires a model code, a non-zero profile and gas, and thresholds that pass Check
        ' for the current mode.
        btnSave.Enabled = uxModel.Text <> "" And cmbProfile.SelectedValue <> 0 And cmbGas.SelectedValue <> 0 AndAlso Check(CtlSoglia1.Value, CtlSoglia2.Value, CtlSoglia3.Value, tipo_soglia)
    End Sub

End Class
