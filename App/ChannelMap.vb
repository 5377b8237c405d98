''' <summary>
''' Shows one module's channels as a grid of ChannelButtons. The grid is rebuilt each time Address
''' is set, from the module's row in tab_Moduli, its type row in lkp_TipiMod and its channel rows in
''' tab_Channels. Button clicks are re-raised as ChannelSelected, with this control as sender and
''' the button as argument. Enabling and disabling events are passed on with the button's own
''' sender. Hovering a button loads one shared FormChannelOverview for that module and channel and
''' shows it near the mouse; leaving the button hides it.
''' </summary>
Public Class ChannelMap
    Public Event ChannelSelected(sender As Object, channelBtn As ChannelButton)
    Public Event ChannelEnabling(sender As Object, e As EventArgs)
    Public Event ChannelDisabling(sender As Object, e As EventArgs)

    Private _CUType As Integer = 1
    Public Property CUType As Integer
        Get
            Return _CUType
        End Get
        Set(value As Integer)
            _CUType = value
        End Set
    End Property

    Private _address As Integer
    Public Property Address As Integer
        Get
            Return _address
        End Get
        Set(value As Integer)
            _address = value
            ' Every assignment rebuilds the grid, even when the value is unchanged.
            Carica()
        End Set
    End Property
    Private _infoWin As New FormChannelOverview

    Private Sub Carica()
        If Me.DesignMode Then Exit Sub
        Me.SuspendLayout()
        ' The grid stays hidden if no module has this address, and any old buttons are left in it.
        Me.uxChannels.Visible = False

        Dim foundrows() As DataRow
        foundrows = Globali.CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & _address)
        If foundrows.Length <> 0 Then
            Dim foundrowsLkp As DataRow
            ' Expects a type row for the module's IDTipoMod; an empty result makes the (0) index
            ' throw.
            foundrowsLkp = Globali.CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & foundrows(0).Item("IDTipoMod"))(0)

            Dim Extra As String = ""
            ' The " Park" suffix is added only for PARK configuration formats and input or output
            ' module types.
            If Globali.TipoCentrale.Item("FormatoConfig").ToString.Contains("PARK") Then
                If foundrowsLkp.Item("DescTipoMod").ToString.Contains("Mod Input") Or foundrowsLkp.Item("DescTipoMod").ToString.Contains("Mod Output") Then
                    Extra = " Park"
                End If
            End If
            Me.uxAddress.Text = foundrowsLkp.Item("DescTipoMod").ToString + Extra
            Dim numChan As Integer
            Dim channelsView As DataView
            ' Addresses of 1000 or more are left off the label; address 12 gives "<type> - 12".
            If foundrows(0)("Address") < 1000 Then
                Me.uxAddress.Text += " - " + foundrows(0)("Address").ToString
            End If
            Me.uxAddress.TextAlign = ContentAlignment.MiddleLeft
            numChan = foundrowsLkp.Item("NumChan")
            ' Over 16 channels uses two rows of 17 columns at 80 px; otherwise one row of numChan + 1
            ' columns, e.g. 8 channels give 9 columns.
            If numChan > 16 Then
                Me.Height = 80
                Me.uxChannels.Height = 80
                Me.uxChannels.RowCount = 2
                Me.uxChannels.ColumnCount = 17
            Else
                Me.Height = 40
                Me.uxChannels.Height = 40
                Me.uxChannels.ColumnCount = numChan + 1
            End If

            ' Disposing a control removes it from its parent, so the loop empties the collection,
            ' one disposed button at a time.
            While Me.uxChannels.Controls.Count > 0
                Me.uxChannels.Controls(0).Dispose()
            End While
            ' Gets this module's current channel rows, ordered by their Address column.
            channelsView = New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & _address, "Address", DataViewRowState.CurrentRows)

            For idx As Integer = 0 To channelsView.Count - 1
                Dim rowChan As DataRow = channelsView(idx).Row
                Dim it As New ChannelButton
                it.Address = _address
                it.Channel = rowChan.Item("Address")
                it.Dock = DockStyle.Fill
                it.Margin = New Padding(1)
                AddHandler it.ChannelSelected, AddressOf ButtonClicked
                AddHandler it.ChannelMouseEnter, AddressOf OnChannelMouseEnter
                AddHandler it.ChannelMouseLeave, AddressOf OnChannelMouseLeave
                AddHandler it.ChannelEnabling, AddressOf OnChannelEnabling
                AddHandler it.ChannelDisabling, AddressOf OnChannelDisabling
                ' Before channel 17, the empty Label fills the last of the 17 cells in row one, so
                ' that channel starts row two.
                If idx = 16 Then
                    Me.uxChannels.Controls.Add(New Label())
                End If
                Me.uxChannels.Controls.Add(it)
                ' The width only grows, up to the grid's right edge minus 5, and never shrinks.
                If Me.uxChannels.Left + Me.uxChannels.Width - 5 > Me.Width Then
                    Me.Width = Me.uxChannels.Left + Me.uxChannels.Width - 5
                End If
            Next
            Me.uxChannels.Visible = True
        End If
        Me.ResumeLayout()
    End Sub

    Private Sub ButtonClicked(sender As Object, e As EventArgs)
        ' The sender here is the ChannelButton, and it is passed on as the argument.
        RaiseEvent ChannelSelected(Me, sender)
    End Sub


    Private Sub OnChannelMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim senderButton As ChannelButton
        ' Mi assicuro che il tooltip non venga visualizzato se l'utente viene qui confuso con un precedente MouseHover
        _infoWin.Hide()
        senderButton = DirectCast(sender, ChannelButton)
        _infoWin.DataSetConfig = Globali.CurrentData.DatasetConfig
        _infoWin.DataSetProfile = Globali.CurrentData.DatasetProfile
        _infoWin.Address = _address
        _infoWin.Channel = senderButton.Channel
        ' DataSetConfig, DataSetProfile, Address and Channel are all set before the form's Carica
        ' call.
        _infoWin.Carica()
        Dim item As Control = DirectCast(sender, Control)

        'devo visualizzzare in un punto relativo al bottone senza fare overlap 
        'con il bottone stesso perchè genererebbe eventi di mouseenter 
        'e mouseleave di continuo
        _infoWin.ShowAt(New Point(MousePosition.X - 5, MousePosition.Y + 80))
    End Sub

    Private Sub OnChannelMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        _infoWin.Hide()
    End Sub

    Private Sub OnChannelEnabling(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The button's sender and arguments are forwarded unchanged, unlike ChannelSelected, which
        ' replaces the sender with this control.
        RaiseEvent ChannelEnabling(sender, e)
    End Sub

    Private Sub OnChannelDisabling(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent ChannelDisabling(sender, e)
    End Sub

    Private Sub ChannelMap_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' The overview form is created with this control, so it is disposed with it.
        _infoWin.Dispose()
    End Sub

End Class
