Imports DALRITRO.DbMgr

' The same jobs run through OleDbMgr (on the Jet OLE DB stand-in) and SqLiteDbMgr.
Public Class DbMgrTests
    ''' <summary>
    ''' Each array is one argument set, so every theory below runs once with "OleDb" and once with
    ''' "SqLite".
    ''' </summary>
    Public Shared ReadOnly Property Managers As IEnumerable(Of Object())
        Get
            Return {New Object() {"OleDb"}, New Object() {"SqLite"}}
        End Get
    End Property

    Private Shared Function Open(kind As String) As IDbMgr
        ' Each call gets a new temp file, so every theory run starts from an empty table t.
        Dim file As String = IO.Path.GetTempFileName()
        Dim db As IDbMgr
        If kind = "OleDb" Then
            db = New OleDbMgr("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file & ";")
        Else
            db = New SqLiteDbMgr("Data Source=" & file)
        End If
        ' Group is bracketed because it is an SQL keyword. Both managers take bracketed names
        ' here.
        db.Write("create table t (Id integer primary key, Name text, Qty integer, [Group] text, Active boolean)")
        Return db
    End Function

    <Theory, MemberData(NameOf(Managers))>
    Public Sub ValuesAreBoundByPosition(kind As String)
        Dim db = Open(kind)
        ' Values bind by position, not by name. @s occurs twice and takes "O'Neil", then "B", so a
        ' repeated placeholder needs its value repeated. The apostrophe checks that values are
        ' bound and not pasted into the SQL text.
        db.Write("insert into t(Name, Qty, [Group], Active) values(@s, @n, @s, @b)", "O'Neil", "7", "B", True)
        Dim row = db.ReadSingleRow("select * from t where [Group] = @s and Qty = @n", "B", 7)
        Assert.Equal("O'Neil", row("Name"))
        ' Compared through CLng so the check does not depend on which integer type the provider
        ' returns.
        Assert.Equal(7L, CLng(row("Qty")))
        Assert.True(CBool(row("Active")))
        Assert.Equal(1L, CLng(db.ReadScalar("select count(*) from t where Name = @s", "O'Neil")))
        ' No matching row gives Nothing, not an exception.
        Assert.Null(db.ReadSingleRow("select * from t where Name = @s", "B"))
    End Sub

    <Theory, MemberData(NameOf(Managers))>
    Public Sub RollbackLeavesNoRowAndCommitKeepsIt(kind As String)
        Dim db = Open(kind)
        db.BeginTrans()
        db.Write("insert into t(Name) values(@s)", "gone")
        db.Rollback()
        ' The rolled-back insert leaves the table empty. The committed one below stays.
        Assert.Equal(0L, CLng(db.ReadScalar("select count(*) from t")))
        db.BeginTrans()
        db.Write("insert into t(Name) values(@s)", "kept")
        db.Commit()
        Assert.Equal("kept", db.ReadScalar("select Name from t"))
    End Sub

    ' As GaldalorData.SaveConfig: a table read "where 1=0", then Adapter.Update, in a transaction.
    <Theory, MemberData(NameOf(Managers))>
    Public Sub AdapterUpdateWritesRowsOfTableReadWhereFalse(kind As String)
        Dim db = Open(kind)
        db.BeginTrans()
        ' The "where 1=0" read returns no rows but the columns of t. The added rows are written by
        ' db.Adapter, the adapter of this last Read, inside the transaction.
        Dim dt = db.Read("select Id, Name, Qty, [Group] from t where 1=0")
        dt.Rows.Add(5, "a", 1, "x")
        dt.Rows.Add(9, "b", 2, "y")
        db.Adapter.Update(dt)
        db.Commit()
        Dim back = db.Read("select Id, Name, Qty, [Group] from t order by Name")
        Assert.Equal(2, back.Rows.Count)
        ' Ordered by Name, row 1 is "b", showing that the explicit Id 9 and the other values were
        ' written as given.
        Assert.Equal(9L, CLng(back.Rows(1)("Id")))
        Assert.Equal("y", back.Rows(1)("Group"))
        Assert.Equal(2L, CLng(back.Rows(1)("Qty")))
    End Sub

    <Theory, MemberData(NameOf(Managers))>
    Public Sub GetLastIdGivesIdOfLastInsert(kind As String)
        Dim db = Open(kind)
        db.Write("insert into t(Name) values(@s)", "one")
        db.Write("insert into t(Name) values(@s)", "two")
        ' After two inserts, GetLastId matches the Id stored for the second one.
        Assert.Equal(db.ReadScalar("select Id from t where Name = @s", "two"), CLng(db.GetLastId()))
        ' With the connection closed after each call, the insert's own session still gives its id.
        db.AutoCloseConnection = True
        db.Write("insert into t(Name) values(@s)", "three")
        ' Third row after ids 1 and 2, so 3.
        Assert.Equal(3, db.GetLastId())
    End Sub

    <Theory, MemberData(NameOf(Managers))>
    Public Sub PlaceholderCountDifferentFromArgumentsThrows(kind As String)
        Dim db = Open(kind)
        ' One value for two placeholders and two values for one placeholder both throw.
        Assert.Throws(Of Exception)(Sub() db.Write("insert into t(Name, Qty) values(@s, @n)", "a"))
        Assert.Throws(Of Exception)(Sub() db.Read("select * from t where Name = @s", "a", "b"))
    End Sub
End Class
