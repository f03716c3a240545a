Imports DORVEVIA.Sentaku.KeihiTyosei

''' <summary>
''' The expense adjustment and category editing data: totals and differences of the summary rows, the
''' items' parameter text and input errors, and the item tree made from category rows.
''' </summary>
Public Class KeihiTyoseiTests
    ''' <summary>
    ''' The four amounts are set by key name in one call, and 工事費ID says which work the row belongs
    ''' to.
    ''' </summary>
    Private Shared Function Syukei(type As KingakuDataType, kojihiID As Integer, 直工 As Decimal, 共通 As Decimal, 現場 As Decimal, 一般 As Decimal) As KeihiSyukeiData
        Dim s As New KeihiSyukeiData(type) With {.工事費ID = kojihiID}
        s.SetKingakuValue(New Dictionary(Of String, Decimal) From {{"直接工事費", 直工}, {"共通仮設費率額", 共通}, {"現場管理費", 現場}, {"一般管理費", 一般}})
        Return s
    End Function

    <Fact>
    Public Sub SummaryRowsSumThePriceAndKeepTheirBlockNumbers()
        Dim s = Syukei(KingakuDataType.調整金額, 2, 1000, 100, 300, 150)
        s.共通仮設費積上合計 = 200
        ' With automatic calculation off, 工事価格 returns this stored 9999.
        s.SetKingakuValue("工事合計", 9999)
        ' An unknown key is ignored on set and reads back as 0.
        s.SetKingakuValue("不明", 5)
        Assert.Equal(9999D, s.工事価格)
        Assert.Equal(0D, s.GetKingakuValue("不明"))
        s.IsKojiKakakuAutoCal = True
        ' With automatic calculation on, 1000 + (100 + 200) + 300 + 150 = 1750, where 共通仮設費 is the
        ' rate amount 100 plus the built-up total 200.
        Assert.Equal(1750D, s.工事価格)
        Assert.Equal(300D, s.共通仮設費)

        ' Whole estimate: 設計 = sekisanNo, 上限 60000+, 下限 70000+, 調整 80000+; per work the ID adds tens.
        Assert.Equal({3, 60003, 70003, 80003},
                     {KingakuDataType.設計金額, KingakuDataType.上限金額, KingakuDataType.下限金額, KingakuDataType.調整金額}.Select(Function(t) New KeihiSyukeiData(t).GetL001(True, 3)).ToArray())
        ' For a single work, work ID 2 adds 20 to sekisanNo 3, so the bases 100000, 190000, 200000
        ' and 210000 become 100023 through 210023.
        Assert.Equal({100023, 190023, 200023, 210023},
                     {KingakuDataType.設計金額, KingakuDataType.上限金額, KingakuDataType.下限金額, KingakuDataType.調整金額}.Select(Function(t) New KeihiSyukeiData(t) With {.工事費ID = 2}.GetL001(False, 3)).ToArray())
        ' A difference row has no L001 and gives -1.
        Assert.Equal(-1, New KeihiSyukeiData(KingakuDataType.差額).GetL001(True, 3))
    End Sub

    <Fact>
    Public Sub DifferenceRowFollowsTheBidRowAgainstTheRoundedLimit()
        ' The limit amounts carry halves, so the difference depends on how they are rounded.
        Dim 上限 = Syukei(KingakuDataType.上限金額, 0, 0, 500.5D, 1234.5D, 99.6D)
        Dim 調整 = Syukei(KingakuDataType.調整金額, 0, 0, 400, 1200, 100)
        ' The difference row reads its two amounts from the limit and adjusted rows it holds,
        ' rather than storing amounts of its own.
        Dim 差額 As New KeihiSyukeiData(KingakuDataType.差額) With {.SekkeiData = 上限, .TyoseiData = 調整}
        ' Round to even: 500.5 -> 500, 1234.5 -> 1234, 99.6 -> 100.
        Assert.Equal({-100D, -34D, 0D}, {差額.共通仮設費率額, 差額.現場管理費, 差額.一般管理費})

        調整.現場管理費 = 1300
        ' The adjusted amount is followed at once: 1300 - 1234 = 66.
        Assert.Equal(66D, 差額.現場管理費)
        ' Changes of the limit row itself are not followed until the next refresh.
        上限.一般管理費 = 50
        Assert.Equal(0D, 差額.一般管理費)
    End Sub

    <Fact>
    Public Sub ItemParameterTextAndInputErrors()
        ' Category rows keep 規格 as an entry of M900; the name goes back into M010 of the row.
        Dim tbl As New DataSet_Keihi.T163DataTable
        ' The row's ID is 7 and its parent ID is -3, and M900 holds the 規格 entry "A" next to an
        ' unrelated entry.
        Dim row = tbl.AddT163Row(0, 1, "K1", 60, -3, 1, 7, "現場管理費", "色=赤;規格=A")
        Dim item As New T_Keihi(row)
        Assert.Equal({7, -3}, {item.ID, item.親ID})
        Assert.Equal("A", item.規格)
        item.規格 = "B"
        Assert.Equal("色=赤;規格=B", item.M900)
        item.規格 = Nothing
        ' Setting Nothing keeps the 規格 entry but leaves its value empty.
        Assert.Equal("色=赤;規格=", item.M900)
        item.調整項目名 = "現場管理費（調整）"
        Assert.Equal("現場管理費（調整）", row.M010)

        ' Estimate rows take name and 規格 from M032 with the separators unescaped; 規格 stays out of M900.
        Dim t000 As New DataSet_Sagyo.U000DataTable, t040 As New DataSet_Sagyo.U040DataTable
        Dim r000 = t000.NewU000Row(), r040 = t040.NewU040Row()
        r000("L000") = 1 : r000("L001") = 2 : r000("L002") = 80 : r000("L003") = 1 : r000("L004") = 20
        r040("L000") = 1 : r040("L001") = 2 : r040("L002") = 80 : r040("A011") = "略称" : r040("C012") = 500D
        ' The escape markers stand for ",", "=" and ";", which would otherwise break the M032
        ' entries.
        r040("M032") = "A011=共通[カンマ]仮設[イコール]1;A012=規格[セミコロン]2"
        Dim keihi As New T_Keihi(r040, r000)
        Assert.Equal({"共通,仮設=1", "規格;2"}, {keihi.調整項目名, keihi.規格})
        ' The ID comes from the estimate row's L002 80 and the parent ID from the U000 row's L004
        ' 20.
        Assert.Equal({80, 20}, {keihi.ID, keihi.親ID})
        keihi.規格 = "C"
        ' For an estimate row, 規格 is kept only on the item, so M900 stays Nothing.
        Assert.Equal({"C", Nothing}, {keihi.規格, keihi.M900})
        Assert.Equal(500D, keihi.調整総括金額)

        ' 1e11 is over the largest allowed input, 99,999,999,999.9998.
        keihi.調整総括金額 = 100000000000D
        Assert.True(keihi.HasError)
        Assert.Equal("入力の最大値99,999,999,999.9998を超えています。", keihi("調整総括金額"))
        ' Error holds each message followed by a line break; with no errors it is empty.
        Assert.Equal(keihi("調整総括金額") & Environment.NewLine, keihi.Error)
        ' Out-of-range input still reaches 金額; the bound only produces a message.
        Assert.Equal(100000000000D, keihi.金額)
        keihi.調整総括金額 = -100000000000D
        Assert.Equal("入力の最小値-99,999,999,999.9998を超えています。", keihi("調整総括金額"))
        keihi.調整総括金額 = 1
        Assert.False(keihi.HasError)
        Assert.Equal("", keihi.Error)
    End Sub

    <Fact>
    Public Sub ItemTreeFromCategoryRowsCopiesAndTotals()
        Dim tbl As New DataSet_Keihi.T163DataTable
        Dim top As New T_Keihi(tbl.AddT163Row(0, 0, "K1", 60, -3, 1, 1, "現場管理費", Nothing))
        Dim a As New T_Keihi(tbl.AddT163Row(0, 0, "K1", 60, 1, 1, 2, "安全費", Nothing)) With {.ParentKeihiMeisai = top}
        Dim b As New T_Keihi(tbl.AddT163Row(0, 0, "K1", 60, 1, 2, 3, "営繕費", Nothing)) With {.ParentKeihiMeisai = top}
        Dim b1 As New T_Keihi(tbl.AddT163Row(0, 0, "K1", 60, 3, 1, 4, "仮囲い", Nothing)) With {.ParentKeihiMeisai = b}
        top.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi) From {a, b}
        b.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi) From {b1}
        ' After AcceptChanges the rows count as old, so IsT163New can tell them from the copy's
        ' row-less items.
        tbl.AcceptChanges()
        ' Setting the top level gives 1 to a and b and 2 to b1, through the children lists.
        top.Level = 0
        Assert.Equal({0, 1, 1, 2}, {top.Level, a.Level, b.Level, b1.Level})
        ' 表示順 comes from each row's order within its parent: 1 and 2 under top, and 1 under b.
        Assert.Equal({1, 2, 1}, {a.表示順, b.表示順, b1.表示順})
        ' The label shows level + 1 in full-width digits.
        Assert.Equal({"レベル １", "レベル ３"}, {top.Level表示, b1.Level表示})

        ' A parent whose children hold amounts shows their sum and ignores input; 単位/数量 only on leaves.
        top.調整総括金額 = 7
        ' While no child holds an amount, the parent keeps the value typed into it.
        Assert.Equal(7D, top.調整総括金額)
        a.調整総括金額 = 100
        b1.調整総括金額 = 250
        top.調整総括金額 = 7
        ' Once children hold amounts, input on the parent is ignored: b shows b1's 250, and top
        ' shows 100 + 250 = 350.
        Assert.Equal({350D, 250D}, {top.調整総括金額, b.調整総括金額})
        Assert.Equal({Nothing, "式"}, {b.単位, b1.単位})

        ' A copy gets new IDs depth first from MaxID and no rows.
        Dim maxID = 10
        ' maxID is advanced past each new ID, so it ends 4 higher at 14.
        Dim copy = top.Copy(maxID)
        Assert.Equal(14, maxID)
        Dim copyB = copy.ChildrenKeihiMeisai(1)
        ' IDs follow depth-first order: top 11, a 12, b 13, and b1 14.
        Assert.Equal({11, 12, 13, 14}, {copy.ID, copy.ChildrenKeihiMeisai(0).ID, copyB.ID, copyB.ChildrenKeihiMeisai(0).ID})
        Assert.Equal({11, 13}, {copyB.親ID, copyB.ChildrenKeihiMeisai(0).親ID})
        Assert.True(copy.IsT163New())
        Assert.False(top.IsT163New())
        ' The copy keeps the amounts, so its total is still 350.
        Assert.Equal(350D, copy.調整総括金額)
    End Sub

    <Fact>
    Public Sub SummaryTakesTheTopItemsOfEachWork()
        Dim items As New List(Of T_Keihi)
        For Each k In {0, 1}
            Dim top As New T_Keihi With {.工事費ID = k, .Level = 0, .調整項目名 = "現場管理費"}
            Dim child As New T_Keihi With {.工事費ID = k, .ParentKeihiMeisai = top, .調整項目名 = "現場管理費"}
            top.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi) From {child}
            ' Level is set again after the child is attached, so the child gets level 1.
            top.Level = 0
            ' The child amounts are 1000 for work 0 and 2000 for work 1.
            child.調整総括金額 = 1000 * (k + 1)
            items.Add(top) : items.Add(child)
        Next
        ' The 一般管理費 top item of work 1 has no amount, which tests the zero case below.
        items.Add(New T_Keihi With {.工事費ID = 1, .Level = 0, .調整項目名 = "一般管理費"})
        Dim data As New KeihiTyoseiData With {.KojihiCount = 2, .KojihiMei = New List(Of String) From {"工事A", "工事B"}, .T_KeihiList = items}
        data.KeihiSyukeiDataList = New List(Of KeihiSyukeiData)
        For Each k In {0, 1}
            ' Each work gets design 900+k, limit 800+k and adjusted 一般管理費 55, so each row can be
            ' traced back to its work.
            data.KeihiSyukeiDataList.Add(Syukei(KingakuDataType.設計金額, k, 0, 0, 900 + k, 0))
            data.KeihiSyukeiDataList.Add(Syukei(KingakuDataType.上限金額, k, 0, 0, 800 + k, 0))
            data.KeihiSyukeiDataList.Add(Syukei(KingakuDataType.調整金額, k, 0, 0, 0, 55))
        Next

        data.KeihiSyukeiKeisan()

        Dim 調整 = data.KeihiSyukeiDataList.Where(Function(s) s.DataType = KingakuDataType.調整金額).ToArray()
        ' Each adjusted 現場管理費 takes the total of its work's top item, 1000 and 2000.
        Assert.Equal({1000D, 2000D}, 調整.Select(Function(s) s.現場管理費).ToArray())
        ' A zero top item leaves the stored amount.
        Assert.Equal(55D, 調整(1).一般管理費)
        ' The top items pick up their work's design and limit amounts: 900/901 and 800/801.
        Assert.Equal({900D, 901D}, {items(0).設計金額.Value, items(2).設計金額.Value})
        Assert.Equal({800D, 801D}, {items(0).目標金額.Value, items(2).目標金額.Value})
        ' The difference is the adjusted 1000 minus the limit 800.
        Assert.Equal(200D, items(0).差額.Value)
        ' Only top items get the work name; the child at items(1) keeps Nothing.
        Assert.Equal({"工事A", "工事B", Nothing}, {items(0).工事費名, items(2).工事費名, items(1).工事費名})
    End Sub

    <Fact>
    Public Sub InsertedRowsJoinTheWorkShownAndTheTree()
        Dim top As New T_Keihi With {.ID = 1, .工事費ID = 1, .工事費名 = "工事B"}
        Dim child As New T_Keihi With {.ID = 2, .親ID = 1, .L003 = 1, .工事費ID = 1, .工事費名 = "工事B", .ParentKeihiMeisai = top}
        top.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi) From {child}
        top.Level = 0
        ' MaxID 2 makes the next new ID 3; CurrentKojihiID 1 picks the work shown in the list.
        Dim vm As New KeihiListViewModel With {.OvservalCollectionViewSource = New NotifiableObservableCollection(Of T_Keihi) From {top, child}, .MaxKojihiID = 2, .MaxID = 2, .CurrentKojihiID = 1}

        ' A current-level insert becomes a sibling of child: it takes ID 3, parent 1 and level 1.
        Dim sibling = vm.AddNewItem(child, False, MeisaiInsertLevel.CurrentLevel)
        ' A child-level insert hangs under child: it takes ID 4, parent 2 and level 2.
        Dim grandchild = vm.AddNewItem(child, False, MeisaiInsertLevel.ChildLevel)

        Assert.Equal({3, 1, 1, 1}, {sibling.ID, sibling.親ID, sibling.L003, sibling.Level})
        Assert.Equal({4, 2, 1, 2}, {grandchild.ID, grandchild.親ID, grandchild.L003, grandchild.Level})
        Assert.Equal({child, sibling}, top.ChildrenKeihiMeisai.ToArray())
        Assert.Equal({"工事B", "工事B"}, {sibling.工事費名, grandchild.工事費名})
        ' The list shown for work 1 keeps tree order with the new rows in it.
        Assert.Equal({top, child, grandchild, sibling}, vm.OvservalCollectionViewSource.ToArray())
    End Sub
End Class
