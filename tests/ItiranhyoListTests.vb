Imports System.ComponentModel
Imports SkClasses.Model.Collections

''' <summary>
''' The rules the list, search and link jobs rest on: T_ItiranhyoList (built from design document rows)
''' and ItiranhyoListTreeViewModel. ItiranhyoListSakusei holds WPF-typed fields and can't load under Mono.
''' </summary>
Public Class ItiranhyoListTests

    ' A row of one design document table, from column/value pairs; L000/L001 are the estimate 1/0.
    Private Shared Function Row(table As DataSet_Sekkeisyo.SekkeisyoDataTable, ParamArray pairs As Object()) As DataSet_Sekkeisyo.SekkeisyoRow
        ' L000 and L001 are set before the pairs are applied, so a pair can still override them.
        Dim r = table.NewSekkeisyoRow()
        r.L000 = 1 : r.L001 = 0
        For i = 0 To pairs.Length - 1 Step 2
            ' Pairs alternate column name and value, and each value goes in through the untyped
            ' indexer, so it must fit the column type (for example 1S for the Short columns).
            r(CStr(pairs(i))) = pairs(i + 1)
        Next
        table.AddSekkeisyoRow(r)
        Return r
    End Function

    Private Shared Function Item(ParamArray pairs As Object()) As T_ItiranhyoList
        ' Each item gets a table of its own, so it has no parent rows; the hierarchy test builds
        ' its rows in one shared table instead.
        Return New T_ItiranhyoList(Row(New DataSet_Sekkeisyo.SekkeisyoDataTable, pairs))
    End Function

    <Fact>
    Public Sub FilterResultAppliesKindAndEachCompareMode()
        Dim it = Item("L002", 500, "L004", 400, "A006", "D", "A004", "AB12", "A011", "生コン", "M900", "ｺｰﾄﾞ=K1;")
        ' The condition text is a list of key=value entries, each ending in a semicolon.
        Dim f = Function(cond As String) it.FilterResult(cond)

        Assert.True(f("区分=BD;フィールド名=コード;キーワード= AB12 ;"))              ' 完全一致 by default, trimmed
        Assert.False(f("区分=BD;フィールド名=コード;キーワード=AB1;"))
        Assert.False(f("区分=ABC;フィールド名=コード;キーワード=AB12;"))              ' kind not listed
        ' The row's A006 is D, so a condition for data kind B rejects it.
        Assert.False(f("データ種別=B;"))
        Assert.True(f("フィールド名=コード;キーワード=AB;比較モード=先頭一致;"))
        Assert.True(f("フィールド名=コード;キーワード=12;比較モード=最後一致;"))
        Assert.False(f("フィールド名=コード;キーワード=AB;比較モード=最後一致;"))
        Assert.True(f("フィールド名=名称;キーワード=コン;比較モード=含む;"))
        Assert.True(f("フィールド名=コード;キーワード=;"))                          ' empty keyword: no filter
        ' 設計コード is matched against the ｺｰﾄﾞ entry of M900 (K1), not against A004.
        Assert.True(f("フィールド名=設計コード;キーワード=K1;"))
        Assert.False(f("フィールド名=設計コード;キーワード=AB12;"))                  ' A004 counts only for A/C/E/I/K
        ' An unknown compare mode and an unsupported field name both throw rather than return
        ' False.
        Assert.Throws(Of ArgumentException)(Function() f("フィールド名=コード;キーワード=AB;比較モード=似ている;"))
        Assert.Throws(Of ArgumentException)(Function() f("フィールド名=単価;キーワード=1;"))
    End Sub

    <Fact>
    Public Sub GetFiledValueGivesTheCodeAndTheCombinedKeys()
        ' M900 holds both ｺｰﾄﾞ (K1) and ｺｰﾄﾞ_編集 (K2), plus the pdf entries and 単価率 that the
        ' combined keys append.
        Dim it = Item("L002", 500, "L004", 400, "A006", "B", "A011", "ｺﾝｸﾘｰﾄ", "A012", "18-8", "A014", "m3",
                      "I033", 1S, "I034", 2S, "I035", 0S,
                      "M900", "ｺｰﾄﾞ=K1;ｺｰﾄﾞ_編集=K2;pdfｺｰﾄﾞ=P9;pdf明細一覧=L;単価率=0.9;")
        Dim plain = Item("L002", 501, "A006", "B", "A011", "砂", "M900", "ｺｰﾄﾞ=K1;")

        Assert.Equal("K2", it.GetFiledValue("付替コード"))                           ' the edited code wins, no rate
        Assert.Equal("K1", plain.GetFiledValue("付替コード"))
        Assert.Equal("K2120", it.GetFiledValue("付替コード管理費区分"))              ' + I033 I034 I035
        ' The code K2 is followed by pdfｺｰﾄﾞ P9, then the name in full-width katakana, then 規格
        ' "18-8" and 単価率 0.9, with CrLf between the code, the name and 規格.
        Assert.Equal("K2P9" & vbCrLf & "コンクリート" & vbCrLf & "18-8" & "0.9", it.GetFiledValue("コード名称規格"))
        ' This key adds pdf明細一覧 "L" and 単位 "m3" after 規格 and a further CrLf.
        Assert.Equal("K2" & vbCrLf & "コンクリート" & vbCrLf & "18-8" & vbCrLf & "L" & "m3" & "0.9",
                     it.GetFiledValue(T_ItiranhyoList.LINK_KEYWORD_TUKEKAECODEMEISYOKIKAKUTANNI))
        ' Without ｺｰﾄﾞ_編集, the key begins with "付替コードなし" and L002 501; the name follows, and the
        ' blank 規格 leaves only the trailing CrLf.
        Assert.Equal("付替コードなし501" & vbCrLf & "砂" & vbCrLf,
                     plain.GetFiledValue(T_ItiranhyoList.LINK_KEYWORD_TUKEKAECODENULLJOGAIMEISYOKIKAKUTANNI))
        ' A blank 規格 never matches under the NULL-excluding keys, even against its own key.
        Dim key = plain.GetFiledValue(T_ItiranhyoList.LINK_KEYWORD_KIKAKUNULLJOGAI)
        Assert.Contains("[規格NULL]", key)
        Assert.False(plain.FilterResult(T_ItiranhyoList.LINK_KEYWORD_KIKAKUNULLJOGAI, key, "完全一致"))
        Assert.True(it.FilterResult(T_ItiranhyoList.LINK_KEYWORD_KIKAKUNULLJOGAI,
                                    it.GetFiledValue(T_ItiranhyoList.LINK_KEYWORD_KIKAKUNULLJOGAI), "完全一致"))
        ' 管理費区分 on its own is not a supported field name, so the call throws.
        Assert.Throws(Of ArgumentException)(Function() it.GetFiledValue("管理費区分"))
    End Sub

    <Fact>
    Public Sub LinkDecisionKeysJoinTheRowFieldsWithoutSpaces()
        ' The lowercase code "ab1" and the space in "夜 間" show the folding: the keys below hold
        ' "AB1" and "夜間".
        Dim common As Object() = {"L002", 500, "A006", "D", "A004", "ab1", "A010", "X", "A012", "BH", "A014", "m3",
                                  "A015", "F", "C011", 1234.5D, "C013", 2D, "C014", 0D, "M900", "ｺｰﾄﾞ_編集=K2;pdf条件=夜 間;"}
        Dim one = Item(common.Concat({"A011", "土 工"}).ToArray)
        Dim other = Item(common.Concat({"A011", "盛土", "A004", "zz9"}).ToArray)
        Dim package = Item(common.Concat({"A011", "土工", "A001", "B3-1"}).ToArray)

        ' The space in A011 "土 工" is dropped as well, so the name enters the key as "土工".
        Assert.Equal("AB1;X;K2;土工;BH;;m3;F;1234.5;2;0;;;;;夜間;;;", one.LinkHanteiData)
        ' Only the name and the code differ, and that is enough to change the full key.
        Assert.NotEqual(one.LinkHanteiData, other.LinkHanteiData)
        Assert.Equal("AB1;K2;土工;;BH;;m3;F;1234.5;2;0;;;;;夜間;;;", package.LinkHanteiData)   ' a package leaves A010 out
        ' With an edited code, a row other than 区分 A is keyed by that code and its quantity alone.
        Assert.Equal(";K2;2;;;;", one.LinkHanteiDataSekoPWithTukekaeCodeOnly)
        Assert.Equal(one.LinkHanteiDataSekoPWithTukekaeCodeOnly, other.LinkHanteiDataSekoPWithTukekaeCodeOnly)
        ' Here the package row keeps its code AB1 in front of K2, while the plain row's first
        ' field is empty.
        Assert.Equal("AB1;K2;2;;;;", package.LinkHanteiDataSekoPWithTukekaeCodeOnly)
    End Sub

    <Fact>
    Public Sub HierarchyAndKindLabelsComeFromTheRowAndItsParents()
        ' All rows share one table, so each row's parent is found through L004 matching another
        ' row's L002.
        Dim table As New DataSet_Sekkeisyo.SekkeisyoDataTable
        Row(table, "L002", 10, "L004", 0, "A011", "直接工事費")
        Row(table, "L002", 200, "L004", 10, "A011", "x", "M032", "A011=土[カンマ]工;")
        Dim leaf = Row(table, "L002", 300, "L004", 200, "A006", "D", "I020", 1S, "I024", 0S, "I025", 0S, "A011", "普通作業員")
        Dim pkg = Row(table, "L002", 301, "L004", 200, "A006", "B", "A001", "B0K-CB1")
        Dim top = Row(table, "L002", 25, "L004", 0, "A006", "A")

        Dim it As New T_ItiranhyoList(leaf, True)
        ' 300 has parent 200, 200 has parent 10, and 10 has L004 0, which puts the leaf at level
        ' 2.
        Assert.Equal(2, it.Level)
        Assert.Equal("直接工事費/土,工/", it.階層文字列)      ' names of the parents, M032's A011 first
        Assert.Equal(0, it.Tyokukou)                           ' under heading 10..19: direct cost
        Assert.Equal("基礎単価", it.区分名)
        Assert.Equal("D1", it.区分アイコン記号)
        Assert.Equal("労務費", it.集計区分)
        Assert.Equal("対象にする", it.共通仮設費対象)               ' I024 and I025, not I020
        Assert.Equal("対象にする", it.現場管理費対象)
        Dim p As New T_ItiranhyoList(pkg, True)
        Assert.Equal("施工ﾊﾟｯｹｰｼﾞ", p.区分名)
        Assert.Equal("BS", p.区分アイコン記号)
        Dim t As New T_ItiranhyoList(top, True)
        ' A row with L004 0 has no parent and sits at level 0.
        Assert.Equal(0, t.Level)
        Assert.Equal(1, t.Tyokukou)                            ' 20..29: common cost
        Assert.Equal("内訳表", t.区分名)
        Assert.Equal("", t.集計区分)
    End Sub

    <Fact>
    Public Sub NameMatchingIgnoresCharacterWidth()
        Dim it = Item("L002", 500, "A006", "D", "A004", "Ｘ１", "A011", "ｺﾝｸﾘｰﾄ ABC", "A012", "18%")

        ' The half-width katakana becomes full-width, while the ASCII letters stay half-width.
        Assert.Equal("コンクリート ABC", it.名称)
        ' The full-width code "Ｘ１" is read back as "X1".
        Assert.Equal("X1", it.コード)
        Assert.True(it.FilterResult("名称", "コンクリート　ＡＢＣ", "完全一致"))
        Assert.True(it.FilterResult("名称", "ｺﾝｸﾘｰﾄ ABC", "完全一致"))
        ' The 名称規格 keyword joins the name and 規格 with CrLf; the full-width "％" still matches the
        ' row's "18%".
        Assert.True(it.FilterResult("名称規格", "ｺﾝｸﾘｰﾄ ABC" & vbCrLf & "18％", "完全一致"))
        Assert.False(it.FilterResult("コード", "Ｘ１", "完全一致"))   ' only names are width-folded
        ' The all-width variant takes a keyword that is full-width already.
        Assert.True(it.FilterResult_KensakuKey全角("名称", "コンクリート　ＡＢＣ", "完全一致"))
        ' A half-width keyword fails under this variant, which expects its keyword in full-width
        ' form.
        Assert.False(it.FilterResult_KensakuKey全角("名称", "コンクリート ABC", "完全一致"))
    End Sub

    <Fact>
    Public Sub TreeCheckGoesDownToChildrenAndChildChangesReachTheRoot()
        ' 110 and 120 hang from the root "0", 200 hangs from 110, and 300 and 301 hang from 200.
        Dim rows = {Node(110, 0), Node(200, 110), Node(300, 200), Node(301, 200), Node(120, 0)}
        Dim lst As List(Of TreeView_Model) = Nothing
        Dim dic As Dictionary(Of String, TreeView_Model) = Nothing
        ' lst and dic start as Nothing and are read afterwards; dic is then looked up by L002 as
        ' text to reach a node.
        Dim root As New ItiranhyoListTreeViewModel("0", "0", rows, lst, dic)
        Dim raised = 0
        ' The handler counts events, so the asserts can check which check changes reach the root.
        AddHandler root.ChildrenIsCheckBoxSelectedChanged, Sub(s, e) raised += 1

        ' The root's own ID "0" is among the unchecked IDs, which are sorted as text.
        Dim unchecked = Function() String.Join(",", root.GetCheckBoxUnCheckedItiranID().OrderBy(Function(id) id))

        root.IsCheckBoxSelected = False
        root.ExpandAll()                                                        ' nodes built later copy their parent's state
        Assert.Equal("0,110,120,200,300,301", unchecked())
        ' Unchecking the root itself raises no child-change event.
        Assert.Equal(0, raised)

        Dim n200 = CType(dic("200"), ItiranhyoListTreeViewModel)
        n200.IsCheckBoxSelected = True                                          ' goes down to 300 and 301
        Assert.Equal("0,110,120", unchecked())
        ' Checking 200 raises the event once, and 300 and 301 come off the unchecked list along
        ' with 200.
        Assert.Equal(1, raised)

        CType(dic("301"), ItiranhyoListTreeViewModel).IsCheckBoxSelected = False   ' a grandchild's change reaches the root
        Assert.Equal("0,110,120,301", unchecked())
        Assert.Equal(2, raised)
        ' dic returns the same node object that 200 holds as its parent.
        Assert.Same(dic("110"), n200.ParentTreeViewModel)

        root.IsCheckBoxSelected = False                                         ' 110 is already unchecked, yet 200 below it is reached
        Assert.Equal("0,110,120,200,300,301", unchecked())
    End Sub

    Private Shared Function Node(l002 As Integer, l004 As Integer) As T_ItiranhyoList
        ' L003 copies L002, so the sibling order follows the ID.
        Return New T_ItiranhyoList With {.L002 = l002, .L004 = l004, .L003 = l002, .名称 = "n" & l002}
    End Function
End Class
