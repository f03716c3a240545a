Imports DORVEVIA.Sentaku.DataSet_KeihiTableAdapters

''' <summary>
''' The expense-category tables as the expense jobs read and write them: one tree per estimate (L000),
''' category (A000) and kind (I000); rows keyed by parent L010, order L003 and ID L011.
''' </summary>
Public Class DataSetKeihiTests
    ''' <summary>
    ''' Each row becomes L000/A000/I000/L003/L011/M010, sorted ordinally so the check does not
    ''' depend on read order; "-3" sorts before "1" because '-' precedes '1'. L010 is not part of
    ''' the key.
    ''' </summary>
    Private Shared Function Keys(rows As IEnumerable(Of DataRow)) As String()
        Return rows.Select(Function(r) String.Join("/", r("L000"), r("A000"), r("I000"), r("L003"), r("L011"), r("M010"))).OrderBy(Function(k) k, StringComparer.Ordinal).ToArray()
    End Function

    <Fact>
    Public Sub FillByL000A000I000ReadsOneCategoryTreeOfOneEstimate()
        Dim file As New DataSet_Keihi.U163DataTable
        file.AddU163Row(0, 1, "K1", 60, -3, -3, 1, "現場管理費", Nothing)
        file.AddU163Row(0, 1, "K1", 60, 1, 1, 2, "安全費", "規格=a")
        ' Only the first two rows match L000 1, A000 K1 and I000 60; this row differs in L000, the
        ' next in A000 and the one after in I000.
        file.AddU163Row(0, 2, "K1", 60, -3, -3, 1, "現場管理費", Nothing)
        file.AddU163Row(0, 1, "K2", 60, -3, -3, 1, "一般管理費", Nothing)
        file.AddU163Row(0, 1, "K1", 61, -3, -3, 1, "共通仮設費率額", Nothing)
        Dim adapter As New U163TableAdapter
        adapter.Connection.ConnectionString = SqliteFiles.Create(file)

        Dim tree As New DataSet_Keihi.U163DataTable
        ' A row left from an earlier fill; the key check below passes only if the fill clears it,
        ' and 2 is the count of rows read.
        tree.AddU163Row(0, 9, "K9", 60, 0, 0, 9, "前回の行", Nothing)
        Assert.Equal(2, adapter.FillBy_L000_A000_I000(tree, 1, "K1", 60))

        Assert.Equal({"1/K1/60/-3/1/現場管理費", "1/K1/60/1/2/安全費"}, Keys(tree))
        Assert.Equal("規格=a", tree.First(Function(r) r.L011 = 2).M900)
        ' Passes only if the first row read is the L003 -3 row, stored with Nothing in M900.
        Assert.True(tree(0).IsM900Null)
    End Sub

    <Fact>
    Public Sub UpdateWritesAChangedTreeBackAndLeavesOtherTreesAlone()
        Dim file As New DataSet_Keihi.T163DataTable
        file.AddT163Row(0, 1, "K1", 60, -3, -3, 1, "現場管理費", Nothing)
        file.AddT163Row(0, 1, "K1", 60, 1, 1, 2, "安全費", Nothing)
        file.AddT163Row(0, 1, "K1", 60, 1, 2, 3, "営繕費", Nothing)
        file.AddT163Row(0, 2, "K1", 60, 1, 1, 2, "安全費", Nothing)
        Dim connectionString = SqliteFiles.Create(file)
        Dim adapter As New T163TableAdapter
        adapter.Connection.ConnectionString = connectionString
        Dim tree As New DataSet_Keihi.T163DataTable
        adapter.FillBy_L000_A000_I000(tree, 1, "K1", 60)

        ' Moved and renamed (a key column changes), deleted, and added.
        With tree.FindByL000A000I000L010L003L011(1, "K1", 60, 1, 1, 2)
            ' L003 is part of the key FindBy uses, so Update must find the stored row by its
            ' original values.
            .L003 = 5
            .M010 = "安全費（調整）"
        End With
        tree.FindByL000A000I000L010L003L011(1, "K1", 60, 1, 2, 3).Delete()
        tree.AddT163Row(0, 1, "K1", 60, 2, 1, 4, "交通費", Nothing)
        ' One modified, one deleted and one added row make 3.
        Assert.Equal(3, adapter.Update(tree))

        Dim saved = SqliteFiles.Query(connectionString, "SELECT * FROM T163")
        ' The L000 2 tree keeps its 安全費 row, 営繕費 is gone, and 安全費 now sits at L003 5.
        Assert.Equal({"1/K1/60/-3/1/現場管理費", "1/K1/60/1/4/交通費", "1/K1/60/5/2/安全費（調整）", "2/K1/60/1/2/安全費"},
                     Keys(saved.Rows.Cast(Of DataRow)))
    End Sub
End Class
