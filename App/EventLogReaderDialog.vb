' Displays a text file in a dialog; the caller must set fileToOpenName before showing it, since
' the file is read on first display.
Option Explicit On 
Option Strict On
Option Infer On

Imports System.IO
Imports obdelia


Partial Public Class EventLogReaderDialog

    Public fileToOpenName As String
    Private Sub EventLog_shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' With no backslash, LastIndexOf returns -1, so Substring(0) keeps the whole path.
        Label1.Text = "EventLog: " + fileToOpenName.Substring(fileToOpenName.LastIndexOf("\"c) + 1)
        Using oReader As StreamReader = New StreamReader(fileToOpenName)
            TextBoxViewer.Text = oReader.ReadToEnd
        End Using

    End Sub


#Region "Cancel"
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

End Class
