''' <summary>
''' Confirms making ChannelB, which is already configured, the redundant partner of ChannelA.
''' </summary>
Public Class RedundantChannelAssignment
    Public ChannelA As DataRowView
    Public ChannelB As DataRowView

    Private Sub RedundantChannelAssignment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelChannelA.Text = "1: " & ChannelA("ModAddr").ToString & "." & ChannelA("Address").ToString & "  " & ChannelA("DescChan").ToString
        LabelChannelB.Text = "2: " & ChannelB("ModAddr").ToString & "." & ChannelB("Address").ToString & "  " & ChannelB("DescChan").ToString
    End Sub
End Class
