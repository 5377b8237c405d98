' Shows the alarm threshold setup of one channel, found by module and channel address in the
' tab_Channels table of the shared configuration dataset. SelectChannel stores the two addresses,
' looks up the channel row and fills two panels, instantaneous and average, each with a
' threshold-scheme image, three gauges, rounded percent labels and latch images. Aggiorna repeats
' that load with the stored addresses. Passing -1 for either address hides both panels and drops
' the row.
Imports obdelia

Public Class CtlSoglie
    ''' <summary>
    ''' -1 means no channel is selected. The addresses are kept so that Aggiorna can reload the same
    ''' channel.
    ''' </summary>
    Private _moduleAddress As Integer = -1
    Private _channelAddress As Integer = -1
    Private _drCh As DataRow
    Private _fullScale As Decimal = 100

    Public Sub Aggiorna()
        SelectChannel(_moduleAddress, _channelAddress)
    End Sub
    Public Sub SelectChannel(moduleAddress As Integer, channelAddress As Integer)
        Dim drs() As DataRow
        _moduleAddress = moduleAddress
        _channelAddress = channelAddress
        If _moduleAddress = -1 OrElse _channelAddress = -1 Then
            uxPnlIst.Visible = False
            uxPnlAve.Visible = False
            _drCh = Nothing
            Return
        End If
        ' carica le configurazioni del canale selezionato
        drs = Globali.CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & _moduleAddress.ToString & " and Address = " & _channelAddress.ToString)
        ' Only the first matching row is used, and the lookup needs at least one match.
        _drCh = drs(0)
        ' A null FullScale becomes 0, and every gauge below is then set to 0.
        _fullScale = CDec(Globali.Nz(_drCh("FullScale"), 0))
        ' crea l'immaagine della configurazione delle soglie
        uxInstBmp.Visible = True
        uxAveBmp.Visible = True
        ' TipoSoglie 1, 2 or 3 picks the up, down or mixed image for both panels. A null or any
        ' other value hides both images.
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
        'carica i valori nella gauge
        If _fullScale <> 0 Then
            ' Each threshold is shown as a percent of full scale: Thr1 = 50 with FullScale 200
            ' gives 25. A zero full scale sets the gauge to 0 instead of dividing by zero.
            uxInstA1Gauge.Value = Globali.Nz(_drCh("Thr1"), 0) * 100 / _fullScale
        Else
            uxInstA1Gauge.Value = 0
        End If
        If _fullScale <> 0 Then
            uxInstA2Gauge.Value = Globali.Nz(_drCh("Thr2"), 0) * 100 / _fullScale
        Else
            uxInstA2Gauge.Value = 0
        End If
        If _fullScale <> 0 Then
            uxInstA3Gauge.Value = Globali.Nz(_drCh("Thr3"), 0) * 100 / _fullScale
        Else
            uxInstA3Gauge.Value = 0
        End If
        If _fullScale <> 0 Then
            uxAveA1Gauge.Value = Globali.Nz(_drCh("AveThr1"), 0) * 100 / _fullScale
        Else
            uxAveA1Gauge.Value = 0
        End If
        If _fullScale <> 0 Then
            uxAveA2Gauge.Value = Globali.Nz(_drCh("AveThr2"), 0) * 100 / _fullScale
        Else
            uxAveA2Gauge.Value = 0
        End If
        If _fullScale <> 0 Then
            uxAveA3Gauge.Value = Globali.Nz(_drCh("AveThr3"), 0) * 100 / _fullScale
        Else
            uxAveA3Gauge.Value = 0
        End If
        ' configura i latch
        SetLatch(uxIstA1Latch, Globali.Nz(_drCh("LatchingAlarm1"), "False"), Globali.Nz(_drCh("BlkL1"), "False"))
        SetLatch(uxIstA2Latch, Globali.Nz(_drCh("LatchingAlarm2"), "False"), Globali.Nz(_drCh("BlkL2"), "False"))
        SetLatch(uxIstA3Latch, Globali.Nz(_drCh("LatchingAlarm3"), "False"), Globali.Nz(_drCh("BlkL3"), "False"))
        SetLatch(uxAveA1Latch, Globali.Nz(_drCh("LatchingAlarm1A"), "False"), Globali.Nz(_drCh("BlkL1A"), "False"))
        SetLatch(uxAveA2Latch, Globali.Nz(_drCh("LatchingAlarm2A"), "False"), Globali.Nz(_drCh("BlkL2A"), "False"))
        SetLatch(uxAveA3Latch, Globali.Nz(_drCh("LatchingAlarm3A"), "False"), Globali.Nz(_drCh("BlkL3A"), "False"))
        ' configura i valori di soglia
        uxInstA1Label1.Text = Math.Round(uxInstA1Gauge.Value).ToString & "%"
        uxInstA2Label1.Text = Math.Round(uxInstA2Gauge.Value).ToString & "%"
        uxInstA3Label1.Text = Math.Round(uxInstA3Gauge.Value).ToString & "%"

        uxAveA1Label1.Text = Math.Round(uxAveA1Gauge.Value).ToString & "%"
        uxAveA2Label1.Text = Math.Round(uxAveA2Gauge.Value).ToString & "%"
        uxAveA3Label1.Text = Math.Round(uxAveA3Gauge.Value).ToString & "%"
        ' seleziona il pannello da visualizzare
        If CBool(Globali.Nz(_drCh("UseInstantThr"), False)) Then
            uxPnlIst.Visible = True
        Else
            uxPnlIst.Visible = False
        End If
        If CBool(Globali.Nz(_drCh("UseAveThr"), False)) Then
            uxPnlAve.Visible = True
        Else
            uxPnlAve.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Both flags arrive as text and are turned into booleans with CBool. The four combinations of
    ''' latching and blocked map to four distinct images.
    ''' </summary>
    Private Sub SetLatch(ctl As PictureBox, latch As String, blocked As String)
        If CBool(latch) Then
            If CBool(blocked) Then
                ctl.Image = My.Resources.LatchBlk
            Else
                ctl.Image = My.Resources.Latch
            End If
        Else
            If CBool(blocked) Then
                ctl.Image = My.Resources.LatchNoBlk
            Else
                ctl.Image = My.Resources.LatchNo
            End If
        End If
    End Sub
End Class
