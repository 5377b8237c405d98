' Dialog that asks for a six-character numeric password. Password reads and writes the text box
' directly. The dialog closes with OK only after the entry passes validation, so a caller should
' read Password once ShowDialog returns OK.
Imports System.Windows.Forms

Public Class FormSerialPwd

    Public Property Password As String
        Get
            Return TextBox1.Text
        End Get
        Set(ByVal value As String)
            TextBox1.Text = value
        End Set
    End Property

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The length test runs first, so OrElse skips IsNumeric on any entry whose length is
        ' wrong.
        If TextBox1.Text.Length <> 6 OrElse Not IsNumeric(TextBox1.Text) Then
            MessageBox.Show(My.Resources.strInvalidPwd, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Returning before DialogResult is set keeps the dialog open so the user can correct
            ' the entry.
            Return
        End If
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

End Class
