Imports DALRITRO.DbMgr

Public Class ScaffholdTests
    Private Shared Function LookupDb() As IDbMgr
        Dim db As New SqLiteDbMgr("Data Source=" & IO.Path.GetTempFileName())
        db.Write("create table lkp (Id integer, Descr text)")
        ' Row 4 has an empty Descr. The update below sets its Id to null, so the "Id is not null"
        ' filter leaves three rows. L''Aquila is the SQL escape for the apostrophe.
        db.Write("insert into lkp values (1, 'One'), (2, 'L''Aquila'), (3, 'Three'), (4, '')")
        db.Write("update lkp set Id = null where Descr = ''")
        db.Write("create table rec (Id integer primary key, Nome text, Attivo boolean, IdTipo integer)")
        ' IdTipo 2 points at the L'Aquila lookup row.
        db.Write("insert into rec values (1, 'Zone A', 1, 2)")
        Return db
    End Function

    <Fact>
    Public Sub BindAndUnbindFormOverTable()
        Dim db = LookupDb()
        Dim form As New Form()
        Dim uxIdTipo As New ComboBox With {.Name = "uxIdTipo"}
        Dim uxNome As New TextBox With {.Name = "uxNome"}
        Dim uxAttivo As New CheckBox With {.Name = "uxAttivo"}
        form.Controls.AddRange({uxIdTipo, uxNome, uxAttivo})
        form.CreateControl()

        Scaffhold.BindLookupCombo(db, uxIdTipo, "select Id, Descr from lkp where Id is not null", "Id", "Descr", True)
        ' Three lookup rows plus one item added because of the True argument.
        Assert.Equal(4, uxIdTipo.Items.Count)

        Dim dr = db.ReadSingleRow("select * from rec where Id = @n", 1)
        ' Each control is matched to the column named after its "ux" prefix: uxNome to Nome,
        ' uxAttivo to Attivo, uxIdTipo to IdTipo. The combo shows the description of IdTipo 2.
        Scaffhold.DataBindContainer(dr, form)
        Assert.Equal("Zone A", uxNome.Text)
        Assert.True(uxAttivo.Checked)
        Assert.Equal("L'Aquila", uxIdTipo.Text)

        uxNome.Text = "Zone B"
        uxAttivo.Checked = False
        uxIdTipo.SelectedValue = 3L
        ' Unbinding copies the control values back into dr. Adapter.Update then writes the row
        ' through the adapter of the last read, ReadSingleRow.
        Scaffhold.DataUnBindContainer(dr, form)
        db.Adapter.Update(dr.Table)
        Dim back = db.ReadSingleRow("select * from rec where Id = @n", 1)
        Assert.Equal("Zone B", back("Nome"))
        Assert.False(CBool(back("Attivo")))
        Assert.Equal(3L, CLng(back("IdTipo")))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub WebBindLookupComboAndAutocomplete()
        Dim db = LookupDb()
        Dim ddl As New System.Web.UI.WebControls.DropDownList()
        DALRITRO.DbMgr.Web.Scaffhold.BindLookupCombo(db, ddl, "select Id, Descr from lkp where Id is not null", "Id", "Descr", True)
        Assert.Equal(4, ddl.Items.Count)
        ' The added first item has the value "", so item 2 is the lookup row with Id 2.
        Assert.Equal("", ddl.Items(0).Value)
        Assert.Equal("2", ddl.Items(2).Value)
        Assert.Equal("L'Aquila", ddl.Items(2).Text)

        ' Values and labels are single-quoted, and the apostrophe is escaped as \'. The row with a
        ' null Id and an empty Descr does not appear.
        Assert.Equal("[{value:'1', label:'One'},{value:'2', label:'L\'Aquila'},{value:'3', label:'Three'}]",
                     DALRITRO.DbMgr.Web.Scaffhold.Autocomplete(db, "select Id, Descr from lkp", "Id", "Descr"))
        ' No rows give an empty array, not an empty string.
        Assert.Equal("[]", DALRITRO.DbMgr.Web.Scaffhold.Autocomplete(db, "select Id, Descr from lkp where Id > 9", "Id", "Descr"))
    End Sub
End Class
