' Changes the password of the unit reached through SerialCommunicator. Button1 checks that the
' current and new passwords are six numeric characters and that the new one was entered twice
' alike, then opens the port, logs in with the current password and sends the new one. Every
' outcome is reported by message box.
Imports System.IO
Imports obdelia
Imports GALDALOR.Communication

Public Class FormChangeSerialPwd


    ''' <summary>
    ''' Closes with OK without attempting any change.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If uxOldPwd.Text.Length <> 6 OrElse Not IsNumeric(uxOldPwd.Text) Then
            MessageBox.Show(My.Resources.strCurPwdNotValid, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If uxNewPwd.Text.Length <> 6 OrElse Not IsNumeric(uxNewPwd.Text) Then
            MessageBox.Show(My.Resources.strNewPwdNotValid, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' A mismatch reuses the invalid-new-password message.
        If uxNewPwd.Text <> uxNewPwd2.Text Then
            MessageBox.Show(My.Resources.strNewPwdNotValid, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Me.ChangeGaldalorPassword(uxOldPwd.Text, uxNewPwd.Text)
        ' Returns Cancel after any attempt, whatever its outcome.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ChangeGaldalorPassword(currentPassword As String, newPassword As String)
        Dim objComm As SerialCommunicator
        Dim dsConfig As SerialSettingsDataSet

        ' Zero means no port chosen yet; the value found is stored in Globali, so later calls skip
        ' the file while it stays nonzero, and 1 is used when no file or row exists.
        If Globali.ComPortNumber = 0 Then
            Globali.ComPortNumber = 1
            If System.IO.File.Exists(Configuration.GetApplicationVariable("AppDataPath") & "\SerialSettings.xml") Then
                dsConfig = New SerialSettingsDataSet
                dsConfig.ReadXml(Configuration.GetApplicationVariable("AppDataPath") & "\SerialSettings.xml")
                If dsConfig.Settings.Rows.Count > 0 Then
                    ' Only the first settings row is used, and CInt throws if PortName is not
                    ' convertible to an integer.
                    Globali.ComPortNumber = CInt(dsConfig.Settings.Rows(0)("PortName"))
                End If
            End If
        End If
        objComm = SerialCommunicator.GetInstance(Globali.Logger, Globali.CPU_TYPE)
        ' A failed login and a failed change give the same error message, and the port is closed
        ' in both cases.
        If objComm.Open(Globali.ComPortNumber, Globali.TipoCentrale("RS232Settings").ToString) Then
            If objComm.Login(currentPassword) Then
                If objComm.ChangeSerialPwd(newPassword) Then
                    MessageBox.Show(My.Resources.strSerialPwdChanged, My.Resources.strDone, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show(My.Resources.strSerialPwdKo, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show(My.Resources.strSerialPwdKo, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            objComm.Close()
        Else
            MessageBox.Show(My.Resources.strComKo, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub



End Class
