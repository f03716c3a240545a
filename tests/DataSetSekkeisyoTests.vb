Imports DORVEVIA.Sentaku.DataSet_SekkeisyoTableAdapters

''' <summary>
''' DataSet_Sekkeisyo's table adapters on SQLite files in place of ct設計書.mdb (read through the OleDb stand-in).
''' </summary>
Public Class DataSetSekkeisyoTests

    ''' <summary>The table with one row per value list, the values going to the named columns in turn.</summary>
    Private Shared Function Filled(Of T As DataTable)(table As T, columns As String, ParamArray rows As Object()()) As T
        ' The column list is split on single spaces, and each value list is read by position
        ' against it, so row arrays must follow the column order given.
        Dim names = columns.Split(" "c)
        For Each values In rows
            Dim row = table.NewRow()
            For i = 0 To names.Length - 1
                ' A Nothing entry becomes DBNull, so the column reads as null; in the expense
                ' test, row 30's C012 and M032 stay empty this way.
                row(names(i)) = If(values(i), DBNull.Value)
            Next
            table.Rows.Add(row)
        Next
        Return table
    End Function

    ''' <summary>The table as the .mdb holds it: without the columns that only live in memory.</summary>
    Private Shared Function InFile(table As DataTable, ParamArray inMemory As String()) As DataTable
        ' Columns are removed only from the copy, so the caller's table keeps the in-memory
        ' columns that later assertions read, such as 有効行.
        Dim copy = table.Copy()
        For Each name In inMemory
            copy.Columns.Remove(name)
        Next
        Return copy
    End Function

    Private Shared Function Keys(table As DataTable) As String
        ' Keys are compared as strings, not numbers, so "210300/23" sorts before "60000/21"
        ' because '2' comes before '6'.
        Return String.Join(" ", table.Rows.Cast(Of DataRow)().Select(Function(r) r("L001") & "/" & r("L002")).OrderBy(Function(k) k))
    End Function

    Private Shared Function Stored(file As String, sql As String) As String
        ' Each row's values are joined with ":" and rows with spaces; a null value renders as
        ' empty text, which leaves a trailing colon such as "2:30:三十:".
        Return String.Join(" ", SqliteFiles.Query(file, sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(":", r.ItemArray)))
    End Function

    <Fact>
    Public Sub ExpenseSaveWritesT000AndT040OfOneEstimateInOneTransaction()
        ' Three rows belong to estimate 1/2 (L002 10, 20, 30); the rows under L001 3 and under
        ' L000 2 must be left out by every fill and left intact by every save.
        Dim t000 = Filled(New DataSet_Sekkeisyo.T000DataTable, "L000 L001 L002 L004 L003",
                          {1, 2, 10, 0, 1}, {1, 2, 20, 10, 1}, {1, 2, 30, 10, 2}, {1, 3, 20, 10, 1}, {2, 2, 20, 10, 1})
        Dim t040 = Filled(New DataSet_Sekkeisyo.T040DataTable, "L000 L001 L002 A011 C012 M032",
                          {1, 2, 10, "工事", 100D, "A011=名称;"}, {1, 2, 20, "経費", 200.5D, Nothing}, {1, 2, 30, "三十", Nothing, Nothing},
                          {1, 3, 20, "他の積算", Nothing, Nothing}, {2, 2, 20, "他の設計書", Nothing, Nothing})
        ' T000 loses K079 and 有効行 but T040 loses only 有効行, matching the columns each file table
        ' has.
        Dim file = SqliteFiles.Create(InFile(t000, "K079", "有効行"), InFile(t040, "有効行"))
        Dim ta000 As New T000TableAdapter
        ta000.Connection.ConnectionString = file
        ' The T040 adapter shares the T000 adapter's connection object, so one transaction later
        ' covers both adapters' updates.
        Dim ta040 As New T040TableAdapter With {.Connection = ta000.Connection}
        Dim tbl000 As New DataSet_Sekkeisyo.T000DataTable
        Dim tbl040 As New DataSet_Sekkeisyo.T040DataTable

        ' The count is 3 and not 5 because the rows under L001 3 and under L000 2 fall outside the
        ' filter.
        Assert.Equal(3, ta000.FillBy_L000_L001(tbl000, 1, 2))
        Assert.Equal(3, ta040.FillBy_L000_L001(tbl040, 1, 2))
        Assert.Equal(200.5D, tbl040.FindByL000L001L002(1, 2, 20).C012)
        Assert.Equal("A011=名称;", tbl040.FindByL000L001L002(1, 2, 10).M032)
        ' 有効行 is not a file column, so it comes back null after a fill.
        Assert.True(tbl040.FindByL000L001L002(1, 2, 10).Is有効行Null)

        ' T000 gets one modified row and one deleted row, so its Update below reports 2.
        tbl000.FindByL000L001L002(1, 2, 30).L004 = 20
        tbl000.FindByL000L001L002(1, 2, 10).Delete()
        tbl040.FindByL000L001L002(1, 2, 20).A011 = "変更"
        tbl040.FindByL000L001L002(1, 2, 10).Delete()
        Dim added = tbl040.NewT040Row()
        added.L000 = 1 : added.L001 = 2 : added.L002 = 40 : added.A011 = "追加" : added.C012 = 5.25D
        tbl040.AddT040Row(added)

        Dim connection = ta000.Connection
        ' BeginTransaction needs an open connection, and both adapters must carry the same
        ' transaction object for the commit to cover all three updates.
        connection.Open()
        Dim transaction = connection.BeginTransaction()
        ta000.Transaction = transaction
        ta040.Transaction = transaction
        Assert.Equal(2, ta000.Update(tbl000))
        ' Updating the added row alone writes it and accepts it, so the table-wide Update that
        ' follows sees only the modified row 20 and the deleted row 10, giving 2.
        Assert.Equal(1, ta040.Update(added))
        Assert.Equal(2, ta040.Update(tbl040))
        transaction.Commit()
        connection.Close()

        ' Row 1/2/10 is gone, row 30's L004 is now 20, and the rows of the other estimate and
        ' design document are unchanged.
        Assert.Equal("2:20:10 2:30:20 3:20:10 2:20:10", Stored(file, "SELECT L001, L002, L004 FROM T000 ORDER BY L000, L001, L002"))
        ' Row 10 is deleted, row 20 is renamed, row 40 is added with 5.25, and null C012 values
        ' show as empty after the last colon.
        Assert.Equal("2:20:変更:200.5 2:30:三十: 2:40:追加:5.25 3:20:他の積算: 2:20:他の設計書:",
                     Stored(file, "SELECT L001, L002, A011, C012 FROM T040 ORDER BY L000, L001, L002"))
    End Sub

    <Fact>
    Public Sub T000MaxIdWithAndWithoutRowsAndTheRangeUnderOneParent()
        ' L001 values sit on both sides of the 60000 and 210300 bounds, and one row inside the
        ' range has L004 20 instead of 30, to show which ends of the range are inclusive.
        Dim t000 = Filled(New DataSet_Sekkeisyo.T000DataTable, "L000 L001 L002 L004",
                          {1, 2, 10, 0}, {1, 2, 140, 20}, {1, 3, 150, 20}, {1, 59999, 20, 30}, {1, 60000, 21, 30},
                          {1, 150000, 22, 20}, {1, 210300, 23, 30}, {1, 210301, 24, 30}, {2, 100000, 25, 30})
        Dim ta000 As New T000TableAdapter
        ta000.Connection.ConnectionString = SqliteFiles.Create(InFile(t000, "K079", "有効行"))

        ' The largest L002 under 1/2 is 140 (rows 10 and 140); a parent with no rows gives Nothing
        ' rather than 0.
        Assert.Equal(140, ta000.ScalarQuery_MaxL002_L000_L001(1, 2))
        Assert.Null(ta000.ScalarQuery_MaxL002_L000_L001(1, 9))

        Dim kanrihi As New DataSet_Sekkeisyo.T000DataTable
        ' Only 60000/21 and 210300/23 come back: both bounds are inclusive, 59999 and 210301 fall
        ' outside, 150000 has L004 20, and 100000 is under L000 2.
        ta000.FillBy_L000_MoreThanL001_LessThanL001_L004(kanrihi, 1, 60000, 210300, 30)
        Assert.Equal("210300/23 60000/21", Keys(kanrihi))
    End Sub

    <Fact>
    Public Sub DesignDocumentReadJoinsT040WithItsT000RowAndGathersBothT041Groups()
        ' The T000 rows supply the L004, L003 and L005 values that the join copies onto the
        ' matching T040 rows.
        Dim t000 = Filled(New DataSet_Sekkeisyo.T000DataTable, "L000 L001 L002 L004 L003 L005",
                          {1, 2, 10, 0, 1, 10}, {1, 2, 30, 0, 2, 30}, {1, 2, 110, 10, 3, 110}, {1, 3, 10, 0, 1, 10})
        ' Row 120 has no T000 row, and row 3/10 belongs to another estimate.
        Dim t040 = Filled(New DataSet_Sekkeisyo.T040DataTable, "L000 L001 L002 A011",
                          {1, 2, 10, "工事"}, {1, 2, 30, "三十"}, {1, 2, 110, "明細"}, {1, 2, 120, "対なし"}, {1, 3, 10, "他"})
        ' The design file's T040 also has I048, which the join reads and the T040 DataTable does not hold.
        Dim t040File = InFile(t040, "有効行")
        ' The added I048 column gets no values, so every file row holds null there.
        t040File.Columns.Add("I048", GetType(Short))
        ' Only rows 1 and 2 match I000 5 with L004 8 or 3; row 3 differs in I000, row 4 in L004,
        ' and row 5 in L001.
        Dim t041 = Filled(New DataSet_Sekkeisyo.T041DataTable, "L000 L001 L002 I000 L004 M010",
                          {1, 2, 1, 5, 8, "八"}, {1, 2, 2, 5, 3, "三"}, {1, 2, 3, 6, 8, "別種"}, {1, 2, 4, 5, 1, "別区分"},
                          {1, 3, 5, 5, 8, "他の積算"})
        Dim file = SqliteFiles.Create(InFile(t000, "K079", "有効行"), t040File, t041)
        Dim taSekkeisyo As New SekkeisyoTableAdapter
        taSekkeisyo.Connection.ConnectionString = file
        Dim ta041 As New T041TableAdapter With {.Connection = taSekkeisyo.Connection}
        Dim ds As New DataSet_Sekkeisyo

        taSekkeisyo.FillBy_SekkeisyoID_SekisanNo(ds.Sekkeisyo, 1, 2)
        ta041.FillBy_Sekkeisyo(ds.T041, 1, 2, 5, 8)
        ' With ClearBeforeFill off, the second fill adds its rows to the first fill's rows;
        ' otherwise only the L004 3 row ("三") would remain.
        ta041.ClearBeforeFill = False
        ta041.FillBy_Sekkeisyo(ds.T041, 1, 2, 5, 3)

        ' Only rows 10 and 110 are read; row 120, which lacks a T000 row, is dropped, and so is
        ' row 30.
        Assert.Equal("2/10 2/110", Keys(ds.Sekkeisyo))
        Dim child = ds.Sekkeisyo.Single(Function(r) r.L002 = 110)
        ' The joined row carries T000's L004 10, L003 3 and L005 110 for L002 110.
        Assert.Equal({10, 3, 110}, {child.L004, child.L003, child.L005})
        Assert.Equal("明細", child.A011)
        ' Sorting by L004 descending puts the L004 8 row ("八") before the L004 3 row ("三").
        Assert.Equal("八 三", String.Join(" ", ds.T041.OrderByDescending(Function(r) r.L004).Select(Function(r) r.M010)))
    End Sub

    <Fact>
    Public Sub LowBidLaborRowsAreThoseInTheL010AndI000Ranges()
        ' Only rows 1 (L010 20, I000 0) and 2 (L010 29, I000 1) should be read; rows 3 and 4 sit
        ' just outside the L010 bounds, row 5 has I000 2, and rows 6 and 7 belong to other
        ' estimates.
        Dim t043 = Filled(New DataSet_Sekkeisyo.T043DataTable, "L000 L001 L002 I000 L010 L003 L011",
                          {1, 2, 1, 0, 20, 1, 1}, {1, 2, 2, 1, 29, 1, 1}, {1, 2, 3, 0, 19, 1, 1}, {1, 2, 4, 0, 30, 1, 1},
                          {1, 2, 5, 2, 25, 1, 1}, {1, 3, 6, 0, 25, 1, 1}, {2, 2, 7, 0, 25, 1, 1})
        Dim ta043 As New T043TableAdapter
        ta043.Connection.ConnectionString = SqliteFiles.Create(t043)
        Dim tbl As New DataSet_Sekkeisyo.T043DataTable

        ' With the bounds 20..30 and 0..1, L010 20 is included but 30 is not, while I000 0 and 1
        ' are both included.
        ta043.FillBy_TeinyuBukakari(tbl, 1, 2, 20, 30, 0, 1)

        Assert.Equal("2/1 2/2", Keys(tbl))
    End Sub

    <Fact>
    Public Sub UnitPriceTablesAreReadByEstimateAndTheChosenPricesSavedBack()
        ' The L000 2 rows check that the estimate filter leaves the other estimate's prices unread
        ' and unchanged.
        Dim t010 = Filled(New DataSet_Sekkeisyo.T010DataTable, "L000 A000 C010", {1, "K1", 10D}, {1, "K2", 20D}, {2, "K1", 30D})
        Dim t020 = Filled(New DataSet_Sekkeisyo.T020DataTable, "L000 A000 C010", {1, "S1", 1D}, {1, "S2", 2D}, {2, "S1", 3D})
        Dim t042 = Filled(New DataSet_Sekkeisyo.T042DataTable, "L000 L001 L002 I000 A001 A010", {1, 2, 1, 0, "a", "5"}, {1, 2, 2, 1, "a", "6"}, {1, 3, 3, 0, "a", "7"})
        Dim file = SqliteFiles.Create(t010, t020, t042)
        Dim ta010 As New T010TableAdapter
        ta010.Connection.ConnectionString = file
        Dim connection = ta010.Connection
        Dim tbl010 As New DataSet_Sekkeisyo.T010DataTable
        Dim tbl020 As New DataSet_Sekkeisyo.T020DataTable
        Dim tbl042 As New DataSet_Sekkeisyo.T042DataTable
        Dim ta020 As New T020TableAdapter With {.Connection = connection}

        ta010.FillBy_SekkeisyoID(tbl010, 1)
        ta020.FillBy_SekkeisyoID(tbl020, 1)
        Dim ta042 As New T042TableAdapter With {.Connection = connection}
        ' Of the rows under 1/2, only the I000 0 row (A010 "5") is read.
        ta042.FillBy_L000_L001_I000(tbl042, 1, 2, 0)
        Assert.Equal({"K1", "K2"}, tbl010.Select(Function(r) r.A000).OrderBy(Function(a) a).ToArray())
        Assert.Equal(2, tbl020.Count)
        Assert.Equal("5", tbl042.Single().A010)

        tbl010.FindByL000A000(1, "K2").C010 = 25D
        tbl020.FindByL000A000(1, "S1").Delete()
        ' The cast selects the adapter's DataTable overload; only the K2 price change is pending,
        ' so the count is 1.
        Assert.Equal(1, ta010.Update(CType(tbl010, DataTable)))
        Assert.Equal(1, ta020.Update(tbl020))

        ' Only K2 of estimate 1 changes, to 25; row 2/K1 keeps 30.
        Assert.Equal("1:K1:10 1:K2:25 2:K1:30", Stored(file, "SELECT L000, A000, C010 FROM T010 ORDER BY L000, A000"))
        ' S1 of estimate 1 is deleted while S1 of estimate 2 stays.
        Assert.Equal("1:S2 2:S1", Stored(file, "SELECT L000, A000 FROM T020 ORDER BY L000, A000"))
    End Sub
End Class
