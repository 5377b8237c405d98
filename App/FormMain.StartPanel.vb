' This is the start panel of the main form. It lists the current user's most recently saved
' configuration files, kept as rows in the shared Globali.UsersDataSet.LastFileSaved table and
' stored as an XML file in the application data folder, and it routes the panel's link clicks to
' other actions of the form. ManagePanelStart sets the LastFileSavedFile path, and
' SaveLastFileName reads and writes that same path, so ManagePanelStart must run first. Both
' methods clear the table and reload it from disk before using it. Each listed file's full path is
' kept in a link label's AccessibleDescription and passed to OpenConfig when the link is clicked.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Public Delegate Sub CurrentChannelChangedEventHandler(ByVal modAddr As Integer, ByVal chanAddr As Integer)

    Private Sub ManagePanelStart()
        ' SaveLastFileName reads and rewrites this same path, so it depends on the value set here.
        LastFileSavedFile = System.IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH"), "LastFileSaved.xml")

        ' All five slots are blanked first so that a slot left over from an earlier call or
        ' another user is hidden when fewer rows match.
        LinkLabelOpen1.Text = ""
        LinkLabelOpen1.AccessibleDescription = ""
        LinkLabelOpen2.Text = ""
        LinkLabelOpen2.AccessibleDescription = ""
        LinkLabelOpen3.Text = ""
        LinkLabelOpen3.AccessibleDescription = ""
        LinkLabelOpen4.Text = ""
        LinkLabelOpen4.AccessibleDescription = ""
        LinkLabelOpen5.Text = ""
        LinkLabelOpen5.AccessibleDescription = ""
        PictureBoxOpen1.Visible = False
        PictureBoxOpen2.Visible = False
        PictureBoxOpen3.Visible = False
        PictureBoxOpen4.Visible = False
        PictureBoxOpen5.Visible = False

        Try
            ' If the file is missing or unreadable, the exception is swallowed and the table stays
            ' empty after Clear, so no slot is filled.
            Globali.UsersDataSet.LastFileSaved.Clear()
            Globali.UsersDataSet.LastFileSaved.ReadXml(LastFileSavedFile)
        Catch ex As Exception

        End Try
        'cerco sempre i files dell'ultimo utente loggato--> fa vedere gli ultimi file salvati
        'di quellutente
        Dim filteredRows As DataRow() = Globali.UsersDataSet.LastFileSaved.Select("user=" & Globali.CurrentUser.Id, "order")

        ' The rows are filtered by user id and sorted ascending by "order", so the most recent
        ' file (order 0) lands in LinkLabelOpen1. Indexes 5 and above match no Case, so at most
        ' five files are shown.
        For i = 0 To filteredRows.Length - 1
            If i < 6 Then
                Select Case i
                    Case 0
                        ' The label shows "date - name", while the full path goes into
                        ' AccessibleDescription for the click handler to open.
                        LinkLabelOpen1.Text = filteredRows(i).Item("fileDate") & " - " & filteredRows(i).Item("fileName")
                        LinkLabelOpen1.AccessibleDescription = filteredRows(i).Item("fileFullName")
                        PictureBoxOpen1.Visible = True
                    Case 1
                        LinkLabelOpen2.Text = filteredRows(i).Item("fileDate") & " - " & filteredRows(i).Item("fileName")
                        LinkLabelOpen2.AccessibleDescription = filteredRows(i).Item("fileFullName")
                        PictureBoxOpen2.Visible = True
                    Case 2
                        LinkLabelOpen3.Text = filteredRows(i).Item("fileDate") & " - " & filteredRows(i).Item("fileName")
                        LinkLabelOpen3.AccessibleDescription = filteredRows(i).Item("fileFullName")
                        PictureBoxOpen3.Visible = True
                    Case 3
                        LinkLabelOpen4.Text = filteredRows(i).Item("fileDate") & " - " & filteredRows(i).Item("fileName")
                        LinkLabelOpen4.AccessibleDescription = filteredRows(i).Item("fileFullName")
                        PictureBoxOpen4.Visible = True
                    Case 4
                        LinkLabelOpen5.Text = filteredRows(i).Item("fileDate") & " - " & filteredRows(i).Item("fileName")
                        LinkLabelOpen5.AccessibleDescription = filteredRows(i).Item("fileFullName")
                        PictureBoxOpen5.Visible = True
                End Select
            End If

        Next

    End Sub
    Private Sub SaveLastFileName(ByVal fileFullName As String)
        Dim fileName As String
        Dim fileDate As String
        Dim n As Integer
        Dim salva As Boolean
        Dim filteredRows As DataRow()

        ' The name is the part after the last backslash, e.g. "C:\cfg\a.xml" gives "a.xml". With
        ' no backslash, LastIndexOf returns -1 and the whole string is kept.
        fileName = fileFullName.Substring(fileFullName.LastIndexOf("\"c) + 1)
        ' The date is stored as text in the current culture's format and is shown as is by
        ' ManagePanelStart.
        fileDate = Now.ToString()
        salva = False

        Try
            Globali.UsersDataSet.LastFileSaved.Clear()
            Globali.UsersDataSet.LastFileSaved.ReadXml(LastFileSavedFile)
        Catch ex As Exception
            ' If the read failed but the file exists, the method stops so the file is not
            ' overwritten by a table holding only the new row. If the file does not exist, saving
            ' goes on and creates it.
            If System.IO.File.Exists(LastFileSavedFile) Then Exit Sub
        End Try

        filteredRows = Globali.UsersDataSet.LastFileSaved.Select("user=" & Globali.CurrentUser.Id, "order")

        ' This renumbers the user's rows. A matching path (compared case-insensitively) gets order
        ' 0, and every other row gets its index + 1. For example, with A(0), B(1), C(2) and B
        ' saved again, the result is B=0, A=1, C=3. The gap is harmless because only the sort
        ' order is used.
        For n = 0 To filteredRows.Length - 1
            If filteredRows(n).Item("fileFullName").ToString().ToLower = fileFullName.ToLower Then
                'aggiorno orario e lo pongo primo
                filteredRows(n).Item("order") = 0
                filteredRows(n).Item("fileDate") = fileDate
                salva = True
            Else
                filteredRows(n).Item("order") = n + 1
            End If
        Next

        ' For a file not already listed: if the user has ten or more rows, the tenth by order
        ' (index 9) is removed. The new row is then added with order 0, ahead of the renumbered
        ' rows.
        If salva = False Then
            ' RIMOZIONE RECORD
            If filteredRows.Length > 9 Then
                Globali.UsersDataSet.LastFileSaved.RemoveLastFileSavedRow(CType(filteredRows(9), obdelia.UserManagerDataSet.LastFileSavedRow))
            End If
            'aggiungo record
            Globali.UsersDataSet.LastFileSaved.AddLastFileSavedRow(fileFullName, fileName, fileDate, Globali.CurrentUser.Id, 0)
        End If
        ' The whole table, including other users' rows, is written with its schema so that the
        ' next ReadXml restores the column types.
        Globali.UsersDataSet.LastFileSaved.WriteXml(LastFileSavedFile, XmlWriteMode.WriteSchema)
    End Sub
    Private Sub LinkLabelNewGalileo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelNewGalileo.LinkClicked
        ' Unlike the Multiscan link, this one always passes the GALILEO panel type, not
        ' Globali.TIPO_CENTRALE.
        NewConfig(cSerial.TIPO_CENTRALE.GALILEO)
    End Sub

    Private Sub LinkLabelNewMultiscan_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelNewMultiscan.LinkClicked
        NewConfig(Globali.TIPO_CENTRALE)
    End Sub

    Private Sub LinkLabelOpen1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelOpen1.LinkClicked
        ' This opens the path that ManagePanelStart stored for slot 1.
        OpenConfig(LinkLabelOpen1.AccessibleDescription)
    End Sub

    Private Sub LinkLabelOpen2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelOpen2.LinkClicked
        OpenConfig(LinkLabelOpen2.AccessibleDescription)
    End Sub

    Private Sub LinkLabelOpen3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelOpen3.LinkClicked
        OpenConfig(LinkLabelOpen3.AccessibleDescription)
    End Sub

    Private Sub LinkLabelOpen4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelOpen4.LinkClicked
        OpenConfig(LinkLabelOpen4.AccessibleDescription)
    End Sub

    Private Sub LinkLabelOpen5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelOpen5.LinkClicked
        OpenConfig(LinkLabelOpen5.AccessibleDescription)
    End Sub

    Private Sub LinkLabelOpen6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelOpen6.LinkClicked
        ' ManagePanelStart never fills LinkLabelOpen6, so this passes whatever
        ' AccessibleDescription that label already holds.
        OpenConfig(LinkLabelOpen6.AccessibleDescription)
    End Sub

    Private Sub LinkLabelSerialPort_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelSerialPort.LinkClicked
        ' A form shown with ShowDialog is not disposed when it closes, hence the explicit Dispose
        ' afterwards.
        Dim serial As New SerialSettings
        serial.ShowDialog()
        serial.Dispose()
    End Sub

    Private Sub LinkLabelImportProfile_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelImportProfile.LinkClicked
        ' This reuses the menu item's handler, passing Nothing for the sender and event arguments.
        ImportProfileToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub LinkLabelTest_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelTest.LinkClicked
        SetDateTimeToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub LinkLabelUploadConfigFromCPU_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelUploadConfigFromCPU.LinkClicked
        SequenzaReceiveFromCPUToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub LinkLabelAUM_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelAUM.LinkClicked
        ApplicationUserManagement()
    End Sub

    Private Sub LinkLabelLogout_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelLogout.LinkClicked
        Logout()
    End Sub

    Private Sub LinkLabelAccessLog_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelAccessLog.LinkClicked
        AccessLog()
    End Sub

    Private Sub uxPnlMultiscan_Click(sender As Object, e As EventArgs) Handles uxPnlMultiscan.Click
        ' Clicking the panel itself does the same as the Multiscan link.
        NewConfig(Globali.TIPO_CENTRALE)
    End Sub

    Private Sub LinkLabelInfo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelInfo.LinkClicked
        Info()
    End Sub

    Private Sub Info()
        Dim formCP As New MultiSystemInfo
        ' A user Id of 0 is treated as nobody logged in, so the prompt text is shown instead of a
        ' name.
        If Globali.CurrentUser.Id <> 0 Then
            formCP.UserLabelInfo.Text = Me.lblUser.Text & " " & Globali.CurrentUser.Name & " " & Globali.CurrentUser.SurName
        Else
            formCP.UserLabelInfo.Text = Me.lblUserPlease.Text
        End If
        formCP.ShowDialog()
        formCP.Dispose()
    End Sub

    Private Sub LinkLabelHelp_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelHelp.LinkClicked
        Help()
    End Sub

    Private Sub Help()

    End Sub

    Private Sub LinkLabelExit_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelExit.LinkClicked
        CloseApplication()
    End Sub

    Private Sub CloseApplication()
        Close()
    End Sub
End Class
