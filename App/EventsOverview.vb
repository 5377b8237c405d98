' A user control that shows which relay outputs are attached to each event of the channel selected
' on the main form. On load it subscribes to the parent form's channel-change event. Each change
' looks up the channel, its module and the module type, and hides the control for output modules.
' Otherwise it clears six label and image pairs, then refills them from the channel's event rows.
' _drChan holds the last channel row found.
Imports GaldalorData.Globali
Imports DbMgr

Public Class EventsOverview
    Private _drChan As DataRow

    Private Sub EventsOverview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The implicit conversion to FormMain throws if the control sits on any other form type.
        If Not ParentForm Is Nothing Then
            Dim frm As FormMain = ParentForm
            AddHandler frm.CurrentChannelChanged, AddressOf OnCurrentChannelChanged
        End If
    End Sub

    Private Sub OnCurrentChannelChanged(modAddr As Integer, chanAddr As Integer)
        Dim rows = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr=" & modAddr & " and Address=" & chanAddr)
        ' An unknown channel leaves the display and _drChan as they were.
        If rows.Length = 0 Then Return
        _drChan = rows(0)
        ' Indexing (0) throws if no module or module-type row matches.
        Dim drMod As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & _drChan("ModAddr"))(0)
        Dim drTm As DataRow = CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & drMod("IDTipoMod"))(0)
        ' Output modules have no events to show here, so the control hides and skips the refill.
        If drTm("ModType").ToString = "OUT" Then
            Visible = False
            Return
        Else
            Visible = True
        End If
        ' Clearing first stops a previous channel's relays from staying on screen.
        uxOverrange.Text = ""
        uxAlarm1.Text = ""
        uxAlarm2.Text = ""
        uxAlarm3.Text = ""
        uxUnderscale.Text = ""
        uxFault.Text = ""

        uxImgOv.Image = My.Resources.event_connector
        uxImgA1.Image = My.Resources.event_connector
        uxImgA2.Image = My.Resources.event_connector
        uxImgA3.Image = My.Resources.event_connector
        uxImgFlt.Image = My.Resources.event_connector
        uxImgUndr.Image = My.Resources.event_connector

        For Each dr As DataRow In CurrentData.DatasetConfig.Tables("tab_Eventi").Select("ModAddr= " & _drChan("ModAddr") & " and ChanAddr= " & _drChan("Address"), "CodEvento")
            Dim lbl As Label = Nothing

            ' Codes outside 1 to 6 leave lbl as Nothing, so the row is skipped below.
            Select Case Nz(dr("CodEvento"), 0)
                Case 4 'over range
                    lbl = uxOverrange
                    uxImgOv.Image = My.Resources.event_connected
                Case 1 'alarm 1
                    lbl = uxAlarm1
                    uxImgA1.Image = My.Resources.event_connected
                Case 2 'alarm 2
                    lbl = uxAlarm2
                    uxImgA2.Image = My.Resources.event_connected
                Case 3 'alarm 3
                    lbl = uxAlarm3
                    uxImgA3.Image = My.Resources.event_connected
                Case 6 'fault
                    lbl = uxFault
                    uxImgFlt.Image = My.Resources.event_connected
                Case 5 'underscale
                    lbl = uxUnderscale
                    uxImgUndr.Image = My.Resources.event_connected
            End Select

            If lbl Is Nothing Then Continue For
            ' The doubled braces survive interpolation as placeholders for String.Format, so with
            ' relay module type "OUT8", RelayMod 3 and RelayChan 7 this gives "OUT8 003.07".
            Dim eventText = String.Format($"{CurrentData.GetModuleType(dr("RelayMod"))("DescTipoMod")} {{0:000}}.{{1:00}}", dr("RelayMod"), dr("RelayChan"))
            ' Several rows with the same code add to one label, for example "OUT8 003.07, OUT8
            ' 004.01".
            If lbl.Text = "" Then
                lbl.Text = eventText
            Else
                lbl.Text &= ", " & eventText
            End If

        Next
    End Sub
End Class
