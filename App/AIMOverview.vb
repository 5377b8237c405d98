''' <summary>
''' Shows the eight channel labels of one module, picked by Address, and colours each from that
''' module's rows in the configuration dataset. Setting Address reloads the labels through Carica.
''' Clicking a label sets SelectedChannel, which moves the uxSelected frame over that label and
''' raises SelectedChannelChanged, while uxHover follows the mouse. On load the control picks its
''' background from the central's type and subscribes to the parent FormMain's
''' CurrentChannelChanged. That handler sets module and channel together, reloads and highlights
''' without raising the event.
''' </summary>
Public Class AIMOverview

    Private _address As Integer

    Public Event SelectedChannelChanged(sender As Object, e As EventArgs)
    ''' <summary>
    ''' -1 means no selection; the labels are numbered 1 to 8.
    ''' </summary>
    Private _selectedChannel As Integer = -1
    Public Property SelectedChannel As Integer
        Get
            Return _selectedChannel
        End Get
        Set(value As Integer)
            If _selectedChannel <> value Then
                _selectedChannel = value
                ' A value above 8 becomes -1, and zero or below hide the frame, so the event is
                ' raised only for channels 1 to 8. For example, setting 9 stores -1 and hides the
                ' frame.
                If _selectedChannel > 8 Then
                    _selectedChannel = -1
                End If
                If _selectedChannel > 0 Then
                    EvidenziaCanale()
                    RaiseEvent SelectedChannelChanged(Me, EventArgs.Empty)
                Else
                    uxSelected.Visible = False
                End If

            End If
        End Set
    End Property

    Private Sub EvidenziaCanale()
        ' A channel with no matching label leaves the frame where it was; the 6-pixel offset makes
        ' the frame surround the label.
        Dim canale = DirectCast(Me.Controls("uxChan" & CStr(_selectedChannel)), Label)
        If canale IsNot Nothing Then
            uxSelected.Left = canale.Left - 6
            uxSelected.Top = canale.Top - 6
            uxSelected.Visible = True
        End If
    End Sub


    Public Property Address As Integer
        Get
            Return _address
        End Get
        Set(value As Integer)
            ' Reloads on every assignment, even when the value is unchanged.
            _address = value
            Carica()
        End Set
    End Property

    Private Sub Carica()
        If Not Me.DesignMode Then
            If CurrentData Is Nothing Then
                Exit Sub
            End If
            Try

                ' Only the first matching module row is used.
                Dim AimDrs = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & CStr(_address))
                If AimDrs.Length = 0 Then
                    Exit Sub
                End If
                uxAddress.Text = AimDrs(0)("address").ToString
                ' A stored address above 1000 is displayed as 0.
                If Nz(AimDrs(0)("address"), 0) > 1000 Then
                    uxAddress.Text = 0
                End If

                ' Labels go back to the designer's blank before this module's channels are drawn.
                For i As Integer = 1 To 8
                    Me.Controls("uxChan" & CStr(i)).Text = " "
                    Me.Controls("uxChan" & CStr(i)).BackColor = Color.FromArgb(255, 192, 192)
                Next
                ' Sorting by Address makes the eight-row limit below keep the lowest channel
                ' addresses.
                Dim ChanDrs = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & CStr(_address), "Address")
                For Each cdr In ChanDrs
                    ' The ninth row has index 8 and stops the loop.
                    If Array.IndexOf(ChanDrs, cdr) >= 8 Then
                        Exit For
                    End If
                    ' A channel Address outside 1 to 8 finds no label and is skipped.
                    Dim lblChan = DirectCast(Me.Controls("uxChan" & cdr("Address")), Label)
                    If lblChan Is Nothing Then
                        Continue For
                    End If
                    lblChan.Text = cdr("Address").ToString
                    lblChan.BackColor = GetChannelColor(cdr)
                Next
            Catch ex As Exception
                ' Errors are only traced, so labels already drawn stay as they are.
                System.Diagnostics.Trace.TraceError(ex.ToString)

            End Try
        End If
    End Sub


    Private Sub ChannelClicked(sender As Object, e As EventArgs) Handles uxChan1.Click, uxChan2.Click, uxChan3.Click, uxChan4.Click, uxChan5.Click, uxChan6.Click, uxChan7.Click, uxChan8.Click
        ' The channel number comes from the label's name suffix, for example uxChan3 gives 3.
        SelectedChannel = CInt(DirectCast(sender, Label).Name.Substring("uxChan".Length))
    End Sub

    Private Sub ChannelMouseEnter(sender As Object, e As EventArgs) Handles uxChan1.MouseEnter, uxChan2.MouseEnter, uxChan3.MouseEnter, uxChan4.MouseEnter, uxChan5.MouseEnter, uxChan6.MouseEnter, uxChan7.MouseEnter, uxChan8.MouseEnter
        Dim label = DirectCast(sender, Label)
        uxHover.Left = label.Left - 6
        uxHover.Top = label.Top - 6
        uxHover.Visible = True
    End Sub

    Private Sub ChannelMouseLeave(sender As Object, e As EventArgs) Handles uxChan1.MouseLeave, uxChan2.MouseLeave, uxChan3.MouseLeave, uxChan4.MouseLeave, uxChan5.MouseLeave, uxChan6.MouseLeave, uxChan7.MouseLeave, uxChan8.MouseLeave
        uxHover.Visible = False
    End Sub

    Private Sub AIMOverview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Me.DesignMode Then
            ' Needs a row in tab_Centrale and a matching lookup row, or this line throws.
            Dim CentraleDr = CurrentData.DatasetConfig.Tables("tab_Centrale").Rows(0)
            Dim ModuliLoop As Integer = CInt(Nz(CurrentData.DatasetConfig.Tables("lkp_TipiCentrale").Select("IDTipoCent=" & CentraleDr("IDTipoCent"))(0)("ModuliLoop"), 0))
            If ModuliLoop = 0 Then
                Me.BackgroundImage = My.Resources.rio_in_overview
            Else
                Me.BackgroundImage = My.Resources.aim_overview
            End If
            ' The parent form must be a FormMain.
            AddHandler DirectCast(Me.ParentForm, FormMain).CurrentChannelChanged, AddressOf OnCurrentChannelChanged
        End If
    End Sub

    Private Sub OnCurrentChannelChanged(modAddr As Integer, chanAddr As Integer)
        _address = modAddr
        ' Setting the field skips the setter, so there is no range check and no
        ' SelectedChannelChanged.
        _selectedChannel = chanAddr
        Carica()
        ' Hiding first means a channel without a label leaves no frame on the previous one.
        uxSelected.Visible = False
        EvidenziaCanale()
    End Sub
End Class
