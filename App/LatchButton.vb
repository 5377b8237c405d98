''' <summary>
''' A user control that flips between LatchOn and LatchOff when its picture is clicked and shows one
''' of four images picked by latch state and enabled state. Every change goes through the Latch
''' property, which redraws the image and raises LatchChanged only when the value really differs.
''' </summary>
Public Class LatchButton
    Public Event LatchChanged(ByVal sender As Object, ByVal e As EventArgs)
    Private m_Latch As LatchState = LatchState.LatchOn

    Private Sub LatchButton_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Public Property Latch() As LatchState
        Get
            Return m_Latch
        End Get
        Set(ByVal value As LatchState)
            ' Assigning the current value does nothing, so no redraw and no event.
            If m_Latch <> value Then
                m_Latch = value
                SetLatchPicture()

                RaiseEvent LatchChanged(Me, EventArgs.Empty)

            End If
        End Set
    End Property
    ''' <summary>
    ''' Disabled controls use the Blk images of the same state.
    ''' </summary>
    Private Sub SetLatchPicture()
        If m_Latch = LatchState.LatchOn Then
            If Me.Enabled Then
                PictureBox1.Image = My.Resources.Resources.Latch
            Else
                PictureBox1.Image = My.Resources.Resources.LatchBlk
            End If
        Else
            If Me.Enabled Then
                PictureBox1.Image = My.Resources.Resources.LatchNo
            Else
                PictureBox1.Image = My.Resources.Resources.LatchNoBlk
            End If
        End If

    End Sub
    ''' <summary>
    ''' Redraws so the image follows the new enabled state.
    ''' </summary>
    Private Sub LatchButton_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        SetLatchPicture()
    End Sub

    Private Sub LatchButton_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Centres the picture, for example width 100 and picture 40 give Left 30.
        PictureBox1.Left = (Me.Width - PictureBox1.Width) / 2
        PictureBox1.Top = (Me.Height - PictureBox1.Height) / 2
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Clicks on a disabled control change nothing.
        If Me.Enabled Then
            If Latch = LatchState.LatchOn Then
                Latch = LatchState.LatchOff
            Else
                Latch = LatchState.LatchOn
            End If
        End If
    End Sub
End Class
