Imports DORVEVIA.Sentaku.DataSet_SagyoTableAdapters

''' <summary>
''' DataSet_Sagyo's table adapters on SQLite files in place of the work .mdb (read through the OleDb stand-in).
''' </summary>
Public Class DataSetSagyoTests

    ' Each adapter reads the SQLite file that the connection string names.
    Private Shared Function Connected(adapter As SekkeisyoTableAdapter, file As String) As SekkeisyoTableAdapter
        ' Returns the adapter it was given, so a test can connect it and call a query in one
        ' expression.
        adapter.Connection.ConnectionString = file
        Return adapter
    End Function

    Private Shared Function Connected(adapter As U000TableAdapter, file As String) As U000TableAdapter
        adapter.Connection.ConnectionString = file
        Return adapter
    End Function

    Private Shared Function Connected(adapter As U040TableAdapter, file As String) As U040TableAdapter
        adapter.Connection.ConnectionString = file
        Return adapter
    End Function

    Private Shared Function Connected(adapter As U041TableAdapter, file As String) As U041TableAdapter
        adapter.Connection.ConnectionString = file
        Return adapter
    End Function

    Private Shared Function Connected(adapter As U043TableAdapter, file As String) As U043TableAdapter
        adapter.Connection.ConnectionString = file
        Return adapter
    End Function

    ''' <summary>
    ''' Each array is L000, L001, L002, L004, L003 in that order, and L005 copies L002; e.g. {1, 2,
    ''' 110, 10, 1} gives L004 10, L003 1 and L005 110.
    ''' </summary>
    Private Shared Function U000(ParamArray rows As Integer()()) As DataSet_Sagyo.U000DataTable
        Dim table As New DataSet_Sagyo.U000DataTable
        For Each r In rows
            Dim row = table.NewU000Row()
            row.L000 = r(0) : row.L001 = r(1) : row.L002 = r(2) : row.L004 = r(3) : row.L003 = r(4)
            row("L005") = r(2)
            table.AddU000Row(row)
        Next
        Return table
    End Function

    ''' <summary>
    ''' Each array is L000, L001, L002 and A011.
    ''' </summary>
    Private Shared Function U040(ParamArray rows As Object()()) As DataSet_Sagyo.U040DataTable
        Dim table As New DataSet_Sagyo.U040DataTable
        For Each r In rows
            Dim row = table.NewU040Row()
            row.L000 = CInt(r(0)) : row.L001 = CInt(r(1)) : row.L002 = CInt(r(2)) : row.A011 = CStr(r(3))
            table.AddU040Row(row)
        Next
        Return table
    End Function

    ''' <summary>
    ''' Rows as L001/L002, sorted as strings, so 150000/10 comes before 60000/10.
    ''' </summary>
    Private Shared Function Keys(table As DataTable) As String
        Return String.Join(" ", table.Rows.Cast(Of DataRow)().Select(Function(r) r("L001") & "/" & r("L002")).OrderBy(Function(k) k))
    End Function

    <Fact>
    Public Sub SekkeisyoReadsTheJoinOfOneEstimateWithoutRow30()
        ' For 1/2, U040 has L002 10, 30, 110 and 120, and U000 has only 10, 30 and 110; 3/10
        ' belongs to another L001. Only 10 and 110 are expected back.
        Dim tbl040 = U040({1, 2, 10, "工事"}, {1, 2, 30, "三十"}, {1, 2, 110, "明細"}, {1, 2, 120, "対なし"}, {1, 3, 10, "他"})
        ' The work file's U040 also has I048, which the join reads and the U040 DataTable does not hold.
        tbl040.Columns.Add("I048", GetType(Short))
        Dim file = SqliteFiles.Create(U000({1, 2, 10, 0, 1}, {1, 2, 30, 0, 2}, {1, 2, 110, 10, 1}, {1, 3, 10, 0, 1}), tbl040)
        Dim ds As New DataSet_Sagyo

        Connected(New SekkeisyoTableAdapter, file).FillBy_SekkeisyoID_SekisanNo(ds.Sekkeisyo, 1, 2)

        Assert.Equal("2/10 2/110", Keys(ds.Sekkeisyo))
        ' Row 110 takes L004 and L003 from its U000 row {1, 2, 110, 10, 1} and A011 from U040.
        Dim child = ds.Sekkeisyo.Single(Function(r) r.L002 = 110)
        Assert.Equal(10, child.L004)
        Assert.Equal(1, child.L003)
        Assert.Equal("明細", child.A011)
    End Sub

    <Fact>
    Public Sub U040FillByRangeTakesBothBoundsOfOneEstimate()
        ' Both bounds are kept: 60000 and 210300 are expected, 59999 and 210301 are not, and the
        ' L000 2 row is dropped.
        Dim file = SqliteFiles.Create(U040({1, 59999, 10, "a"}, {1, 60000, 10, "b"}, {1, 150000, 10, "c"},
                                           {1, 210300, 10, "d"}, {1, 210301, 10, "e"}, {2, 100000, 10, "f"}))
        Dim table As New DataSet_Sagyo.U040DataTable

        Connected(New U040TableAdapter, file).FillBy_L000_MoreThanL001_LessThanL001(table, 1, 60000, 210300)

        Assert.Equal("150000/10 210300/10 60000/10", Keys(table))
    End Sub

    <Fact>
    Public Sub MaxIdAndFilteredQueriesSelectTheirRows()
        Dim u041 As New DataSet_Sagyo.U041DataTable
        ' Arrays are I000, L004 and L002; only the row with I000 5 and L004 8 is expected, and
        ' each of the others differs in L004 or I000.
        For Each r In {({5, 8, 1}), ({5, 3, 2}), ({6, 8, 3})}
            Dim row = u041.NewU041Row()
            row.L000 = 1 : row.L001 = 2 : row.I000 = CShort(r(0)) : row.L004 = r(1) : row.L002 = r(2)
            u041.AddU041Row(row)
        Next
        Dim u043 As New DataSet_Sagyo.U043DataTable
        ' Arrays are L010, I000 and L002; the expected L002 1 and 2 keep L010 20 and 29 with I000
        ' 0 or 1, and drop L010 30, L010 19 and the I000 2 row.
        For Each r In {({20, 0, 1}), ({29, 1, 2}), ({30, 0, 3}), ({19, 0, 4}), ({25, 2, 5})}
            Dim row = u043.NewU043Row()
            row.L000 = 1 : row.L001 = 2 : row("L010") = r(0) : row.I000 = CShort(r(1)) : row.L002 = r(2) : row.L003 = 1 : row.L011 = 1
            u043.AddU043Row(row)
        Next
        Dim file = SqliteFiles.Create(U000({1, 2, 10, 0, 1}, {1, 2, 140, 20, 2}, {1, 60000, 25, 30, 1}, {1, 60000, 26, 20, 1}), u041, u043)
        Dim ta000 = Connected(New U000TableAdapter, file)

        Assert.Equal(140, ta000.ScalarQuery_MaxL002_L000_L001(1, 2))
        ' There are no rows for L001 9, so the maximum comes back as Nothing.
        Assert.Null(ta000.ScalarQuery_MaxL002_L000_L001(1, 9))

        Dim kanrihi As New DataSet_Sagyo.U000DataTable
        ' Only 60000/25 has L004 30; 2/140 and 60000/26 have L004 20. The upper bound 60000 is
        ' included.
        ta000.FillBy_L000_MoreThanL001_LessThanL001_L004(kanrihi, 1, 2, 60000, 30)
        Assert.Equal("60000/25", Keys(kanrihi))

        Dim tbl041 As New DataSet_Sagyo.U041DataTable
        Connected(New U041TableAdapter, file).FillBy_Sekkeisyo(tbl041, 1, 2, 5, 8)
        Assert.Equal({1}, tbl041.Select(Function(r) r.L002).ToArray())

        Dim tbl043 As New DataSet_Sagyo.U043DataTable
        Connected(New U043TableAdapter, file).FillBy_TeinyuBukakari(tbl043, 1, 2, 20, 30, 0, 1)
        Assert.Equal({1, 2}, tbl043.Select(Function(r) r.L002).OrderBy(Function(x) x).ToArray())
    End Sub

    <Fact>
    Public Sub UpdateWritesInsertsChangesAndDeletes()
        Dim file = SqliteFiles.Create(U000({1, 2, 10, 0, 1}, {1, 2, 20, 0, 2}, {1, 2, 30, 0, 3}, {1, 3, 10, 0, 1}))
        Dim adapter = Connected(New U000TableAdapter, file)
        Dim table As New DataSet_Sagyo.U000DataTable
        ' Only the three rows of 1/2 are loaded, so 3/10 stays out of the table and out of the
        ' update.
        adapter.FillBy_L000_L001(table, 1, 2)

        table.FindByL000L001L002(1, 2, 20).L004 = 10
        table.FindByL000L001L002(1, 2, 30).Delete()
        Dim added = table.NewU000Row()
        added.L000 = 1 : added.L001 = 2 : added.L002 = 40 : added.L004 = 20
        table.AddU000Row(added)

        ' One change (20), one delete (30) and one insert (40).
        Assert.Equal(3, adapter.Update(table))

        Dim stored = SqliteFiles.Query(file, "SELECT L001, L002, L004 FROM U000 ORDER BY L001, L002")
        ' 3/10 is untouched, and the added row 40 is stored with L004 20.
        Assert.Equal("2/10:0 2/20:10 2/40:20 3/10:0",
                     String.Join(" ", stored.Rows.Cast(Of DataRow)().Select(Function(r) r("L001") & "/" & r("L002") & ":" & r("L004"))))
    End Sub
End Class
