' Builds the binary detector configuration file Detectors.cfg from the shared configuration
' dataset. InitDetectorsFile selects the channels to export and orders them by a rebased module
' counter. It then packs each channel into a fixed-order record behind a short header. Thresholds
' are stored as thousandths of a percent of the channel's full scale, options are folded into one
' 16-bit word, and texts are passed through Get12ByteString. The whole buffer is assembled in
' memory before any byte is written. A failure part way therefore leaves the newly created file
' empty, and the function reports code -97 instead of throwing.
Imports GALDALOR
Imports GALDALOR.Communication

Partial Public Class FormCommunication
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Returns Code 0 with "OK" on success and -97 for any exception raised inside the Try. The
  ''' FileStream is opened before the Try, so a bad folder path raises to the caller rather than
  ''' producing -97.
  ''' </summary>
  Private Function InitDetectorsFile(ByVal folder As String) As CommunicationReturnValue
    Dim _crv As New CommunicationReturnValue
    ' FileMode.Create truncates an existing Detectors.cfg, so the old content is lost even if
    ' building the new records fails.
    Dim _f As New System.IO.FileStream(folder & "\Detectors.cfg", IO.FileMode.Create)
    Try
      '1: build datatable
      Dim _typeFilter As String = "0"
      ' The filter starts as "0" so the IN list below is never empty, e.g. "0" with no OUT types
      ' or "0,3,7" with two.
      Dim _dvter As New DataView(Globali.CurrentData.DatasetConfig.Tables("lkp_TipiMod"), "ModType='OUT'", "", DataViewRowState.CurrentRows)
      For _i As Integer = 0 To _dvter.Count - 1
        _typeFilter &= "," & _dvter.Item(_i)("IDTipoMod").ToString
      Next
      ' Collects the addresses of modules whose type is OUT; the leading "0" again keeps the NOT
      ' IN list valid when there are none.
      Dim _dvModuli As New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Moduli"), "IDTipoMod in (" & _typeFilter & ")", "Address", DataViewRowState.CurrentRows)
      Dim _addresses As String = "0"
      For _i As Integer = 0 To _dvModuli.Count - 1
        _addresses &= "," & _dvModuli.Item(_i)("Address").ToString
      Next
      ' Channels on those output modules are excluded, and only channels with Status above 1 are
      ' kept.
      Dim _dt As DataTable = New DataView(Globali.CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr not in (" & _addresses & ") and Status > 1", "ModAddr, Address", DataViewRowState.CurrentRows).ToTable
      ' The rs485_devices flag is only ever set to True here, never cleared, and it is set before
      ' any later step can fail.
      If _dt.Select("ModAddr < 1000").Length > 0 Then
        rs485_devices = True
      End If
      _dt.Columns.Add("Counter", GetType(Integer))
      ' Counter rebases the address for sorting: 2005 gives 5, 1500 and 2000 give 0, and 12 stays
      ' 12.
      For Each _row As DataRow In _dt.Rows
        If _row("ModAddr") > 2000 Then
          _row("Counter") = _row("ModAddr") - 2000
        ElseIf _row("ModAddr") > 1000 Then
          _row("Counter") = 0
        Else
          _row("Counter") = _row("ModAddr")
        End If
      Next
      ' Sorting by Counter first groups channels from addresses 12 and 2012 together ahead of
      ' those from 13.
      Dim _dtFinal As DataTable = New DataView(_dt, "", "Counter, ModAddr, Address", DataViewRowState.CurrentRows).ToTable
      For Each _row As DataRow In _dtFinal.Rows
        ' Indexing (0) throws when no module has that address; the Catch turns this into -97.
        Dim _dr As DataRow = Globali.CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address=" & Globali.Nz(_row("ModAddr"), 0))(0)
        Dim _drTipiMod As DataRow = Globali.CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod = " & Globali.Nz(_dr("IDTipoMod"), 0))(0)
        ' A SENS module with two addresses has its channel 2 moved to the next module, e.g. module
        ' 40 channel 2 becomes module 41 channel 1.
        If (_drTipiMod("ModType").ToString = "SENS" AndAlso _drTipiMod("NumAddr") = 2 AndAlso _row("Address") = 2) Then
          _row("ModAddr") = _row("ModAddr") + 1
          _row("Address") = 1
        End If
      Next
      ' A fresh view re-sorts the rows because the remap above changed ModAddr and Address; its
      ' Status filter repeats the earlier one.
      Dim _dv As New DataView(_dtFinal, "Status > 1", "Counter,  ModAddr, Address", DataViewRowState.CurrentRows)
      Dim _byteArray As Byte() = Nothing
      ' The header holds the record count as a 2-byte value followed by two zero bytes; with no
      ' channels, only this header is written.
      AddByte(_byteArray, Get2ByteInteger(CUShort(_dv.Count)))
      AddByte(_byteArray, CByte(0)) '2 byte spare
      AddByte(_byteArray, CByte(0))
      For Each _dri As DataRowView In _dv
        Dim _FS As Integer = _dri("FullScale")
        ' Every scaled value divides by the full scale, so a zero aborts the whole file with -97.
        If _FS = 0 Then Throw New Exception("FullScale is 0!")
        ' From protocol 29 on, each record starts with the zone id, which shifts every later field
        ' by one value.
        If _protocol >= 29 Then
          AddByte(_byteArray, Get4ByteInteger(_dri("IDZona")))
        End If
        ' Values are scaled to thousandths of a percent of full scale: Thr1 = 20 with FullScale =
        ' 100 gives 20 * 100 / 100 * 1000 = 20000.
        AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr1"), 0) * 100 / _FS) * 1000)))
        AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr2"), 0) * 100 / _FS) * 1000)))
        AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr3"), 0) * 100 / _FS) * 1000)))
        AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr1"), 0) * 100 / _FS) * 1000)))
        AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr2"), 0) * 100 / _FS) * 1000)))
        AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr3"), 0) * 100 / _FS) * 1000)))
        ' Hysteresis is capped at MaxHysteresis after the same scaling, and unlike its neighbours
        ' it is not passed through Math.Round.
        AddByte(_byteArray, Get4ByteInteger(System.Math.Min((Globali.Nz(_dri("Hysteresis"), 0) * 100 / _FS * 1000), (Globali.Nz(_dri("MaxHysteresis"), 0) * 100 / _FS * 1000))))
        AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("OverRange"), 0) * 100 / _FS) * 1000)))
        Dim _US As Integer = CInt(Globali.Nz(_dri("UnderScale"), 0))
        ' A negative UnderScale is clamped to 0 before scaling.
        If _US < 0 Then _US = 0
        AddByte(_byteArray, Get4ByteInteger(CInt((_US * 100 / _FS) * 1000)))
        ' This is 110% of full scale, 110000 whenever FullScale is a whole number.
        AddByte(_byteArray, Get4ByteInteger(System.Math.Round(_dri("FullScale") * 110 / _FS * 1000))) 'w2000 threshold
        ' Each branch writes twelve values, so the record length does not depend on TipoSoglie;
        ' only the source columns and their order differ.
        Select Case _dri("TipoSoglie").ToString()
          Case "3"
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr2"), 0) * 100 / _FS) * 1000))) 'mintrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr3"), 0) * 100 / _FS) * 1000))) 'maxtrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MinThr"), 0) * 100 / _FS) * 1000))) 'mintrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr1"), 0) * 100 / _FS) * 1000))) 'min restart
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr1"), 0) * 100 / _FS) * 1000))) 'max restart
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MaxThr"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr2"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr3"), 0) * 100 / _FS) * 1000))) 'maxavetrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MinAveThr"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr1"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr1"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MaxAveThr"), 0) * 100 / _FS) * 1000)))
          Case "2"
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr2"), 0) * 100 / _FS) * 1000))) 'mintrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MaxThr"), 0) * 100 / _FS) * 1000))) 'maxtrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr3"), 0) * 100 / _FS) * 1000))) 'min restart
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr1"), 0) * 100 / _FS) * 1000))) 'max restart
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MinThr"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr2"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr2"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MaxAveThr"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr3"), 0) * 100 / _FS) * 1000))) 'maxavetrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr1"), 0) * 100 / _FS) * 1000))) 'minavetrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MinAveThr"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr2"), 0) * 100 / _FS) * 1000)))
          Case Else
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MinThr"), 0) * 100 / _FS) * 1000))) 'mintrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr2"), 0) * 100 / _FS) * 1000))) 'maxtrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr1"), 0) * 100 / _FS) * 1000))) 'min restart
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr3"), 0) * 100 / _FS) * 1000))) 'max restart
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("Thr2"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MaxThr"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MinAveThr"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr2"), 0) * 100 / _FS) * 1000))) 'maxavetrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr1"), 0) * 100 / _FS) * 1000))) 'minavetrip
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr2"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("AveThr3"), 0) * 100 / _FS) * 1000)))
            AddByte(_byteArray, Get4ByteInteger(System.Math.Round((Globali.Nz(_dri("MaxAveThr"), 0) * 100 / _FS) * 1000)))
        End Select

        ' Here the multiplication happens before the division, and CInt does the rounding.
        AddByte(_byteArray, Get4ByteInteger(CInt(Globali.Nz(_dri("MinHysteresis"), 0) * 100 * 1000 / _FS)))
        AddByte(_byteArray, Get4ByteInteger(CInt(Globali.Nz(_dri("MaxHysteresis"), 0) * 100 * 1000 / _FS)))
        ' Full scale itself goes in thousandths, e.g. 100 becomes 100000.
        AddByte(_byteArray, Get4ByteInteger(_FS * 1000))

        ' The option word gathers one bit per boolean column; a null column counts as False.
        Dim _wTypeOpt As UInt16 = 0
        If CBool(Globali.Nz(_dri("UseInstantThr"), False)) Then _wTypeOpt = _wTypeOpt Or &H8000
        If CBool(Globali.Nz(_dri("UseAveThr"), False)) Then _wTypeOpt = _wTypeOpt Or &H4000
        If CBool(Globali.Nz(_dri("LatchingAlarm2"), False)) Then _wTypeOpt = _wTypeOpt Or &H2000
        If CBool(Globali.Nz(_dri("LatchingAlarm3"), False)) Then _wTypeOpt = _wTypeOpt Or &H1000
        If CBool(Globali.Nz(_dri("LatchingAlarm2A"), False)) Then _wTypeOpt = _wTypeOpt Or &H800
        If CBool(Globali.Nz(_dri("LatchingAlarm3A"), False)) Then _wTypeOpt = _wTypeOpt Or &H400
        If CBool(Globali.Nz(_dri("LatchingOverRange"), False)) Then _wTypeOpt = _wTypeOpt Or &H200
        ' TipoSoglie 2 sets &H100, and TipoSoglie 3 sets &H2 below.
        If CBool(Globali.Nz(_dri("TipoSoglie") = 2, False)) Then _wTypeOpt = _wTypeOpt Or &H100
        If CBool(Globali.Nz(_dri("DisableBuzzForThr1"), False)) Then _wTypeOpt = _wTypeOpt Or &H80
        If CBool(Globali.Nz(_dri("LatchingAlarm1"), False)) Then _wTypeOpt = _wTypeOpt Or &H40
        If CBool(Globali.Nz(_dri("LatchingAlarm1A"), False)) Then _wTypeOpt = _wTypeOpt Or &H20
        If CBool(Globali.Nz(_dri("TipoSoglie") = 3, False)) Then _wTypeOpt = _wTypeOpt Or &H2
        ' Adding 4 sets bit &H4 in every record; no Or above touches that bit, so it cannot carry
        ' into another.
        _wTypeOpt = _wTypeOpt + 4
        AddByte(_byteArray, Get2ByteInteger(_wTypeOpt))
        'average timeout
        AddByte(_byteArray, Get2ByteInteger(CUShort(Globali.Nz(_dri("AverageTime"), 0) * 60)))
        'add gas string 
        Dim _dvGas As New DataView(Globali.CurrentData.DatasetProfile.Tables("lkp_Gas"), "IDGas= " & _dri("IDGas"), "", DataViewRowState.CurrentRows)
        ' The gas is looked up in the profile dataset rather than the configuration dataset.
        If _dvGas.Count > 0 Then
          ' InputType 5 sends two blank text fields in place of the gas name and unit.
          If Globali.Nz(_dri("InputType"), 0) = 5 Then
            AddByte(_byteArray, Get12ByteString(""))
            AddByte(_byteArray, Get12ByteString(""))
          Else
            ' Only the text before the first "/" is kept, e.g. "A/B" gives "A".
            AddByte(_byteArray, Get12ByteString(_dvGas(0)("DescGas").ToString.Split("/"c)(0)))
            AddByte(_byteArray, Get12ByteString(_dri("UM").ToString))
          End If
        Else
          ' A missing gas row writes a fixed marker text instead of failing, and the unit is still
          ' sent.
          AddByte(_byteArray, Get12ByteString("**GAS  ERR**"))
          AddByte(_byteArray, Get12ByteString(_dri("UM").ToString))
        End If
        AddByte(_byteArray, Get12ByteString(_dri("DescChan").ToString))
        Dim _modAddr As Integer = _dri("ModAddr")
        ' The address is rebased the same way as Counter, so 2005 goes as 5 and anything from 1001
        ' to 2000 goes as 0.
        If _modAddr > 1000 Then
          If _modAddr < 2000 Then _modAddr = 0 Else _modAddr -= 2000
        End If
        ' CByte throws for values outside 0 to 255, which the Catch reports as -97.
        AddByte(_byteArray, CByte(_modAddr))
        AddByte(_byteArray, CByte(_dri("Address")))
        AddByte(_byteArray, CByte(_dri("MaintenanceInterval")))
        AddByte(_byteArray, CByte(_dri("LifeTime")))
        AddByte(_byteArray, CByte(Globali.Nz(_dri("InputType"), 0)))
        AddByte(_byteArray, CByte(_dri("ConversionFactor")))
        ' A null NumDecimali defaults to 1, while the other single-byte fields have no default.
        AddByte(_byteArray, CByte(Globali.Nz(_dri("NumDecimali"), 1)))
        AddByte(_byteArray, CByte(0)) 'spare
      Next
      ' Bytes reach the file only after every record has been built, so a failed build writes
      ' nothing.
      For _i As Integer = 0 To _byteArray.Length - 1
        _f.WriteByte(_byteArray(_i))
      Next
      _crv.Code = 0 : _crv.StrVal = "OK" : _crv.Description = "OK"
    Catch ex As Exception
      ' Data errors such as a zero full scale, a missing module or an overflow share this code
      ' with real I/O failures.
      _crv.Code = -97 : _crv.StrVal = "I/O Error" : _crv.Description = "I/O Error"
    End Try
    ' The Catch handles every exception, so this line is reached on both the success and failure
    ' paths.
    _f.Close()
    Return _crv
  End Function

End Class
