' Edits the alarm threshold settings of one channel row in the configuration dataset and writes
' each change straight back into that row. SelectChannel finds the row by module and channel
' address, loads the instantaneous, average, overrange, hysteresis and averaging-time editors from
' its columns, and then clears _loading so that change events start to count. Every edit first
' passes the ValueChanging handlers, which reject values that break the order CheckSoglie requires
' for the row's TipoSoglie. It then goes through AggiornaDataset, which copies the editor values
' into the row and into any redundant channel row, and raises SoglieModificate. When the central
' format contains "PARK", the whole job is handed to an embedded CtlAllarmiPark, and its event is
' passed on.
Partial Public Class CtlAllarmi

    ''' <summary>
    ''' -1 means no module is selected; together with _channelAddress it makes SelectChannel hide
    ''' every panel.
    ''' </summary>
    Private _moduleAddress As Integer = -1
    Private _channelAddress As Integer = -1
    ''' <summary>
    ''' Row being edited, or Nothing when no channel matched. AggiornaDataset and CheckSoglie both
    ''' test it before use.
    ''' </summary>
    Private _drCh As DataRow
    ''' <summary>
    ''' Divisor for the gauge percentages in the ValueChanged handlers, which check for zero first.
    ''' For example, a threshold of 25 with a full scale of 50 shows 50%.
    ''' </summary>
    Private _fullScale As Decimal = 100
    ''' <summary>
    ''' Starts True so that events raised while the editors are being filled neither write back to
    ''' the dataset nor veto values. SelectChannel clears it only when it reaches its end.
    ''' </summary>
    Private _loading As Boolean = True

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Loads one channel into the editors. Calling it again with another address reloads every
    ''' editor from the new row.
    ''' </summary>
    Public Sub SelectChannel(ByVal moduleAddress As Integer, ByVal channelAddress As Integer)
        ' In PARK mode the standard panels are removed and the Park control is created only on the
        ' first call; later calls reuse it. _loading is never cleared on this path, so the
        ' handlers of this control stay inert.
        If Globali.TipoCentrale("FormatoConfig").ToString().Contains("PARK") Then
            If IsNothing(CtlAllarmiPark1) Then
                Me.Controls.Remove(uxGroupInstantaneous)
                Me.Controls.Remove(uxGroupAverage)
                Me.Controls.Remove(uxPnlHyst)
                Me.Controls.Remove(uxPnlOvr)
                CtlAllarmiPark1 = New CtlAllarmiPark
                Me.Controls.Add(CtlAllarmiPark1)
            End If
            CtlAllarmiPark1.SelectChannel(moduleAddress, channelAddress)
            Exit Sub
        End If
        ' Set before any editor value changes, so the events fired by the assignments below are
        ' ignored. The early Exit Sub paths inside the Try skip the reset after End Try, so
        ' _loading stays True until a channel is found.
        _loading = True
        Try
            _moduleAddress = moduleAddress
            _channelAddress = channelAddress

            ' If either address is -1, all four panels are hidden and the row is dropped, so later
            ' edits cannot reach the dataset.
            If _moduleAddress = -1 OrElse _channelAddress = -1 Then
                uxGroupAverage.Visible = False
                uxGroupInstantaneous.Visible = False
                uxPnlOvr.Visible = False
                uxPnlHyst.Visible = False
                _drCh = Nothing
                Exit Sub
            End If

            ' The filter matches ModAddr and Address, built from the two integers. Only current
            ' rows are seen, so deleted rows never match. If several rows match, the first one is
            ' used.
            Dim dvChannels As DataView = New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr= " & _moduleAddress.ToString & " and Address= " & _channelAddress.ToString, "", DataViewRowState.CurrentRows)
            If dvChannels.Count = 0 Then
                uxGroupAverage.Visible = False
                uxGroupInstantaneous.Visible = False
                uxPnlOvr.Visible = False
                uxPnlHyst.Visible = False
                _drCh = Nothing
                Exit Sub
            End If

            _drCh = dvChannels(0).Row
            ' stepValue becomes the Step of all six threshold editors; 0.1 is the default passed
            ' to Nz.
            Dim stepValue As Decimal = Globali.Nz(_drCh("StepValue"), 0.1)

            ' _fullScale is set before any editor value changes, so the gauge percentages computed
            ' during loading already use this channel's scale.
            _fullScale = Globali.Nz(_drCh("FullScale"), 0)
            ' Puts the threshold and averaging-time limits back to fixed defaults before this
            ' channel's own limits are applied.
            ResetControlli()

            uxInstBmp.Visible = True
            uxAveBmp.Visible = True
            ' TipoSoglie chooses the icon, and CheckSoglie uses the same code to decide the
            ' threshold order. Any value other than 1, 2 or 3 hides the icons and turns off the
            ' order check.
            Select Case Globali.Nz(_drCh("TipoSoglie"), 0)
                Case 1
                    uxInstBmp.Image = My.Resources.soglie_up
                    uxAveBmp.Image = My.Resources.soglie_up
                Case 2
                    uxInstBmp.Image = My.Resources.soglie_down
                    uxAveBmp.Image = My.Resources.soglie_down
                Case 3
                    uxInstBmp.Image = My.Resources.soglie_mixed
                    uxAveBmp.Image = My.Resources.soglie_mixed
                Case Else
                    uxInstBmp.Visible = False
                    uxAveBmp.Visible = False
            End Select
            ' The instantaneous editors are loaded only when UseInstantThr is set; otherwise they
            ' keep their earlier contents, and the group is hidden further down.
            If Globali.Nz(_drCh("UseInstantThr"), False) Then

                Label30.Text = _drCh("MinThr").ToString & " - " & _drCh("MaxThr").ToString & " " & _drCh("UM").ToString

                ' Value is parked at the current Minimum, then scale, step and limits change, and
                ' only then is the stored threshold assigned.
                uxInstA1Soglia.Value = uxInstA1Soglia.Minimum
                uxInstA1Soglia.Step = stepValue
                uxInstA1Soglia.MaximumScale = Globali.Nz(_drCh("FullScale"), 0)
                uxInstA1Soglia.MinimumScale = Globali.Nz(_drCh("LowerScale"), 0)
                uxInstA1Soglia.Maximum = Globali.Nz(_drCh("MaxThr"), 0)
                uxInstA1Soglia.Minimum = Globali.Nz(_drCh("MinThr"), 0)
                ' Rounds to two decimals, away from zero. For example, 12.345 becomes 1234.5, then
                ' 1235, then 12.35.
                uxInstA1Soglia.Value = Math.Round(Globali.Nz(_drCh("Thr1"), 0) * 100, MidpointRounding.AwayFromZero) / 100
                ' The latch can be edited unless BlkL1 is set; the default False leaves it
                ' editable.
                uxInstA1Soglia.EnableLatch = Not Globali.Nz(_drCh("BlkL1"), False)
                uxInstA1Soglia.LatchOn = Globali.Nz(_drCh("LatchingAlarm1"), False)
                uxInstA1Soglia.Enabled = True

                uxInstA2Soglia.Value = uxInstA2Soglia.Minimum
                uxInstA2Soglia.Step = stepValue
                uxInstA2Soglia.MaximumScale = Globali.Nz(_drCh("FullScale"), 0)
                uxInstA2Soglia.MinimumScale = Globali.Nz(_drCh("LowerScale"), 0)
                uxInstA2Soglia.Maximum = Globali.Nz(_drCh("MaxThr"), 0)
                uxInstA2Soglia.Minimum = Globali.Nz(_drCh("MinThr"), 0)
                uxInstA2Soglia.Value = Math.Round(Globali.Nz(_drCh("Thr2"), 0) * 100, MidpointRounding.AwayFromZero) / 100
                ' For IDProf 1 or 11, the latch of alarm 2 is forced on and cannot be changed.
                ' Otherwise BlkL2 decides, and its default True locks the latch when the column is
                ' empty.
                uxInstA2Soglia.EnableLatch = IIf(Globali.Nz(_drCh("IDProf"), 0) = 1 Or Globali.Nz(_drCh("IDProf"), 0) = 11,
                                                 False,
                                                 Not Globali.Nz(_drCh("BlkL2"), True))
                uxInstA2Soglia.LatchOn = IIf(Globali.Nz(_drCh("IDProf"), 0) = 1 Or Globali.Nz(_drCh("IDProf"), 0) = 11,
                                             True,
                                             Globali.Nz(_drCh("LatchingAlarm2"), False))

                uxInstA2Soglia.Enabled = True

                uxInstA3Soglia.Value = uxInstA3Soglia.Minimum
                uxInstA3Soglia.Step = stepValue
                uxInstA3Soglia.MaximumScale = Globali.Nz(_drCh("FullScale"), 0)
                uxInstA3Soglia.MinimumScale = Globali.Nz(_drCh("LowerScale"), 0)
                uxInstA3Soglia.Maximum = Globali.Nz(_drCh("MaxThr"), 0)
                uxInstA3Soglia.Minimum = Globali.Nz(_drCh("MinThr"), 0)

                uxInstA3Soglia.Value = Math.Round(Globali.Nz(_drCh("Thr3"), 0) * 100, MidpointRounding.AwayFromZero) / 100
                ' Same IDProf 1 or 11 rule as alarm 2, using BlkL3 and LatchingAlarm3.
                uxInstA3Soglia.EnableLatch = IIf(Globali.Nz(_drCh("IDProf"), 0) = 1 Or Globali.Nz(_drCh("IDProf"), 0) = 11,
                                                 False,
                                                 Not Globali.Nz(_drCh("BlkL3"), True))

                uxInstA3Soglia.LatchOn = IIf(Globali.Nz(_drCh("IDProf"), 0) = 1 Or Globali.Nz(_drCh("IDProf"), 0) = 11,
                                             True,
                                             Globali.Nz(_drCh("LatchingAlarm3"), False))

                uxInstA3Soglia.Enabled = True
            End If
            uxOvrSoglia.Value = uxOvrSoglia.Minimum
            ' The overrange range runs from FullScale to 110% of it. For example, a full scale of
            ' 50 gives limits 50 to 55.
            uxOvrSoglia.MaximumScale = CDec(Globali.Nz(_drCh("FullScale"), 0)) * 1.1
            uxOvrSoglia.Maximum = CDec(Globali.Nz(_drCh("FullScale"), 0)) * 1.1
            uxOvrSoglia.MinimumScale = Globali.Nz(_drCh("FullScale"), 0)
            uxOvrSoglia.Minimum = Globali.Nz(_drCh("FullScale"), 0)
            uxOvrSoglia.Value = Globali.Nz(_drCh("Overrange"), 0)
            uxOvrUm.Text = Globali.Nz(_drCh("UM").ToString, 0)
            ' Same IDProf 1 or 11 rule as the instantaneous alarms, using LBlkOverRange and
            ' LatchingOverrange.
            uxOvrSoglia.EnableLatch = _
                IIf(Globali.Nz(_drCh("IDProf"), 0) = 1 Or Globali.Nz(_drCh("IDProf"), 0) = 11, _
                False, _
                Not Globali.Nz(_drCh("LBlkOverRange"), True))
            uxOvrSoglia.LatchOn = _
                IIf(Globali.Nz(_drCh("IDProf"), 0) = 1 Or Globali.Nz(_drCh("IDProf"), 0) = 11, _
                True, _
                Globali.Nz(_drCh("LatchingOverrange"), False))

            ' The hysteresis range comes from MinHysteresis and MaxHysteresis, not from the full
            ' scale.
            uxHystSoglia.Value = uxHystSoglia.Minimum
            uxHystSoglia.MaximumScale = Globali.Nz(_drCh("MaxHysteresis"), 0)
            uxHystSoglia.Maximum = Globali.Nz(_drCh("MaxHysteresis"), 0)
            uxHystSoglia.MinimumScale = Globali.Nz(_drCh("MinHysteresis"), 0)
            uxHystSoglia.Minimum = Globali.Nz(_drCh("MinHysteresis"), 0)
            uxHystSoglia.Value = Globali.Nz(_drCh("Hysteresis"), 0)
            ' Step follows NumDecimali. For example, 2 decimals gives 1 / 10^2 = 0.01, and 0
            ' decimals gives a step of 1.
            uxHystSoglia.Step = 1 / (10 ^ Globali.Nz(_drCh("NumDecimali"), 0))
            ' The latch box is hidden because ApplicaModifiche writes no latch column for
            ' hysteresis.
            uxHystSoglia.uxLatch.Visible = False
            uxInstA1Label2.Text = _drCh("UM").ToString
            uxInstA2Label2.Text = _drCh("UM").ToString
            uxInstA3Label2.Text = _drCh("UM").ToString
            uxAveA1Label2.Text = _drCh("UM").ToString
            uxAveA2Label2.Text = _drCh("UM").ToString
            uxAveA3Label2.Text = _drCh("UM").ToString
            Label1.Text = _drCh("MinAveThr").ToString & " - " & _drCh("MaxAveThr").ToString & " " & _drCh("UM").ToString

            ' The average editors are always loaded, even when UseAveThr hides their group.
            ' ApplicaModifiche writes them back in every case.
            uxAveA1Soglia.Value = uxAveA1Soglia.Minimum
            uxAveA1Soglia.Step = stepValue
            uxAveA1Soglia.MaximumScale = Globali.Nz(_drCh("FullScale"), 0)
            uxAveA1Soglia.MinimumScale = Globali.Nz(_drCh("LowerScale"), 0)
            uxAveA1Soglia.Maximum = Globali.Nz(_drCh("MaxAveThr"), 0)
            uxAveA1Soglia.Minimum = Globali.Nz(_drCh("MinAveThr"), 0)
            uxAveA1Soglia.Value = Math.Round(Globali.Nz(_drCh("AveThr1"), 0) * 100, MidpointRounding.AwayFromZero) / 100
            ' Unlike alarms 2 and 3 of the instantaneous group, the average latches ignore IDProf;
            ' BlkL1A defaults to False, which leaves them editable.
            uxAveA1Soglia.EnableLatch = Not Globali.Nz(_drCh("BlkL1A"), False)
            uxAveA1Soglia.LatchOn = Globali.Nz(_drCh("LatchingAlarm1A"), False)

            uxAveA2Soglia.Value = uxAveA2Soglia.Minimum
            uxAveA2Soglia.Step = stepValue
            uxAveA2Soglia.MaximumScale = Globali.Nz(_drCh("FullScale"), 0)
            uxAveA2Soglia.MinimumScale = Globali.Nz(_drCh("LowerScale"), 0)
            uxAveA2Soglia.Maximum = Globali.Nz(_drCh("MaxAveThr"), 0)
            uxAveA2Soglia.Minimum = Globali.Nz(_drCh("MinAveThr"), 0)
            uxAveA2Soglia.Value = Math.Round(Globali.Nz(_drCh("AveThr2"), 0) * 100, MidpointRounding.AwayFromZero) / 100
            uxAveA2Soglia.EnableLatch = Not Globali.Nz(_drCh("BlkL2A"), False)
            uxAveA2Soglia.LatchOn = Globali.Nz(_drCh("LatchingAlarm2A"), False)


            uxAveA3Soglia.Value = uxAveA3Soglia.Minimum
            uxAveA3Soglia.Step = stepValue
            uxAveA3Soglia.MaximumScale = Globali.Nz(_drCh("FullScale"), 0)
            uxAveA3Soglia.MinimumScale = Globali.Nz(_drCh("LowerScale"), 0)
            uxAveA3Soglia.Maximum = Globali.Nz(_drCh("MaxAveThr"), 0)
            uxAveA3Soglia.Minimum = Globali.Nz(_drCh("MinAveThr"), 0)
            uxAveA3Soglia.Value = Math.Round(Globali.Nz(_drCh("AveThr3"), 0) * 100, MidpointRounding.AwayFromZero) / 100

            uxAveA3Soglia.EnableLatch = Not Globali.Nz(_drCh("BlkL3A"), False)
            uxAveA3Soglia.LatchOn = Globali.Nz(_drCh("LatchingAlarm3A"), False)

            ' The averaging time moves in whole steps, within MinAveTime to MaxAveTime.
            ' ResetControlli has just set its limits to 60 to 1800.
            uxAverageTime.Value = uxAverageTime.Minimum
            uxAverageTime.Step = 1
            uxAverageTime.MaximumScale = Globali.Nz(_drCh("MaxAveTime"), 0)
            uxAverageTime.MinimumScale = Globali.Nz(_drCh("MinAveTime"), 0)
            uxAverageTime.Maximum = Globali.Nz(_drCh("MaxAveTime"), 0)
            uxAverageTime.Minimum = Globali.Nz(_drCh("MinAveTime"), 0)
            uxAverageTime.Value = Globali.Nz(_drCh("AverageTime"), 0)
            uxAverageTime.uxLatch.Visible = False

            ' Overrange and hysteresis are shown for every channel that was found; the two
            ' threshold groups depend on their flags.
            uxPnlOvr.Visible = True
            uxPnlHyst.Visible = True
            If Globali.Nz(_drCh("UseInstantThr"), False) Then
                uxGroupInstantaneous.Visible = True
            Else
                uxGroupInstantaneous.Visible = False
            End If

            If Globali.Nz(_drCh("UseAveThr"), False) Then
                uxGroupAverage.Visible = True
            Else
                uxGroupAverage.Visible = False
            End If

            ' BlkHysteresis shows the hysteresis panel but disables it.
            If Not Globali.Nz(_drCh("BlkHysteresis"), False) Then
                uxPnlHyst.Enabled = True
            Else
                uxPnlHyst.Enabled = False
            End If

        Catch ex As Exception
            ' Any error during loading is only shown in a message box. The method then goes on to
            ' clear _loading with whatever values were loaded.
            MsgBox(ex.Message)
        End Try
        _loading = False
    End Sub

    ''' <summary>
    ''' Each threshold editor is set to 0 to 100, and the averaging time to 60 to 60*30 = 1800.
    ''' Maximum is assigned before Minimum in each pair.
    ''' </summary>
    Private Sub ResetControlli()
        uxInstA1Soglia.Maximum = 100
        uxInstA1Soglia.Minimum = 0
        uxInstA2Soglia.Maximum = 100
        uxInstA2Soglia.Minimum = 0
        uxInstA3Soglia.Maximum = 100
        uxInstA3Soglia.Minimum = 0

        uxAveA1Soglia.Maximum = 100
        uxAveA1Soglia.Minimum = 0
        uxAveA2Soglia.Maximum = 100
        uxAveA2Soglia.Minimum = 0
        uxAveA3Soglia.Maximum = 100
        uxAveA3Soglia.Minimum = 0

        uxAverageTime.Maximum = 60 * 30
        uxAverageTime.Minimum = 60


    End Sub

    Private Sub uxInstA1Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxInstA1Soglia.ValueChanged
        ' The gauge shows the threshold as a percentage of the full scale. For example, 30 against
        ' 120 gives 25%. A zero full scale shows 0% instead of dividing by zero.
        If _fullScale = 0 Then
            uxInstA1Gauge.Value = 0
            uxInstA1Label1.Text = Math.Round(uxInstA1Gauge.Value) & "%"
        Else
            uxInstA1Gauge.Value = uxInstA1Soglia.Value * 100 / _fullScale
            uxInstA1Label1.Text = Math.Round(uxInstA1Gauge.Value) & "%"
        End If
        ' This runs on every value change, but AggiornaDataset does nothing while _loading is
        ' True.
        AggiornaDataset()
    End Sub

    Private Sub uxInstA2Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxInstA2Soglia.ValueChanged
        If _fullScale = 0 Then
            uxInstA2Gauge.Value = 0
            uxInstA2Label1.Text = Math.Round(uxInstA2Gauge.Value) & "%"
        Else
            uxInstA2Gauge.Value = uxInstA2Soglia.Value * 100 / _fullScale
            uxInstA2Label1.Text = Math.Round(uxInstA2Gauge.Value) & "%"
        End If
        AggiornaDataset()
    End Sub

    Private Sub uxInstA3Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxInstA3Soglia.ValueChanged
        If _fullScale = 0 Then
            uxInstA3Gauge.Value = 0
            uxInstA3Label1.Text = Math.Round(uxInstA3Gauge.Value) & "%"
        Else
            uxInstA3Gauge.Value = uxInstA3Soglia.Value * 100 / _fullScale
            uxInstA3Label1.Text = Math.Round(uxInstA3Gauge.Value) & "%"
        End If
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' The average gauges use the same _fullScale as the instantaneous ones, not a separate average
    ''' scale.
    ''' </summary>
    Private Sub uxAveA1Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAveA1Soglia.ValueChanged
        If _fullScale = 0 Then
            uxAveA1Gauge.Value = 0
            uxAveA1Label1.Text = Math.Round(uxAveA1Gauge.Value) & "%"
        Else
            uxAveA1Gauge.Value = uxAveA1Soglia.Value * 100 / _fullScale
            uxAveA1Label1.Text = Math.Round(uxAveA1Gauge.Value) & "%"
        End If
        AggiornaDataset()
    End Sub

    Private Sub uxAveA2Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAveA2Soglia.ValueChanged
        If _fullScale = 0 Then
            uxAveA2Gauge.Value = 0
            uxAveA2Label1.Text = Math.Round(uxAveA2Gauge.Value) & "%"
        Else
            uxAveA2Gauge.Value = uxAveA2Soglia.Value * 100 / _fullScale
            uxAveA2Label1.Text = Math.Round(uxAveA2Gauge.Value) & "%"
        End If
        AggiornaDataset()
    End Sub

    Private Sub uxAveA3Soglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAveA3Soglia.ValueChanged
        If _fullScale = 0 Then
            uxAveA3Gauge.Value = 0
            uxAveA3Label1.Text = Math.Round(uxAveA3Gauge.Value) & "%"
        Else
            uxAveA3Gauge.Value = uxAveA3Soglia.Value * 100 / _fullScale
            uxAveA3Label1.Text = Math.Round(uxAveA3Gauge.Value) & "%"
        End If
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' This is the single write-back path for every editor event. It is skipped while loading or
    ''' when no row is selected.
    ''' </summary>
    Private Sub AggiornaDataset()
        If _loading OrElse _drCh Is Nothing Then Exit Sub

        ' The full set of editor values is written each time, not only the one that changed.
        ApplicaModifiche(_drCh)
        'se la scheda è ridondata applica le modifiche anche al canale ridondato
        If Globali.CurrentData.HasRedundantChannel(_drCh) Then
            ' GetRedundantChannel may still return Nothing after HasRedundantChannel is true, so
            ' the result is checked.
            Dim drRidondato As DataRow = Globali.CurrentData.GetRedundantChannel(_drCh)
            If Not drRidondato Is Nothing Then
                ApplicaModifiche(drRidondato)
            End If
        End If
        ' Raised only after both the main row and the redundant row have been updated.
        RaiseEvent SoglieModificate(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' With On Error Resume Next, a failed assignment, such as a missing column or a rejected
    ''' value, is skipped and the later ones still run.
    ''' </summary>
    Private Sub ApplicaModifiche(ByVal dr As DataRow)
        On Error Resume Next
        ' The UseInstantThr test reads _drCh even when dr is the redundant row. When the flag is
        ' off, the redundant row's Thr and latch columns stay as they were.
        If Globali.Nz(_drCh("UseInstantThr"), False) Then
            dr("Thr1") = uxInstA1Soglia.Value
            dr("Thr2") = uxInstA2Soglia.Value
            dr("Thr3") = uxInstA3Soglia.Value
        End If
        dr("Overrange") = uxOvrSoglia.Value
        dr("Hysteresis") = uxHystSoglia.Value
        dr("AveThr1") = uxAveA1Soglia.Value
        dr("AveThr2") = uxAveA2Soglia.Value
        dr("AveThr3") = uxAveA3Soglia.Value
        dr("AverageTime") = uxAverageTime.Value
        If Globali.Nz(_drCh("UseInstantThr"), False) Then
            dr("LatchingAlarm1") = uxInstA1Soglia.LatchOn
            dr("LatchingAlarm2") = uxInstA2Soglia.LatchOn
            dr("LatchingAlarm3") = uxInstA3Soglia.LatchOn
        End If
        dr("LatchingAlarm1A") = uxAveA1Soglia.LatchOn
        dr("LatchingAlarm2A") = uxAveA2Soglia.LatchOn
        dr("LatchingAlarm3A") = uxAveA3Soglia.LatchOn
        dr("LatchingOverrange") = uxOvrSoglia.LatchOn
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' This handler also handles uxHystSoglia.ValueChanged, as does the next handler. A hysteresis
    ''' change therefore runs AggiornaDataset twice and raises SoglieModificate twice.
    ''' </summary>
    Private Sub uxOvrSoglia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxOvrSoglia.ValueChanged, uxHystSoglia.ValueChanged
        AggiornaDataset()
    End Sub

    Private Sub uxHystSoglia_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxHystSoglia.ValueChanged
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' A change in averaging time is saved through the same full write-back.
    ''' </summary>
    Private Sub uxAveAlarmTime_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAverageTime.ValueChanged
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' Latch toggles are saved through the same path as value changes, because ApplicaModifiche
    ''' also copies LatchOn.
    ''' </summary>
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
    ''' This one also handles uxHystSoglia.LatchChanged, although no hysteresis latch column is
    ''' written.
    ''' </summary>
    Private Sub uxOvrSoglia_LatchChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxOvrSoglia.LatchChanged, uxHystSoglia.LatchChanged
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
    ''' Also runs on the editor's Load event; there AggiornaDataset returns early while _loading is
    ''' True or no row is selected.
    ''' </summary>
    Private Sub uxAveA3Soglia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxAveA3Soglia.Load, uxAveA3Soglia.LatchChanged
        AggiornaDataset()
    End Sub

    ''' <summary>
    ''' Setting cancel through ByRef rejects the proposed value. No check is made during loading, so
    ''' stored values load even when they are out of order.
    ''' </summary>
    Private Sub uxInstA1Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxInstA1Soglia.ValueChanging
        If _loading Then Exit Sub
        cancel = Not CheckSoglie(proposedValue, uxInstA2Soglia.Value, uxInstA3Soglia.Value)
    End Sub

    Private Sub uxInstA2Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxInstA2Soglia.ValueChanging
        If _loading Then Exit Sub
        cancel = Not CheckSoglie(uxInstA1Soglia.Value, proposedValue, uxInstA3Soglia.Value)
    End Sub

    Private Sub uxInstA3Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxInstA3Soglia.ValueChanging
        If _loading Then Exit Sub
        cancel = Not CheckSoglie(uxInstA1Soglia.Value, uxInstA2Soglia.Value, proposedValue)
    End Sub
    ''' <summary>
    ''' Uses strict comparisons. For TipoSoglie 1, the values must rise: 10, 20, 30 passes, while
    ''' 20, 20, 30 fails. For 2 they must fall. For 3, s1 must lie between s2 and s3. With no row or
    ''' any other type, every value is accepted.
    ''' </summary>
    Private Function CheckSoglie(ByVal s1 As Decimal, ByVal s2 As Decimal, ByVal s3 As Decimal) As Boolean
        If _drCh Is Nothing Then Return True
        Select Case Globali.Nz(_drCh("TipoSoglie"), 0)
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
                ' For example, s1 = 50 with s2 = 40 and s3 = 60 passes; s1 = 65 fails because it
                ' is not below s3.
                If s1 > s2 AndAlso s1 < s3 Then
                    Return True
                Else
                    Return False
                End If
        End Select

        Return True
    End Function

    ''' <summary>
    ''' The average thresholds are checked by the same TipoSoglie rules as the instantaneous ones.
    ''' </summary>
    Private Sub uxAveA1Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxAveA1Soglia.ValueChanging
        If _loading Then Exit Sub
        cancel = Not CheckSoglie(proposedValue, uxAveA2Soglia.Value, uxAveA3Soglia.Value)
    End Sub

    Private Sub uxAveA2Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxAveA2Soglia.ValueChanging
        If _loading Then Exit Sub
        cancel = Not CheckSoglie(uxAveA1Soglia.Value, proposedValue, uxAveA3Soglia.Value)
    End Sub

    Private Sub uxAveA3Soglia_ValueChanging(ByVal sender As Object, ByVal proposedValue As System.Decimal, ByRef cancel As Boolean) Handles uxAveA3Soglia.ValueChanging
        If _loading Then Exit Sub
        cancel = Not CheckSoglie(uxAveA1Soglia.Value, uxAveA2Soglia.Value, proposedValue)
    End Sub
    ''' <summary>
    ''' Created only on the first PARK selection. WithEvents lets the handler below receive its
    ''' SoglieModificate.
    ''' </summary>
    Protected WithEvents CtlAllarmiPark1 As CtlAllarmiPark
    ''' <summary>
    ''' Raised again with Me as the sender, so subscribers handle both modes through one event on
    ''' this control.
    ''' </summary>
    Private Sub CtlAllarmiPark1_SoglieModificate(ByVal sender As Object, ByVal e As System.EventArgs) Handles CtlAllarmiPark1.SoglieModificate
        RaiseEvent SoglieModificate(Me, e)
    End Sub

    ''' <summary>
    ''' Raised after each saved change, and in PARK mode whenever the embedded control reports a
    ''' change.
    ''' </summary>
    Public Event SoglieModificate(ByVal sender As Object, ByVal e As System.EventArgs)
End Class
