' Shows the channels of one module from the configuration dataset. Setting Address finds the
' module row, picks a background image from its type and channel count, shows one label per
' channel and colours each label from its channel row. Clicking a label sets SelectedChannel,
' which centres the uxSelected marker on that label and raises SelectedChannelChanged. Once
' loaded, the parent FormMain's CurrentChannelChanged event sets the address and channel directly,
' reloads and highlights, without raising the event.
Imports System.Windows.Forms
Imports Microsoft.VisualBasic

Public Class RelayOverview
    Inherits System.Windows.Forms.UserControl

    Dim _address As Integer
    ''' <summary>
    ''' -1 means no channel is selected.
    ''' </summary>
    Dim _selectedChannel As Integer = -1

    Public Event SelectedChannelChanged(sender As Object, e As EventArgs)
    ''' <summary>
    ''' Indica il canale attualmente selezionato.
    ''' </summary>
    Public Property SelectedChannel As Integer
        Get
            Return _selectedChannel
        End Get
        Set(value As Integer)
            ' Only a changed value acts. Values above 16 become -1. Only positive values move the
            ' marker and raise the event, so 0 or 17 hide the marker silently.
            If _selectedChannel <> value Then
                _selectedChannel = value
                If _selectedChannel > 16 Then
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
        ' The label is found by name, so channel 5 maps to uxChan5. If no such label exists, the
        ' marker is left as it was.
        Dim canale As Label = Controls("uxChan" & _selectedChannel)
        If canale IsNot Nothing Then
            ' Centres the marker on the label: with a label width of 20 and a marker width of 32,
            ' Left becomes label.Left - 6.
            uxSelected.Left = canale.Left - (uxSelected.Width - canale.Width) / 2
            uxSelected.Top = canale.Top - (uxSelected.Height - canale.Height) / 2
            uxSelected.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Indica l'indirizzo attualmente caricato.
    ''' </summary>
    Public Property Address As Integer
        Get
            Return _address
        End Get
        Set(value As Integer)
            ' Reloads on every set, even when the value is unchanged.
            _address = value
            Carica()
        End Set
    End Property


    Private Sub Carica()
        If Not DesignMode Then
            ' Does nothing in the designer, without a loaded dataset, or when no module has this
            ' address.
            If CurrentData IsNot Nothing AndAlso CurrentData.DatasetConfig IsNot Nothing Then
                Dim rowsModuli() As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & _address)
                If rowsModuli.Length <> 0 Then
                    Dim numChan As Byte = CurrentData.DatasetConfig.Tables("lkp_Tipimod").Select("IDTipoMod = " & rowsModuli(0)("IDTipoMod"))(0)("NumChan")

                    ' Shows all 16 labels first, so labels hidden by a previous module reappear
                    ' before the loop further down hides the extra ones.
                    For l As Integer = 1 To 16
                        Controls("uxChan" & l).Visible = True
                    Next

                    ' Type 4 ignores the channel count. IDTipoCent values 1, 2, 3, 6 and 8 use
                    ' relay_overview, and any other value uses rio_out_overview.
                    If Nz(rowsModuli(0)("IDTipoMod"), 0) = 4 Then
                        If CurrentData.IDTipoCent <> 1 And CurrentData.IDTipoCent <> 2 And CurrentData.IDTipoCent <> 3 And CurrentData.IDTipoCent <> 6 And CurrentData.IDTipoCent <> 8 Then
                            BackgroundImage = My.Resources.rio_out_overview
                        Else
                            BackgroundImage = My.Resources.relay_overview
                        End If
                    Else
                        ' Counts other than 16, 6, 5 or 4 fall to the 8-channel images, with the
                        ' same IDTipoCent split.
                        Select Case numChan
                            Case 16
                                BackgroundImage = My.Resources.rio_out_overview
                            Case 6
                                BackgroundImage = My.Resources.rio_out_overview_6
                            Case 5
                                BackgroundImage = My.Resources.rio_out_overview_5
                            Case 4
                                BackgroundImage = My.Resources.rio_out_overview_4
                            Case Else
                                If CurrentData.IDTipoCent <> 1 And CurrentData.IDTipoCent <> 2 And CurrentData.IDTipoCent <> 3 And CurrentData.IDTipoCent <> 6 And CurrentData.IDTipoCent <> 8 Then
                                    BackgroundImage = My.Resources.rio_out_overview_8
                                Else
                                    BackgroundImage = My.Resources.relay_overview_8
                                End If
                        End Select
                    End If

                    ' With numChan 6, this hides uxChan7 through uxChan16. With numChan 16, the
                    ' loop is empty.
                    For l As Integer = numChan + 1 To 16
                        Controls("uxChan" & l).Visible = False
                    Next
                    uxAddress.Text = rowsModuli(0)("address").ToString
                    ' Addresses above 1000 are displayed as 0.
                    If Nz(rowsModuli(0)("address"), 0) > 1000 Then uxAddress.Text = 0

                    ' The module's channel rows are sorted by Address, and each row's Address
                    ' names its label. A failure on one row is ignored and the loop continues.
                    For Each row As DataRow In CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr= " & _address, "Address")
                        Dim lbl As Label = Controls.Item("uxChan" & row("Address"))
                        Try
                            lbl.Text = row("Address").ToString
                            lbl.BackColor = GetChannelColor(row)
                        Catch ex As Exception

                        End Try
                    Next
                End If
            End If
        End If
    End Sub

    Private Sub ChannelClicked(sender As Object, e As EventArgs) Handles uxChan1.Click, uxChan10.Click, uxChan11.Click, uxChan12.Click, uxChan13.Click, uxChan14.Click, uxChan15.Click, uxChan16.Click, uxChan2.Click, uxChan3.Click, uxChan4.Click, uxChan5.Click, uxChan6.Click, uxChan7.Click, uxChan8.Click, uxChan9.Click
        ' Converts the name suffix to the channel number, so "uxChan12" becomes 12.
        SelectedChannel = CType(sender, Label).Name.Substring("uxChan".Length)
    End Sub

    Private Sub ChannelMouseEnter(sender As Object, e As EventArgs) Handles uxChan1.MouseEnter, uxChan10.MouseEnter, uxChan11.MouseEnter, uxChan12.MouseEnter, uxChan13.MouseEnter, uxChan14.MouseEnter, uxChan15.MouseEnter, uxChan16.MouseEnter, uxChan2.MouseEnter, uxChan3.MouseEnter, uxChan4.MouseEnter, uxChan5.MouseEnter, uxChan6.MouseEnter, uxChan7.MouseEnter, uxChan8.MouseEnter, uxChan9.MouseEnter
        Dim chan As Label = CType(sender, Label)
        ' Places the hover frame 6 pixels above and to the left of the label.
        uxHover.Left = chan.Left - 6
        uxHover.Top = chan.Top - 6
        uxHover.Visible = True
    End Sub

    Private Sub ChannelMouseLeave(sender As Object, e As EventArgs) Handles uxChan1.MouseLeave, uxChan10.MouseLeave, uxChan11.MouseLeave, uxChan12.MouseLeave, uxChan13.MouseLeave, uxChan14.MouseLeave, uxChan15.MouseLeave, uxChan16.MouseLeave, uxChan2.MouseLeave, uxChan3.MouseLeave, uxChan4.MouseLeave, uxChan5.MouseLeave, uxChan6.MouseLeave, uxChan7.MouseLeave, uxChan8.MouseLeave, uxChan9.MouseLeave
        uxHover.Visible = False
    End Sub


    Private Sub RelayOverview_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Expects the parent form to be a FormMain.
        If Not DesignMode Then AddHandler CType(ParentForm, FormMain).CurrentChannelChanged, AddressOf OnCurrentChannelChanged
    End Sub

    ''' <summary>
    ''' Bypasses the SelectedChannel setter: there is no change check, no 16 limit and no event.
    ''' Carica runs first so the highlight uses the reloaded labels.
    ''' </summary>
    Private Sub OnCurrentChannelChanged(modAddr As Integer, chanAddr As Integer)
        _address = modAddr
        _selectedChannel = chanAddr
        Carica()
        EvidenziaCanale()
    End Sub
End Class
