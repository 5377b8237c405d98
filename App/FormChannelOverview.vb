' Shows a popup summary of one channel of one module, identified by Address (the module) and
' Channel. Carica reads the channel row from DataSetConfig and branches on module type. Output
' modules go through LoadRelay, which lists the events that drive this relay. Other modules show
' profile and detector data from DataSetProfile, and AppendEventInfo lists the relays that each
' event code triggers. Address, Channel and both datasets must be set before Carica is called. The
' form places itself beside the cursor or a given point, and hides when the mouse leaves.
Imports System.Text
Imports Galdalor.Data.ServerProxy

#If Not SERVER Then
Public Partial Class FormChannelOverview

    ''' <summary>
    ''' Address is matched against ModAddr in tab_Channels and tab_Eventi and against Address in
    ''' tab_Moduli. Channel is matched against the Address column of tab_Channels and against
    ''' ChanAddr.
    ''' </summary>
    Public Address As Integer = 0
    Public Channel As Integer = 0

    ''' <summary>
    ''' Neither dataset is created here, so the caller must assign both before Carica runs.
    ''' </summary>
    Public DataSetConfig As DataSet
    Public DataSetProfile As DataSet


    Public Sub Carica()

        ' When no channel row matches, nothing is updated and the controls keep whatever text they
        ' had before. Only the first match is used.
        Dim drCanali() As DataRow = DataSetConfig.Tables("tab_Channels").Select("ModAddr= " _
                                                                            & Address.ToString _
                                                                            & " and Address= " _
                                                                            & Channel.ToString)
        If drCanali.Length <> 0 Then
            Dim drCanale As DataRow = drCanali(0)
            If drCanale Is Nothing Then
                Throw New Exception("Channel not found")
            End If

            uxChannel.Text = drCanale("Address").ToString
            uxDescr.Text = drCanale("DescChan").ToString

            ' Indexing the Select result with (0) throws when the module or its type row is
            ' missing.
            Dim drModuli As DataRow = DataSetConfig.Tables("tab_Moduli").Select("Address=" & Address.ToString)(0)
            Dim sTipoMod As String = DataSetConfig.Tables("lkp_TipiMod").Select("IDTipoMod=" & drModuli("IDTipoMod").ToString)(0)("ModType").ToString

            ' Only the exact text OUT selects the relay view. Any other module type gets the
            ' profile and detector view.
            If sTipoMod = "OUT" Then
                LoadRelay(drCanale)
            Else

                uxProfile.Visible = True
                uxProfileLbl.Visible = True
                uxDetectorDescr.Visible = True
                uxDetectorDescrLbl.Visible = True
                uxDetectorName.Visible = True
                uxDetectorNameLbl.Visible = True

                ' A null IDProf becomes 0 so the filter string stays valid. When no row matches,
                ' the field shows ---.
                Dim drEx() As DataRow = DataSetProfile.Tables("tab_Profiles").Select("IDProf = " & Globali.Nz(drCanale("IDProf"), 0))
                If drEx.Length > 0 Then
                    uxProfile.Text = drEx(0)("DescProf").ToString
                Else
                    uxProfile.Text = "---"
                End If

                drEx = DataSetProfile.Tables("lkp_Rivelatori").Select("IDRiv= " & Globali.Nz(drCanale("IDRiv"), 0))
                If drEx.Length > 0 Then
                    uxDetectorName.Text = drEx(0)("CodRiv").ToString
                    uxDetectorDescr.Text = drEx(0)("DescRiv").ToString
                Else
                    uxDetectorName.Text = "---"
                    uxDetectorDescr.Text = "---"
                End If

                Dim sbEvents As New StringBuilder

                ' This call order fixes the display order of the event codes. A code with no
                ' tab_Eventi rows adds nothing, so an empty builder means no events at all.
                AppendEventInfo(sbEvents, 4)
                AppendEventInfo(sbEvents, 1)
                AppendEventInfo(sbEvents, 2)
                AppendEventInfo(sbEvents, 3)
                AppendEventInfo(sbEvents, 6)
                AppendEventInfo(sbEvents, 5)

                If sbEvents.Length > 0 Then
                    uxEvents.Text = sbEvents.ToString
                Else
                    uxEvents.Text = "---"
                End If
            End If

            ' The redundant channel is shown as the module padded to three digits followed by the
            ' channel padded to two. For example, module 7 and channel 3 give 00703.
            If drCanale("RedundantChannelMod").ToString <> "" Then
                uxRedundant.Text = Format(Globali.Nz(drCanale("RedundantChannelMod"), 0), "000") _
                                   & Format(Globali.Nz(drCanale("RedundantChannelChan"), 0), "00")
            Else
                uxRedundant.Text = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' For one event code, finds the tab_Eventi rows where this channel raises that event. It
    ''' appends the event description once, then one line per target relay. It throws if
    ''' lkp_TipiEvtRelay has no row for the code, even when there are no events.
    ''' </summary>
    Private Sub AppendEventInfo(eventsb As StringBuilder, CodEvento As Integer)
        Dim drTipoEvento As DataRow = DataSetConfig.Tables("lkp_TipiEvtRelay").Select("CodFw = " & CodEvento)(0)
        Dim drModuli As DataRow = DataSetConfig.Tables("tab_Moduli").NewRow
        Dim drTipoMod As DataRow = DataSetConfig.Tables("lkp_TipiMod").NewRow
        Dim drCurRelay() As DataRow = DataSetConfig.Tables("tab_Eventi").Select("ModAddr= " & Address.ToString _
                                                                         & " AND ChanAddr= " & Channel.ToString _
                                                                         & " AND CodEvento = " & CodEvento.ToString,
                                                                         "ModAddr")
        If drCurRelay.Length > 0 Then
            ' The column name ends with the lowercase two-letter UI language, so Italian reads
            ' DescTipoEvtRelayit. A language with no such column throws.
            eventsb.Append(drTipoEvento("DescTipoEvtRelay" & Globali.Nz(My.Application.UICulture.TwoLetterISOLanguageName.ToLower, "en")).ToString & "  -> ")
        End If
        For Each Relay As DataRow In drCurRelay
            drModuli = DataSetConfig.Tables("tab_Moduli").Select("Address = " & Relay("RelayMod").ToString)(0)
            drTipoMod = DataSetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & drModuli("IDTipoMod").ToString)(0)

            ' Each line has the form Module, then RelayMod, then the module type description, then
            ' RelayChan.
            eventsb.AppendLine("Module " & Relay("RelayMod").ToString _
                                   & " " & drTipoMod("DescTipoMod").ToString _
                                   & " " & Relay("RelayChan").ToString)

        Next
    End Sub

    ''' <summary>
    ''' Places the form to the left of the cursor with a 50-pixel gap, with its top edge at the
    ''' cursor's height.
    ''' </summary>
    Private Sub FormChannelOverview_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Dim cursorPos As Point = Windows.Forms.Cursor.Position
        Dim point As New Point(cursorPos.X - Me.Width - 50, cursorPos.Y)
        Me.Location = point
    End Sub

    ''' <summary>
    ''' With offset 0, the left edge goes at pos.X when the form fits inside the primary screen's
    ''' working width. Otherwise the right edge goes there. For example, width 300, working width
    ''' 1920 and pos.X 1700 give 2000, which is too wide, so posx is 1400. Repeated calls only move
    ''' an already visible form.
    ''' </summary>
    Public Sub ShowAt(ByVal pos As Point)

        Dim offset As Integer = 0

        Dim posx As Integer
        If pos.X + offset + Me.Width <= Screen.PrimaryScreen.WorkingArea.Width Then
            posx = pos.X + offset
        Else
            posx = pos.X - offset - Me.Width
        End If

        Dim posy As Integer
        posy = pos.Y

        Me.Location = New Point(posx, posy)

        If Not Me.Visible Then
            MyBase.Show()
        End If

    End Sub

    ''' <summary>
    ''' Hides the input-only controls, then lists the events that switch this relay.
    ''' </summary>
    Private Sub LoadRelay(ByVal drCanale As DataRow)

        uxProfile.Visible = False
        uxProfileLbl.Visible = False
        uxDetectorDescr.Visible = False
        uxDetectorDescrLbl.Visible = False
        uxDetectorName.Visible = False
        uxDetectorNameLbl.Visible = False

        ' The relay type text is copied from existing labels. Any TipoRelay other than 0, 1 or 2
        ' leaves lblRelayType unchanged.
        Select Case drCanale("TipoRelay").ToString
            Case "0"
                lblRelayType.Text = lblSensor.Text
            Case "1"
                lblRelayType.Text = lblModule.Text
            Case "2"
                lblRelayType.Text = lblGeneric.Text
        End Select

        Dim sbEvents As New StringBuilder
        ' This is the reverse lookup: event rows whose target relay is this module and channel,
        ' sorted by RelayChan.
        Dim drEventi() As DataRow = DataSetConfig.Tables("tab_Eventi").Select("RelayMod= " & Address.ToString _
                                                                         & " AND RelayChan= " & Channel.ToString,
                                                                         "RelayChan")

        ' The header reads OR, or AND with the voting count over the number of events. For
        ' example, Voting 2 with three events gives AND: 2/3.
        If drCanale("Gestione").ToString = "OR" Then
            sbEvents.Append(Me.lblEventsEvaluatedIn.Text & " OR")
        Else
            sbEvents.AppendFormat(Me.lblEventsEvaluatedIn.Text & " AND: {0}/{1}", drCanale("Voting"), drEventi.Length)
        End If
        sbEvents.AppendLine()

        For indRel As Integer = 0 To drEventi.Length - 1

            Dim drModuli() As DataRow = DataSetConfig.Tables("tab_Moduli").Select("Address = " & drEventi(indRel)("ModAddr").ToString)

            If drModuli.Length > 0 Then
                Dim drTipoMod As DataRow = DataSetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & drModuli(0)("IDTipoMod").ToString)(0)
                sbEvents.Append(drModuli(0)("DescMod").ToString & "  ")
            End If
            ' Zero addresses are left out, so ModAddr 5 with ChanAddr 0 prints only 5 after the
            ' module description.
            If drEventi(indRel)("ModAddr").ToString <> "0" Then
                sbEvents.Append(drEventi(indRel)("ModAddr").ToString)
            End If
            If drEventi(indRel)("ChanAddr").ToString <> "0" Then
                sbEvents.Append("-")
                sbEvents.Append(drEventi(indRel)("ChanAddr").ToString)
            End If

            ' The line break is added only when the event code is found. Otherwise the next event
            ' continues on the same line.
            Dim drEx() As DataRow = DataSetConfig.Tables("lkp_TipiEvtRelay").Select("CodFw = " & Globali.Nz(drEventi(indRel)("CodEvento"), 0))
            If drEx.Length > 0 Then
                sbEvents.Append(" ")
                sbEvents.Append(drEx(0)("DescTipoEvtRelay" & Globali.Nz(My.Application.UICulture.TwoLetterISOLanguageName.ToLower, "en")).ToString)
                sbEvents.AppendLine()
            End If

        Next

        If sbEvents.Length > 0 Then
            uxEvents.Text = sbEvents.ToString
        Else
            uxEvents.Text = "---"
        End If

    End Sub

    ''' <summary>
    ''' The form is hidden rather than closed, so the same instance can be shown again.
    ''' </summary>
    Private Sub FormChannelOverview_MouseLeave(sender As Object, e As System.EventArgs) Handles Me.MouseLeave
        Me.Hide()
    End Sub
End Class
#End If
