''' <summary>
''' A user control that shows one channel of a configured module and turns user actions into
''' control-level events. Setting Address or Channel stores the value and calls Carica, which looks
''' up the module, its type, the channel row and the profile in CurrentData's datasets, then fills
''' the labels, images, redundant-channel text and back colour. Clicks and mouse enter/leave on the
''' control or any child share handlers that raise events with Me as sender, so the host sees a
''' single button. The context-menu items only raise enabling or disabling events and change no data
''' here.
''' </summary>
Public Class ChannelButton
    Private _address As Integer = 0
    Private _channel As Integer = 0
    Private _mouseInside As Boolean = False

    Public Event ChannelSelected(sender As Object, e As EventArgs)
    Public Event ChannelMouseEnter(sender As Object, e As EventArgs)
    Public Event ChannelMouseLeave(sender As Object, e As EventArgs)
    Public Event ChannelEnabling(sender As Object, e As EventArgs)
    Public Event ChannelDisabling(sender As Object, e As EventArgs)


    Public Property Address As Integer
        Get
            Address = _address
        End Get
        Set(value As Integer)
            _address = value
            ' Each setter reloads at once, so setting a new Address before Channel may match no
            ' channel row; Carica then exits and the previous display stays until both values
            ' match.
            Carica()
        End Set
    End Property
    Public Property Channel As Integer
        Get
            Channel = _channel
        End Get
        Set(value As Integer)
            _channel = value
            Carica()

        End Set
    End Property
    Private Sub Carica()

        ' When no module or channel row matches, the sub exits without clearing the labels or
        ' images already shown.
        Dim DrModuli() As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & _address)
        If DrModuli.Length = 0 Then Exit Sub

        Dim DrChannels() As DataRow = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & _address & " and Address = " & _channel)
        If DrChannels.Length = 0 Then Exit Sub

        '' leggo la tabella dei moduli collegati alla tabella dei canali

        Dim DrMod As DataRow = DrModuli(0)
        ' Expects a matching row in lkp_TipiMod; an empty result makes the (0) index throw.
        Dim DrTypeMod As DataRow = CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & DrMod("IDTipoMod"))(0)
        Dim Dr As DataRow = DrChannels(0)

        If Dr Is Nothing Then Exit Sub

        uxChannel.Text = Dr("Address").ToString

        uxDescr.Text = Dr("DescChan").ToString

        ' Both images are cleared first so that OUT modules, channels without a profile or an
        ' unmatched TipoSoglie show nothing left from an earlier load.
        uxProfileImg.Image = Nothing
        uxSoglia.Image = Nothing

        If DrTypeMod("ModType").ToString <> "OUT" Then
            If Nz(Dr("IDProf"), 0) > 0 Then
                Dim DrProfiles() As DataRow = CurrentData.DatasetProfile.Tables("tab_Profiles").Select("IDProf = " & Dr("IDProf"))
                Dim DrProfile As DataRow = If(DrProfiles.Length > 0, DrProfiles(0), Nothing)
                ' The image depends only on the IDProf number. For example, 9 and 10 both give
                ' ParkImg, 1 and 11 share LelImg, and any other positive ID gives CancelImg.
                Select Case Dr("IDProf")
                    Case 1
                        uxProfileImg.Image = My.Resources.LelImg
                    Case 2
                        uxProfileImg.Image = My.Resources.ToxicStImg
                    Case 3
                        uxProfileImg.Image = My.Resources.ToxicImg
                    Case 4
                        uxProfileImg.Image = My.Resources.O2DownImg
                    Case 5
                        uxProfileImg.Image = My.Resources.O2UpImg
                    Case 6
                        uxProfileImg.Image = My.Resources.O2InertImg
                    Case 7
                        uxProfileImg.Image = My.Resources.AmmoniaImg
                    Case 8
                        uxProfileImg.Image = My.Resources.o2mix
                    Case 9, 10
                        uxProfileImg.Image = My.Resources.ParkImg
                    Case 11
                        uxProfileImg.Image = My.Resources.LelImg
                    Case 12
                        uxProfileImg.Image = My.Resources.RefrigImg
                    Case Else
                        uxProfileImg.Image = My.Resources.CancelImg
                End Select

                ' A TipoSoglie outside 1 to 3 leaves no threshold image.
                Select Case Dr("TipoSoglie").ToString
                    Case "1"
                        uxSoglia.Image = My.Resources.SoglieUpImg
                    Case "2"
                        uxSoglia.Image = My.Resources.SoglieDownImg
                    Case "3"
                        uxSoglia.Image = My.Resources.SoglieMixed
                End Select
            End If
        End If

        ' Status 0 or 1 hides the profile image whatever was picked above. For other statuses on
        ' an OUT module, Gestione replaces the image: "OR" gives or_icon, an empty value hides it,
        ' and anything else gives the red flag.
        If Nz(Dr("Status"), 0) = 0 OrElse Nz(Dr("Status"), 0) = 1 Then
            uxProfileImg.Visible = False
        Else
            uxProfileImg.Visible = True
            If DrTypeMod("ModType").ToString = "OUT" Then
                Select Case Dr("Gestione").ToString
                    Case "OR"
                        uxProfileImg.Image = My.Resources.or_icon
                    Case ""
                        uxProfileImg.Visible = False
                    Case Else
                        uxProfileImg.Image = My.Resources.Flag_redHS
                End Select
            End If
        End If
        If Nz(Dr("RedundantChannelMod"), 0) <> 0 AndAlso Nz(Dr("RedundantChannelChan"), 0) <> 0 Then
            ' Both parts must be non-zero. They are zero-padded and joined, so module 7, channel 3
            ' shows "00703".
            uxRedundant.Text = Format(Dr("RedundantChannelMod"), "000") & Format(Dr("RedundantChannelChan"), "00")
        Else
            uxRedundant.Text = ""
        End If

        Me.BackColor = GetChannelColor(Dr)
    End Sub
    ''' <summary>
    ''' Handling the click on every child means a click anywhere raises a single ChannelSelected
    ''' with the control, not the child, as sender.
    ''' </summary>
    Private Sub ChannelButton_Click(sender As Object, e As EventArgs) Handles Me.Click, uxChannel.Click, uxSoglia.Click, uxProfileImg.Click, uxRedundant.Click, uxDescr.Click
        RaiseEvent ChannelSelected(Me, EventArgs.Empty)
    End Sub


    Private Sub ChannelButton_MouseEnter(sender As Object, e As EventArgs) Handles MyBase.MouseEnter, uxChannel.MouseEnter, uxSoglia.MouseEnter, uxProfileImg.MouseEnter, uxRedundant.MouseEnter, uxDescr.MouseEnter
        uxChannel.ForeColor = Color.White
        uxChannel.BackColor = Color.Black
        RaiseEvent ChannelMouseEnter(Me, EventArgs.Empty)
    End Sub

    Private Sub ChannelButton_MouseLeave(sender As Object, e As EventArgs) Handles MyBase.MouseLeave, uxChannel.MouseLeave, uxSoglia.MouseLeave, uxProfileImg.MouseLeave, uxRedundant.MouseLeave, uxDescr.MouseLeave
        uxChannel.ForeColor = Color.Black
        uxChannel.BackColor = Color.White

        ' Controlla se il cursore si è spostato su un controllo interno
        Dim mousePos As Point = Me.PointToClient(Cursor.Position)
        If mousePos.X >= 0 AndAlso mousePos.X < Me.ClientSize.Width AndAlso mousePos.Y >= 0 AndAlso mousePos.Y < Me.ClientSize.Height Then
            ' Il cursore è ancora all'interno del controllo, non generare l'evento Leave
            Exit Sub
        End If

        RaiseEvent ChannelMouseLeave(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Enable and disable only notify the host, which must apply the change and reset Address or
    ''' Channel to refresh the display.
    ''' </summary>
    Private Sub ToolStripMenuItemEnable_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemEnable.Click
        RaiseEvent ChannelEnabling(Me, EventArgs.Empty)
    End Sub

    Private Sub ToolStripMenuItemDisable_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemDisable.Click
        RaiseEvent ChannelDisabling(Me, EventArgs.Empty)
    End Sub
End Class
