''' <summary>
''' Dialog for voting options whose OK and Cancel buttons set DialogResult and close it, so a caller
''' of ShowDialog can tell which was chosen. enableCheckBoxIsFaultAlarm runs when the form is first
''' shown and again whenever the ComboBoxVoting selection changes.
''' </summary>
Public Class VotingSettings
    Public ListViewSelectedEventsItemsCount As Integer = 0

    Private Sub VotingSettings_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        enableCheckBoxIsFaultAlarm()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub ComboBoxVoting_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxVoting.SelectedIndexChanged
        enableCheckBoxIsFaultAlarm()
    End Sub
    Private Sub enableCheckBoxIsFaultAlarm()

    End Sub

    Private Sub VotingSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
