' Writes ModInput.cfg in the given folder as a binary list of input modules. It gathers the
' modules that a channel drives into a temporary table and rejects the set if more than one has an
' internal address between 1000 and 2000. It then remaps the addresses, sorts the modules and
' serializes them as a four-byte header followed by one record per module. The return code tells
' the caller whether the file was written (0), rejected for internal modules (-1) or failed while
' building or writing (-97).
Imports GALDALOR.Communication
Imports System.IO

Partial Public Class FormCommunication
    Inherits Form

#Region "Local"


    Private Function InitModInputFile(ByVal folder As String) As CommunicationReturnValue

        '-----------------------------------------------------------------------------
        'Prende tutti i moduli d` input e li mette nel file X:\ModInput.cfg
        'Nota: gli id dei moduli vanno da 1 a 997
        '-----------------------------------------------------------------------------
        Dim ris As New CommunicationReturnValue
        ' FileMode.Create truncates any existing ModInput.cfg, so a run that fails later leaves an
        ' empty or partial file. Every return path closes this stream.
        Dim curModInputStream As New FileStream(folder & "\ModInput.cfg", FileMode.Create)

        Try
            Dim dtTempInMod As New DataTable
            dtTempInMod.Columns.Add("IDZona", GetType(Integer))
            dtTempInMod.Columns.Add("NumeroSerie", GetType(Integer))
            dtTempInMod.Columns.Add("Descrizione", GetType(String))
            dtTempInMod.Columns.Add("Indirizzo", GetType(Integer))
            dtTempInMod.Columns.Add("TipoModulo", GetType(Integer))
            dtTempInMod.Columns.Add("Loop", GetType(Integer))
            'Seleziona quelli che vengono comandato da un canale
            For Each drMod As DataRow In CurrentData.DatasetConfig.Tables("tab_Moduli").Rows
                ' A module qualifies when a channel points at its address with status 3 or 4, or
                ' when its address is above 2000. The address is concatenated straight into the
                ' filter expression.
                If CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & drMod("Address") & " AND (status = 3 OR status = 4 OR ModAddr > 2000)").Length > 0 Then
                    ' The loop is stored zero-based, so loop 1 is written as 0.
                    Dim CurLoop As Integer = drMod("Loop") - 1
                    ' If no module type matches, indexing (0) throws and the Catch returns -97.
                    Dim drCurTpmMod As DataRow = CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & Nz(drMod("IDTipoMod"), 0))(0)
                    If drCurTpmMod("ModType").ToString <> "OUT" Then
                        dtTempInMod.Rows.Add(drMod("IDZona"), drMod("SN"), drMod("DescMod").ToString, drMod("Address"), drCurTpmMod("CodFw"), CurLoop)
                        ' A double sensor occupies two addresses, so a module at address 10 yields
                        ' rows for 10 and 11 with the same zone, serial and description.
                        If drCurTpmMod("ModType").ToString = "SENS" AndAlso drCurTpmMod("NumAddr") = 2 Then
                            'Se e` un modulo doppio dico che il modulo e` anche quello con indirizzo incrementato di 1
                            dtTempInMod.Rows.Add(drMod("IDZona"), drMod("SN"), drMod("DescMod").ToString, drMod("Address") + 1, drCurTpmMod("CodFw"), CurLoop)
                        End If
                    End If
                End If
            Next

            'ordino i moduli e prendo il primo e l`ultimo
            Dim dvTempInMod As DataView = dtTempInMod.DefaultView
            dvTempInMod.Sort = "Indirizzo"

            'verifico se ho un solo modulo intermo
            Dim dwIntern As New DataView(dvTempInMod.ToTable, "Indirizzo > 1000 AND Indirizzo < 2000", "", DataViewRowState.CurrentRows)
            ' Only addresses 1001–1999 count here. Two such rows, including both halves of a
            ' double sensor in that range, reject the whole file before any byte is written.
            If dwIntern.Count > 1 Then
                curModInputStream.Close()
                ris.Code = -1
                ris.Description = "Wrong number of internal input modules"
                ris.StrVal = ris.Description
                Return ris
            End If

            'Aggiorno l'indirizzo interno a -2000
            dtTempInMod = dvTempInMod.ToTable
            ' SortAddress orders rows by the address they will be written with. 1500 sorts as 0,
            ' 2005 as 5, and 1000 or below stays unchanged, so the internal module sorts near the
            ' front.
            dtTempInMod.Columns.Add("SortAddress", GetType(Integer))
            For Each drInMo As DataRow In dtTempInMod.Rows
                drInMo("SortAddress") = drInMo("Indirizzo")
                If Nz(drInMo("Indirizzo"), 0) > 1000 Then
                    If Nz(drInMo("Indirizzo"), 0) < 2000 Then
                        drInMo("SortAddress") = 0
                    Else
                        drInMo("SortAddress") = drInMo("Indirizzo") - 2000
                    End If
                End If
            Next

            'ordino i moduli e prendo il primo e l`ultimo
            dvTempInMod = New DataView(dtTempInMod, "", "SortAddress", DataViewRowState.CurrentRows)

            Dim pModInput() As Byte = Nothing
            ' The header is the record count as one byte followed by three zero bytes. More than
            ' 255 rows makes CByte overflow, and the Catch returns -97.
            AddByte(pModInput, CByte(dtTempInMod.Rows.Count))

            AddByte(pModInput, 0)
            AddByte(pModInput, 0)
            AddByte(pModInput, 0)

            For Each drv As DataRowView In dvTempInMod
                'sposto gi indirizzi da 2000 a 0 e gli altri li lascio come sono
                Dim tempAdr As Integer = Nz(drv("Indirizzo"), 0)
                ' This repeats the SortAddress mapping for the value that is written. A result
                ' above 255 also overflows CByte.
                If tempAdr > 1000 Then
                    If tempAdr < 2000 Then
                        tempAdr = 0
                    Else
                        tempAdr = tempAdr - 2000
                    End If
                End If

                ' Fields are written in this order: zone, serial, description, address, firmware
                ' code, a zero byte and the zero-based loop.
                AddByte(pModInput, Get4ByteInteger(CInt(drv("IDZona"))))
                AddByte(pModInput, Get4ByteInteger(CInt(Nz(drv("NumeroSerie"), 0))))
                AddByte(pModInput, Get12ByteString(drv("Descrizione").ToString))
                AddByte(pModInput, CByte(tempAdr))
                AddByte(pModInput, CByte(drv("TipoModulo"))) 'codice fw del modulo (scheda)
                AddByte(pModInput, 0)
                AddByte(pModInput, CByte(drv("Loop")))
            Next

            For i As Integer = 0 To pModInput.Length - 1
                curModInputStream.WriteByte(pModInput(i))
            Next

            curModInputStream.Close()
            ris.Code = 0
            ris.StrVal = "OK"
            ris.Description = "OK"

        Catch ex As Exception
            ' Any exception while building or writing lands here.
            curModInputStream.Close()
            ris.Code = -97
            ris.StrVal = "I/O Error"
            ris.Description = "I/O Error"
        End Try

        Return ris

    End Function

#End Region

End Class
