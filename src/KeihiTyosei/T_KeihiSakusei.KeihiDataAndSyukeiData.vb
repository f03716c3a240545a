' Loads the expense-adjustment data for one design document and estimate, and builds the summary
' totals that go with it. GetKeihiDataList picks one of three paths: new input, the U000/U040 work
' tables, or the T000/T040 design-document tables. On the two existing-document paths it reads the
' project rows and works out how many projects the document holds from their L002 codes. It names
' those projects through GetKojihiMeisyoList and collects entries for three fixed expense codes
' per project. It then fills range-filtered copies of the same tables and passes both sets to
' GetSekkeisyoSyukeiData before calling KeihiSyukeiKeisan on the result. Each table family has its
' own overload with the same logic, so a change to one must be mirrored in the other.
Imports SkClasses.Common.SkStringMath

Namespace KeihiTyosei
Partial Public Class T_KeihiSakusei

#Region " Class Level Fields "

#End Region

#Region " 経費データ取得メソッド "
    ''' <summary>
    ''' Returns a KeihiTyoseiData for the document. KeihikubunID must be non-empty, or an
    ''' ArgumentException is thrown. A SekisanNo of -9999 or a SekkeisyoNo of 0 builds new-input
    ''' data through GetKeihiKubunDataList. Otherwise existing rows are read: from U000/U040 when
    ''' SekkeisyoDataTableName is exactly "U040", and from T000/T040 for any other value.
    ''' S000Initialize is called first on all three paths.
    ''' </summary>
    Public Function GetKeihiDataList(
    ByVal SekkeisyoNo As Integer,
    ByVal SekisanNo As Integer,
    ByVal KeihikubunID As String,
    ByVal UserKubun As String,
    ByVal KeihiKubunTopID As Integer,
    ByVal KeihiKubunHensuMei As String) As KeihiTyoseiData
        Try
            Dim intKojihiID As Integer
            Dim DataList As New KeihiTyoseiData
            If String.IsNullOrEmpty(KeihikubunID) Then
                Throw New ArgumentException("経費区分が指定されていません。")
            End If

            If SekisanNo = -9999 OrElse SekkeisyoNo = 0 Then
                'S000の初期化データ取得
                S000Initialize()
                '新規入力用データ作成
                DataList = GetKeihiKubunDataList(SekkeisyoNo, SekisanNo, KeihikubunID, UserKubun, KeihiKubunTopID, KeihiKubunHensuMei)
            Else
                '設計書データ取得
                If Me.SekkeisyoDataTableName = "U040" Then

                    S000Initialize()

                    ' The adapters live in class fields and are pointed at the work-table
                    ' connection string before any fill. Both tables are filled for the same
                    ' document and estimate pair.
                    ta_U000 = New DataSet_SagyoTableAdapters.U000TableAdapter
                    ta_U000.Connection.ConnectionString = _SagyoMdbConnectionString
                    ta_U040 = New DataSet_SagyoTableAdapters.U040TableAdapter
                    ta_U040.Connection.ConnectionString = _SagyoMdbConnectionString

                    Dim tblU040 As New DataSet_Sagyo.U040DataTable
                    Dim tblU000 As New DataSet_Sagyo.U000DataTable
                    '設計書工事データを取得
                    ta_U000.FillBy_L000_L001(tblU000, SekkeisyoNo, SekisanNo)
                    ta_U040.FillBy_L000_L001(tblU040, SekkeisyoNo, SekisanNo)

                    ' Only L002 values below 300 whose last two digits fall in 10..19 are counted.
                    ' Max needs at least one such row; on an empty sequence it throws
                    ' InvalidOperationException, which the Catch rethrows.
                    Dim intMaxKojihiID As Integer =
                        (From row In tblU000
                         Where row.L002 < 300 AndAlso row.L002 Mod 100 >= 10 AndAlso row.L002 Mod 100 < 20
                         Select row.L002).Max
                    ' Turns that code into a zero-based project index: the ones digit plus ten
                    ' times the hundreds digit, with the tens digit dropped. For example, L002 213
                    ' gives 3 + 2*10 = 23, meaning 24 projects, and L002 15 gives 5, meaning 6
                    ' projects.
                    intMaxKojihiID = Int(intMaxKojihiID Mod 10) + Int(intMaxKojihiID \ 100) * 10

                    ' KojihiCount is the index plus one. GetKojihiMeisyoList returns an empty list
                    ' when that count is 1.
                    DataList.KojihiCount = intMaxKojihiID + 1
                    DataList.KojihiMei = GetKojihiMeisyoList(intMaxKojihiID + 1, tblU040)

                    '設計書経費データ・データテーブル作成
                    Dim lngT001Max As Integer
                    Dim lstT_Keihi As New List(Of T_Keihi)
                    Dim tblT163 As DataSet_Keihi.T163DataTable
                    Dim tblT263 As DataSet_Keihi.T263DataTable
                    ' A Nothing result returns DataList early, with only KojihiCount and KojihiMei
                    ' set. Otherwise the value is passed to every new entry and later stored as
                    ' both MaxID and MaxL002.
                    Dim intDelMaxT001 As Nullable(Of Integer) = ta_U000.ScalarQuery_MaxL002_L000_L001(SekkeisyoNo, SekisanNo)
                    If intDelMaxT001 Is Nothing Then
                        intDelMaxT001 = 0
                        Return DataList
                    Else
                        lngT001Max = intDelMaxT001
                    End If

                    ' Visits every project index and maps it back to that project's L002 code, the
                    ' reverse of the conversion above. Index 23 becomes 3 + 2*100 = 203, and index
                    ' 5 stays 5.
                    For intRow = 0 To intMaxKojihiID
                        intKojihiID = Int(intRow Mod 10) + Int(intRow \ 10) * 100

                        Dim rowU000 = From row In tblU000
                                      Where row.L002 = intKojihiID
                                      Select row.L003
                        ' intL003Max starts at the largest L003 among this project's rows, or 0
                        ' when it has none. This lets entries created below take L003 values past
                        ' any existing row.
                        Dim ary As Integer() = rowU000.ToArray
                        Dim intL003Max As Integer
                        If ary.Count = 0 Then
                            intL003Max = 0
                        Else
                            intL003Max = ary.Max
                        End If

                        ' The three expense codes are handled in this fixed order for every
                        ' project.
                        Dim lstCode As String() = {
                        "共通仮設費率額",
                        "現場管理費",
                        "一般管理費"}

                        For Each strCode As String In lstCode
                            ' The root lookup gets the project code plus 20, so project 5 looks
                            ' under 25 and project 203 under 223. A positive root means the
                            ' expense already exists, and it is read with its hierarchy into
                            ' lstT_Keihi. Otherwise a new entry is made with the next L003;
                            ' intL003Max only grows on this branch. For example, an existing
                            ' maximum of 7 with two missing codes gives L003 values 8 and 9.
                            Dim intL002Root As Integer = GetKeihiTyoseiMeisaiRootL002(SekisanNo, 20 + intKojihiID, strCode, tblU000, tblU040)
                            If intL002Root > 0 Then
                                KaisoSortedSekkeisyoKeihiData(SekkeisyoNo, SekisanNo, intL002Root, 0, intRow, intL003Max, Nothing, tblU040, tblU000, lstT_Keihi)
                            Else
                                intL003Max += 1
                                NewSekkeisyoKeihiTyoseiData(intRow, lngT001Max, intL003Max, KeihikubunID, UserKubun, strCode, lstT_Keihi, tblT163, tblT263)
                            End If
                        Next

                    Next
                    DataList.T_KeihiList = lstT_Keihi
                    DataList.DataKubun = Me.SekkeisyoDataTableName
                    ' MaxID and MaxL002 both take the document's maximum L002 from the scalar
                    ' query above.
                    DataList.MaxID = lngT001Max
                    DataList.MaxL002 = lngT001Max
                    ' Only a non-Nothing table is stored, and T163 wins if both are set. A T263
                    ' table goes into the same DataTable_T163 property.
                    If tblT163 IsNot Nothing Then
                        DataList.DataTable_T163 = tblT163
                    ElseIf tblT263 IsNot Nothing Then
                        DataList.DataTable_T163 = tblT263
                    End If
                    ' The estimate's full project tables are kept on the result next to the entry
                    ' list.
                    DataList.SekkeisyoDataTable_T000 = tblU000
                    DataList.SekkeisyoDataTable_T040 = tblU040

                    '集計値取得
                    Dim tblU040_Keihi_集計 As New DataSet_Sagyo.U040DataTable
                    Dim tblU000_Keihi_集計 As New DataSet_Sagyo.U000DataTable

                    ' These aggregation tables are filled for the whole design document, because
                    ' SekisanNo is not passed. They are limited by the L001 bounds 60000 and
                    ' 210300, and the U000 fill also takes the L004 argument 30.
                    ta_U000.FillBy_L000_MoreThanL001_LessThanL001_L004(tblU000_Keihi_集計, SekkeisyoNo, 60000, 210300, 30)
                    ta_U040.FillBy_L000_MoreThanL001_LessThanL001(tblU040_Keihi_集計, SekkeisyoNo, 60000, 210300)
                    Dim lstKeihiSyukeiData As New List(Of KeihiSyukeiData)
                    ' The totals draw on both the estimate tables and the aggregation tables.
                    ' KeihiSyukeiKeisan runs only after the list is attached to DataList.
                    lstKeihiSyukeiData = GetSekkeisyoSyukeiData(SekkeisyoNo, SekisanNo, intMaxKojihiID, tblU000, tblU040, tblU000_Keihi_集計, tblU040_Keihi_集計)
                    DataList.KeihiSyukeiDataList = lstKeihiSyukeiData
                    DataList.KeihiSyukeiKeisan()
                Else
                    'S000の初期化データ取得
                    S000Initialize()

                    ' Same flow as the U040 branch, but against the design-document connection and
                    ' the T000/T040 tables. Any edit to one branch needs the matching edit here.
                    ta_T000 = New DataSet_SekkeisyoTableAdapters.T000TableAdapter
                    ta_T000.Connection.ConnectionString = _SekkeisyoConnectionString
                    ta_T040 = New DataSet_SekkeisyoTableAdapters.T040TableAdapter
                    ta_T040.Connection.ConnectionString = _SekkeisyoConnectionString

                    Dim tblT040 As New DataSet_Sekkeisyo.T040DataTable
                    Dim tblT000 As New DataSet_Sekkeisyo.T000DataTable
                    '設計書工事データを取得
                    ta_T000.FillBy_L000_L001(tblT000, SekkeisyoNo, SekisanNo)
                    ta_T040.FillBy_L000_L001(tblT040, SekkeisyoNo, SekisanNo)

                    ' Same project-count rule as above, applied to T000; it likewise needs at
                    ' least one matching row.
                    Dim intMaxKojihiID As Integer =
                        (From row In tblT000
                         Where row.L002 < 300 AndAlso row.L002 Mod 100 >= 10 AndAlso row.L002 Mod 100 < 20
                         Select row.L002).Max
                    intMaxKojihiID = Int(intMaxKojihiID Mod 10) + Int(intMaxKojihiID \ 100) * 10

                    DataList.KojihiCount = intMaxKojihiID + 1
                    DataList.KojihiMei = GetKojihiMeisyoList(intMaxKojihiID + 1, tblT040)

                    '設計書経費データ・データテーブル作成
                    Dim lngT001Max As Integer
                    Dim lstT_Keihi As New List(Of T_Keihi)
                    Dim tblT163 As DataSet_Keihi.T163DataTable
                    Dim tblT263 As DataSet_Keihi.T263DataTable
                    Dim intDelMaxT001 As Nullable(Of Integer) = ta_T000.ScalarQuery_MaxL002_L000_L001(SekkeisyoNo, SekisanNo)
                    If intDelMaxT001 Is Nothing Then
                        intDelMaxT001 = 0
                        Return DataList
                    Else
                        lngT001Max = intDelMaxT001
                    End If

                    For intRow = 0 To intMaxKojihiID
                        ' Same index-to-L002 mapping as the U040 branch; for example, index 12
                        ' reads project 102.
                        intKojihiID = Int(intRow Mod 10) + Int(intRow \ 10) * 100

                        Dim rowT000 = From row In tblT000
                                      Where row.L002 = intKojihiID
                                      Select row.L003
                        Dim ary As Integer() = rowT000.ToArray
                        Dim intL003Max As Integer
                        If ary.Count = 0 Then
                            intL003Max = 0
                        Else
                            intL003Max = ary.Max
                        End If

                        Dim lstCode As String() = {
                        "共通仮設費率額",
                        "現場管理費",
                        "一般管理費"}

                        For Each strCode As String In lstCode
                            ' Same root lookup with a 20 offset and the same L003 numbering for
                            ' new entries as the U040 branch.
                            Dim intL002Root As Integer = GetKeihiTyoseiMeisaiRootL002(SekisanNo, 20 + intKojihiID, strCode, tblT000, tblT040)
                            If intL002Root > 0 Then
                                KaisoSortedSekkeisyoKeihiData(SekkeisyoNo, SekisanNo, intL002Root, 0, intRow, intL003Max, Nothing, tblT040, tblT000, lstT_Keihi)
                            Else
                                intL003Max += 1
                                NewSekkeisyoKeihiTyoseiData(intRow, lngT001Max, intL003Max, KeihikubunID, UserKubun, strCode, lstT_Keihi, tblT163, tblT263)
                            End If
                        Next
                    Next
                    DataList.T_KeihiList = lstT_Keihi
                    DataList.DataKubun = Me.SekkeisyoDataTableName
                    DataList.MaxID = lngT001Max
                    DataList.MaxL002 = lngT001Max
                    If tblT163 IsNot Nothing Then
                        DataList.DataTable_T163 = tblT163
                    ElseIf tblT263 IsNot Nothing Then
                        DataList.DataTable_T163 = tblT263
                    End If
                    DataList.SekkeisyoDataTable_T000 = tblT000
                    DataList.SekkeisyoDataTable_T040 = tblT040

                    '集計値取得
                    Dim lstKeihiSyukeiData As New List(Of KeihiSyukeiData)
                    Dim tblT040_Keihi_集計 As New DataSet_Sekkeisyo.T040DataTable
                    Dim tblT000_Keihi_集計 As New DataSet_Sekkeisyo.T000DataTable

                    ' The aggregation fill uses the same document-wide scope and the same bounds
                    ' as the U040 branch.
                    ta_T000.FillBy_L000_MoreThanL001_LessThanL001_L004(tblT000_Keihi_集計, SekkeisyoNo, 60000, 210300, 30)
                    ta_T040.FillBy_L000_MoreThanL001_LessThanL001(tblT040_Keihi_集計, SekkeisyoNo, 60000, 210300)
                    lstKeihiSyukeiData = GetSekkeisyoSyukeiData(SekkeisyoNo, SekisanNo, intMaxKojihiID, tblT000, tblT040, tblT000_Keihi_集計, tblT040_Keihi_集計)
                    DataList.KeihiSyukeiDataList = lstKeihiSyukeiData
                    DataList.KeihiSyukeiKeisan()
                End If
            End If

            Return DataList

        Catch ex As Exception
            ' Throw with no argument rethrows the original exception with its stack trace intact;
            ' nothing is handled here.
            Throw
        End Try
    End Function

#Region " 集計データ取得メソッド "
    ''' <summary>
    ''' 設計書集計区分データ取得
    ''' </summary>
    Public Function GetSekkeisyoSyukeiData(
    ByVal SekkeisyoNo As Integer,
    ByVal SekisanNo As Integer,
    ByVal intMaxKojihiID As Integer,
    ByVal tblU000 As DataSet_Sagyo.U000DataTable,
    ByVal tblU040 As DataSet_Sagyo.U040DataTable,
    ByVal tblU000_Keihi As DataSet_Sagyo.U000DataTable,
    ByVal tblU040_Keihi As DataSet_Sagyo.U040DataTable) As List(Of KeihiSyukeiData)
        ' Builds the totals list in a fixed order: design, upper-limit, lower-limit and adjusted
        ' amounts, then a difference entry. The overall design amount reads the estimate tables,
        ' and the other amounts read the aggregation tables. A single project (index 0) gives five
        ' entries keyed to project 0. With more projects, five overall entries keyed to -1 are
        ' followed by five per project; for example, index 2 gives 5 + 3*5 = 20 entries.
        Dim lstKeihiSyukeiData As New List(Of KeihiSyukeiData)
        If intMaxKojihiID = 0 Then
            Dim dt集計値_設計金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, intMaxKojihiID, KingakuDataType.設計金額, tblU000, tblU040)
            lstKeihiSyukeiData.Add(dt集計値_設計金額)
            Dim dt集計値_上限金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, intMaxKojihiID, KingakuDataType.上限金額, tblU000_Keihi, tblU040_Keihi)
            lstKeihiSyukeiData.Add(dt集計値_上限金額)
            Dim dt集計値_下限金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, intMaxKojihiID, KingakuDataType.下限金額, tblU000_Keihi, tblU040_Keihi)
            lstKeihiSyukeiData.Add(dt集計値_下限金額)
            Dim dt集計値_調整金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, intMaxKojihiID, KingakuDataType.調整金額, tblU000_Keihi, tblU040_Keihi)
            ' Only the adjusted-amount entries have IsKojiKakakuAutoCal set.
            dt集計値_調整金額.IsKojiKakakuAutoCal = True
            lstKeihiSyukeiData.Add(dt集計値_調整金額)

            ' The difference entry gets no amounts of its own here. It is paired with the
            ' upper-limit and adjusted entries, not with the design entry.
            Dim dt集計値_差額 As New KeihiSyukeiData(KingakuDataType.差額)
            dt集計値_差額.工事費ID = 0
            dt集計値_差額.SekkeiData = dt集計値_上限金額
            dt集計値_差額.TyoseiData = dt集計値_調整金額
            lstKeihiSyukeiData.Add(dt集計値_差額)
        Else
            ' With several projects, the overall totals use -1 as the project ID.
            Dim dt集計値_設計金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, -1, KingakuDataType.設計金額, tblU000, tblU040)
            lstKeihiSyukeiData.Add(dt集計値_設計金額)
            Dim dt集計値_上限金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, -1, KingakuDataType.上限金額, tblU000_Keihi, tblU040_Keihi)
            lstKeihiSyukeiData.Add(dt集計値_上限金額)
            Dim dt集計値_下限金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, -1, KingakuDataType.下限金額, tblU000_Keihi, tblU040_Keihi)
            lstKeihiSyukeiData.Add(dt集計値_下限金額)
            Dim dt集計値_調整金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, -1, KingakuDataType.調整金額, tblU000_Keihi, tblU040_Keihi)
            dt集計値_調整金額.IsKojiKakakuAutoCal = True
            lstKeihiSyukeiData.Add(dt集計値_調整金額)

            Dim dt集計値_差額 As New KeihiSyukeiData(KingakuDataType.差額)
            dt集計値_差額.工事費ID = -1
            dt集計値_差額.SekkeiData = dt集計値_上限金額
            dt集計値_差額.TyoseiData = dt集計値_調整金額
            lstKeihiSyukeiData.Add(dt集計値_差額)

            For i As Integer = 0 To intMaxKojihiID
                ' Per-project entries call the overload with False as the first argument, while
                ' the overall totals go through the six-argument form, which passes True. Every
                ' per-project amount, the design amount included, reads the aggregation tables.
                Dim dt工事別_設計金額 As KeihiSyukeiData = GetKeihiSyukeiData(False, SekkeisyoNo, SekisanNo, i, KingakuDataType.設計金額, tblU000_Keihi, tblU040_Keihi)
                lstKeihiSyukeiData.Add(dt工事別_設計金額)
                Dim dt工事別_上限金額 As KeihiSyukeiData = GetKeihiSyukeiData(False, SekkeisyoNo, SekisanNo, i, KingakuDataType.上限金額, tblU000_Keihi, tblU040_Keihi)
                lstKeihiSyukeiData.Add(dt工事別_上限金額)
                Dim dt工事別_下限金額 As KeihiSyukeiData = GetKeihiSyukeiData(False, SekkeisyoNo, SekisanNo, i, KingakuDataType.下限金額, tblU000_Keihi, tblU040_Keihi)
                lstKeihiSyukeiData.Add(dt工事別_下限金額)
                Dim dt工事別_調整金額 As KeihiSyukeiData = GetKeihiSyukeiData(False, SekkeisyoNo, SekisanNo, i, KingakuDataType.調整金額, tblU000_Keihi, tblU040_Keihi)
                dt工事別_調整金額.IsKojiKakakuAutoCal = True
                lstKeihiSyukeiData.Add(dt工事別_調整金額)

                Dim dt工事別_差額 As New KeihiSyukeiData(KingakuDataType.差額)
                dt工事別_差額.工事費ID = i
                dt工事別_差額.SekkeiData = dt工事別_上限金額
                dt工事別_差額.TyoseiData = dt工事別_調整金額
                lstKeihiSyukeiData.Add(dt工事別_差額)
            Next
        End If
        Return lstKeihiSyukeiData
    End Function

    ''' <summary>
    ''' Same structure and entry order as the U000/U040 overload, applied to the design-document
    ''' T000/T040 tables. The parameter names are the same, but here they hold T tables.
    ''' </summary>
    Public Function GetSekkeisyoSyukeiData(
    ByVal SekkeisyoNo As Integer,
    ByVal SekisanNo As Integer,
    ByVal intMaxKojihiID As Integer,
    ByVal tblU000 As DataSet_Sekkeisyo.T000DataTable,
    ByVal tblU040 As DataSet_Sekkeisyo.T040DataTable,
    ByVal tblU000_Keihi As DataSet_Sekkeisyo.T000DataTable,
    ByVal tblU040_Keihi As DataSet_Sekkeisyo.T040DataTable) As List(Of KeihiSyukeiData)
        Dim lstKeihiSyukeiData As New List(Of KeihiSyukeiData)
        If intMaxKojihiID = 0 Then
            '設計書単一工事の場合
            Dim dt集計値_設計金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, intMaxKojihiID, KingakuDataType.設計金額, tblU000, tblU040)
            lstKeihiSyukeiData.Add(dt集計値_設計金額)
            Dim dt集計値_上限金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, intMaxKojihiID, KingakuDataType.上限金額, tblU000_Keihi, tblU040_Keihi)
            lstKeihiSyukeiData.Add(dt集計値_上限金額)
            Dim dt集計値_下限金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, intMaxKojihiID, KingakuDataType.下限金額, tblU000_Keihi, tblU040_Keihi)
            lstKeihiSyukeiData.Add(dt集計値_下限金額)
            Dim dt集計値_調整金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, intMaxKojihiID, KingakuDataType.調整金額, tblU000_Keihi, tblU040_Keihi)
            dt集計値_調整金額.IsKojiKakakuAutoCal = True
            lstKeihiSyukeiData.Add(dt集計値_調整金額)

            Dim dt集計値_差額 As New KeihiSyukeiData(KingakuDataType.差額)
            dt集計値_差額.工事費ID = 0
            dt集計値_差額.SekkeiData = dt集計値_上限金額
            dt集計値_差額.TyoseiData = dt集計値_調整金額
            lstKeihiSyukeiData.Add(dt集計値_差額)
        Else
            '設計書複数工事の場合
            Dim dt集計値_設計金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, -1, KingakuDataType.設計金額, tblU000, tblU040)
            lstKeihiSyukeiData.Add(dt集計値_設計金額)
            Dim dt集計値_上限金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, -1, KingakuDataType.上限金額, tblU000_Keihi, tblU040_Keihi)
            lstKeihiSyukeiData.Add(dt集計値_上限金額)
            Dim dt集計値_下限金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, -1, KingakuDataType.下限金額, tblU000_Keihi, tblU040_Keihi)
            lstKeihiSyukeiData.Add(dt集計値_下限金額)
            Dim dt集計値_調整金額 As KeihiSyukeiData = GetKeihiSyukeiData(SekkeisyoNo, SekisanNo, -1, KingakuDataType.調整金額, tblU000_Keihi, tblU040_Keihi)
            dt集計値_調整金額.IsKojiKakakuAutoCal = True
            lstKeihiSyukeiData.Add(dt集計値_調整金額)

            Dim dt集計値_差額 As New KeihiSyukeiData(KingakuDataType.差額)
            dt集計値_差額.工事費ID = -1
            dt集計値_差額.SekkeiData = dt集計値_上限金額
            dt集計値_差額.TyoseiData = dt集計値_調整金額
            lstKeihiSyukeiData.Add(dt集計値_差額)

            For i As Integer = 0 To intMaxKojihiID
                Dim dt工事別_設計金額 As KeihiSyukeiData = GetKeihiSyukeiData(False, SekkeisyoNo, SekisanNo, i, KingakuDataType.設計金額, tblU000_Keihi, tblU040_Keihi)
                lstKeihiSyukeiData.Add(dt工事別_設計金額)
                Dim dt工事別_上限金額 As KeihiSyukeiData = GetKeihiSyukeiData(False, SekkeisyoNo, SekisanNo, i, KingakuDataType.上限金額, tblU000_Keihi, tblU040_Keihi)
                lstKeihiSyukeiData.Add(dt工事別_上限金額)
                Dim dt工事別_下限金額 As KeihiSyukeiData = GetKeihiSyukeiData(False, SekkeisyoNo, SekisanNo, i, KingakuDataType.下限金額, tblU000_Keihi, tblU040_Keihi)
                lstKeihiSyukeiData.Add(dt工事別_下限金額)
                Dim dt工事別_調整金額 As KeihiSyukeiData = GetKeihiSyukeiData(False, SekkeisyoNo, SekisanNo, i, KingakuDataType.調整金額, tblU000_Keihi, tblU040_Keihi)
                dt工事別_調整金額.IsKojiKakakuAutoCal = True
                lstKeihiSyukeiData.Add(dt工事別_調整金額)

                Dim dt工事別_差額 As New KeihiSyukeiData(KingakuDataType.差額)
                dt工事別_差額.工事費ID = i
                dt工事別_差額.SekkeiData = dt工事別_上限金額
                dt工事別_差額.TyoseiData = dt工事別_調整金額
                lstKeihiSyukeiData.Add(dt工事別_差額)
            Next
        End If
        Return lstKeihiSyukeiData
    End Function

    ''' <summary>
    ''' Returns one display name per project, in index order, or an empty list when there is only
    ''' one project. Each name comes from the first U040 row with that project's L002. The 名称_編集
    ''' value read from M900 is used when non-blank; otherwise GetT040名称 is used when A011 is set;
    ''' otherwise the default label with the 1-based position.
    ''' </summary>
    Private Function GetKojihiMeisyoList(ByVal intKojihiCount As Integer, ByVal tblU040 As DataSet_Sagyo.U040DataTable) As List(Of String)
        Dim intKojihiID As Integer
        Dim sd As New SkStringData
        Dim lstT As New List(Of String)
        Dim strT As String
        If intKojihiCount > 1 Then
            For intRow As Integer = 0 To intKojihiCount - 1
                ' Same index-to-L002 mapping as GetKeihiDataList; for example, index 12 reads L002
                ' 102.
                intKojihiID = Int(intRow Mod 10) + Int(intRow \ 10) * 100
                Dim rowU040 As DataSet_Sagyo.U040Row =
                    (From row In tblU040
                     Where row.L002 = intKojihiID).FirstOrDefault
                ' The default label is 1-based, so index 0 shows as 工事（1）. It stays in place when
                ' no matching row exists.
                strT = String.Format("工事（{0}）", intRow + 1)
                If Not rowU040 Is Nothing Then
                    If rowU040.IsM900Null OrElse String.IsNullOrEmpty(rowU040.M900) Then
                        If rowU040.IsA011Null Then
                            strT = String.Format("工事（{0}）", intRow + 1)
                        Else
                            strT = GetT040名称(rowU040)
                        End If
                    Else
                        ' An M900 that is present but yields a blank 名称_編集 falls back the same way
                        ' as a missing M900.
                        strT = sd.PrmGet(rowU040.M900, "名称_編集")
                        If String.IsNullOrWhiteSpace(strT) Then
                            If rowU040.IsA011Null Then
                                strT = String.Format("工事（{0}）", intRow + 1)
                            Else
                                strT = GetT040名称(rowU040)
                            End If
                        End If
                    End If
                End If
                ' A name already in the list gets its 1-based position appended; for example, a
                ' second X at index 1 becomes X（2）. Only exact earlier names are checked.
                If lstT.Contains(strT) Then
                    lstT.Add(strT & String.Format("（{0}）", intRow + 1))
                Else
                    lstT.Add(strT)
                End If
            Next
        End If
        Return lstT
    End Function

    ''' <summary>
    ''' T040 version of the overload above, with the same fallback order and duplicate handling.
    ''' </summary>
    Private Function GetKojihiMeisyoList(ByVal intKojihiCount As Integer, ByVal tblU040 As DataSet_Sekkeisyo.T040DataTable) As List(Of String)
        Dim intKojihiID As Integer
        Dim sd As New SkStringData
        Dim lstT As New List(Of String)
        Dim strT As String
        If intKojihiCount > 1 Then
            For intRow As Integer = 0 To intKojihiCount - 1
                intKojihiID = Int(intRow Mod 10) + Int(intRow \ 10) * 100
                Dim rowU040 As DataSet_Sekkeisyo.T040Row =
                    (From row In tblU040
                     Where row.L002 = intKojihiID).FirstOrDefault
                strT = String.Format("工事（{0}）", intRow + 1)
                If Not rowU040 Is Nothing Then
                    If rowU040.IsM900Null OrElse String.IsNullOrEmpty(rowU040.M900) Then
                        If rowU040.IsA011Null Then
                            strT = String.Format("工事（{0}）", intRow + 1)
                        Else
                            strT = GetT040名称(rowU040)
                        End If
                    Else
                        strT = sd.PrmGet(rowU040.M900, "名称_編集")
                        If String.IsNullOrWhiteSpace(strT) Then
                            If rowU040.IsA011Null Then
                                strT = String.Format("工事（{0}）", intRow + 1)
                            Else
                                strT = GetT040名称(rowU040)
                            End If
                        End If
                    End If
                End If
                If lstT.Contains(strT) Then
                    lstT.Add(strT & String.Format("（{0}）", intRow + 1))
                Else
                    lstT.Add(strT)
                End If
            Next
        End If
        Return lstT
    End Function

    ''' <summary>
    ''' 設計書金額データ(単価契約のみ)取得
    ''' </summary>
    ''' <param name="tblT042"></param>
    ''' <param name="dicData">Dictionary(A011.key,数量)</param>
    Private Sub SekkeisyoKingakuDataSyori(ByVal tblT042 As DataSet_Sekkeisyo.T042DataTable, ByVal dicData As Dictionary(Of String, Decimal))

        ' For each key, overwrites the dictionary value with A010 from the first T042 row whose
        ' A011 equals the key. This happens only when A010 is non-null and parses as a Decimal;
        ' all other keys keep their current amount. Nothing happens when either argument is
        ' Nothing.
        If Not tblT042 Is Nothing AndAlso Not dicData Is Nothing Then
            With dicData
                ' The keys are copied into a list first, so the loop can assign .Item(key) without
                ' enumerating the live key collection.
                For Each key In .Keys.ToList()
                    Dim rowT042 As DataSet_Sekkeisyo.T042Row = (From row In tblT042 Where row.A011 = key).FirstOrDefault
                    If Not rowT042 Is Nothing Then
                        If Not rowT042.IsA010Null Then
                            Dim dec As Decimal
                            ' TryParse uses the current culture. An A010 that cannot be parsed
                            ' leaves the existing value unchanged.
                            If Decimal.TryParse(rowT042.A010, dec) Then
                                .Item(key) = dec
                            End If
                        End If
                    End If
                Next
            End With
        End If
    End Sub
#End Region
#End Region

#Region " 集計データ計算メソッド "
    ''' <summary>
    ''' Used for the overall totals: forwards to the seven-argument overload with True as the first
    ''' argument. The per-project entries call that overload directly with False.
    ''' </summary>
    Public Function GetKeihiSyukeiData(
    ByVal SekkeisyoID As Integer,
    ByVal SekisanNo As Integer,
    ByVal KojihiID As Integer,
    ByVal KeihiKeisanType As KingakuDataType,
    ByVal tblU000 As DataSet_Sagyo.U000DataTable,
    ByVal tblU040 As DataSet_Sagyo.U040DataTable) As KeihiSyukeiData

        Return GetKeihiSyukeiData(True, SekkeisyoID, SekisanNo, KojihiID, KeihiKeisanType, tblU000, tblU040)

    End Function
#End Region

End Class
End Namespace
