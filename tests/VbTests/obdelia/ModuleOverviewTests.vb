Imports obdelia

Public Class ModuleOverviewTests
    <Fact>
    Public Sub LaysOutOneIconPerModuleByLoop()
        ' This builds the smallest configuration the overview reads: one panel, its panel type and
        ' four modules.
        Dim cfg As New DataSet
        Dim cent = cfg.Tables.Add("tab_Centrale")
        cent.Columns.Add("IDCent", GetType(Integer)) : cent.Columns.Add("IDTipoCent", GetType(Integer)) : cent.Columns.Add("IDTipoBus", GetType(Integer))
        cent.Rows.Add(1, 3, 1)
        Dim tipi = cfg.Tables.Add("lkp_TipiCentrale")
        tipi.Columns.Add("IDTipoCent", GetType(Integer)) : tipi.Columns.Add("DescTipoCent", GetType(String))
        tipi.Rows.Add(3, "Rack")
        Dim moduli = cfg.Tables.Add("tab_Moduli")
        moduli.Columns.Add("Address", GetType(Integer)) : moduli.Columns.Add("IDTipoMod", GetType(Integer)) : moduli.Columns.Add("Loop", GetType(Integer))
        ' Addresses 2 and 1 are added out of order to show the icons are placed in address order.
        ' Address 1500 is expected to get no icon.
        moduli.Rows.Add(2, 5, 1)
        moduli.Rows.Add(1, 5, 1)
        moduli.Rows.Add(1500, 5, 1)
        moduli.Rows.Add(4005, 6, 2)

        Using ov As New ModuleOverview
            ov.Configurazione = cfg
            ov.Profilo = New DataSet
            Dim container As Control = ov.Controls.Find("uxIconContainer", True)(0)
            Dim icons = container.Controls.Cast(Of ModuleIcon).ToDictionary(Function(i) i.Name)
            Assert.Equal({"1", "2", "4005"}, icons.Keys.OrderBy(Function(k) k).ToArray())
            Dim w As Integer = icons("1").Width, h As Integer = icons("1").Height
            ' The first loop's row starts at y = 9, and icons sit side by side one width apart.
            Assert.Equal(New Point(0, 9), icons("1").Location)
            Assert.Equal(New Point(w, 9), icons("2").Location)
            ' Loop 2 starts a new row one icon height plus 15 below the first.
            Assert.Equal(New Point(0, 9 + h + 15), icons("4005").Location)
            Assert.Equal(5, icons("4005").Address)
            Assert.Equal(6, icons("4005").ModuleType)
            ' The container is as wide as its widest row, which here is the two icons of loop 1.
            Assert.Equal(2 * w, container.Width)
        End Using
    End Sub
End Class
