' Builds a flat, depth-first list of cost entries and a matching parent/child tree from two joined
' DataTables, one row pair per node. The KaisoSortedSekkeisyoKeihiData overloads find the starting
' row where L002 = StartID, wrap it as a T_Keihi, and pass it to the recursive
' KaisoSortedKeihiData overloads. Those overloads fetch the rows whose L004 equals the current
' node's L002. Each node is appended to lstKeihi before its descendants, and it is attached to its
' parent's ChildrenKeihiMeisai only after its own subtree has been built. The T-table and U-table
' overloads follow the same steps on different dataset types.
Option Strict On

Imports DORVEVIA.Sentaku.DataSet_Sekkeisyo
Imports DORVEVIA.Sentaku.DataSet_Sagyo

Namespace KeihiTyosei
Partial Public Class T_KeihiSakusei


#Region "工事費(見積書作成時)"
    ''' <summary>
    ''' 工事費(見積作成時)
    ''' </summary>
    ''' <param name="SekkeisyoID">設計書ID</param>
    ''' <param name="sekisanID">数量書ID</param>
    ''' <param name="StartID">開始ID</param>
    ''' <param name="intLevel">階層</param>
    ''' <param name="intKojihiID">表示対象の工事費ID</param>
    ''' <param name="intGyo">行数</param>
    ''' <param name="ParentMeisai">親となる経費</param>
    ''' <param name="tblT040">明細テーブル</param>
    ''' <param name="tblT000">名称テーブル</param>
    ''' <param name="lstKeihi">リスト</param>
    Public Sub KaisoSortedSekkeisyoKeihiData(ByVal SekkeisyoID As Integer, ByVal sekisanID As Integer, ByVal StartID As Integer, ByVal intLevel As Integer, ByVal intKojihiID As Integer, ByRef intGyo As Integer, ByVal ParentMeisai As T_Keihi, ByVal tblT040 As T040DataTable, ByVal tblT000 As T000DataTable, ByRef lstKeihi As List(Of T_Keihi))

        '自身の情報を取得
        Dim drResults = (From dr000 As T000Row In tblT000.AsEnumerable
                         Join dr040 As T040Row In tblT040.AsEnumerable
                         On dr000.L002 Equals dr040.L002
                         Where dr000.L000 = SekkeisyoID AndAlso dr000.L002 = StartID AndAlso
                         dr040.L000 = SekkeisyoID AndAlso dr040.L002 = StartID AndAlso
                         dr000.Is有効行Null AndAlso
                         dr040.Is有効行Null).FirstOrDefault
        ' FirstOrDefault yields Nothing when no valid pair has L002 = StartID; then nothing is
        ' added and intGyo stays unchanged.
        If drResults IsNot Nothing Then

            Dim int行 As Integer
            ' A stored L003 wins; otherwise the shared ByRef counter intGyo is advanced and used.
            ' E.g. with intGyo = 5 and L003 null, both intGyo and 行 become 6 and the caller sees
            ' 6; with L003 = 3, 行 is 3 and intGyo stays 5.
            If drResults.dr000.IsL003Null Then
                intGyo += 1
                int行 = intGyo
            Else
                int行 = drResults.dr000.L003
            End If

            ' Only this starting node gets 行 here; descendants built by KaisoSortedKeihiData carry
            ' Level, parent and 工事費ID but no 行.
            Dim NewEntity As New T_Keihi(drResults.dr040, drResults.dr000) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai,
                                                                                                 .工事費ID = intKojihiID, .行 = int行}
            ' Added before the recursion, so lstKeihi is in pre-order: the starting node precedes
            ' every descendant.
            lstKeihi.Add(NewEntity)

            ' Equals StartID because of the Where filter; it becomes the L004 value that the
            ' children query matches on.
            Dim intNewStartID As Integer = drResults.dr000.L002

            ' Resolves to the overload taking SekkeisyoID and the T tables, so descendants are
            ' filtered by L000 = SekkeisyoID rather than by a class property.
            Call KaisoSortedKeihiData(SekkeisyoID, sekisanID, intNewStartID, intLevel + 1, intKojihiID, NewEntity, tblT040, tblT000, lstKeihi)

            ' The node is linked to its parent only after its subtree is built, and the parent's
            ' children collection is created on the first add.
            If ParentMeisai IsNot Nothing Then
                If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                    ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                End If
                ParentMeisai.ChildrenKeihiMeisai.Add(NewEntity)
            End If

        End If
    End Sub

    ''' <summary>
    ''' 工事費(積算作成時)
    ''' </summary>
    ''' <param name="SekkeisyoID">設計書ID</param>
    ''' <param name="sekisanID">数量書ID</param>
    ''' <param name="StartID">開始ID</param>
    ''' <param name="intLevel">階層</param>
    ''' <param name="intKojihiID">工事費ID</param>
    ''' <param name="intGyo">行数</param>
    ''' <param name="ParentMeisai">親となる経費</param>
    ''' <param name="tblU040">明細テーブル</param>
    ''' <param name="tblU000">名称テーブル</param>
    ''' <param name="lstKeihi">リスト</param>
    Public Sub KaisoSortedSekkeisyoKeihiData(ByVal SekkeisyoID As Integer, ByVal sekisanID As Integer, ByVal StartID As Integer, ByVal intLevel As Integer, ByVal intKojihiID As Integer, ByRef intGyo As Integer, ByVal ParentMeisai As T_Keihi, ByVal tblU040 As U040DataTable, ByVal tblU000 As U000DataTable, ByRef lstKeihi As List(Of T_Keihi))

        '自身の情報を取得
        Dim drResults = (From dr000 As U000Row In tblU000.AsEnumerable
                         Join dr040 As U040Row In tblU040.AsEnumerable
                         On dr000.L002 Equals dr040.L002
                         Where dr000.L000 = SekkeisyoID AndAlso dr000.L002 = StartID AndAlso
                         dr040.L000 = SekkeisyoID AndAlso dr040.L002 = StartID AndAlso
                         dr000.Is有効行Null AndAlso
                         dr040.Is有効行Null).FirstOrDefault
        ' Same steps as the T-table version above, applied to the U000/U040 rows.
        If drResults IsNot Nothing Then

            Dim int行 As Integer
            If drResults.dr000.IsL003Null Then
                intGyo += 1
                int行 = intGyo
            Else
                int行 = drResults.dr000.L003
            End If

            Dim NewEntity As New T_Keihi(drResults.dr040, drResults.dr000) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai,
                                                                                                 .工事費ID = intKojihiID, .行 = int行}
            lstKeihi.Add(NewEntity)

            Dim intNewStartID As Integer = drResults.dr000.L002

            ' Binds to the U-table overload keyed by SekkeisyoID.
            Call KaisoSortedKeihiData(SekkeisyoID, sekisanID, intNewStartID, intLevel + 1, intKojihiID, NewEntity, tblU040, tblU000, lstKeihi)

            If ParentMeisai IsNot Nothing Then
                If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                    ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                End If
                ParentMeisai.ChildrenKeihiMeisai.Add(NewEntity)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Recursively appends every valid row whose L004 equals StartID, scoped by L001 =
    ''' PropKeikakusyoID instead of a passed ID; unlike the other overloads, it sets no 工事費ID.
    ''' </summary>
    Public Sub KaisoSortedKeihiData(ByVal StartID As Integer, ByVal intLevel As Integer, ByVal ParentMeisai As T_Keihi, ByVal tblU040 As U040DataTable, ByVal tblU000 As U000DataTable, ByRef lstKeihi As List(Of T_Keihi))

        ' Requiring L002 > StartID means a child is reached only if its L002 is above its
        ' parent's. Each recursive call therefore gets a strictly larger StartID, so the descent
        ' ends. Order By L003 fixes the sibling order.
        Dim query = From dr000 As U000Row In tblU000.AsEnumerable
                    Join dr040 As U040Row In tblU040.AsEnumerable
                    On dr000.L002 Equals dr040.L002
                    Where dr000.L001 = PropKeikakusyoID AndAlso dr000.L002 > StartID AndAlso
                    dr040.L001 = PropKeikakusyoID AndAlso dr000.L002 > StartID AndAlso
                    dr000.L004 = StartID AndAlso
                          dr000.Is有効行Null AndAlso
                     dr040.Is有効行Null
                          Order By dr000.L003

        ' Siblings run in L003 order, and each sibling's whole subtree is appended before the next
        ' sibling. Example: under StartID 10 are A (L002 11, L003 2) and B (L002 12, L003 1), and
        ' C (L002 13, L004 11) sits under A. The order appended is B, A, C.
        For Each item In query

            Dim NewEntity As New T_Keihi(item.dr040, item.dr000) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai}
            lstKeihi.Add(NewEntity)
            Dim intNewStartID As Integer

            intNewStartID = item.dr000.L002

            ' Level grows by one per depth; an empty query result ends the recursion for that
            ' branch.
            Call KaisoSortedKeihiData(intNewStartID, intLevel + 1, NewEntity, tblU040, tblU000, lstKeihi)

            ' When ParentMeisai is Nothing, the nodes stay only in lstKeihi and no children
            ' collection is touched.
            If ParentMeisai IsNot Nothing Then
                If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                    ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                End If
                ParentMeisai.ChildrenKeihiMeisai.Add(NewEntity)
            End If
        Next

    End Sub


    ''' <summary>
    ''' T-table counterpart scoped by L001 = PropSekkeisyoID; it copies intKojihiID onto every
    ''' descendant.
    ''' </summary>
    Public Sub KaisoSortedKeihiData(ByVal StartID As Integer, ByVal intLevel As Integer, ByVal intKojihiID As Integer, ByVal ParentMeisai As T_Keihi, ByVal tblT040 As T040DataTable, ByVal tblT000 As T000DataTable, ByRef lstKeihi As List(Of T_Keihi))

        Dim query = From dr000 As T000Row In tblT000.AsEnumerable
                    Join dr040 As T040Row In tblT040.AsEnumerable
                    On dr000.L002 Equals dr040.L002
                    Where dr000.L001 = PropSekkeisyoID AndAlso dr000.L002 > StartID AndAlso
                    dr040.L001 = PropSekkeisyoID AndAlso dr000.L002 > StartID AndAlso
                    dr000.L004 = StartID AndAlso
                          dr000.Is有効行Null AndAlso
                     dr040.Is有効行Null
                          Order By dr000.L003

        For Each item In query

            Dim NewEntity As New T_Keihi(item.dr040, item.dr000) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai, .工事費ID = intKojihiID}
            lstKeihi.Add(NewEntity)
            Dim intNewStartID As Integer

            intNewStartID = item.dr000.L002

            Call KaisoSortedKeihiData(intNewStartID, intLevel + 1, intKojihiID, NewEntity, tblT040, tblT000, lstKeihi)

            If ParentMeisai IsNot Nothing Then
                If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                    ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                End If
                ParentMeisai.ChildrenKeihiMeisai.Add(NewEntity)
            End If
        Next

    End Sub
#End Region

#Region "工事費(積算作成時に経費調整を見積書の工事費に合わせて表示する旨示された為追加)"

    ''' <summary>
    ''' Recursive step called by the T-table KaisoSortedSekkeisyoKeihiData. It follows the same
    ''' parent-pointer walk but filters on L000 = SekkeisyoID, and it forwards SekkeisyoID and
    ''' sekisanID unchanged to each level.
    ''' </summary>
    Public Sub KaisoSortedKeihiData(ByVal SekkeisyoID As Integer, ByVal sekisanID As Integer, ByVal StartID As Integer, ByVal intLevel As Integer, ByVal intKojihiID As Integer, ByVal ParentMeisai As T_Keihi, ByVal tblT040 As T040DataTable, ByVal tblT000 As T000DataTable, ByRef lstKeihi As List(Of T_Keihi))

        ' Children are rows under SekkeisyoID whose L004 points at StartID, again limited to L002
        ' > StartID and sorted by L003.
        Dim query = From dr000 As T000Row In tblT000.AsEnumerable
                          Join dr040 As T040Row In tblT040.AsEnumerable
                          On dr000.L002 Equals dr040.L002
                          Where dr000.L000 = SekkeisyoID AndAlso dr000.L002 > StartID AndAlso
                          dr040.L000 = SekkeisyoID AndAlso dr000.L002 > StartID AndAlso
                          dr000.L004 = StartID AndAlso
                                dr000.Is有効行Null AndAlso
                           dr040.Is有効行Null
                                Order By dr000.L003

        For Each item In query

            ' Every descendant inherits intKojihiID, so the whole subtree is tagged with the
            ' starting node's 工事費ID.
            Dim NewEntity As New T_Keihi(item.dr040, item.dr000) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai, .工事費ID = intKojihiID}
            lstKeihi.Add(NewEntity)
            Dim intNewStartID As Integer

            intNewStartID = item.dr000.L002

            Call KaisoSortedKeihiData(SekkeisyoID, sekisanID, intNewStartID, intLevel + 1, intKojihiID, NewEntity, tblT040, tblT000, lstKeihi)

            ' Each child is added after its own recursion, yet siblings still arrive in L003
            ' order, so ParentMeisai's children follow the same sibling order as lstKeihi.
            If ParentMeisai IsNot Nothing Then
                If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                    ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                End If
                ParentMeisai.ChildrenKeihiMeisai.Add(NewEntity)
            End If
        Next

    End Sub

    ''' <summary>
    ''' U-table counterpart of the overload above, called from the U-table
    ''' KaisoSortedSekkeisyoKeihiData.
    ''' </summary>
    Public Sub KaisoSortedKeihiData(ByVal SekkeisyoID As Integer, ByVal sekisanID As Integer, ByVal StartID As Integer, ByVal intLevel As Integer, ByVal intKojihiID As Integer, ByVal ParentMeisai As T_Keihi, ByVal tblU040 As DataSet_Sagyo.U040DataTable, ByVal tblU000 As DataSet_Sagyo.U000DataTable, ByRef lstKeihi As List(Of T_Keihi))

        ' Both rows of a pair must be valid (有効行 null). A 000 row with no valid 040 row sharing
        ' its L002 is dropped, and so is its whole subtree, since recursion never reaches it.
        Dim query = From dr000 As U000Row In tblU000.AsEnumerable
                         Join dr040 As U040Row In tblU040.AsEnumerable
                         On dr000.L002 Equals dr040.L002
                         Where dr000.L000 = SekkeisyoID AndAlso dr000.L002 > StartID AndAlso
                         dr040.L000 = SekkeisyoID AndAlso dr000.L002 > StartID AndAlso
                         dr000.L004 = StartID AndAlso
                               dr000.Is有効行Null AndAlso
                          dr040.Is有効行Null
                               Order By dr000.L003

        For Each item In query

            Dim NewEntity As New T_Keihi(item.dr040, item.dr000) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai, .工事費ID = intKojihiID}
            lstKeihi.Add(NewEntity)
            Dim intNewStartID As Integer

            intNewStartID = item.dr000.L002

            Call KaisoSortedKeihiData(SekkeisyoID, sekisanID, intNewStartID, intLevel + 1, intKojihiID, NewEntity, tblU040, tblU000, lstKeihi)

            ' A node whose query returns no rows never has a children collection created for it
            ' here.
            If ParentMeisai IsNot Nothing Then
                If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                    ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                End If
                ParentMeisai.ChildrenKeihiMeisai.Add(NewEntity)
            End If
        Next

    End Sub
#End Region

End Class
End Namespace
