' Reads expense totals for one design document and rebuilds the stored expense tree from the
' in-memory adjustment items. GetKeihiSyukeiData joins hierarchy rows to detail rows on
' L000/L001/L002 and copies one amount per summary item into a KeihiSyukeiData, choosing C015 or
' C012 by calculation type. KeihiDataUpDate flattens the T_Keihi tree into fresh rows through
' NewKeihiDataTableSakusei and its recursive helper, deletes any previous rows and then saves the
' new ones. The SekkeisyoKeihi methods write the same tree into paired T000 hierarchy and T040
' detail rows, sharing one ID counter through ByRef, and keep those rows on each item so
' SekkeisyoKeihiDataRowUpdate can later rewrite them in place.
Option Strict Off

Imports SkClasses

Namespace KeihiTyosei
Partial Public Class T_KeihiSakusei

#Region "経費集計データ取得"
    ''' <summary>
    ''' Version for the DataSet_Sagyo U000/U040 tables. It selects hierarchy rows for this design
    ''' document and the L001 from GetL001, limited by L003 below Gyo, and each summary item takes
    ''' the first matching detail row. Items with no matching row are never set, so they keep
    ''' whatever KeihiSyukeiData starts with.
    ''' </summary>
    Public Function GetKeihiSyukeiData(ByVal KojiGokeiState As Boolean, ByVal SekkeisyoID As Integer, ByVal SekisanNo As Integer, ByVal KojihiID As Integer, ByVal KeihiKeisanType As KingakuDataType, ByVal tblU000 As DataSet_Sagyo.U000DataTable, ByVal tblU040 As DataSet_Sagyo.U040DataTable) As KeihiSyukeiData
        Dim KeihiSyukeiData As New KeihiSyukeiData(KeihiKeisanType)
        KeihiSyukeiData.工事費ID = KojihiID
        ' GetL001 turns the state flag and estimate number into the L001 key value used in the
        ' filter below.
        Dim intL001 As Integer = KeihiSyukeiData.GetL001(KojiGokeiState, SekisanNo)
        Dim Gyo As Integer

        ' Every branch sets Gyo to 30, so neither the L001 threshold nor KojihiID changes the
        ' limit; only hierarchy rows with L003 up to 29 are read.
        If intL001 < 100000 Then
            If KojihiID = -1 Then
                Gyo = 30
            Else
                Gyo = 30
            End If
        Else
            Gyo = 30
        End If

        ' The join pairs each hierarchy row with its detail row on the three key columns; a
        ' hierarchy row without a detail row drops out.
        Dim QKeihiU000 =
                From dr000 In tblU000
                Join dr040 In tblU040
                On dr000.L000 Equals dr040.L000 And dr000.L001 Equals dr040.L001 And dr000.L002 Equals dr040.L002
                Where dr000.L000 = SekkeisyoID AndAlso
                dr000.L001 = intL001 AndAlso
                dr000.L003 < Gyo


        ' Materialised once so the per-item searches below don't rerun the join.
        Dim ArrKeihiU040 = (From dr In QKeihiU000 Select dr.dr040).ToArray

        For Each 項目 In KeihiSyukeiData.集計項目名
            ' Items in the conversion dictionary are matched by their mapped M900 code; all others
            ' are matched by their name in A011.
            If KeihiSyukeiData.KeihiSyukeiDataKomokuMeiHenkan.ContainsKey(項目) Then
                Dim dr040 = (From dr In ArrKeihiU040 Where dr.M900 = KeihiSyukeiData.KeihiSyukeiDataKomokuMeiHenkan(項目)).FirstOrDefault
                If dr040 IsNot Nothing Then
                    Dim Kingaku As Decimal
                    ' C015 wins only when it is non-null, non-zero and the type is 上限金額; otherwise
                    ' C012 is used, and a null C012 becomes 0. Example: C015 = 500 and C012 = 400
                    ' give 500 for 上限金額 and 400 for any other type; C015 = 0 gives 400 either way.
                    If dr040.IsC015Null OrElse dr040.C015 = 0 OrElse KeihiKeisanType <> KingakuDataType.上限金額 Then
                        If dr040.IsC012Null Then
                            Kingaku = 0
                        Else
                            Kingaku = dr040.C012
                        End If
                    Else
                        Kingaku = dr040.C015
                    End If
                    KeihiSyukeiData.SetKingakuValue(項目, Kingaku)
                End If
            Else
                ' Same amount rule as above, for items found by A011.
                Dim dr040 = (From dr In ArrKeihiU040 Where dr.A011 = 項目).FirstOrDefault
                If dr040 IsNot Nothing Then
                    Dim Kingaku As Decimal
                    If dr040.IsC015Null OrElse dr040.C015 = 0 OrElse KeihiKeisanType <> KingakuDataType.上限金額 Then
                        If dr040.IsC012Null Then
                            Kingaku = 0
                        Else
                            Kingaku = dr040.C012
                        End If
                    Else
                        Kingaku = dr040.C015
                    End If
                    KeihiSyukeiData.SetKingakuValue(項目, Kingaku)
                End If
            End If
        Next
        Return KeihiSyukeiData
    End Function
    ''' <summary>
    ''' Overload without the state flag for the DataSet_Sekkeisyo tables; it passes True as
    ''' KojiGokeiState.
    ''' </summary>
    Public Function GetKeihiSyukeiData(ByVal SekkeisyoID As Integer, ByVal SekisanNo As Integer, ByVal KojihiID As Integer, ByVal KeihiKeisanType As KingakuDataType, ByVal tblU000 As DataSet_Sekkeisyo.T000DataTable, ByVal tblU040 As DataSet_Sekkeisyo.T040DataTable) As KeihiSyukeiData
        Return GetKeihiSyukeiData(True, SekkeisyoID, SekisanNo, KojihiID, KeihiKeisanType, tblU000, tblU040)
    End Function
    ''' <summary>
    ''' Same lookup as the U000/U040 version, against T000/T040; the threshold here is 190000, but
    ''' Gyo is still 30 on every branch, so the limit is the same.
    ''' </summary>
    Public Function GetKeihiSyukeiData(ByVal KojiGokeiState As Boolean, ByVal SekkeisyoID As Integer, ByVal SekisanNo As Integer, ByVal KojihiID As Integer, ByVal KeihiKeisanType As KingakuDataType, ByVal tblU000 As DataSet_Sekkeisyo.T000DataTable, ByVal tblU040 As DataSet_Sekkeisyo.T040DataTable) As KeihiSyukeiData
        Dim KeihiSyukeiData As New KeihiSyukeiData(KeihiKeisanType)
        KeihiSyukeiData.工事費ID = KojihiID
        Dim intL001 As Integer = KeihiSyukeiData.GetL001(KojiGokeiState, SekisanNo)
        Dim Gyo As Integer
        If intL001 < 190000 Then
            If KojihiID = -1 Then
                Gyo = 30
            Else
                Gyo = 30
            End If
        Else
            Gyo = 30
        End If

        Dim QKeihiU000 =
                From dr000 In tblU000
                Join dr040 In tblU040
                On dr000.L000 Equals dr040.L000 And dr000.L001 Equals dr040.L001 And dr000.L002 Equals dr040.L002
                Where dr000.L000 = SekkeisyoID AndAlso
                dr000.L001 = intL001 AndAlso
                dr000.L003 < Gyo


        Dim ArrKeihiU040 = (From dr In QKeihiU000 Select dr.dr040).ToArray

        For Each 項目 In KeihiSyukeiData.集計項目名
            Dim dr040 As DataSet_Sekkeisyo.T040Row
            If KeihiSyukeiData.KeihiSyukeiDataKomokuMeiHenkan.ContainsKey(項目) Then
                dr040 = (From dr In ArrKeihiU040 Where dr.M900 = KeihiSyukeiData.KeihiSyukeiDataKomokuMeiHenkan(項目)).FirstOrDefault
            Else
                dr040 = (From dr In ArrKeihiU040 Where dr.A011 = 項目).FirstOrDefault
            End If
            If dr040 IsNot Nothing Then
                Dim Kingaku As Decimal
                ' Same C015/C012 choice as the U000/U040 version.
                If dr040.IsC015Null OrElse dr040.C015 = 0 OrElse KeihiKeisanType <> KingakuDataType.上限金額 Then
                    If dr040.IsC012Null Then
                        Kingaku = 0
                    Else
                        Kingaku = dr040.C012
                    End If
                Else
                    Kingaku = dr040.C015
                End If
                KeihiSyukeiData.SetKingakuValue(項目, Kingaku)
            End If
        Next
        Return KeihiSyukeiData
    End Function

    ''' <summary>
    ''' Overwrites amounts in dicData with values from U042: for each key, the first row whose A011
    ''' equals the key supplies A010, parsed as Decimal. Keys with no row, a null A010 or text that
    ''' fails to parse keep their current amount; a null table or dictionary changes nothing.
    ''' </summary>
    Private Sub SekkeisyoKingakuDataSyori(ByVal tblU042 As DataSet_Sagyo.U042DataTable, ByVal dicData As Dictionary(Of String, Decimal))
        If tblU042 IsNot Nothing AndAlso dicData IsNot Nothing Then
            ' The keys are copied into a list first, so values can be assigned inside the loop
            ' without iterating the live key collection.
            For Each Key In dicData.Keys.ToList
                Dim dr = (From drU042 In tblU042 Where drU042.A011 = Key).FirstOrDefault
                Dim Kingaku As Decimal
                If dr IsNot Nothing AndAlso dr.IsA010Null = False AndAlso Decimal.TryParse(dr.A010, Kingaku) Then
                    dicData(Key) = Kingaku
                End If
            Next
        End If
    End Sub
#End Region


#Region "経費データ更新"
    ''' <summary>
    ''' Saves an adjusted expense tree to the table chosen by DataKubun (U163, U263, T263, or T163
    ''' for any other value). Each branch builds the replacement rows first, marks the items'
    ''' original rows deleted and sends those deletions, and only then inserts the new rows, so the
    ''' stored set is replaced rather than merged. If DataTable_T163 is Nothing, nothing is deleted
    ''' and the new rows are only added.
    ''' </summary>
    Public Sub KeihiDataUpDate(ByVal KeihiTyoseiData As KeihiTyoseiData, ByVal KeihiKubunTopID As Integer)
        Try
            Select Case KeihiTyoseiData.DataKubun
                Case "U163"
                    Dim tblT163 As New DataSet_Keihi.U163DataTable
                    NewKeihiDataTableSakusei(KeihiTyoseiData, KeihiKubunTopID, tblT163)
                    ' Items without an OriginalT163DataRow have no stored row, so there is nothing
                    ' to delete for them.
                    If KeihiTyoseiData.DataTable_T163 IsNot Nothing Then
                        For Each itemKeihiMeisai In KeihiTyoseiData.T_KeihiList
                            If itemKeihiMeisai.OriginalT163DataRow IsNot Nothing Then
                                itemKeihiMeisai.OriginalT163DataRow.Delete()
                            End If
                        Next
                        ' The held table is cast to the branch's typed table so the matching table
                        ' adapter can send its deleted rows.
                        ta_U163.Update(CType(KeihiTyoseiData.DataTable_T163, DataSet_Keihi.U163DataTable))
                    End If
                    ' Inserts the rebuilt rows; when NewKeihiDataTableSakusei emptied the table,
                    ' nothing is inserted, so a tree without children ends with its old rows
                    ' removed and none added.
                    ta_U163.Update(tblT163)

                Case "U263"
                    Dim tblT163 As New DataSet_Keihi.U263DataTable
                    NewKeihiDataTableSakusei(KeihiTyoseiData, KeihiKubunTopID, tblT163)
                    If KeihiTyoseiData.DataTable_T163 IsNot Nothing Then
                        For Each itemKeihiMeisai In KeihiTyoseiData.T_KeihiList
                            If itemKeihiMeisai.OriginalT163DataRow IsNot Nothing Then
                                itemKeihiMeisai.OriginalT163DataRow.Delete()
                            End If
                        Next
                        ta_U263.Update(CType(KeihiTyoseiData.DataTable_T163, DataSet_Keihi.U263DataTable))
                    End If
                    ta_U263.Update(tblT163)

                Case "T263"
                    Dim tblT163 As New DataSet_Keihi.T263DataTable
                    NewKeihiDataTableSakusei(KeihiTyoseiData, KeihiKubunTopID, tblT163)
                    If KeihiTyoseiData.DataTable_T163 IsNot Nothing Then
                        For Each itemKeihiMeisai In KeihiTyoseiData.T_KeihiList
                            If itemKeihiMeisai.OriginalT163DataRow IsNot Nothing Then
                                itemKeihiMeisai.OriginalT163DataRow.Delete()
                            End If
                        Next
                        ta_T263.Update(CType(KeihiTyoseiData.DataTable_T163, DataSet_Keihi.T263DataTable))
                    End If
                    ta_T263.Update(tblT163)

                ' Any other DataKubun, including Nothing, is saved to T163.
                Case Else
                    Dim tblT163 As New DataSet_Keihi.T163DataTable
                    NewKeihiDataTableSakusei(KeihiTyoseiData, KeihiKubunTopID, tblT163)
                    If KeihiTyoseiData.DataTable_T163 IsNot Nothing Then
                        For Each itemKeihiMeisai In KeihiTyoseiData.T_KeihiList
                            If itemKeihiMeisai.OriginalT163DataRow IsNot Nothing Then
                                itemKeihiMeisai.OriginalT163DataRow.Delete()
                            End If
                        Next
                        ta_T163.Update(CType(KeihiTyoseiData.DataTable_T163, DataSet_Keihi.T163DataTable))
                    End If
                    ta_T163.Update(tblT163)

            End Select

        Catch ex As Exception
            ' Throw on its own rethrows with the original stack trace intact.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Fills tblT163 with one expense tree: a top row for the item whose 親ID equals
    ''' KeihiKubunTopID, followed by its descendants in depth-first order. Example: KeihiKubunTopID
    ''' 20 gives the top row L003 = -20 and L010 = 20, while child rows get positions from 1. If the
    ''' top item has no children, the table ends up empty.
    ''' </summary>
    Private Sub NewKeihiDataTableSakusei(ByVal KeihiTyoseiData As KeihiTyoseiData, ByVal KeihiKubunTopID As Integer, ByRef tblT163 As System.Data.DataTable)
        Dim TopitemKeihiMeisai = (From itemKeihiMeisai In KeihiTyoseiData.T_KeihiList
                                  Where itemKeihiMeisai.親ID = KeihiKubunTopID).FirstOrDefault

        Dim R = tblT163.NewRow()
        R.Item("L000") = KeihiTyoseiData.WorkSekkeisyoNo
        R.Item("I000") = 60
        R.Item("A000") = KeihiTyoseiData.KeihiKubunID
        R.Item("L003") = -KeihiKubunTopID
        R.Item("L010") = KeihiKubunTopID
        ' The top item is the one whose parent is KeihiKubunTopID, as the load gives it (親ID from
        ' L010), so the top row keeps L010 = top ID and L011 = the item's own ID.
        R.Item("L011") = TopitemKeihiMeisai.ID
        R.Item("M010") = TopitemKeihiMeisai.調整項目名
        R.Item("M900") = TopitemKeihiMeisai.M900
        tblT163.Rows.Add(R)

        ' The descendants are added after the top row, so Rows(0) is always the top row.
        NewKeihiDataTableSakuseiSub(KeihiTyoseiData.WorkSekkeisyoNo, KeihiTyoseiData.KeihiKubunID, TopitemKeihiMeisai, tblT163)


        ' A single row means the tree has no children; the table is emptied so that a lone top row
        ' is never saved.
        If tblT163.Rows.Count = 1 AndAlso
                tblT163.Rows(0).Item("L011") = TopitemKeihiMeisai.ID Then
            tblT163.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Recursively appends one row per child of itemKeihiMeisai, each followed at once by its own
    ''' descendants. Gyo restarts at 0 for every parent, so L003 is the child's 1-based position
    ''' among its siblings, and L010/L011 hold the parent and child IDs. Example: children A (with
    ''' A1, A2) and B give rows A(1), A1(1), A2(2), B(2).
    ''' </summary>
    Private Sub NewKeihiDataTableSakuseiSub(ByVal intL000 As Integer, ByVal KeihiKubunID As String, ByVal itemKeihiMeisai As T_Keihi, ByRef tblT163 As System.Data.DataTable)
        If itemKeihiMeisai.HasChildMeisai Then
            Dim Gyo As Integer = 0
            For Each itemChildKeihiMeisai In itemKeihiMeisai.ChildrenKeihiMeisai
                Dim R = tblT163.NewRow()
                Gyo += 1
                R.Item("L000") = intL000
                R.Item("I000") = 60
                R.Item("A000") = KeihiKubunID
                R.Item("L003") = Gyo
                R.Item("L010") = itemKeihiMeisai.ID
                R.Item("L011") = itemChildKeihiMeisai.ID
                R.Item("M010") = itemChildKeihiMeisai.調整項目名
                R.Item("M900") = itemChildKeihiMeisai.M900
                tblT163.Rows.Add(R)

                ' Recursing before moving to the next sibling keeps each subtree contiguous in the
                ' table.
                NewKeihiDataTableSakuseiSub(intL000, KeihiKubunID, itemChildKeihiMeisai, tblT163)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Adds T000/T040 rows for one item and its whole subtree. ID is ByRef and shared across the
    ''' recursion, so each added item takes the next number regardless of depth; Gyo is ByRef, so
    ''' siblings share their caller's position counter, while each item's children start their own
    ''' counter at 0. Example: starting from ID 0, a root with children A (child A1) and B gets IDs
    ''' root 1, A 2, A1 3, B 4, with L003 A 1, A1 1, B 2.
    ''' </summary>
    Private Sub SekkeisyoKeihiDataAdd(ByVal SekkeisyoNo As Integer, ByVal SekisanNo As Integer, ByRef ID As Integer, ByVal 親ID As Integer, ByRef Gyo As Integer, ByVal T_KeihiData As T_Keihi, ByVal tblT000 As System.Data.DataTable, ByVal tblT040 As System.Data.DataTable)
        Try
            ID += 1
            Gyo += 1
            SekkeisyoKeihiNewDataAdd(SekkeisyoNo, SekisanNo, ID, 親ID, Gyo, T_KeihiData, tblT000, tblT040)

            If T_KeihiData.HasChildMeisai Then
                Dim ChildGyo As Integer = 0
                ' This item's ID is captured before the loop because the recursive calls advance
                ' ID, and all children must point to this item as their parent.
                Dim ChildOyaId = ID
                For Each Keihi In T_KeihiData.ChildrenKeihiMeisai
                    SekkeisyoKeihiDataAdd(SekkeisyoNo, SekisanNo, ID, ChildOyaId, ChildGyo, Keihi, tblT000, tblT040)
                Next
            End If
        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Numbers and adds the item exactly as SekkeisyoKeihiDataAdd does, then hands its children to
    ''' SekkeisyoKeihiDataAdd, so the same ID and position rules apply below it.
    ''' </summary>
    Private Sub NewSekkeisyoKeihiDataUpdate(ByVal SekkeisyoNo As Integer, ByVal SekisanNo As Integer, ByRef ID As Integer, ByVal 親ID As Integer, ByRef Gyo As Integer, ByVal T_KeihiData As T_Keihi, ByVal tblT000 As System.Data.DataTable, ByVal tblT040 As System.Data.DataTable)
        Try
            ID += 1
            Gyo += 1
            SekkeisyoKeihiNewDataAdd(SekkeisyoNo, SekisanNo, ID, 親ID, Gyo, T_KeihiData, tblT000, tblT040)

            If T_KeihiData.HasChildMeisai Then
                Dim ChildGyo As Integer = 0
                Dim ChildOyaId = ID
                For Each Keihi In T_KeihiData.ChildrenKeihiMeisai
                    SekkeisyoKeihiDataAdd(SekkeisyoNo, SekisanNo, ID, ChildOyaId, ChildGyo, Keihi, tblT000, tblT040)
                Next
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Writes one item as a T000 hierarchy row and a T040 detail row that share the key
    ''' L000/L001/L002, the same key GetKeihiSyukeiData joins on. Both rows are stored on the item
    ''' so SekkeisyoKeihiDataRowUpdate can later modify them instead of adding new ones.
    ''' </summary>
    Private Sub SekkeisyoKeihiNewDataAdd(ByVal SekkeisyoNo As Integer, ByVal SekisanNo As Integer, ByVal ID As Integer, ByVal 親ID As Integer, ByVal Gyo As Integer, ByVal T_KeihiData As T_Keihi, ByVal tblT000 As System.Data.DataTable, ByVal tblT040 As System.Data.DataTable)
        Dim R = tblT000.NewRow()
        R.Item("L000") = SekkeisyoNo
        R.Item("L001") = SekisanNo
        R.Item("L002") = ID
        R.Item("L004") = 親ID
        R.Item("L003") = Gyo
        R.Item("L005") = ID 'T040出力用
        tblT000.Rows.Add(R)
        T_KeihiData.OriginalSekkeisyoKaisoDataRow = R

        Dim R40 = tblT040.NewRow
        With R40
            .Item("L000") = SekkeisyoNo
            .Item("L001") = SekisanNo
            .Item("L002") = ID

            If T_KeihiData.調整項目名 Is Nothing Then
                .Item("A011") = ""
            Else
                ' Names longer than 100 characters are cut to their first 100 for A011; M032 below
                ' receives the full name.
                If T_KeihiData.調整項目名.Length > 100 Then
                    .Item("A011") = T_KeihiData.調整項目名.Substring(0, 100)
                Else
                    .Item("A011") = T_KeihiData.調整項目名
                End If
            End If

            .Item("A012") = T_KeihiData.規格

            Dim M032 As String = ""
            Dim Ss As New SkClasses.Common.SkStringMath.SkStringData
            If String.IsNullOrEmpty(T_KeihiData.調整項目名) Then
                M032 = ""
            Else
                ' PrmSet is given "A011=<name>" and "A012=<spec>" entries with ";" as separator;
                ' an empty name leaves M032 as "" before the spec entry is considered.
                M032 = Ss.PrmSet(M032, "A011=" & T_KeihiData.調整項目名, ";")
            End If
            If Not String.IsNullOrEmpty(T_KeihiData.規格) Then
                M032 = Ss.PrmSet(M032, "A012=" & T_KeihiData.規格, ";")
            End If
            .Item("M032") = M032


            .Item("C012") = T_KeihiData.調整総括金額
            If T_KeihiData.数量.HasValue Then
                .Item("C010") = T_KeihiData.数量.Value
                ' With a quantity, C011 is the unit price as Double: a total of 1000 with quantity
                ' 4 gives C010 = 4 and C011 = 250.
                .Item("C011") = CDbl(T_KeihiData.調整総括金額) / T_KeihiData.数量.Value
            Else
                ' Without a quantity the item is one lump: C010 = 1 and C011 equals the total; a
                ' missing unit below becomes "式".
                .Item("C010") = 1
                .Item("C011") = T_KeihiData.調整総括金額
            End If
            If T_KeihiData.単位 Is Nothing Then
                .Item("A014") = "式"
            Else
                .Item("A014") = T_KeihiData.単位
            End If
            ' I001 is set to 1 only when the parent ID is 20 to 29; for other parents the column
            ' is not assigned.
            If 親ID >= 20 AndAlso 親ID < 30 Then
                .Item("I001") = 1
            End If
        End With
        tblT040.Rows.Add(R40)
        T_KeihiData.OriginalSekkeisyoMeisaiDataRow = R40
    End Sub

    ''' <summary>
    ''' Rewrites an item's existing T000 and T040 rows, set earlier by SekkeisyoKeihiNewDataAdd, to
    ''' match its current values, so both stored rows must already exist. Most columns are assigned
    ''' only when the stored value is null or differs, so a row is written only where something
    ''' changed.
    ''' </summary>
    Private Sub SekkeisyoKeihiDataRowUpdate(ByRef TKeihi As T_Keihi)
        Dim R = TKeihi.OriginalSekkeisyoKaisoDataRow

        If R.Item("L004") <> TKeihi.親ID Then
            R.Item("L004") = TKeihi.親ID
        End If
        ' Level 0 items keep their stored L003; only lower levels take 表示順.
        If TKeihi.Level <> 0 Then
            If R.Item("L003") <> TKeihi.表示順 Then
                R.Item("L003") = TKeihi.表示順
            End If
        End If

        Dim Ss As New SkClasses.Common.SkStringMath.SkStringData
        Dim R40 = TKeihi.OriginalSekkeisyoMeisaiDataRow
        Dim M032 As String
        ' Starts from the stored M032, so PrmSet receives the existing parameter text rather than
        ' an empty string; a null M032 starts as "".
        If R40.IsNull("M032") Then
            M032 = ""
        Else
            M032 = R40.Item("M032")
        End If
        If TKeihi.調整項目名 Is Nothing Then
            If Not R40.IsNull("A011") Then
                R40.Item("A011") = ""
            End If
            M032 = Ss.PrmSet(M032, "A011=", ";")
        Else
            ' A011 ends up "" or null whether or not a name exists, and the name is written only
            ' into M032; a null name gives an empty "A011=" entry. A012 and 規格 follow the same
            ' pattern below.
            R40.Item("A011") = ""
            M032 = Ss.PrmSet(M032, "A011=" & TKeihi.調整項目名, ";")
        End If
        If TKeihi.規格 Is Nothing Then
            If Not R40.IsNull("A012") Then
                R40.Item("A012") = ""
            End If
            M032 = Ss.PrmSet(M032, "A012=", ";")
        Else
            R40.Item("A012") = ""
            M032 = Ss.PrmSet(M032, "A012=" & TKeihi.規格, ";")
        End If
        R40.Item("M032") = M032


        ' Comparing before assigning leaves C012 untouched when the total has not changed.
        If R40.IsNull("C012") Then
            R40.Item("C012") = TKeihi.調整総括金額
        Else
            If R40.Item("C012") <> TKeihi.調整総括金額 Then
                R40.Item("C012") = TKeihi.調整総括金額
            End If
        End If
        ' Tanka follows the same rule as when rows are created: the total itself without a
        ' quantity, otherwise total divided by quantity as Double.
        Dim Tanka As Object = TKeihi.調整総括金額
        If TKeihi.数量.HasValue Then
            Tanka = CDbl(TKeihi.調整総括金額) / TKeihi.数量.Value
        End If
        If R40.IsNull("C011") Then
            R40.Item("C011") = Tanka
        Else
            If R40.Item("C011") <> Tanka Then
                R40.Item("C011") = Tanka
            End If
        End If

        ' Without a quantity C010 is forced to 1, matching the lump-sum rule used on insert.
        If TKeihi.数量.HasValue Then
            If R40.IsNull("C010") Then
                R40.Item("C010") = TKeihi.数量.Value
            Else
                If R40.Item("C010") <> TKeihi.数量.Value Then
                    R40.Item("C010") = TKeihi.数量.Value
                End If
            End If
        Else
            If R40.IsNull("C010") Then
                R40.Item("C010") = 1
            Else
                If R40.Item("C010") <> 1 Then
                    R40.Item("C010") = 1
                End If
            End If
        End If

        ' An empty unit fills only a null A014, and it fills it with "式".
        If String.IsNullOrEmpty(TKeihi.単位) Then
            If R40.IsNull("A014") Then
                R40.Item("A014") = "式"
            Else
                '設計書データの単位が設積書ならそのまま
            End If
        Else
            If R40.IsNull("A014") Then
                R40.Item("A014") = TKeihi.単位
            Else
                If R40.Item("A014") <> TKeihi.単位 Then
                    R40.Item("A014") = TKeihi.単位
                End If
            End If
        End If

    End Sub
#End Region

End Class
End Namespace
