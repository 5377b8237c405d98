''' <summary>
''' Edits the operation mode of one channel row in the configuration dataset: a steady, pulsed or
''' timed choice with two delays, a normally-energized flag and two CPU-disable flags. Init
''' subscribes to the parent FormMain's channel-change event. Each change selects the matching
''' channel row, and Carica copies its values into the controls while _loading blocks write-back.
''' Control events then call AggiornaDataset, which writes every control back into that same row and
''' raises DatiModificati, while the Validating handlers clamp each delay box to its range before
''' Validated triggers the write.
''' </summary>
Public Class CtlOperationMode
    ''' <summary>
    ''' Channel row being edited; it stays Nothing until a channel is selected, and both Carica and
    ''' AggiornaDataset exit early while it is Nothing.
    ''' </summary>
    Private _drChan As DataRow = Nothing
    ''' <summary>
    ''' Module row whose Address matches the channel's ModAddr, looked up on each load.
    ''' </summary>
    Private _drMod As DataRow = Nothing
    ''' <summary>
    ''' True while Carica fills the controls, so the CheckedChanged events fired by those
    ''' assignments do not write half-loaded values back into the row.
    ''' </summary>
    Private _loading As Boolean = False
    ''' <summary>
    ''' Raised after each write-back into the channel row.
    ''' </summary>
    Public Event DatiModificati(ByVal sender As Object, ByVal e As EventArgs)
    Public Sub Init()
        ' ParentForm must already be a FormMain here or DirectCast throws; every extra call adds
        ' another subscription, so the reload would run once per call.
        AddHandler DirectCast(ParentForm, FormMain).CurrentChannelChanged, AddressOf OnCurrentChannelChanged
    End Sub
    ' Method called on CurrentChannelChanged event
    Private Sub OnCurrentChannelChanged(ByVal modAddr As Integer, ByVal chanAddr As Integer)
        ' A module address of zero leaves the current row and controls unchanged.
        If modAddr <> 0 Then
            'Select specific record
            _drChan = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & modAddr & " and Address=" & chanAddr)(0)
            Carica()
        End If
    End Sub

    Private Sub Carica()
        If _drChan Is Nothing Then Exit Sub
        _loading = True
        ' Nz turns a null ModAddr into 0, giving the filter "Address=0".
        _drMod = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address=" & Nz(_drChan("ModAddr"), 0))(0)

        'CpuChanged per quanto riguarda l'operation mode
        Dim idTipoCent As Integer = CurrentData.ConfigLookup("IDTipoCent", "tab_Centrale", "IDCent=1")
        chkDisableCpu1.Checked = Nz(_drChan("DisableCpu1"), False)
        chkDisableCpu2.Checked = Nz(_drChan("DisableCpu2"), False)
        ' For types 4, 5, 7 or anything above 8 the panel is hidden and both flags are cleared,
        ' overriding the stored values; type 6, for example, keeps what the row holds.
        If idTipoCent = 4 OrElse idTipoCent = 5 OrElse idTipoCent = 7 OrElse idTipoCent > 8 Then
            pnlDisableCpu.Visible = False
            chkDisableCpu1.Checked = False
            chkDisableCpu2.Checked = False
        End If

        chkNormallyEnergized.Checked = Nz(_drChan("NormalmenteEccitato"), False)

        ' A null OperationMode counts as steady; an unknown code leaves all three buttons
        ' unchecked, but the Case Else below still enables the steady group.
        rbSteady.Checked = (_drChan("OperationMode") Is DBNull.Value) OrElse (_drChan("OperationMode").ToString = "S")
        rbPulsed.Checked = (_drChan("OperationMode").ToString = "P")
        rbTimed.Checked = (_drChan("OperationMode").ToString = "T")

        ' Every box is first reset to its range minimum (0, 0, 2, 2, 0, 1, the same lower bounds
        ' the Validating handlers use), so the boxes of the inactive modes show valid values.
        txtSteadyActDelay.Text = "0"
        txtSteadyDeactDelay.Text = "0"
        txtPulsedOn.Text = "2"
        txtPulsedOff.Text = "2"
        txtTimedActDelay.Text = "0"
        txtTimedDeactDelay.Text = "1"

        Select Case _drChan("OperationMode").ToString
            Case "P"
                grpSteady.Enabled = False
                grpPulsed.Enabled = True
                grpTimed.Enabled = False

                ' DelayAtt and DelayDisatt are shared by all modes, and OperationMode decides
                ' which pair of boxes shows them.
                txtPulsedOn.Text = Nz(_drChan("DelayAtt"), 2)
                txtPulsedOff.Text = Nz(_drChan("DelayDisatt"), 2)
            Case "T"
                grpSteady.Enabled = False
                grpPulsed.Enabled = False
                grpTimed.Enabled = True

                txtTimedActDelay.Text = Nz(_drChan("DelayAtt"), 0)
                txtTimedDeactDelay.Text = Nz(_drChan("DelayDisatt"), 1)
            Case Else
                grpSteady.Enabled = True
                grpPulsed.Enabled = False
                grpTimed.Enabled = False

                txtSteadyActDelay.Text = Nz(_drChan("DelayAtt"), 0)
                txtSteadyDeactDelay.Text = Nz(_drChan("DelayDisatt"), 0)
        End Select

        _loading = False
    End Sub
    ''' <summary>
    ''' Writes the whole control state into _drChan, whichever control changed.
    ''' </summary>
    Private Sub AggiornaDataset()
        If _loading Then Exit Sub
        If _drChan Is Nothing Then Exit Sub
        CurrentData.DatasetConfig.Tables("tab_Channels").AcceptChanges()

        _drChan("NormalmenteEccitato") = chkNormallyEnergized.Checked

        _drChan("DisableCpu1") = chkDisableCpu1.Checked
        _drChan("DisableCpu2") = chkDisableCpu2.Checked
        ' Starts from "S"; if no button is checked the row keeps "S" and its delay columns keep
        ' their old values.
        _drChan("OperationMode") = "S" 'default

        If rbSteady.Checked Then
            _drChan("OperationMode") = "S"
            If IsNumeric(txtSteadyActDelay.Text) Then
                ' The text is assigned as is, and the DataRow converts it to the column's type;
                ' non-numeric text is stored as 0.
                _drChan("DelayAtt") = txtSteadyActDelay.Text
            Else
                _drChan("DelayAtt") = 0
            End If
            If IsNumeric(txtSteadyDeactDelay.Text) Then
                _drChan("DelayDisatt") = txtSteadyDeactDelay.Text
            Else
                _drChan("DelayDisatt") = 0
            End If
        ElseIf rbPulsed.Checked Then
            _drChan("OperationMode") = "P"
            If IsNumeric(txtPulsedOn.Text) Then
                _drChan("DelayAtt") = txtPulsedOn.Text
            Else
                _drChan("DelayAtt") = 0
            End If
            If IsNumeric(txtPulsedOff.Text) Then
                _drChan("DelayDisatt") = txtPulsedOff.Text
            Else
                _drChan("DelayDisatt") = 0
            End If

        ElseIf rbTimed.Checked = True Then
            _drChan("OperationMode") = "T"
            If IsNumeric(txtTimedActDelay.Text) Then
                _drChan("DelayAtt") = txtTimedActDelay.Text
            Else
                _drChan("DelayAtt") = 0
            End If
            If IsNumeric(txtTimedDeactDelay.Text) Then
                _drChan("DelayDisatt") = txtTimedDeactDelay.Text
            Else
                _drChan("DelayDisatt") = 0
            End If
        End If

        ' Raised on every write, even when no value actually differs.
        RaiseEvent DatiModificati(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' One handler serves all three check boxes, since each needs only a write-back.
    ''' </summary>
    Private Sub chkNormallyEnergized_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        chkDisableCpu2.CheckedChanged, _
        chkDisableCpu1.CheckedChanged, _
        chkNormallyEnergized.CheckedChanged
        AggiornaDataset()
    End Sub

    Private Sub rbSteady_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    rbSteady.CheckedChanged, rbPulsed.CheckedChanged, rbTimed.CheckedChanged
        ' Enables only the group of the checked mode, matching what Carica does on load.
        If rbSteady.Checked = True Then
            grpSteady.Enabled = True
            grpPulsed.Enabled = False
            grpTimed.Enabled = False
        ElseIf rbPulsed.Checked = True Then
            grpSteady.Enabled = False
            grpPulsed.Enabled = True
            grpTimed.Enabled = False
        ElseIf rbTimed.Enabled = True Then
            grpSteady.Enabled = False
            grpPulsed.Enabled = False
            grpTimed.Enabled = True
        End If
        ' Switching buttons fires CheckedChanged on both the old and the new button, so this can
        ' run twice, and each run rewrites the row from the current controls.
        AggiornaDataset()
    End Sub

    Private Sub txtSteadyActDelay_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    txtSteadyActDelay.Validated, txtSteadyDeactDelay.Validated, txtPulsedOn.Validated, txtPulsedOff.Validated, _
    txtTimedActDelay.Validated, txtTimedDeactDelay.Validated
        ' Validated fires only when Validating was not cancelled, so only accepted values reach
        ' the row here.
        AggiornaDataset()
    End Sub

    Private Sub txtSteadyActDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSteadyActDelay.Validating
        ' The rounded value must lie in 0..300; "300.4" rounds to 300 and passes, "300.6" rounds
        ' to 301 and is reset to 300, and text that is negative or not a number is reset to 0.
        If Not IsNumeric(txtSteadyActDelay.Text) OrElse Math.Round(CDbl(txtSteadyActDelay.Text)) < 0 OrElse Math.Round(CDbl(txtSteadyActDelay.Text)) > 300 Then
            MessageBox.Show(Label1.Text & vbCrLf & "(" & lblRangeSteadyAct.Text & ")", My.Resources.strWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            If IsNumeric(txtSteadyActDelay.Text) AndAlso Math.Round(CDbl(txtSteadyActDelay.Text)) > 300 Then
                txtSteadyActDelay.Text = 300
            Else
                txtSteadyActDelay.Text = 0
            End If
            ' Cancelling keeps the focus in the box with the corrected text and skips Validated,
            ' so the row is updated on the next successful validation.
            e.Cancel = True
        End If
    End Sub
    Private Sub txtSteadyDeactDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSteadyDeactDelay.Validating
        ' Same 0..300 check as the steady activation delay, with its own range label in the
        ' message.
        If Not IsNumeric(txtSteadyDeactDelay.Text) OrElse Math.Round(CDbl(txtSteadyDeactDelay.Text)) < 0 OrElse Math.Round(CDbl(txtSteadyDeactDelay.Text)) > 300 Then
            MessageBox.Show(Label1.Text & vbCrLf & "(" & lblRangeSteadyDeact.Text & ")", My.Resources.strWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            If IsNumeric(txtSteadyDeactDelay.Text) AndAlso Math.Round(CDbl(txtSteadyDeactDelay.Text)) > 300 Then
                txtSteadyDeactDelay.Text = 300
            Else
                txtSteadyDeactDelay.Text = 0
            End If
            e.Cancel = True
        End If
    End Sub

    Private Sub txtTimedActDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTimedActDelay.Validating
        ' Timed activation delay uses the same 0..300 range and reset rule.
        If Not IsNumeric(txtTimedActDelay.Text) OrElse Math.Round(CDbl(txtTimedActDelay.Text)) < 0 OrElse Math.Round(CDbl(txtTimedActDelay.Text)) > 300 Then
            MessageBox.Show(Label1.Text & vbCrLf & "(" & lblRangeTimedAct.Text & ")", My.Resources.strWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            If IsNumeric(txtTimedActDelay.Text) AndAlso Math.Round(CDbl(txtTimedActDelay.Text)) > 300 Then
                txtTimedActDelay.Text = 300
            Else
                txtTimedActDelay.Text = 0
            End If
            e.Cancel = True
        End If
    End Sub
    Private Sub txtTimedDeactDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTimedDeactDelay.Validating
        ' The lower bound here is 1, not 0, so "0.4" rounds to 0 and is reset to 1, matching the
        ' load default.
        If Not IsNumeric(txtTimedDeactDelay.Text) OrElse Math.Round(CDbl(txtTimedDeactDelay.Text)) < 1 OrElse Math.Round(CDbl(txtTimedDeactDelay.Text)) > 300 Then
            MessageBox.Show(Label1.Text & vbCrLf & "(" & lblRangeTimedDeact.Text & ")", My.Resources.strWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            If IsNumeric(txtTimedDeactDelay.Text) AndAlso Math.Round(CDbl(txtTimedDeactDelay.Text)) > 300 Then
                txtTimedDeactDelay.Text = 300
            Else
                txtTimedDeactDelay.Text = 1
            End If
            e.Cancel = True
        End If
    End Sub

    Private Sub txtPulsedOn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPulsedOn.Validating
        ' Pulse times are limited to 2..10; "1.4" rounds to 1 and is reset to 2, and "10.6" is
        ' reset to 10.
        If Not IsNumeric(txtPulsedOn.Text) OrElse Math.Round(CDbl(txtPulsedOn.Text)) < 2 OrElse Math.Round(CDbl(txtPulsedOn.Text)) > 10 Then
            MessageBox.Show(Label1.Text & vbCrLf & "(" & lblRangePulsedOn.Text & ")", My.Resources.strWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            If IsNumeric(txtPulsedOn.Text) AndAlso Math.Round(CDbl(txtPulsedOn.Text)) > 10 Then
                txtPulsedOn.Text = 10
            Else
                txtPulsedOn.Text = 2
            End If
            e.Cancel = True
        End If
    End Sub
    Private Sub txtPulsedOff_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPulsedOff.Validating
        ' Same 2..10 rule as the on time, reported with the off-time range label.
        If Not IsNumeric(txtPulsedOff.Text) OrElse Math.Round(CDbl(txtPulsedOff.Text)) < 2 OrElse Math.Round(CDbl(txtPulsedOff.Text)) > 10 Then
            MessageBox.Show(Label1.Text & vbCrLf & "(" & lblRangePulsedOff.Text & ")", My.Resources.strWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            If IsNumeric(txtPulsedOff.Text) AndAlso Math.Round(CDbl(txtPulsedOff.Text)) > 10 Then
                txtPulsedOff.Text = 10
            Else
                txtPulsedOff.Text = 2
            End If
            e.Cancel = True
        End If
    End Sub

End Class
