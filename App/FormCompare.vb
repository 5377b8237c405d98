' Lets the user pick a second configuration file and shows it side by side with the currently
' loaded configuration as an HTML page. The Load handler asks for the file, loads it into its own
' GaldalorData and then calls Confronto. Confronto fills the placeholders of the Compare.htm
' template, first from CurrentData and then from the second dataset, using StampaModuli for the
' module and channel blocks. Cells on both sides get xcmp keys built from the same list positions
' or addresses, so matching cells share a key. The generated page path is kept in _output and the
' file is deleted when the form closes.
Imports System.Text
Imports System.IO
Imports System
Imports DALRITRO.GaldalorData

Public Class FormCompare

    ' GESTIONE DELLA CANCELLAZIONE DELLA PAGINA GENERATA
    Private _otherConfig As GaldalorData
    ''' <summary>
    ''' Dataset of the second configuration, read by Confronto for every placeholder ending in 2.
    ''' </summary>
    Private _ds2 As DataSet
    ''' <summary>
    ''' Path of the generated page. It stays Nothing until Confronto writes the file, so
    ''' FormClosing's File.Exists check is False if the dialog was cancelled.
    ''' </summary>
    Private _output As String
    ''' <summary>
    ''' File name only, without its folder, as shown in the page header.
    ''' </summary>
    Private _otherConfigFileName As String

    Private Sub FormCompare_FormClosing(ByVal sender As System.Object, _
                    ByVal e As System.Windows.Forms.FormClosingEventArgs) _
            Handles MyBase.FormClosing

        ' Removes the timestamped page written by Confronto so that each comparison leaves no file
        ' behind in the Compare folder.
        If System.IO.File.Exists(_output) Then
            System.IO.File.Delete(_output)
        End If
    End Sub

    Private Sub FormCompare_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is shown before the modal file dialog opens, so it is already visible behind
        ' the dialog.
        Me.Show()

        Dim fileDialog As New OpenFileDialog
        ' Description and extension both come from TipoCentrale, so only files with the current
        ' panel type's extension are offered.
        fileDialog.Filter = TipoCentrale("DescTipoCent").ToString & " Configuration File (*." & TipoCentrale("FileExt").ToString & ")|*." & TipoCentrale("FileExt").ToString

        If (fileDialog.ShowDialog = DialogResult.OK) Then
            ' Init receives the profile, database and base paths from APPDATAPATH_X and the
            ' current TIPO_CENTRALE before LoadConfig reads the chosen file into the same object.
            _otherConfig = New GaldalorData
            _otherConfig.Init(IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Profile.gmsp"),
                            IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "GALDALOR.gmsdb"),
                            IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH_X"), "Config.base"), TIPO_CENTRALE)
            _otherConfig.LoadConfig(fileDialog.FileName)
            _otherConfigFileName = System.IO.Path.GetFileName(fileDialog.FileName)
            _ds2 = _otherConfig.DatasetConfig
            Confronto()
        Else
            ' When the dialog is cancelled, the form closes without building a page.
            Me.Close()
        End If

    End Sub

    Private Sub Confronto()

        'Carico UI compare
        Dim str As New System.Text.StringBuilder(
        System.IO.File.ReadAllText(
        IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH"), "Compare\Compare.htm")))

        ' Only the first tab_Centrale row is read. An empty table makes Rows(0) throw.
        Dim r As DataRow = CurrentData.DatasetConfig.Tables("tab_Centrale").Rows(0)
        str.Replace("[Other Configuration]", HtmlText(_otherConfigFileName))
        str.Replace("[Distributor]", HtmlText(r("Distributor")))
        str.Replace("[ContactDetails]", HtmlText(r("ContactDetails")))
        str.Replace("[PanelType]", HtmlText(r("PanelType")))
        str.Replace("[Company]", HtmlText(r("Company")))
        str.Replace("[PlantContactDetails]", HtmlText(r("PlantContactDetails")))
        str.Replace("[Resp]", HtmlText(r("Resp")))
        str.Replace("[RespContactDetails]", HtmlText(r("RespContactDetails")))
        str.Replace("[Plant]", HtmlText(r("Plant")))
        str.Replace("[WarmupTime]", HtmlText(r("WarmupTime")))
        str.Replace("[MaintenanceTime]", HtmlText(r("MaintenanceTime")))
        str.Replace("[BuzzerReactTime]", HtmlText(r("BuzzerReactTime")))

        ' Nz turns a null IDTipoBus into 0, so the lookup filter reads "IDTipoBus=0" rather than
        ' an incomplete expression.
        str.Replace("[BusArch]", HtmlText(CurrentData.ConfigLookup("DescTipoBusit", "lkp_TipiBus", "IDTipoBus=" & Nz(r("IDTipoBus"), 0))))
        ' The row count is an Integer passed where a string is expected and is converted
        ' implicitly. It is not HTML-encoded, because it is always a number.
        str.Replace("[ZoneCount]", CurrentData.DatasetConfig.Tables("tab_Zone").Rows.Count)

        'recupero tipi modulo possibili
        Dim dv As New DataView(CurrentData.DatasetConfig.Tables("lkp_TipiCentrale"), "IDTipoCent = " & TipoCentrale("IDTipoCent").ToString, "", DataViewRowState.CurrentRows)
        ' ModSupported holds a comma-separated list of module type IDs for the current panel type.
        ' For example, "3,5" gives {"3","5"}. Only the first matching lookup row is used.
        Dim supportedTypeIds() As String = dv.ToTable.Rows(0).Item("ModSupported").ToString.Split(",")
        Dim res As String = ""
        Dim i As Integer = 0
        ' i advances for every supported type, even those with no modules. The modcount index
        ' therefore follows the position in the list, so the same type gets the same xcmp key in
        ' both columns.
        For Each id As String In supportedTypeIds
            ' The type ID must exist in lkp_TipiMod, otherwise Select(...)(0) throws.
            Dim rr As DataRow = CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod=" & id)(0)
            Dim cnt As Integer = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("IDTipoMod=" & rr("IDtipoMod").ToString).Length
            ' A row is added only for types with at least one module, so types with a count of 0
            ' are left out of the page.
            If cnt > 0 Then res &= "<tr><td>" & HtmlText(rr("DescTipoMod")) & "</td><td xcmp='modcount" & i & "'>" & cnt & "</td></tr>"
            i = i + 1
        Next

        str.Replace("[Moduli]", res)

        ' The classe values "IN", "SENS" and "OUT" are matched against the ModType column of
        ' lkp_TipiMod inside StampaModuli.
        str.Replace("[Inputs]", StampaModuli("IN", CurrentData.DatasetConfig, ""))
        str.Replace("[Sensors]", StampaModuli("SENS", CurrentData.DatasetConfig, ""))
        str.Replace("[Outputs]", StampaModuli("OUT", CurrentData.DatasetConfig, ""))


        '*******************************************************************************************************************
        'CONFIG 2

        r = _ds2.Tables("tab_Centrale").Rows(0)
        str.Replace("[This Configuration]", HtmlText(IO.Path.GetFileName(CurrentData.FileName)))
        str.Replace("[Distributor2]", HtmlText(r("Distributor")))
        str.Replace("[ContactDetails2]", HtmlText(r("ContactDetails")))
        str.Replace("[PanelType2]", HtmlText(r("PanelType")))
        str.Replace("[Company2]", HtmlText(r("Company")))
        str.Replace("[PlantContactDetails2]", HtmlText(r("PlantContactDetails")))
        str.Replace("[Resp2]", HtmlText(r("Resp")))
        str.Replace("[RespContactDetails2]", HtmlText(r("RespContactDetails")))
        str.Replace("[Plant2]", HtmlText(r("Plant")))
        str.Replace("[WarmupTime2]", HtmlText(r("WarmupTime")))
        str.Replace("[MaintenanceTime2]", HtmlText(r("MaintenanceTime")))
        str.Replace("[BuzzerReactTime2]", HtmlText(r("BuzzerReactTime")))

        str.Replace("[BusArch2]", HtmlText(_otherConfig.ConfigLookup("DescTipoBusit", "lkp_TipiBus", "IDTipoBus=" & Nz(r("IDTipoBus"), 0))))
        str.Replace("[ZoneCount2]", _ds2.Tables("tab_Zone").Rows.Count)

        'recupero tipi modulo possibili
        res = ""
        i = 0
        ' The supported type list of the current configuration is reused here, so the second
        ' column walks the same types in the same order with the same indexes.
        For Each id As String In supportedTypeIds
            ' Each ID must also exist in the second dataset's lkp_TipiMod, otherwise this throws.
            Dim rr As DataRow = _ds2.Tables("lkp_TipiMod").Select("IDTipoMod=" & id)(0)
            Dim cnt As Integer = _ds2.Tables("tab_Moduli").Select("IDTipoMod=" & rr("IDtipoMod").ToString).Length
            If cnt > 0 Then res &= "<tr><td>" & HtmlText(rr("DescTipoMod")) & "</td><td xcmp='modcount" & i & "'>" & cnt & "</td></tr>"
            i = i + 1
        Next
        str.Replace("[Moduli2]", res)


        str.Replace("[Inputs2]", StampaModuli("IN", _ds2, ""))
        str.Replace("[Sensors2]", StampaModuli("SENS", _ds2, ""))
        str.Replace("[Outputs2]", StampaModuli("OUT", _ds2, ""))

        ' The 14-digit timestamp, accurate to the second, makes the file name differ between
        ' comparisons. The file goes into the same Compare folder as the template.
        _output = System.IO.Path.Combine(Configuration.GetApplicationVariable("APPDATAPATH"), "Compare\Compare_" & Format(Now, "yyyyMMddHHmmss") & ".htm")

        System.IO.File.WriteAllText(_output, str.ToString)
        Me.WebBrowser1.Navigate(_output)
        ' A complete refresh reloads the page from disk and does not use a cached copy.
        Me.WebBrowser1.Refresh(WebBrowserRefreshOption.Completely)

    End Sub

    ''' <summary>
    ''' Returns an empty string for Nothing. A DBNull value also gives an empty string through
    ''' ToString. Encoding stops values that contain &lt; or &amp; from breaking the markup.
    ''' </summary>
    Private Shared Function HtmlText(value As Object) As String
        If value Is Nothing Then Return ""
        Return System.Net.WebUtility.HtmlEncode(value.ToString)
    End Function

    ''' <summary>
    ''' Builds one collapsible block per module whose type has ModType equal to classe, ordered by
    ''' Address. Each module block holds a small table and nested blocks for its active channels.
    ''' Profile, gas and detector names are always read from CurrentData.DatasetProfile, whichever
    ''' ds is passed.
    ''' </summary>
    Private Function StampaModuli(classe As String, ds As DataSet, suffix As String) As String

        Dim res As New StringBuilder
        ' The list starts with "0", so the IN (...) filter stays valid when no type matches. Types
        ' 4 and 7 would give "0,4,7".
        Dim typeIds As String = "0"

        Dim drs As DataRow() = ds.Tables("lkp_TipiMod").Select("ModType='" & classe & "'")
        For Each dd As DataRow In drs
            typeIds &= "," & dd("IDTipoMod")
        Next

        Dim dvr As New DataView(ds.Tables("tab_Moduli"), "IDTipoMod in (" & typeIds & ")", "Address", DataViewRowState.CurrentRows)

        For Each drv As DataRowView In dvr
            ' A three-digit padded address is used as the index and in the xcmp keys. Address 7
            ' gives "007", so the same module address yields the same keys on both sides.
            Dim idd As String = Format(drv("Address"), "000")
            res.Append("<h3 index=""" & idd & """>" & "<span class=""icon expand""></span><a href=""#"">Address " & HtmlText(drv("Address")) & "</a></h3><div style=""display:none;"" class=""blocco"">")
            'carica tabella
            res.Append("<table>")
            ' The module's IDZona must match a tab_Zone row, otherwise Select(...)(0) throws.
            res.Append("<tr><td>Zone</td><td xcmp='modzone" & idd & "'>" & HtmlText(ds.Tables("tab_Zone").Select("IDZona=" & drv("IDZona"))(0)("DescZona")) & "</td></tr>")
            res.Append("<tr><td>Description</td><td xcmp='moddesc" & idd & "'>" & HtmlText(drv("DescMod")) & "</td></tr>")
            res.Append("<tr><td>Other Info</td><td xcmp='modother" & idd & "'>" & HtmlText(drv("OtherInfo")) & "</td></tr>")
            res.Append("</table>")

            ' Channels belong to the module through ModAddr equal to the module's Address and are
            ' sorted by their own Address.
            Dim dvc As New DataView(ds.Tables("tab_Channels"), "ModAddr = " & drv("Address"), "Address", DataViewRowState.CurrentRows)
            For Each dvr2 As DataRowView In dvc

                ' The channel key is the padded module address followed by the two-digit channel
                ' address. Module 7, channel 3 gives "00703".
                idd = String.Format("{0:000}{1:00}", dvr2("ModAddr"), dvr2("Address"))
                ' Only channels with a Status above 1 are printed. A null Status counts as 0 and
                ' is skipped.
                If Nz(dvr2("Status"), 0) > 1 Then
                    Dim chaddr As String = String.Format("{0:000}{1:00}", dvr2("ModAddr"), dvr2("Address"))
                    res.Append("<h3 index=""" & chaddr & """>" & "<span class=""icon expand""></span><a href=""#"">Channel " & HtmlText(dvr2("Address")) & " - " & HtmlText(dvr2("DescChan")) & "</a></h3><div style=""display:none;"" class=""blocco"">")
                    'carica tabella ulteriore
                    If (classe = "IN" OrElse classe = "SENS") Then
                        res.Append("<table>")

                        'Redundancy
                        res.Append("<tr><td>Redundancy</td>")
                        ' A null or empty redundant module shows "---". Otherwise module and
                        ' channel are padded like the key, so 12 and 4 give "01204".
                        If (dvr2("RedundantChannelMod").ToString = "") Then
                            res.Append("<td xcmp='chred" & idd & "'>---</td>")
                        Else
                            res.Append("<td xcmp='chred" & idd & "'>" & HtmlText(Format(dvr2("RedundantChannelMod"), "000") & Format(dvr2("RedundantChannelChan"), "00")) & "</td>")
                        End If
                        res.Append("</tr>")

                        'Profile
                        res.Append("<tr><td>Profile</td>")
                        ' An ID of 0 or less means no profile is assigned and shows "---". The
                        ' same rule applies to the gas and detector rows below.
                        If dvr2("IDProf") > 0 Then
                            res.Append("<td xcmp='chprof" & idd & "'>" & HtmlText(CurrentData.DatasetProfile.Tables("tab_Profiles").Select("IDProf=" & dvr2("IDProf"))(0)("DescProf")) & "</td></tr>")
                        Else
                            res.Append("<td xcmp='chprof" & idd & "'>---</td></tr>")
                        End If

                        'Gas Type
                        res.Append("<tr><td>Gas Type</td>")
                        If dvr2("IDGas") > 0 Then
                            res.Append("<td xcmp='chgas" & idd & "'>" & HtmlText(CurrentData.DatasetProfile.Tables("lkp_Gas").Select("IDGas=" & dvr2("IDGas"))(0)("DescGas")) & "</td></tr>")
                        Else
                            res.Append("<td xcmp='chgas" & idd & "'>---</td></tr>")
                        End If

                        'Detector
                        res.Append("<tr><td>Detector</td>")
                        If dvr2("IDRiv") > 0 Then
                            res.Append("<td xcmp='chdet" & idd & "'>" & HtmlText(CurrentData.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv=" & dvr2("IDRiv"))(0)("CodRiv")) & "</td></tr>")
                        Else
                            res.Append("<td xcmp='chdet" & idd & "'>---</td></tr>")
                        End If

                        'Range
                        Dim r As String = dvr2("LowerScale").ToString & " - " & dvr2("FullScale").ToString & " " & dvr2("UM").ToString
                        res.Append("<tr><td>Range</td><td xcmp='chrange" & idd & "'>" & HtmlText(r) & "</td></tr>")

                        'Alarms Soglie        
                        Dim a As String = dvr2("Thr1").ToString & " " & dvr2("UM").ToString
                        a &= " | " & dvr2("Thr2").ToString & " " & dvr2("UM").ToString
                        a &= " | " & dvr2("Thr3").ToString & " " & dvr2("UM").ToString
                        res.Append("<tr><td>Alarms</td><td xcmp='chalarm" & idd & "'>" & HtmlText(a) & "</td></tr>")

                        ' The averaged thresholds follow the same three-part format as the alarm
                        ' row.
                        Dim aave As String = dvr2("AveThr1").ToString & " " & dvr2("UM").ToString
                        aave &= " | " & dvr2("AveThr2").ToString & " " & dvr2("UM").ToString
                        aave &= " | " & dvr2("AveThr3").ToString & " " & dvr2("UM").ToString
                        res.Append("<tr><td>Ave. Alarms</td><td xcmp='chAveAlarm" & idd & "'>" & HtmlText(aave) & "</td></tr>")

                        res.Append("</table>")


                    Else
                        res.Append("<table>")
                        'Redundancy
                        res.Append("<tr><td>Redundancy</td>")
                        If (dvr2("RedundantChannelMod").ToString = "") Then
                            res.Append("<td xcmp='chred" & idd & "'>---</td>")
                        Else
                            res.Append("<td xcmp='chred" & idd & "'>" & HtmlText(Format(dvr2("RedundantChannelMod"), "000") & Format(dvr2("RedundantChannelChan"), "00")) & "</td>")
                        End If
                        res.Append("</tr>")

                        res.Append("<tr><td>Detector</td><td xcmp='chdet" & idd & "'>" & HtmlText(dvr2("Gestione")) & "</td></tr>")


                        'Recupero gli eventi associati a un canale
                        res.Append("<tr><td>Events</td><td xcmp='chevt" & idd & "'>")
                        ' Selects the events whose relay target is this output channel, ordered by
                        ' their source module and channel.
                        Dim dvrEvt As New DataView(ds.Tables("tab_Eventi"), "RelayMod = " & dvr2("ModAddr") & " and RelayChan = " & dvr2("Address"),
                                                    "ModAddr, ChanAddr", DataViewRowState.CurrentRows)

                        For Each drvEvt As DataRowView In dvrEvt
                            ' The description column name ends in the two-letter UI language code,
                            ' so an Italian UI reads DescTipoEvtRelayit. That column must exist,
                            ' and CodEvento must match a lkp_TipiEvtRelay row.
                            Dim ed As String = HtmlText(ds.Tables("lkp_TipiEvtRelay").Select("CodFw=" & drvEvt("CodEvento"))(0).Item("DescTipoEvtRelay" & Nz(My.Application.UICulture.TwoLetterISOLanguageName.ToLower(), "en")))
                            ' A source of module 0 and channel 0 prints only the description.
                            ' Channel 0 alone adds the module. Otherwise module and channel are
                            ' both printed, so module 5, channel 2 gives "Mod. 005 Ch. 02 → ...".
                            If drvEvt("ModAddr") = 0 AndAlso drvEvt("ChanAddr") = 0 Then
                                'evento centrale..
                                res.AppendFormat("{0}<br/>", ed)
                            ElseIf (drvEvt("ChanAddr") = 0) Then
                                'specificato solo il modulo
                                res.AppendFormat("Mod. {0:000} &rarr; {1}<br/>", drvEvt("ModAddr"), ed)
                            Else
                                'specificato sia modulo che canale
                                res.AppendFormat("Mod. {0:000} Ch. {1:00} &rarr; {2}<br/>", drvEvt("ModAddr"), drvEvt("ChanAddr"), ed)
                            End If
                        Next

                        res.Append("</td></tr>")
                        res.Append("</table>")

                    End If
                    ' Closes the hidden channel div opened together with the channel header.
                    res.Append("</div>")
                End If
            Next

            ' Closes the module div. This runs even when no channel of the module was printed.
            res.Append("</div>")
        Next

        Return res.ToString
    End Function


    ''' <summary>
    ''' Closing here raises FormClosing, which deletes the generated page.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
