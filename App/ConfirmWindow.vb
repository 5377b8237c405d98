''' <summary>
''' MessageBox with YesNoCancel options that has no close,minimize, maximize buttons at the top right
''' </summary>
''' <remarks></remarks>
Public Class ConfirmWindow
    Private Sub ConfirmWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Creates a ConfirmWindow and returns the DialogResult
    ''' </summary>
    ''' <param name="message">Message to be displayed inside the main window.</param>
    ''' <param name="caption">Caption of the window</param>
    ''' <returns>Returns the selected value</returns>
    ''' <remarks></remarks>
    Public Shared Function OpenDialog(ByVal message As String, ByVal caption As String) As DialogResult
        Using confirmForm As New ConfirmWindow()
            confirmForm.Text = caption
            confirmForm.Label1.Text = message
            ' Enter triggers Button1, giving Yes, and Escape triggers Button3, giving Cancel; with
            ' ControlBox off there is no close button.
            Return confirmForm.ShowDialog()
        End Using
    End Function

    ''' <summary>
    ''' The designer gives every button DialogResult Cancel; these handlers run after it and set the
    ''' real result.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
