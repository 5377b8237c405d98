' Shows a picture of the central unit and one icon per configured module, laid out in rows by
' loop. Setting Profilo calls Carica. Carica does nothing until both Configurazione and Profilo
' are set, so Configurazione must be assigned first; Refresh repeats the load. Carica picks the
' central unit images from the centrale type and from the bus firmware code read through db.
' CaricaMultiscan then rebuilds the icon container from tab_Moduli, and fixed default codes are
' used when db is not set.
Imports DALRITRO.DbMgr

Public Class ModuleOverview
#Region " Variables "
    Dim _Configurazione As DataSet
    Dim _Profilo As DataSet
    Dim _db As IDbMgr
    Dim _drCentr As DataRow

#End Region

#Region " Properties "
    ' Configurazione
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public Property Configurazione() As DataSet
        Get
            Return _Configurazione
        End Get
        Set(ByVal value As DataSet)
            _Configurazione = value
        End Set
    End Property
    ' Connessione
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public Property db() As IDbMgr
        Get
            Return _db
        End Get
        Set(ByVal value As IDbMgr)
            _db = value
        End Set
    End Property

    ' Electronic Modules
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public Property Profilo() As DataSet
        Get
            Return _Profilo
        End Get
        Set(ByVal value As DataSet)
            _Profilo = value
            ' Every assignment reloads the display, including assigning the same DataSet again.
            Carica()
        End Set
    End Property

#End Region

#Region " Methods "

#Region " Other "

    Private Sub Carica()
        Dim b As Boolean
        If _Configurazione Is Nothing Then Exit Sub
        If _Profilo Is Nothing Then Exit Sub

        ' Uses the centrale row with IDCent 1; if tab_Centrale has no such row, indexing (0)
        ' throws.
        _drCentr = _Configurazione.Tables("tab_Centrale").Select("IDCent=1")(0)


        b = False
        ' Since b is False, this branch runs when the type description does not contain "Galileo",
        ' and also when it is null, which Nz turns into an empty string.
        If b = Globali.Nz(_Configurazione.Tables("lkp_TipiCentrale").Select("IDTipoCent = " & _drCentr("IDTipoCent"))(0)("DescTipoCent"), "").ToString.Contains("Galileo") Then
            Dim CodFW As Integer = 0
            Dim DescrizioneTipoCentrale As String = ""
            If Not IsNothing(_db) Then DescrizioneTipoCentrale = Globali.Nz(_db.ReadScalar("Select DescTipoCent from lkp_TipiCentrale where IdTipoCent = @n", _drCentr("IDTipoCent")), "")
            ' Without db, CodFW stays 0, no case below matches and the images stay as they were;
            ' the label text is also empty.
            If Not IsNothing(_db) Then CodFW = _db.ReadScalar("Select CodFW from lkp_TipiBus where IDTipoBus=@n", _drCentr("IDTipoBus"))

            lblCUName.Parent = PictureBox1
            lblCUName.BackColor = Color.Transparent
            lblCUName.Visible = True
            lblCUName.BringToFront()
            lblCUName.Text = DescrizioneTipoCentrale

            ' Each code from 90 to 94 selects a matching set of central unit, module bar and
            ' closing panel images; any other code leaves them unchanged.
            Select Case CodFW
                Case 90
                    PictureBox1.Image = My.Resources.CU_MS_1A
                    uxIconContainer.BackgroundImage = My.Resources.MB_MS_1A
                    uxClosingPanel.BackgroundImage = My.Resources.CL_MS_1A
                Case 91
                    PictureBox1.Image = My.Resources.CU_MS_1C
                    uxIconContainer.BackgroundImage = My.Resources.MB_MS_1C
                    uxClosingPanel.BackgroundImage = My.Resources.CL_MS_1C
                Case 92
                    PictureBox1.Image = My.Resources.CU_MS_2A
                    uxIconContainer.BackgroundImage = My.Resources.MB_MS_2A
                    uxClosingPanel.BackgroundImage = My.Resources.CL_MS_2A
                Case 93
                    PictureBox1.Image = My.Resources.CU_MS_2C
                    uxIconContainer.BackgroundImage = My.Resources.MB_MS_2C
                    uxClosingPanel.BackgroundImage = My.Resources.CL_MS_2C
                Case 94
                    PictureBox1.Image = My.Resources.CU_MS_4A
                    uxIconContainer.BackgroundImage = My.Resources.MB_MS_4A
                    uxClosingPanel.BackgroundImage = My.Resources.CL_MS_4A
            End Select

            CaricaMultiscan()

            Return

        End If

        Dim CodFW1 As Integer = 0
        If Not IsNothing(_db) Then CodFW1 = _db.ReadScalar("Select CodFW from lkp_TipiBus where IDTipoBus=@n", _drCentr("IDTipoBus"))


        ' Other central types hide the name label and use the generic central unit picture with a
        ' fixed set of bar images.
        lblCUName.Visible = False
        lblCUName.SendToBack()
        PictureBox1.Image = My.Resources.central_unit
        uxIconContainer.BackgroundImage = My.Resources.MB_MS_2C
        uxClosingPanel.BackgroundImage = My.Resources.CL_MS_2C

        CaricaMultiscan()
    End Sub

    Private Sub CaricaMultiscan()
        ' Holds the next free X offset for each loop; its four slots (indices 0 to 3) allow Loop
        ' values 1 to 4, and any other value throws.
        Dim arrMod(3) As Integer
        Dim tab As DataTable
        Dim modulesRow As DataRowCollection

        ' Keeps modules outside addresses 1000 to 2999, sorted by Address, with duplicate
        ' Address/IDTipoMod/Loop rows merged into one.
        tab = New DataView(_Configurazione.Tables("tab_Moduli"), "NOT (Address >= 1000 And Address <= 2999)", "Address", DataViewRowState.CurrentRows).ToTable(True, "Address", "IDTipoMod", "Loop")
        modulesRow = tab.Rows

        ' Old icons are copied out before Clear so they can be disposed without changing the
        ' collection while iterating it.
        Dim oldIcons(uxIconContainer.Controls.Count - 1) As Control
        uxIconContainer.Controls.CopyTo(oldIcons, 0)
        uxIconContainer.Controls.Clear()
        For Each oldIcon As Control In oldIcons
            oldIcon.Dispose()
        Next
        ' Width is rebuilt from zero as icons are added, so it ends at the widest loop row;
        ' without db the bus code below defaults to 91.
        uxIconContainer.Width = 0

        Dim Bustype As Integer = 91
        If Not IsNothing(_db) Then Bustype = _db.ReadScalar("Select CodFW from lkp_TipiBus where IDTipoBus=@n", _drCentr("IDTipoBus"))

        For Each md As DataRow In modulesRow
            Dim icon As ModuleIcon = New ModuleIcon

            ' Each loop gets its own row: if an icon is 40 pixels tall, Loop 2 gives Top 9 + 55 =
            ' 64.
            icon.Top = 9 + (icon.Height + 15) * (md("Loop") - 1)
            icon.Left = arrMod(md("Loop") - 1)
            ' Advances that loop's offset so the next icon on the same loop sits to its right.
            arrMod(md("Loop") - 1) += icon.Width
            icon.Name = md("Address")
            icon.BusType = Bustype
            icon.CUType = _drCentr("IDTipoCent")
            icon.ModuleType = Globali.Nz(md("IDTipoMod"), 0)
            ' Addresses above 4000 lose 4000 and those from 3001 to 4000 lose 3000, so 4005 shows
            ' as 5 and 3012 as 12.
            If md("Address") > 3000 Then
                If md("Address") > 4000 Then
                    icon.Address = (md("Address") - 4000)
                Else
                    icon.Address = (md("Address") - 3000)
                End If
            Else
                icon.Address = md("Address")
            End If
            uxIconContainer.Controls.Add(icon)
            If arrMod(md("Loop") - 1) > uxIconContainer.Width Then
                uxIconContainer.Width = arrMod(md("Loop") - 1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds a flat module list with zero-based Loop and each type's firmware code; a SENS type
    ''' taking two addresses adds a second row at Address + 1, so a sensor at 20 yields 20 and 21. A
    ''' missing lookup row makes the Select indexing throw.
    ''' </summary>
    Private Function TabellaModuli() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("IDZona", GetType(Integer))
        dt.Columns.Add("NumeroSerie", GetType(Integer))
        dt.Columns.Add("Descrizione", GetType(String))
        dt.Columns.Add("Indirizzo", GetType(Integer))
        dt.Columns.Add("TipoModulo", GetType(Integer))
        dt.Columns.Add("Loop", GetType(Integer))
        dt.Columns.Add("IDTipoMod", GetType(Integer))

        Dim drTipoMod As DataRow
        Dim NumberOfLoop As Integer

        For Each mods As DataRow In _Configurazione.Tables("tab_Moduli").Rows
            drTipoMod = _Configurazione.Tables("lkp_TipiMod").Select("IDTipoMod = " & Globali.Nz(mods("IDTipoMod"), 0))(0)

            NumberOfLoop = mods("Loop") - 1
            dt.Rows.Add(mods("IDZona").ToString(), Globali.Nz(mods("SN"), 0), mods("DescMod").ToString(), mods("Address").ToString, drTipoMod("CodFw"), NumberOfLoop, mods("IDTipoMod"))
            If drTipoMod("ModType").ToString = "SENS" AndAlso drTipoMod("NumAddr") = 2 Then
                dt.Rows.Add(mods("IDZona"), Globali.Nz(mods("SN"), 0), mods("DescMod").ToString(), mods("Address") + 1, drTipoMod("CodFw"), NumberOfLoop, mods("IDTipoMod"))
            End If
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Repaints, then reloads images and icons from the current data.
    ''' </summary>
    Public Overrides Sub Refresh()
        MyBase.Refresh()
        Me.Carica()
    End Sub

#End Region

#End Region

End Class
