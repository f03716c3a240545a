' Loads expense-category (経費区分) rows for a design document into a KeihiTyoseiData bundle and turns
' them into the ordered T_Keihi list used for expense adjustment; a third routine adds new-entry
' rows to such a list. Both GetKeihiKubunDataList overloads pick one of four tables from
' SekkeisyoDataTableName and UserKubun and fill it through a typed table adapter. They hand the
' table to KaisoSortedKeihiData to build the list under a top ID, then record the table, a tag
' naming its kind and its largest L011. NewSekkeisyoKeihiTyoseiData fills rows with SekkeisyoNo 0,
' keeps them in the caller's ByRef table so later calls can reuse them, and delegates to
' KaisoSortedKeihiDataForNewSekkeisyoKeihi. Every adapter goes into a ta_ field of the class, so
' each call replaces the adapter stored there by an earlier call.
Imports DORVEVIA.Sentaku.KeihiTyosei.KeihiTyoseiData
Imports DORVEVIA.Sentaku.DataSet_Keihi
Imports System.Data.SqlClient
Imports DORVEVIA.Sentaku.KeihiTyosei.S014TableAdapters
Imports System.Windows.Controls.Primitives
Imports DORVEVIA.Sentaku.DataSet_KeihiTableAdapters

Namespace KeihiTyosei
    Partial Public Class T_KeihiSakusei


        ''' <summary>
        ''' Fills one of the U163, U263, T163 or T263 tables for SekkeisyoNo and KeihikubunID, lets
        ''' KaisoSortedKeihiData build the T_Keihi list under KeihiKubunTopID for KojihiID, and
        ''' returns the table, its kind, the next-ID base and the list together; an empty result
        ''' still yields a list with one placeholder item.
        ''' </summary>
        Public Function GetKeihiKubunDataList(ByVal SekkeisyoNo As Integer,
                         ByVal SekisanNo As Integer,
                         ByVal KojihiID As Integer,
                         ByVal KeihikubunID As String,
                         ByVal UserKubun As String,
                         ByVal KeihiKubunTopID As Integer,
                         ByVal KeihiKubunHensuMei As String) As KeihiTyoseiData

            Dim KeihiKubunDataList As New KeihiTyoseiData
            ' The same value 60 is assigned again in every branch and is passed as the third fill
            ' filter, so all four tables are read with the same 新規状況区分 of 60.
            Dim SinkijoukyouKubun As Short = 60
            Dim qKeihi As List(Of T_Keihi)
            Dim intMaxID As Integer

            ' Only the exact name "U040" selects the U tables on the work MDB connection; every
            ' other value, including an empty name, falls to the T tables, whose connection string
            ' comes from S000TableList.
            Select Case SekkeisyoDataTableName
                Case "U040"
                    Select Case UserKubun
                        Case "標準"

                            qKeihi = New List(Of T_Keihi)
                            SinkijoukyouKubun = 60
                            ta_U163 = New U163TableAdapter

                            ta_U163.Connection.ConnectionString = _SagyoMdbConnectionString

                            Dim tbl = New DataSet_Keihi.U163DataTable
                            ' The fill keeps only rows that match the document number, the
                            ' category ID and SinkijoukyouKubun, so tbl holds just this category's
                            ' rows.
                            ta_U163.FillBy_L000_A000_I000(tbl, SekkeisyoNo, KeihikubunID, SinkijoukyouKubun)

                            ' Starting at KeihiKubunTopID with level 0 and no parent item, the
                            ' helper walks tbl and appends the items to qKeihi; the count check
                            ' after the Select depends on this list.
                            KaisoSortedKeihiData(KeihiKubunTopID, 0, KojihiID, Nothing, tbl, qKeihi)

                            ' DataTable_T163 receives whichever of the four table types was
                            ' filled, and DataKubun is the only record of which one, so code that
                            ' reads the table must check DataKubun before casting it to a typed
                            ' table.
                            KeihiKubunDataList.DataTable_T163 = tbl
                            KeihiKubunDataList.DataKubun = "U163"
                            ' Max on an empty sequence throws, so an empty table gives MaxID 0
                            ' instead; new IDs are then numbered from 1.
                            If tbl.Rows.Count > 0 Then
                                intMaxID = (From a As DataSet_Keihi.U163Row In tbl Select a.L011).Max
                            Else
                                intMaxID = 0
                            End If
                            KeihiKubunDataList.MaxID = intMaxID

                        Case "ﾕｰｻﾞｰ"

                            qKeihi = New List(Of T_Keihi)
                            SinkijoukyouKubun = 60
                            ta_U263 = New U263TableAdapter()

                            ta_U263.Connection.ConnectionString = _SagyoMdbConnectionString

                            Dim tbl = New DataSet_Keihi.U263DataTable
                            ta_U263.FillBy_L000_A000_I000(tbl, SekkeisyoNo, KeihikubunID, SinkijoukyouKubun)

                            KaisoSortedKeihiData(KeihiKubunTopID, 0, KojihiID, Nothing, tbl, qKeihi)

                            KeihiKubunDataList.DataTable_T163 = tbl
                            KeihiKubunDataList.DataKubun = "U263"
                            If tbl.Rows.Count > 0 Then
                                intMaxID = (From a As DataSet_Keihi.U263Row In tbl Select a.L011).Max
                            Else
                                intMaxID = 0
                            End If
                            KeihiKubunDataList.MaxID = intMaxID


                        Case Else
                            ' Only the literal strings 標準 and the half-width ﾕｰｻﾞｰ are accepted;
                            ' any other value, including an empty one, throws with the value in
                            ' the message.
                            Throw New ArgumentException(UserKubun & "に対応した経費区分テーブルはありません。")
                    End Select

                Case Else
                    Select Case UserKubun
                        Case "標準"

                            qKeihi = New List(Of T_Keihi)
                            SinkijoukyouKubun = 60
                            ta_T163 = New T163TableAdapter

                            ' The T branch asks S000TableList for a connection string per table
                            ' name, unlike the U branch, which reuses the single work MDB string.
                            ta_T163.Connection.ConnectionString = Me.S000TableList.GetConnectionString("T163")

                            Dim tbl = New DataSet_Keihi.T163DataTable
                            ta_T163.FillBy_L000_A000_I000(tbl, SekkeisyoNo, KeihikubunID, SinkijoukyouKubun)

                            KaisoSortedKeihiData(KeihiKubunTopID, 0, KojihiID, Nothing, tbl, qKeihi)

                            KeihiKubunDataList.DataTable_T163 = tbl
                            KeihiKubunDataList.DataKubun = "T163"
                            If tbl.Rows.Count > 0 Then
                                intMaxID = (From a As DataSet_Keihi.T163Row In tbl Select a.L011).Max
                            Else
                                intMaxID = 0
                            End If
                            KeihiKubunDataList.MaxID = intMaxID

                        Case "ﾕｰｻﾞｰ"

                            qKeihi = New List(Of T_Keihi)
                            SinkijoukyouKubun = 60
                            ta_T263 = New T263TableAdapter()

                            ta_T263.Connection.ConnectionString = Me.S000TableList.GetConnectionString("T263")

                            Dim tbl = New DataSet_Keihi.T263DataTable
                            ta_T263.FillBy_L000_A000_I000(tbl, SekkeisyoNo, KeihikubunID, SinkijoukyouKubun)

                            KaisoSortedKeihiData(KeihiKubunTopID, 0, KojihiID, Nothing, tbl, qKeihi)

                            KeihiKubunDataList.DataTable_T163 = tbl
                            KeihiKubunDataList.DataKubun = "T263"
                            If tbl.Rows.Count > 0 Then
                                intMaxID = (From a As DataSet_Keihi.T263Row In tbl Select a.L011).Max
                            Else
                                intMaxID = 0
                            End If
                            KeihiKubunDataList.MaxID = intMaxID


                        Case Else
                            Throw New ArgumentException(UserKubun & "に対応した経費区分テーブルはありません。")
                    End Select
            End Select


            ' When the walk found nothing under the top ID, one root item is added so callers
            ' always get a non-empty list; for example, with a largest L011 of 57 and a top ID of
            ' 3, it gets ID 58, parent 3 and row -3.
            If qKeihi.Count = 0 Then
                Dim q As New T_Keihi
                With KeihiKubunDataList
                    ' MaxID is raised before q.ID reads it, so the placeholder takes the next free
                    ' ID and MaxID stays equal to the largest ID in use.
                    .MaxID += 1
                End With

                q.親ID = KeihiKubunTopID
                q.ID = KeihiKubunDataList.MaxID
                ' The row value is the negated top ID, so a top ID of 5 gives row -5.
                q.行 = 0 - KeihiKubunTopID
                q.Level = 0
                q.工事費ID = KojihiID
                q.調整項目名 = KeihiKubunHensuMei
                qKeihi.Add(q)
            End If

            ' The list is stored whether it came from the walk or holds only the placeholder.
            KeihiKubunDataList.T_KeihiList = qKeihi
            KeihiKubunDataList.KeihiKubunID = KeihikubunID

            Return KeihiKubunDataList

        End Function


        ''' <summary>
        ''' Same selection and loading as the overload above, but with no 工事費 filter: the list is
        ''' built without a KojihiID, and the placeholder added when nothing is found leaves 工事費ID
        ''' at its default.
        ''' </summary>
        Public Function GetKeihiKubunDataList(ByVal SekkeisyoNo As Integer,
                         ByVal SekisanNo As Integer,
                         ByVal KeihikubunID As String,
                         ByVal UserKubun As String,
                         ByVal KeihiKubunTopID As Integer,
                         ByVal KeihiKubunHensuMei As String) As KeihiTyoseiData

            Dim KeihiKubunDataList As New KeihiTyoseiData
            Dim SinkijoukyouKubun As Short = 60
            Dim qKeihi As List(Of T_Keihi)
            Dim intMaxID As Integer

            Select Case SekkeisyoDataTableName
                Case "U040"
                    Select Case UserKubun
                        Case "標準"

                            qKeihi = New List(Of T_Keihi)
                            SinkijoukyouKubun = 60
                            ta_U163 = New U163TableAdapter

                            ta_U163.Connection.ConnectionString = _SagyoMdbConnectionString

                            Dim tbl = New DataSet_Keihi.U163DataTable
                            ta_U163.FillBy_L000_A000_I000(tbl, SekkeisyoNo, KeihikubunID, SinkijoukyouKubun)

                            ' This branch calls the five-argument KaisoSortedKeihiData, while the
                            ' other three branches call the six-argument form with 0 as the third
                            ' argument.
                            KaisoSortedKeihiData(KeihiKubunTopID, 0, Nothing, tbl, qKeihi)

                            KeihiKubunDataList.DataTable_T163 = tbl
                            KeihiKubunDataList.DataKubun = "U163"
                            If tbl.Rows.Count > 0 Then
                                intMaxID = (From a As DataSet_Keihi.U163Row In tbl Select a.L011).Max
                            Else
                                intMaxID = 0
                            End If
                            KeihiKubunDataList.MaxID = intMaxID

                        Case "ﾕｰｻﾞｰ"

                            qKeihi = New List(Of T_Keihi)
                            SinkijoukyouKubun = 60
                            ta_U263 = New U263TableAdapter()

                            ta_U263.Connection.ConnectionString = _SagyoMdbConnectionString

                            Dim tbl = New DataSet_Keihi.U263DataTable
                            ta_U263.FillBy_L000_A000_I000(tbl, SekkeisyoNo, KeihikubunID, SinkijoukyouKubun)

                            ' The 0 here fills the KojihiID slot that the first overload fills
                            ' from its parameter.
                            KaisoSortedKeihiData(KeihiKubunTopID, 0, 0, Nothing, tbl, qKeihi)

                            KeihiKubunDataList.DataTable_T163 = tbl
                            KeihiKubunDataList.DataKubun = "U263"
                            If tbl.Rows.Count > 0 Then
                                intMaxID = (From a As DataSet_Keihi.U263Row In tbl Select a.L011).Max
                            Else
                                intMaxID = 0
                            End If
                            KeihiKubunDataList.MaxID = intMaxID


                        Case Else
                            Throw New ArgumentException(UserKubun & "に対応した経費区分テーブルはありません。")
                    End Select

                Case Else
                    Select Case UserKubun
                        Case "標準"

                            qKeihi = New List(Of T_Keihi)
                            SinkijoukyouKubun = 60
                            ta_T163 = New T163TableAdapter

                            ta_T163.Connection.ConnectionString = Me.S000TableList.GetConnectionString("T163")

                            Dim tbl = New DataSet_Keihi.T163DataTable
                            ta_T163.FillBy_L000_A000_I000(tbl, SekkeisyoNo, KeihikubunID, SinkijoukyouKubun)

                            KaisoSortedKeihiData(KeihiKubunTopID, 0, 0, Nothing, tbl, qKeihi)

                            KeihiKubunDataList.DataTable_T163 = tbl
                            KeihiKubunDataList.DataKubun = "T163"
                            If tbl.Rows.Count > 0 Then
                                intMaxID = (From a As DataSet_Keihi.T163Row In tbl Select a.L011).Max
                            Else
                                intMaxID = 0
                            End If
                            KeihiKubunDataList.MaxID = intMaxID

                        Case "ﾕｰｻﾞｰ"

                            qKeihi = New List(Of T_Keihi)
                            SinkijoukyouKubun = 60
                            ta_T263 = New T263TableAdapter()

                            ta_T263.Connection.ConnectionString = Me.S000TableList.GetConnectionString("T263")

                            Dim tbl = New DataSet_Keihi.T263DataTable
                            ta_T263.FillBy_L000_A000_I000(tbl, SekkeisyoNo, KeihikubunID, SinkijoukyouKubun)

                            KaisoSortedKeihiData(KeihiKubunTopID, 0, 0, Nothing, tbl, qKeihi)

                            KeihiKubunDataList.DataTable_T163 = tbl
                            KeihiKubunDataList.DataKubun = "T263"
                            If tbl.Rows.Count > 0 Then
                                intMaxID = (From a As DataSet_Keihi.T263Row In tbl Select a.L011).Max
                            Else
                                intMaxID = 0
                            End If
                            KeihiKubunDataList.MaxID = intMaxID


                        Case Else
                            Throw New ArgumentException(UserKubun & "に対応した経費区分テーブルはありません。")
                    End Select
            End Select


            ' Same fallback as in the first overload: MaxID is raised by one and a level 0 root
            ' item takes that ID, with row set to the negated top ID.
            If qKeihi.Count = 0 Then
                Dim q As New T_Keihi
                With KeihiKubunDataList
                    .MaxID += 1
                End With

                q.親ID = KeihiKubunTopID
                q.ID = KeihiKubunDataList.MaxID
                q.行 = 0 - KeihiKubunTopID
                q.Level = 0
                q.調整項目名 = KeihiKubunHensuMei
                qKeihi.Add(q)
            End If

            ' As above, the returned bundle carries the list, the category ID and the filled table
            ' together.
            KeihiKubunDataList.T_KeihiList = qKeihi
            KeihiKubunDataList.KeihiKubunID = KeihikubunID

            Return KeihiKubunDataList

        End Function



        ''' <summary>
        ''' 【T_Keihiへの新設】
        ''' 新設の経費をT_Keihiテーブルに作成
        ''' T_Keihi系
        ''' T_Kessai系
        ''' T_Kasiduke系
        ''' のレコード作成
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub NewSekkeisyoKeihiTyoseiData(ByVal intKojihiID As Integer,
                                  ByRef intNewID As Integer,
                                  ByVal intGyo As Integer,
                                  ByVal KeihikubunID As String,
                                  ByVal UserKubun As String,
                                  ByVal KeihiKubunMei As String,
                                  ByRef qKeihi As List(Of T_Keihi),
                                  ByRef tblT163 As DataSet_Keihi.T163DataTable,
                                  ByRef tblT263 As DataSet_Keihi.T263DataTable)


            ' Only 60 is ever used here, as in GetKeihiKubunDataList, both as the fill filter and
            ' after the reassignment in each branch.
            Dim SinkijoukyouKubun As Short = 60
            Dim intNewSekisanID As Integer
            ' Keeps the ones digit and multiplies the rest by 100; for example, 23 gives 3 + 2 ×
            ' 100 = 203, which reaches the helper below as 20 + 203 = 223.
            Dim newKojihiID As Integer = (intKojihiID Mod 10) + (intKojihiID \ 10) * 100

            ' qKeihi is ByRef, so a list created here goes back to the caller even if the method
            ' then exits without adding anything.
            If qKeihi Is Nothing Then
                qKeihi = New List(Of T_Keihi)
            End If


            '広島県経費区分の場合には税率区分によって２つの行が作成される
            Select Case UserKubun
                Case "標準"


                    SinkijoukyouKubun = 60
                    ' The table is filled only when the caller passes Nothing, with SekkeisyoNo 0,
                    ' and because it is ByRef the filled table goes back to the caller, so
                    ' repeated calls with the same variable query the database once.
                    If tblT163 Is Nothing Then
                        ta_T163 = New DORVEVIA.Sentaku.DataSet_KeihiTableAdapters.T163TableAdapter
                        tblT163 = New DataSet_Keihi.T163DataTable
                        ta_T163.Connection.ConnectionString = Me.S000TableList.GetConnectionString("T163")
                        ta_T163.FillBy_L000_A000_I000(tblT163, 0, KeihikubunID, SinkijoukyouKubun)
                    End If

                    ' An empty table means the category has no rows at all, which throws, whereas
                    ' a missing name match below only ends the method.
                    If tblT163.Rows.Count = 0 Then
                        Throw New ApplicationException("経費区分が広島県低入札経費調整に対応していません。")
                    End If

                    ' Only rows with a negative L010 whose M010 (the item name) equals the category name can act
                    ' as the top of the new entries; the first such row is used.
                    Dim r = (From a In tblT163 Where CType(a, DataSet_Keihi.T163Row).L010 < 0
                             Where CType(a, DataSet_Keihi.T163Row).M010 = KeihiKubunMei).FirstOrDefault

                    ' No row that both has a negative L010 and carries the category name means no
                    ' new entries are made; the method returns with qKeihi and intNewID as they
                    ' were passed.
                    If r Is Nothing Then
                        Exit Sub
                    End If

                    ' The matched row's negative L010 is passed on as the top ID from which new
                    ' entries are built.
                    intNewSekisanID = r.L010

                    '※親項目KjNo.を56-57でなく60（現在のK040のID列の最大より大きい値であればいいのでは？
                    KaisoSortedKeihiDataForNewSekkeisyoKeihi(intNewSekisanID, 0, intKojihiID, intNewID, 20 + newKojihiID, intGyo, Nothing, tblT163, qKeihi)

                Case "ﾕｰｻﾞｰ"

                    SinkijoukyouKubun = 60
                    ' Same lazy fill as the 標準 branch, here kept in the caller's T263 table.
                    If tblT263 Is Nothing Then
                        ta_T263 = New DORVEVIA.Sentaku.DataSet_KeihiTableAdapters.T263TableAdapter
                        tblT263 = New DataSet_Keihi.T263DataTable
                        ta_T263.Connection.ConnectionString = Me.S000TableList.GetConnectionString("T263")
                        ta_T263.FillBy_L000_A000_I000(tblT263, 0, KeihikubunID, SinkijoukyouKubun)
                    End If

                    ' As above, an empty T263 table throws instead of exiting quietly.
                    If tblT263.Rows.Count = 0 Then
                        Throw New ApplicationException("経費区分に対応する低入札経費調整項目データがありません。")
                    End If

                    Dim r = (From a In tblT263 Where CType(a, DataSet_Keihi.T263Row).L010 < 0
                             Where CType(a, DataSet_Keihi.T263Row).M010 = KeihiKubunMei).FirstOrDefault

                    ' As in the 標準 branch, a missing name match returns without adding any
                    ' entries.
                    If r Is Nothing Then
                        Exit Sub
                    End If
                    intNewSekisanID = r.L010

                    ' Same call as the 標準 branch, now reading the T263 rows, with the converted
                    ' 工事費 value plus 20 and the caller's row number.
                    KaisoSortedKeihiDataForNewSekkeisyoKeihi(intNewSekisanID, 0, intKojihiID, intNewID, 20 + newKojihiID, intGyo, Nothing, tblT263, qKeihi)

                Case Else
                    ' Only 標準 and ﾕｰｻﾞｰ have tables here; any other value throws before any table
                    ' is read.
                    Throw New ArgumentException(UserKubun & "に対応した経費区分テーブルはありません。")

            End Select


        End Sub


    End Class


End Namespace
