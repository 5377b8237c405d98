' A WinForms user control edits the alarm settings of one data channel held as a DataRow:
' overrange, hysteresis, three instantaneous and three average thresholds, and the time sliders on
' the park panel. SelectChannel fills every editor from the row while _loading is set, so the
' change events it sets off neither validate nor write back. After that, each user change goes
' through AggiornaDataset, which copies every editor value into the row and into its redundant
' row, then raises SoglieModificate. The ValueChanging handlers use CheckSoglie to keep the three
' thresholds of a group in the order set by the channel's TipoSoglie. The ValueChanged handlers
' also show each average or instantaneous threshold on a gauge as a percentage of full scale.
Imports obdelia
Imports System.Math
Imports GaldalorData

Public Class CtlAllarmiPark

    ''' <summary>
    ''' Row being edited. SelectChannel and the setup methods read it, and ApplicaModifiche writes
    ''' to it. While it is Nothing, AggiornaDataset writes nothing and CheckSoglie accepts every
    ''' value.
    ''' </summary>
    Private _Channel As DataRow
    ''' <summary>
    ''' True while SelectChannel fills the editors. AggiornaDataset and the ValueChanging handlers
    ''' test it, so loading neither writes back to the row nor gets cancelled by the order check.
    ''' </summary>
    Private _loading As Boolean = False
    ''' <summary>
    ''' Full scale used as the 100% point of the gauges. A Null FullScale gives 0.1, so only a
    ''' stored 0 reaches the zero branch of the ValueChanged handlers.
    ''' </summary>
    Private _fullscale As Decimal = 0
    ''' <summary>
    ''' Raised after each write-back in AggiornaDataset, once per change event, so a listener learns
    ''' that the row and any redundant copy were updated.
    ''' </summary>
    Public Event SoglieModificate(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Sub SelectChannel(ByVal moduleAddress As Integer, ByVal channelAddress As Integer)
        _loading = True
        Try
            _Channel = Globali.CurrentData.GetChannel(moduleAddress, channelAddress)
            ' With no row for the address, the editing surface is hidden and nothing else is
            ' loaded.
            If _Channel Is Nothing Then
                tcAllarmi.Visible = False
                uxPnlOvr.Visible = False
                uxPnlHyst.Visible = False
                pnlPark.Visible = False
                Return
            Else
                _fullscale = Globali.Nz(_Channel("FullScale"), 0.1)
                tcAllarmi.Visible = True
                uxPnlOvr.Visible = True
                uxPnlHyst.Visible = True
                pnlPark.Visible = True
                ' Both tabs are put back first, average at the front and instant at the end,
                ' because the flags of an earlier channel may have removed either one. The checks
                ' further down remove them again as needed.
                If (tcAllarmi.TabPages.IndexOf(Me.tpSoglieAve) < 0) Then
                    ' Mono keeps the selected index, not the page, when a tab is inserted before it.
                    Dim shown As TabPage = tcAllarmi.SelectedTab
                    tcAllarmi.TabPages.Insert(0, Me.tpSoglieAve)
                    If shown IsNot Nothing Then tcAllarmi.SelectedTab = shown
                End If
                If (tcAllarmi.TabPages.IndexOf(Me.tpInst) < 0) Then
                    tcAllarmi.TabPages.Add(Me.tpInst)
                End If

                Dim Passo As Decimal = Globali.Nz(_Channel("StepValue"), 0.1)

                ' Every threshold editor gets a fixed 0 to 100 range again before the setup calls
                ' apply the channel's own bounds.
                ResetControlli()

                'soglie tipo valore min/max 1=superiore, 2=inferiore, 3=mista
                Dim sogliecfg As Object
                sogliecfg = Globali.Nz(_Channel("TipoSoglie"), 0)
                Me.uxAveBmp.Visible = True
                ' The icon shows the order type. Any value other than 1, 2 or 3 hides it, and
                ' CheckSoglie then enforces no order.
                Select Case sogliecfg
                    Case 1
                        Me.uxAveBmp.Image = My.Resources.soglie_up
                    Case 2
                        Me.uxAveBmp.Image = My.Resources.soglie_down
                    Case 3
                        Me.uxAveBmp.Image = My.Resources.soglie_mixed
                    Case Else
                        Me.uxAveBmp.Visible = False
                End Select

                Me.Label30.Text = _Channel("MinThr").ToString & " - " & _Channel("MaxThr").ToString & " " & _Channel("UM").ToString
                ' Each call looks up the controls of alarm 1, 2 or 3 by name. A missing control
                ' throws, and the Catch below ends the load.
                SetupAlarmInst(1)

                SetupAlarmInst(2)

                SetupAlarmInst(3)
                Me.pnlInst.Enabled = Globali.Nz(_Channel("UseInstantThr"), False)


                Me.Label1.Text = _Channel("MinAveThr").ToString & " - " & _Channel("MaxAveThr").ToString & " " & _Channel("UM").ToString
                SetupAlarm(1)

                SetupAlarm(2)

                SetupAlarm(3)
                Me.pnlAve.Enabled = Globali.Nz(_Channel("UseAveThr"), False)

                ' The value is parked at the current minimum, the channel's scale and bounds are
                ' set, and only then is the stored value applied, so it lands inside this
                ' channel's range.
                Me.uxOvrSoglia.Value = Me.uxOvrSoglia.Minimum
                Me.uxOvrSoglia.MaximumScale = Globali.Nz(_Channel("FullScale"), 0)
                Me.uxOvrSoglia.Maximum = Globali.Nz(_Channel("FullScale"), 0)
                Me.uxOvrSoglia.MinimumScale = Globali.Nz(_Channel("LowerScale"), 0)
                Me.uxOvrSoglia.Minimum = Globali.Nz(_Channel("LowerScale"), 0)
                Me.uxOvrSoglia.Value = Globali.Nz(_Channel("Overrange"), 0)
                Me.uxOvrUm.Text = Globali.Nz(_Channel("UM").ToString, 0)
                Me.uxOvrSoglia.LatchOn = Globali.Nz(_Channel("LatchingOverrange"), 0)

                Me.uxHystSoglia.Value = Me.uxHystSoglia.Minimum
                Me.uxHystSoglia.MaximumScale = Globali.Nz(_Channel("MaxHysteresis"), 0)
                Me.uxHystSoglia.Maximum = Globali.Nz(_Channel("MaxHysteresis"), 0)
                Me.uxHystSoglia.MinimumScale = Globali.Nz(_Channel("MinHysteresis"), 0)
                Me.uxHystSoglia.Minimum = Globali.Nz(_Channel("MinHysteresis"), 0)
                Me.uxHystSoglia.Value = Globali.Nz(_Channel("Hysteresis"), 0)
                Me.uxHystSoglia.uxLatch.Visible = False

                ' Alarm time has a step of 1 and is stored exactly as shown, with no scaling.
                Me.uxAveAlarmTime.Value = Me.uxAveAlarmTime.Minimum
                Me.uxAveAlarmTime.Step = 1
                Me.uxAveAlarmTime.MaximumScale = Globali.Nz(_Channel("MaxAveAlarmTime"), 0)
                Me.uxAveAlarmTime.MinimumScale = Globali.Nz(_Channel("MinAveAlarmTime"), 0)
                Me.uxAveAlarmTime.Maximum = Globali.Nz(_Channel("MaxAveAlarmTime"), 0)
                Me.uxAveAlarmTime.Minimum = Globali.Nz(_Channel("MinAveAlarmTime"), 0)
                Me.uxAveAlarmTime.Value = Globali.Nz(_Channel("AveAlarmTime"), 0)
                Me.uxAveAlarmTime.uxLatch.Visible = False

                ' Sensor time is stored in tenths and shown in units with half-unit steps: a
                ' stored 25 shows as 2.5. ApplicaModifiche multiplies by 10 on the way back.
                Me.uxAveSensorTime.Value = Me.uxAveSensorTime.Minimum
                Me.uxAveSensorTime.Step = 0.5
                Me.uxAveSensorTime.MaximumScale = Globali.Nz(_Channel("MaxAveSensorTime"), 0) / 10
                Me.uxAveSensorTime.MinimumScale = Globali.Nz(_Channel("MinAveSensorTime"), 0) / 10
                Me.uxAveSensorTime.Maximum = Globali.Nz(_Channel("MaxAveSensorTime"), 0) / 10
                Me.uxAveSensorTime.Minimum = Globali.Nz(_Channel("MinAveSensorTime"), 0) / 10
                Me.uxAveSensorTime.Value = Globali.Nz(_Channel("AveSensorTime"), 0) / 10
                Me.uxAveSensorTime.uxLatch.Visible = False

                ' Alarm 3 persistence is also stored in tenths, but it moves in whole-unit steps.
                ' A stored 30 shows as 3.
                Me.uxAlarm3PersistenceTime.Value = Me.uxAlarm3PersistenceTime.Minimum
                Me.uxAlarm3PersistenceTime.Step = 1
                Me.uxAlarm3PersistenceTime.MaximumScale = Globali.Nz(_Channel("MaxAlarm3PersistenceTime"), 0) / 10
                Me.uxAlarm3PersistenceTime.MinimumScale = Globali.Nz(_Channel("MinAlarm3PersistenceTime"), 0) / 10
                Me.uxAlarm3PersistenceTime.Maximum = Globali.Nz(_Channel("MaxAlarm3PersistenceTime"), 0) / 10
                Me.uxAlarm3PersistenceTime.Minimum = Globali.Nz(_Channel("MinAlarm3PersistenceTime"), 0) / 10
                Me.uxAlarm3PersistenceTime.Value = Globali.Nz(_Channel("Alarm3PersistenceTime"), 0) / 10
                Me.uxAlarm3PersistenceTime.uxLatch.Visible = False
                Me.uxPersistenceHyst.Value = Globali.Nz(_Channel("PersistenceHyst"), 0)


                Me.uxPnlOvr.Visible = True
                Me.uxPnlHyst.Visible = True
                ' BlkHysteresis locks the hysteresis panel, which stays visible.
                If Not Globali.Nz(_Channel("BlkHysteresis"), False) Then
                    Me.uxPnlHyst.Enabled = True
                Else
                    Me.uxPnlHyst.Enabled = False
                End If


                '' potrebbero non essere abilitati certi tab
                '' a seconda della configurazione
                If Not tcAllarmi.TabPages.Contains(Me.tpInst) Then
                    tcAllarmi.TabPages.Add(Me.tpInst)
                End If
                If Not tcAllarmi.TabPages.Contains(Me.tpSoglieAve) Then
                    tcAllarmi.TabPages.Add(Me.tpSoglieAve)
                End If

                ' Without average thresholds the average tab is taken away. pnlAve was already
                ' disabled above from the same flag.
                If Not Globali.Nz(_Channel("UseAveThr"), False) Then
                    If tcAllarmi.TabPages.IndexOf(Me.tpSoglieAve) >= 0 Then
                        ' Mono shows no page when the selected tab is removed, so the instant tab
                        ' is selected first.
                        tcAllarmi.SelectedTab = Me.tpInst
                        tcAllarmi.TabPages.Remove(Me.tpSoglieAve)
                    End If
                End If


                ' Without instant thresholds the instant tab is removed and pnlPark keeps the
                ' visibility set earlier. Otherwise the park panel follows whichever tab is shown.
                If Not Globali.Nz(_Channel("UseInstantThr"), False) Then
                    If tcAllarmi.TabPages.IndexOf(Me.tpInst) >= 0 Then
                        tcAllarmi.TabPages.Remove(Me.tpInst)
                    End If
                Else
                    ControlPnlParkVisibility()
                End If
            End If


        Catch ex As Exception
            ' Any failure during loading is reported to the user. The editors stay filled only up
            ' to the step that failed.
            MsgBox(ex.Message)
        End Try
        ' Clearing the flag turns write-back and order checks back on for user edits.
        _loading = False
    End Sub

    ''' <summary>
    ''' Configures instantaneous alarm number index from the Thr, BlkL and LatchingAlarm columns of
    ''' the same number. Controls are found by name through all child containers, so the designer
    ''' names must follow the uxInstA&lt;n&gt;Soglia, Label1, Label2 and Gauge pattern. The editor's
    ''' limits are MinThr and MaxThr, while its scale spans LowerScale to FullScale.
    ''' </summary>
    Private Sub SetupAlarmInst(ByVal index As Integer)
        Dim uxSogliaEditor As CtlSogliaEditor = CType(Me.Controls.Find("uxInstA" & index & "Soglia", True)(0), CtlSogliaEditor)
        Dim uxUmLabel As Label = CType(Me.Controls.Find("uxInstA" & index & "Label2", True)(0), Label)

        uxSogliaEditor.Value = uxSogliaEditor.Minimum
        uxSogliaEditor.Step = Globali.Nz(_Channel("StepValue"), 0.1)
        uxSogliaEditor.MaximumScale = Globali.Nz(_Channel("FullScale"), 0)
        uxSogliaEditor.MinimumScale = Globali.Nz(_Channel("LowerScale"), 0)
        uxSogliaEditor.Maximum = Globali.Nz(_Channel("MaxThr"), 0)
        uxSogliaEditor.Minimum = Globali.Nz(_Channel("MinThr"), 0)
        ' in modo che abilitando il latch, la soglia sarà inferiore alla massima (evita ValueChanging)
        uxSogliaEditor.Value = Math.Round(Globali.Nz(_Channel("Thr" & index), 0), 2)
        uxUmLabel.Text = _Channel("UM").ToString
        ' A blocked alarm (BlkL true) can't latch, and its label, gauge, editor and unit are
        ' hidden.
        uxSogliaEditor.EnableLatch = Not Globali.Nz(_Channel("BlkL" & index), False)
        uxSogliaEditor.LatchOn = Globali.Nz(_Channel("LatchingAlarm" & index), False)
        uxSogliaEditor.Enabled = True

        Dim bVisible As Boolean = Not Globali.Nz(_Channel("BlkL" & index), False)

        Me.Controls.Find("uxInstA" & index & "Label1", True)(0).Visible = bVisible
        Me.Controls.Find("uxInstA" & index & "Gauge", True)(0).Visible = bVisible
        ' Label2 and Label9 are shared by the three alarms, so after the three calls their
        ' visibility follows alarm 3.
        Me.Label2.Visible = bVisible
        Me.Label9.Visible = bVisible

        Me.Controls.Find("uxInstA" & index & "Soglia", True)(0).Visible = bVisible
        Me.Controls.Find("uxInstA" & index & "Label2", True)(0).Visible = bVisible
    End Sub


    ''' <summary>
    ''' Average counterpart of SetupAlarmInst. It uses the AveThr columns, the MinAveThr and
    ''' MaxAveThr limits, and latch and block columns with an A suffix, such as LatchingAlarm2A and
    ''' BlkL2A.
    ''' </summary>
    Private Sub SetupAlarm(ByVal index As Integer)
        Dim uxSogliaEditor As CtlSogliaEditor = CType(Me.Controls.Find("uxAveA" & index & "Soglia", True)(0), CtlSogliaEditor)
        Dim uxUmLabel As Label = CType(Me.Controls.Find("uxAveA" & index & "Label2", True)(0), Label)

        uxSogliaEditor.Value = uxSogliaEditor.Minimum
        uxSogliaEditor.Step = Globali.Nz(_Channel("StepValue"), 0.1)
        uxSogliaEditor.MaximumScale = Globali.Nz(_Channel("FullScale"), 0)
        uxSogliaEditor.MinimumScale = Globali.Nz(_Channel("LowerScale"), 0)
        uxSogliaEditor.Maximum = Globali.Nz(_Channel("MaxAveThr"), 0)
        uxSogliaEditor.Minimum = Globali.Nz(_Channel("MinAveThr"), 0)
        ' in modo che abilitando il latch, la soglia sarà inferiore alla massima (evita ValueChanging)
        uxSogliaEditor.Value = Math.Round(Globali.Nz(_Channel("AveThr" & index), 0), 2)
        uxUmLabel.Text = _Channel("UM").ToString
        uxSogliaEditor.LatchOn = Globali.Nz(_Channel("LatchingAlarm" & index & "A"), False)
        uxSogliaEditor.EnableLatch = Not Globali.Nz(_Channel("BlkL" & index & "A"), False)
        uxSogliaEditor.Enabled = True

        ' Each found Control is converted implicitly to Label or VGauge, so a control of another
        ' type under one of these names throws here.
        Dim lblA As Label = Me.Controls.Find("uxAveA" & index & "Label1", True)(0)
        Dim gauge As obdelia.VGauge = Me.Controls.Find("uxAveA" & index & "Gauge", True)(0)
        Dim lblBottom As Label = Me.Controls.Find("lblA" & index & "Bottom", True)(0)
        Dim lblTitle As Label = Me.Controls.Find("lblA" & index & "Title", True)(0)
        If Not Globali.Nz(_Channel("BlkL" & index & "A"), False) Then
            lblA.Visible = True
            gauge.Visible = True
            lblBottom.Visible = True
            lblTitle.Visible = True
            uxSogliaEditor.Visible = True
            uxUmLabel.Visible = True
        Else
            lblA.Visible = False
            gauge.Visible = False
            lblBottom.Visible = False
            lblTitle.Visible = False
            uxSogliaEditor.Visible = False
            uxUmLabel.Visible = False
        End If
        ' Only alarm 3 has the persistence label and slider, and they follow the same block flag
        ' as the alarm.
        If index = 3 Then
            lblA3Persistency.Visible = Not Globali.Nz(_Channel("BlkL" & index & "A"), False)
            uxAlarm3PersistenceTime.Visible = Not Globali.Nz(_Channel("BlkL" & index & "A"), False)
        End If
    End Sub

    ''' <summary>
    ''' Sets the six threshold editors to a fixed 0 to 100 range, so bounds left by the previous
    ''' channel don't carry over into the new setup.
    ''' </summary>
    Private Sub ResetControlli()
        Me.uxAveA1Soglia.Maximum = 100
        Me.uxAveA1Soglia.Minimum = 0
        Me.uxAveA2Soglia.Maximum = 100
        Me.uxAveA2Soglia.Minimum = 0
        Me.uxAveA3Soglia.Maximum = 100
        Me.uxAveA3Soglia.Minimum = 0

        Me.uxInstA1Soglia.Maximum = 100
        Me.uxInstA1Soglia.Minimum = 0
        Me.uxInstA2Soglia.Maximum = 100
        Me.uxInstA2Soglia.Minimum = 0
        Me.uxInstA3Soglia.Maximum = 100
        Me.uxInstA3Soglia.Minimum = 0
    End Sub

    ''' <summary>
    ''' Shows the threshold as a percentage of full scale. For example, 25 with full scale 50 gives
    ''' a gauge of 50 and the label "50%". A full scale of 0 shows 0% instead of dividing. This also
    ''' runs during loading; only the write-back is skipped there.
    ''' </summary>
    Private Sub uxAveA1Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAveA1Soglia.ValueChanged
        If _fullscale = 0 Then
            Me.uxAveA1Gauge.Value = 0
        Else
            Me.uxAveA1Gauge.Value = Me.uxAveA1Soglia.Value * 100 / _fullscale
        End If
        Me.uxAveA1Label1.Text = CType(Round(Me.uxAveA1Gauge.Value), String) & "%"
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' Same percentage display as alarm 1, for average alarm 2.
    ''' </summary>
    Private Sub uxAveA2Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAveA2Soglia.ValueChanged
        If _fullscale = 0 Then
            Me.uxAveA2Gauge.Value = 0
        Else
            Me.uxAveA2Gauge.Value = Me.uxAveA2Soglia.Value * 100 / _fullscale
        End If

        Me.uxAveA2Label1.Text = CType(Round(Me.uxAveA2Gauge.Value), String) & "%"
        AggiornaDataset()
    End Sub


    ''' <summary>
    ''' Same percentage display as alarm 1, for average alarm 3.
    ''' </summary>
    Private Sub uxAveA3Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAveA3Soglia.ValueChanged
        If _fullscale = 0 Then
            Me.uxAveA3Gauge.Value = 0
        Else
            Me.uxAveA3Gauge.Value = Me.uxAveA3Soglia.Value * 100 / _fullscale
        End If
        Me.uxAveA3Label1.Text = CType(Round(Me.uxAveA3Gauge.Value), String) & "%"
        AggiornaDataset()
    End Sub


    ''' <summary>
    ''' Every editor event funnels into this method, which is the only path that writes to the row.
    ''' It does nothing while loading or when no channel is selected.
    ''' </summary>
    Private Sub AggiornaDataset()
        If _loading = True OrElse _Channel Is Nothing Then Exit Sub

        ApplicaModifiche(_Channel)
        ' ridondanza
        If Globali.CurrentData.HasRedundantChannel(_Channel) Then
            Dim dr As DataRow = Globali.CurrentData.GetRedundantChannel(_Channel)
            If Not dr Is Nothing Then
                ApplicaModifiche(dr)
            End If
        End If
        RaiseEvent SoglieModificate(Me, System.EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Writes the state of every editor to dr, not only the one that changed, so the row mirrors
    ''' the whole control. Under On Error Resume Next, a column that fails to take its value is
    ''' skipped and the remaining columns are still written.
    ''' </summary>
    Private Sub ApplicaModifiche(ByVal dr As DataRow)
        On Error Resume Next
        ' temporaneamente era scattato un errore una volta che spostavo uno
        'slider perchè veniva interpretato come l'assegnazione
        dr("Overrange") = Me.uxOvrSoglia.Value
        dr("Hysteresis") = Me.uxHystSoglia.Value
        dr("Thr1") = Me.uxInstA1Soglia.Value
        dr("Thr2") = Me.uxInstA2Soglia.Value
        dr("Thr3") = Me.uxInstA3Soglia.Value
        dr("LatchingAlarm1") = Me.uxInstA1Soglia.LatchOn
        dr("LatchingAlarm2") = Me.uxInstA2Soglia.LatchOn
        dr("LatchingAlarm3") = Me.uxInstA3Soglia.LatchOn
        dr("AveThr1") = Me.uxAveA1Soglia.Value
        dr("AveThr2") = Me.uxAveA2Soglia.Value
        dr("AveThr3") = Me.uxAveA3Soglia.Value
        dr("LatchingAlarm1A") = Me.uxAveA1Soglia.LatchOn
        dr("LatchingAlarm2A") = Me.uxAveA2Soglia.LatchOn
        dr("LatchingAlarm3A") = Me.uxAveA3Soglia.LatchOn
        dr("LatchingOverrange") = Me.uxOvrSoglia.LatchOn
        ' Times go back in tenths, undoing the division by 10 in SelectChannel: 2.5 shown is
        ' stored as 25. AveAlarmTime is stored unscaled.
        dr("Alarm3PersistenceTime") = Me.uxAlarm3PersistenceTime.Value * 10
        dr("AveSensorTime") = Me.uxAveSensorTime.Value * 10
        dr("AveAlarmTime") = Me.uxAveAlarmTime.Value
        dr("PersistenceHyst") = Me.uxPersistenceHyst.Value
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' This handler also handles uxHystSoglia.ValueChanged, as does the next one, so a hysteresis
    ''' change writes back and raises SoglieModificate twice.
    ''' </summary>
    Private Sub uxOvrSoglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxHystSoglia.ValueChanged, uxOvrSoglia.ValueChanged
        AggiornaDataset()
    End Sub

    Private Sub uxHystSoglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxHystSoglia.ValueChanged
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' Like the value handlers, this one and the next both take uxHystSoglia.LatchChanged, so a
    ''' hysteresis latch toggle writes back twice.
    ''' </summary>
    Private Sub uxOvrSoglia_LatchChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxHystSoglia.LatchChanged, uxOvrSoglia.LatchChanged
        AggiornaDataset()
    End Sub

    Private Sub uxHystSoglia_LatchChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxHystSoglia.LatchChanged
        AggiornaDataset()
    End Sub

    Private Sub uxAveA1Soglia_LatchChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAveA1Soglia.LatchChanged
        AggiornaDataset()
    End Sub

    Private Sub uxAveA2Soglia_LatchChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAveA2Soglia.LatchChanged
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' This also runs on the editor's Load event. With no channel selected yet, AggiornaDataset
    ''' returns at once.
    ''' </summary>
    Private Sub uxAveA3Soglia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAveA3Soglia.Load, uxAveA3Soglia.LatchChanged
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' Cancels a user move of alarm 1 that would break the order with the current values of alarms
    ''' 2 and 3. During loading every value is accepted.
    ''' </summary>
    Private Sub uxInstA1Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxInstA1Soglia.ValueChanging
        If Me._loading Then Exit Sub
        cancel = Not Me.CheckSoglie(proposedValue, Me.uxInstA2Soglia.Value, Me.uxInstA3Soglia.Value)
    End Sub

    Private Sub uxInstA2Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxInstA2Soglia.ValueChanging
        If Me._loading Then Exit Sub
        cancel = Not Me.CheckSoglie(Me.uxInstA1Soglia.Value, proposedValue, Me.uxInstA3Soglia.Value)
    End Sub

    Private Sub uxInstA3Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxInstA3Soglia.ValueChanging
        If Me._loading Then Exit Sub
        cancel = Not Me.CheckSoglie(Me.uxInstA1Soglia.Value, Me.uxInstA2Soglia.Value, proposedValue)
    End Sub


    ''' <summary>
    ''' Tells whether three thresholds respect TipoSoglie. Type 1 needs s1 &lt; s2 &lt; s3, type 2
    ''' needs s1 &gt; s2 &gt; s3, type 3 needs s2 &lt; s1 &lt; s3, and any other type accepts
    ''' everything. Equal values fail every listed type. For example, with type 1 and values 10, 20,
    ''' 30, moving alarm 2 to 35 checks 10 &lt; 35 and 35 &lt; 30, which fails, so the move is
    ''' cancelled. Blocked, hidden alarms still take part in the check.
    ''' </summary>
    Private Function CheckSoglie(ByVal s1 As Decimal, ByVal s2 As Decimal, ByVal s3 As Decimal) As Boolean
        If _Channel Is Nothing Then Return True
        'soglie tipo valore min/max 1=superiore, 2=inferiore, 3=mista
        Select Case _Channel("TipoSoglie")
            Case 1
                If s1 < s2 AndAlso s2 < s3 Then
                    Return True
                Else
                    Return False
                End If
            Case 2
                If s1 > s2 AndAlso s2 > s3 Then
                    Return True
                Else
                    Return False
                End If
            Case 3
                ' In type 3, alarm 1 must lie strictly between alarm 2 below and alarm 3 above.
                ' For example, 20 with 10 and 30 passes.
                If Not (s1 > s2 AndAlso s1 < s3) Then
                    Return False
                End If
        End Select

        Return True
    End Function

    ''' <summary>
    ''' The average group is held to the same TipoSoglie order as the instantaneous group.
    ''' </summary>
    Private Sub uxAveA1Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxAveA1Soglia.ValueChanging
        If Me._loading Then Exit Sub
        cancel = Not Me.CheckSoglie(proposedValue, Me.uxAveA2Soglia.Value, Me.uxAveA3Soglia.Value)
    End Sub

    Private Sub uxAveA2Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxAveA2Soglia.ValueChanging
        If Me._loading Then Exit Sub
        cancel = Not Me.CheckSoglie(Me.uxAveA1Soglia.Value, proposedValue, Me.uxAveA3Soglia.Value)
    End Sub

    Private Sub uxAveA3Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxAveA3Soglia.ValueChanging
        If Me._loading Then Exit Sub
        cancel = Not Me.CheckSoglie(Me.uxAveA1Soglia.Value, Me.uxAveA2Soglia.Value, proposedValue)
    End Sub


    ''' <summary>
    ''' The park panel sliders write back like the thresholds do, but with no order check.
    ''' </summary>
    Private Sub uxParkSliders_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxPersistenceHyst.ValueChanged, uxAveSensorTime.ValueChanged, uxAveAlarmTime.ValueChanged, uxAlarm3PersistenceTime.ValueChanged
        If _loading Then Exit Sub
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' Re-applies the park panel rule on each tab switch. It reads SelectedTab rather than
    ''' e.TabPage.
    ''' </summary>
    Private Sub tcAllarmi_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tcAllarmi.Selecting
        Me.ControlPnlParkVisibility()
    End Sub

    ''' <summary>
    ''' pnlPark is hidden while the instant tab is selected and shown for any other tab, including
    ''' when no tab is selected.
    ''' </summary>
    Private Sub ControlPnlParkVisibility()
        If Me.tcAllarmi.SelectedTab Is Me.tpInst Then
            Me.pnlPark.Visible = False
        Else
            Me.pnlPark.Visible = True
        End If
    End Sub


    Private Sub uxInstA1Soglia_LatchChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxInstA1Soglia.LatchChanged
        AggiornaDataset()
    End Sub

    Private Sub uxInstA2Soglia_LatchChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxInstA2Soglia.LatchChanged
        AggiornaDataset()
    End Sub

    Private Sub uxInstA3Soglia_LatchChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxInstA3Soglia.LatchChanged
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' Unlike the average handlers, this sets no percentage label. With a full scale of 0, the
    ''' gauge keeps its previous value.
    ''' </summary>
    Private Sub uxInstA1Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxInstA1Soglia.ValueChanged
        If _fullscale <> 0 Then
            Me.uxInstA1Gauge.Value = Me.uxInstA1Soglia.Value * 100 / _fullscale
        End If
        AggiornaDataset()
    End Sub

    Private Sub uxInstA2Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxInstA2Soglia.ValueChanged
        If _fullscale <> 0 Then
            Me.uxInstA2Gauge.Value = Me.uxInstA2Soglia.Value * 100 / _fullscale
        End If
        AggiornaDataset()
    End Sub


    Private Sub uxInstA3Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxInstA3Soglia.ValueChanged
        If _fullscale <> 0 Then
            Me.uxInstA3Gauge.Value = Me.uxInstA3Soglia.Value * 100 / _fullscale
        End If
        AggiornaDataset()
    End Sub
End Class
