''' <summary>
''' User control that shows up to 32 channel labels for one module and colors them from the
''' configuration dataset. Setting Address, or the parent form's CurrentChannelChanged event, runs
''' Carica. Carica reads the module row, lets SistemaUI choose the background and the visible labels
''' from the module type, resets every label, then colors the labels that have channel rows.
''' Clicking a label sets SelectedChannel, which moves the uxSelected marker and raises
''' SelectedChannelChanged. Mouse enter and leave show and hide the uxHover frame. Every label is
''' looked up by the name uxChan plus its number, so renaming a label breaks those lookups.
''' </summary>
Public Class LOOPOverview

    Public Event SelectedChannelChanged As SelectedChannelChangedEventHandler

    Private _address As Integer

    ''' <summary>
    ''' -1 means no channel is selected; the setter also stores -1 for any value above 32.
    ''' </summary>
    Private _selectedChannel As Integer = -1

    Public Property SelectedChannel As Integer
        Get
            Return _selectedChannel
        End Get
        Set(value As Integer)
            SuspendLayout()


            ' Only a real change has any effect. A value of zero or below, or above 32 (stored as
            ' -1), hides the marker and raises no event; for example 40 becomes -1 and hides
            ' uxSelected.
            If _selectedChannel <> value Then
                _selectedChannel = value
                If _selectedChannel > 32 Then _selectedChannel = -1
                If _selectedChannel > 0 Then
                    EvidenziaCanale()
                    RaiseEvent SelectedChannelChanged(Me, EventArgs.Empty)
                Else
                    uxSelected.Visible = False
                End If
            End If
            ResumeLayout()
        End Set
    End Property

    Private Sub EvidenziaCanale()


        ' If no label has this number, the lookup gives Nothing and the marker stays where it was.
        Dim lbl As Label = DirectCast(Controls("uxChan" & _selectedChannel), Label)
        If lbl IsNot Nothing Then
            ' Centres the marker on the label: a 30-wide label at Left 100 with a 20-wide marker
            ' gives 100 + 5 = 105.
            uxSelected.Left = (lbl.Left + (lbl.Width - uxSelected.Width) / 2)
            uxSelected.Top = (lbl.Top + (lbl.Height - uxSelected.Height) / 2)
            uxSelected.Visible = True
        End If


    End Sub

    Public Property Address As Integer
        Get
            Return _address
        End Get
        Set(value As Integer)
            ' The field is stored first because Carica and SistemaUI both filter on _address.
            _address = value
            Carica()
        End Set
    End Property

    Private Sub Carica()

        ' In the designer, or before CurrentData exists, the labels are left untouched.
        If DesignMode Then Return
        If CurrentData Is Nothing Then Return

        Try
            SuspendLayout()
            Dim drsMod As DataRow() = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & _address)
            ' With no module row the display stays as it was, and layout must be resumed here
            ' because this Return skips the call at the end.
            If drsMod.Length = 0 Then
                ResumeLayout()
                Return
            End If
            uxAddress.Text = drsMod(0)("address").ToString

            ' aggiorna etichetta modulo
            If Nz(drsMod(0)("address"), 0) > 1000 Then uxAddress.Text = 0


            ' carica canali associati al modulo
            Dim drsCh As DataRow() = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & _address, "Address")
            ' SistemaUI runs before the reset, so labels it hides for a sensor module still get
            ' their default text and color.
            SistemaUI(drsMod(0))

            ' riporta tutte le caselle allo stato iniziale (il colore del designer)
            For i = 1 To 32
                Controls("uxChan" & i).Text = i.ToString
                Controls("uxChan" & i).BackColor = System.Drawing.Color.LightCoral
            Next

            ' Channel rows arrive sorted by Address, and only the first 32 are applied. A row
            ' whose Address matches no label makes lbl Nothing. The exception that follows ends
            ' the loop in the Catch, so later channels stay uncolored.
            For Each r As DataRow In drsCh

                If Array.IndexOf(drsCh, r) >= 32 Then Exit For
                Dim lbl As Label = DirectCast(Me.Controls("uxChan" & r("Address")), Label)
                lbl.Text = r("Address").ToString
                lbl.BackColor = GetChannelColor(r)
            Next
            ResumeLayout()
        Catch ex As Exception
            ' Any failure only restores layout; the exception is discarded and whatever was
            ' already drawn stays.
            ResumeLayout()
        End Try
    End Sub

    Private Sub SistemaUI(dr As DataRow)
        ' Both lookups take element (0), so a missing module or type row throws here and the
        ' exception reaches Carica's Catch.
        Dim drM As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address = " & _address)(0)
        Dim drT As DataRow = CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod=" & drM("IDTipoMod"))(0)

        ' SENS modules show the sensor picture and only the first NumChan labels; NumChan 8 shows
        ' uxChan1 to uxChan8 and hides 9 to 32. Every other type shows all 32 labels.
        If drT("ModType").ToString = "SENS" Then
            Me.BackgroundImage = My.Resources.single_sensor_overview
            For i = 1 To 32
                If i <= drT("NumChan") Then
                    Controls("uxChan" & i).Visible = True
                Else
                    Controls("uxChan" & i).Visible = False
                End If
            Next
        Else
            SuspendLayout()
            Me.BackgroundImage = My.Resources.loop_overview_png
            For i = 1 To 32
                Controls("uxChan" & i).Visible = True
            Next
            ResumeLayout()
        End If
    End Sub

    Private Sub ChannelClicked(sender As Object, e As EventArgs) Handles uxChan9.Click, uxChan8.Click, uxChan7.Click, uxChan6.Click, uxChan5.Click, uxChan32.Click, uxChan31.Click, uxChan30.Click, uxChan3.Click, uxChan29.Click, uxChan28.Click, uxChan27.Click, uxChan26.Click, uxChan25.Click, uxChan24.Click, uxChan23.Click, uxChan22.Click, uxChan21.Click, uxChan20.Click, uxChan2.Click, uxChan19.Click, uxChan18.Click, uxChan17.Click, uxChan16.Click, uxChan15.Click, uxChan14.Click, uxChan13.Click, uxChan12.Click, uxChan11.Click, uxChan10.Click, uxChan1.Click, uxChan4.Click
        ' The number is the name's suffix, so uxChan12 gives 12. It goes through the setter so the
        ' marker and the event follow.
        SelectedChannel = CInt(DirectCast(sender, Label).Name.Substring("uxChan".Length))
    End Sub

    Private Sub ChannelMouseEnter(sender As Object, e As EventArgs) Handles uxChan9.MouseEnter, uxChan8.MouseEnter, uxChan7.MouseEnter, uxChan6.MouseEnter, uxChan5.MouseEnter, uxChan32.MouseEnter, uxChan31.MouseEnter, uxChan30.MouseEnter, uxChan3.MouseEnter, uxChan29.MouseEnter, uxChan28.MouseEnter, uxChan27.MouseEnter, uxChan26.MouseEnter, uxChan25.MouseEnter, uxChan24.MouseEnter, uxChan23.MouseEnter, uxChan22.MouseEnter, uxChan21.MouseEnter, uxChan20.MouseEnter, uxChan2.MouseEnter, uxChan19.MouseEnter, uxChan18.MouseEnter, uxChan17.MouseEnter, uxChan16.MouseEnter, uxChan15.MouseEnter, uxChan14.MouseEnter, uxChan13.MouseEnter, uxChan12.MouseEnter, uxChan11.MouseEnter, uxChan10.MouseEnter, uxChan1.MouseEnter, uxChan4.MouseEnter
        Dim lbl As Label = DirectCast(sender, Label)
        ' The hover frame sits 6 pixels above and left of the label it surrounds.
        uxHover.Left = lbl.Left - 6
        uxHover.Top = lbl.Top - 6
        uxHover.Visible = True
    End Sub

    Private Sub ChannelMouseLeave(sender As Object, e As EventArgs) Handles uxChan9.MouseLeave, uxChan8.MouseLeave, uxChan7.MouseLeave, uxChan6.MouseLeave, uxChan5.MouseLeave, uxChan32.MouseLeave, uxChan31.MouseLeave, uxChan30.MouseLeave, uxChan3.MouseLeave, uxChan29.MouseLeave, uxChan28.MouseLeave, uxChan27.MouseLeave, uxChan26.MouseLeave, uxChan25.MouseLeave, uxChan24.MouseLeave, uxChan23.MouseLeave, uxChan22.MouseLeave, uxChan21.MouseLeave, uxChan20.MouseLeave, uxChan2.MouseLeave, uxChan19.MouseLeave, uxChan18.MouseLeave, uxChan17.MouseLeave, uxChan16.MouseLeave, uxChan15.MouseLeave, uxChan14.MouseLeave, uxChan13.MouseLeave, uxChan12.MouseLeave, uxChan11.MouseLeave, uxChan10.MouseLeave, uxChan1.MouseLeave, uxChan4.MouseLeave
        uxHover.Visible = False

    End Sub


    Private Sub LOOPOverview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If DesignMode Then Return
        SuspendLayout()
        Me.BackgroundImage = My.Resources.loop_overview_png
        For i = 1 To 32
            Controls("uxChan" & i).Visible = True
            Controls("uxChan" & i).Text = i.ToString
        Next
        ResumeLayout()

        ' The cast throws unless the control sits on a FormMain.
        AddHandler DirectCast(ParentForm, FormMain).CurrentChannelChanged, AddressOf OnCurrentChannelChanged


    End Sub

    ''' <summary>
    ''' The fields are written directly, skipping both setters. Carica therefore runs only once, the
    ''' 32 limit is not applied and SelectedChannelChanged is not raised. Carica redraws the module
    ''' before EvidenziaCanale positions the marker.
    ''' </summary>
    Private Sub OnCurrentChannelChanged(modAddr As Integer, chanAddr As Integer)
        Me._address = modAddr
        Me._selectedChannel = chanAddr
        Carica()
        EvidenziaCanale()
    End Sub

    ''' <summary>
    ''' Raised with EventArgs.Empty, so handlers read the new value from SelectedChannel.
    ''' </summary>
    Public Delegate Sub SelectedChannelChangedEventHandler(sender As Object, e As EventArgs)

End Class
