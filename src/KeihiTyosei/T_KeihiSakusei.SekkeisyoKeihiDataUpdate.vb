Option Strict On
Option Explicit On

Imports SkClasses.WPFtoolkits.SkDataGrid
Imports DORVEVIA.Sentaku.KeihiTyosei

Namespace KeihiTyosei
Partial Public Class T_KeihiSakusei

    Public Function SekkeisyoKeihiDataUpDate(ByVal SekkeisyoNo As Integer,
                                           ByVal SekisanNo As Integer,
                                           ByVal KeihiTyoseiData As KeihiTyoseiData) As Boolean
        Try
            ' A Nothing DataKubun compares equal to "" in Visual Basic string matching, so it
            ' lands in the "" case and raises the same ArgumentException as an empty value.
            Select Case KeihiTyoseiData.DataKubun
                Case "U040"
                    ' Giving ta_U040 the connection of ta_U000 lets both adapters share the one
                    ' connection opened below, so a single transaction covers the writes to both
                    ' tables.
                    ta_U040.Connection = ta_U000.Connection
                    ' On the new-document path, every item whose 親ID is below 0 is appended under
                    ' parent 20 with fresh L002 numbers. On the existing-document path, items are
                    ' walked per 工事費 and added, updated or deleted against the rows they were
                    ' loaded from.
                    If KeihiTyoseiData.IsNewSekkeisyo Then
                        ' DirectCast throws InvalidCastException unless the tables held by
                        ' KeihiTyoseiData really are the typed U000 and U040 tables.
                        Dim SekkeisyoDataTable_T000 As DataSet_Sagyo.U000DataTable = DirectCast(KeihiTyoseiData.SekkeisyoDataTable_T000, DataSet_Sagyo.U000DataTable)
                        Dim SekkeisyoDataTable_T040 As DataSet_Sagyo.U040DataTable = DirectCast(KeihiTyoseiData.SekkeisyoDataTable_T040, DataSet_Sagyo.U040DataTable)
                        Dim KeihiOwnerID As Integer = KeihiTyoseiData.MaxL002

                        ' The query is deferred and runs only when the loop below walks it.
                        Dim NewJoinKeihiList = From JoinData In KeihiTyoseiData.T_KeihiList
                                               Where JoinData.親ID < 0

                        Dim JoinKeihiList As New List(Of T_Keihi)


                        For Each JoinData As T_Keihi In NewJoinKeihiList
                            Dim NewT040JoinRowData = From dr000 In SekkeisyoDataTable_T000
                                                     Join dr040 In SekkeisyoDataTable_T040
                                                     On dr000.L002 Equals dr040.L002

                            Dim 名称 As String = JoinData.調整項目名
                            Dim 工事費ID As Integer = JoinData.工事費ID

                            ' The counter is advanced before the add, so with MaxL002 = 40 the
                            ' first item is stored as L002 41, and MaxL002 stays the highest
                            ' number handed out so far.
                            KeihiTyoseiData.MaxL002 += 1

                            ' Every item on this path goes under parent 20 with row order 1.
                            ' Parent 20 lies in the 20 to 29 range, so its detail row also gets
                            ' I001 = 1.
                            SekkeisyoKeihiNewDataAdd(SekkeisyoNo, SekisanNo, KeihiTyoseiData.MaxL002, 20, 1, JoinData, SekkeisyoDataTable_T000, SekkeisyoDataTable_T040)

                            ' ID is read right after the add and before the children advance
                            ' MaxL002, so it stays the item's own L002 and becomes the children's
                            ' parent.
                            Dim ID As Integer = KeihiTyoseiData.MaxL002
                            ' The copy carries the newly issued ID instead of JoinData.ID, so the
                            ' linking step below refers to the L002 that is actually stored.
                            JoinKeihiList.Add(New T_Keihi With {.ID = ID, .調整項目名 = JoinData.調整項目名, .工事費ID = JoinData.工事費ID, .調整総括金額 = JoinData.調整総括金額, .DeleteState = JoinData.DeleteState})

                            If JoinData.HasChildMeisai = True Then
                                ' This counter is passed ByRef and raised inside
                                ' SekkeisyoKeihiDataAdd, so sibling children get L003 1, 2, 3.
                                ' MaxL002 is passed ByRef too and rises by one per descendant. For
                                ' example, a top item 41 with two leaf children gives children 42
                                ' and 43 under parent 41, and the next top item starts at 44.
                                Dim 表示順IDx As Integer = 0
                                For Each 子 In JoinData.ChildrenKeihiMeisai
                                    SekkeisyoKeihiDataAdd(SekkeisyoNo, SekisanNo, KeihiTyoseiData.MaxL002, ID, 表示順IDx, 子, SekkeisyoDataTable_T000, SekkeisyoDataTable_T040)
                                Next
                            End If
                        Next

                        ' These tables are read fresh from the database after the in-memory rows
                        ' are built. The L001 key is 80000 plus SekisanNo, so SekisanNo 3 reads
                        ' L001 = 80003.
                        Dim Zendata_T000 As New DataSet_Sagyo.U000DataTable
                        Dim Zendata_T040 As New DataSet_Sagyo.U040DataTable
                        ta_U000.FillBy_L000_L001(Zendata_T000, SekkeisyoNo, 80000 + SekisanNo)
                        ta_U040.FillBy_L000_L001(Zendata_T040, SekkeisyoNo, 80000 + SekisanNo)

                        Dim KoujihiData_T000 As New DataSet_Sagyo.U000DataTable
                        Dim KoujihiData_T040 As New DataSet_Sagyo.U040DataTable
                        ' With one 工事費 or none, these tables stay empty, and their later Update
                        ' writes nothing.
                        If KeihiTyoseiData.KojihiCount > 1 Then
                            ' The L001 bounds are 210000 + SekisanNo and 210300 + SekisanNo
                            ' (SekisanNo 3 gives 210003 and 210303). The U000 read also passes 30
                            ' as its L004 argument.
                            ta_U000.FillBy_L000_MoreThanL001_LessThanL001_L004(KoujihiData_T000, SekkeisyoNo, 210000 + SekisanNo, 210300 + SekisanNo, 30)
                            ta_U040.FillBy_L000_MoreThanL001_LessThanL001(KoujihiData_T040, SekkeisyoNo, 210000 + SekisanNo, 210300 + SekisanNo)
                        End If

                        ' Only the top-level copies collected above are linked. KeihiRenkei runs
                        ' for items of 工事費ID 0 with the 80000-series tables.
                        ' KeihiRenkei_HukusuKojihi runs for every item whenever there are several
                        ' 工事費, so an item of 工事費ID 0 can go through both.
                        For Each Data As T_Keihi In JoinKeihiList
                            If Data.工事費ID = 0 Then KeihiRenkei(Data.ID, Data.工事費ID, Data.調整項目名, Zendata_T000, Zendata_T040)
                            If KeihiTyoseiData.KojihiCount > 1 Then
                                KeihiRenkei_HukusuKojihi(Data.ID, SekisanNo, Data.工事費ID, Data.調整項目名, KoujihiData_T000, KoujihiData_T040)
                            End If
                        Next

                        ' The connection has to be open before BeginTransaction can be called on
                        ' it.
                        Dim dr As System.Data.OleDb.OleDbConnection = ta_U000.Connection
                        dr.Open()

                        '書込み開始
                        Dim tr As System.Data.OleDb.OleDbTransaction = dr.BeginTransaction()
                        Try
                            ' Both adapters are given the same transaction, so all four saves
                            ' below commit or roll back together.
                            ta_U000.Transaction = tr
                            ta_U040.Transaction = tr

                            ' Hierarchy rows are saved before detail rows. The U000 tables read
                            ' for the linking step are saved after them.
                            ta_U000.Update(SekkeisyoDataTable_T000)
                            ta_U040.Update(SekkeisyoDataTable_T040)

                            ta_U000.Update(Zendata_T000)
                            ta_U000.Update(KoujihiData_T000)

                            'コミット
                            tr.Commit()
                        Catch ex As Exception
                            'ロールバック
                            tr.Rollback()
                            ' After the rollback, Throw rethrows the original exception with its
                            ' stack intact, so none of this call's writes persist.
                            Throw
                        Finally
                            ' The connection is closed here whether the commit succeeded or the
                            ' rollback ran.
                            dr.Close()
                        End Try

                    Else
                        ' With no detail table there is nothing to reconcile, so this returns True
                        ' without reading or writing anything.
                        If KeihiTyoseiData.SekkeisyoDataTable_T040 Is Nothing Then Return True

                        ' This starting value is overwritten with R.ID for each new item, so on
                        ' this path new rows keep the ID the item already has instead of taking a
                        ' fresh number.
                        Dim KeihiIndex As Integer = KeihiTyoseiData.MaxL002
                        Dim KeihiList As New List(Of T_Keihi)
                        Dim SekkeisyoDataTable_T000 As DataSet_Sagyo.U000DataTable = DirectCast(KeihiTyoseiData.SekkeisyoDataTable_T000, DataSet_Sagyo.U000DataTable)
                        Dim SekkeisyoDataTable_T040 As DataSet_Sagyo.U040DataTable = DirectCast(KeihiTyoseiData.SekkeisyoDataTable_T040, DataSet_Sagyo.U040DataTable)

                        ' It is declared outside the loops and set again before every add, so each
                        ' add gets the row order worked out for that item.
                        Dim Level0DataYusenHyoujiJyun As Integer = 0
                        ' 工事費 indexes run from 0 to KojihiCount - 1. A count of 0 visits nothing,
                        ' and items whose 工事費ID lies outside that range are never touched.
                        For kojihiIx As Integer = 0 To KeihiTyoseiData.KojihiCount - 1

                            Dim Level0querysource = From KeihiRow In KeihiTyoseiData.T_KeihiList
                                                    Where KeihiRow.工事費ID = kojihiIx

                            ' This counter restarts at 0 for each 工事費 and rises only for new level
                            ' 0 items. Those items get row order 1, 2, 3 in list order, while
                            ' saved level 0 items keep their stored L003.
                            Dim Level0DataYusenHyoujiJyunIx As Integer = 0
                            Dim h As Integer
                            ' ToArray runs the filter once, before any item in the snapshot is
                            ' changed by the add, update or delete calls.
                            For Each R As T_Keihi In Level0querysource.ToArray
                                ' An item with no hierarchy row has never been saved. If it is not
                                ' marked deleted it is added. If it is marked deleted, Continue
                                ' For skips it, so it is neither written nor listed for linking.
                                If R.OriginalSekkeisyoKaisoDataRow Is Nothing Then
                                    If R.DeleteState = False Then
                                        KeihiIndex = R.ID
                                        If R.Level = 0 Then
                                            ' A new top-level item hangs under 20 plus the 工事費
                                            ' index, so index 2 gives parent 22. Nested items use
                                            ' their own 親ID and 表示順 instead.
                                            h = 20 + kojihiIx
                                            Level0DataYusenHyoujiJyunIx += 1
                                            Level0DataYusenHyoujiJyun = Level0DataYusenHyoujiJyunIx
                                        Else
                                            h = R.親ID
                                            Level0DataYusenHyoujiJyun = R.表示順
                                        End If

                                        SekkeisyoKeihiNewDataAdd(SekkeisyoNo, SekisanNo, KeihiIndex, _
                                                              h, _
                                                              Level0DataYusenHyoujiJyun, _
                                                              R, SekkeisyoDataTable_T000, SekkeisyoDataTable_T040)
                                    Else
                                        Continue For
                                    End If
                                Else

                                    ' For a saved item marked deleted, both its hierarchy row and
                                    ' its detail row are marked Deleted. The rows stay in the
                                    ' tables until the saves below remove them from the database.
                                    If R.DeleteState Then
                                        R.OriginalSekkeisyoKaisoDataRow.Delete()
                                        R.OriginalSekkeisyoMeisaiDataRow.Delete()
                                    Else
                                        ' A saved item that remains is copied into its existing
                                        ' rows in place, which leaves those rows Modified wherever
                                        ' a value differs.
                                        SekkeisyoKeihiDataRowUpdate(R)
                                    End If
                                End If
                                ' Level 0 items of this 工事費 reach this line whether they are new,
                                ' updated or deleted. Their copies carry DeleteState into the
                                ' linking step.
                                If R.Level = 0 Then KeihiList.Add(New T_Keihi With {.ID = R.ID, .調整項目名 = R.調整項目名, .工事費ID = R.工事費ID, .調整総括金額 = R.調整総括金額, .DeleteState = R.DeleteState})
                            Next

                        Next

                        ' As on the new-document path, the 80000-series tables are read after the
                        ' in-memory edits, and their L001 is 80000 plus SekisanNo.
                        Dim Zendata_T000 As New DataSet_Sagyo.U000DataTable
                        Dim Zendata_T040 As New DataSet_Sagyo.U040DataTable
                        ta_U000.FillBy_L000_L001(Zendata_T000, SekkeisyoNo, 80000 + SekisanNo)
                        ta_U040.FillBy_L000_L001(Zendata_T040, SekkeisyoNo, 80000 + SekisanNo)

                        Dim KoujihiData_T000 As New DataSet_Sagyo.U000DataTable
                        Dim KoujihiData_T040 As New DataSet_Sagyo.U040DataTable
                        ' The range tables are filled only when there are several 工事費; otherwise
                        ' their save writes nothing.
                        If KeihiTyoseiData.KojihiCount > 1 Then
                            ta_U000.FillBy_L000_MoreThanL001_LessThanL001_L004(KoujihiData_T000, SekkeisyoNo, 210000 + SekisanNo, 210300 + SekisanNo, 30)
                            ta_U040.FillBy_L000_MoreThanL001_LessThanL001(KoujihiData_T040, SekkeisyoNo, 210000 + SekisanNo, 210300 + SekisanNo)
                        End If

                        ' Linking runs over level 0 items only, with the same rule as on the
                        ' new-document path.
                        For Each Data As T_Keihi In KeihiList
                            If Data.工事費ID = 0 Then KeihiRenkei(Data.ID, Data.工事費ID, Data.調整項目名, Zendata_T000, Zendata_T040)
                            If KeihiTyoseiData.KojihiCount > 1 Then
                                KeihiRenkei_HukusuKojihi(Data.ID, SekisanNo, Data.工事費ID, Data.調整項目名, KoujihiData_T000, KoujihiData_T040)
                            End If

                        Next

                        Dim dr As System.Data.OleDb.OleDbConnection = ta_U000.Connection
                        ' Open must precede BeginTransaction, and the Finally below closes the
                        ' connection again.
                        dr.Open()

                        '書込み開始
                        Dim tr As System.Data.OleDb.OleDbTransaction = dr.BeginTransaction()
                        Try
                            ta_U000.Transaction = tr
                            ta_U040.Transaction = tr

                            ' On this path the linking tables are saved before the hierarchy
                            ' table, and detail rows are written one by one afterwards instead of
                            ' through one adapter Update.
                            ta_U000.Update(Zendata_T000)
                            ta_U000.Update(KoujihiData_T000)
                            ta_U000.Update(SekkeisyoDataTable_T000)
                            ' One command object is reused for every modified row. Only its text
                            ' and its transaction are set per row.
                            Dim updateCmd As OleDb.OleDbCommand = GetUpdateCommand(ta_U040.Adapter)
                            ' ToArray takes a copy of the row list. Rows marked Deleted are still
                            ' present in the table, so they are visited too.
                            For Each dr040 As DataSet_Sagyo.U040Row In SekkeisyoDataTable_T040.ToArray()
                                Select Case dr040.RowState
                                    Case DataRowState.Unchanged
                                        'does nothing
                                    Case DataRowState.Added
                                        ' Added rows go through the adapter's insert, one row at a
                                        ' time.
                                        ta_U040.Update(dr040)
                                    Case DataRowState.Deleted
                                        ' Deleted rows go through the adapter's delete, one row at
                                        ' a time.
                                        ta_U040.Update(dr040)
                                    ' Modified rows bypass the adapter. The current values of
                                    ' A011, A012, A014, C010, C012 and M032 go into command text
                                    ' built by GetKeihiT040UpdateCommandText, keyed by the table
                                    ' name, SekkeisyoNo, SekisanNo and L002.
                                    Case DataRowState.Modified
                                        ' A null column is passed as Nothing rather than DBNull,
                                        ' so the text builder receives Nothing for that value.
                                        Dim A011 As String = Nothing
                                        If dr040.IsNull("A011") = False Then A011 = CStr(dr040("A011"))
                                        Dim A012 As String = Nothing
                                        If dr040.IsNull("A012") = False Then A012 = CStr(dr040("A012"))
                                        Dim A014 As String = Nothing
                                        If dr040.IsNull("A014") = False Then A014 = CStr(dr040("A014"))
                                        Dim C010 As Decimal? = Nothing
                                        If dr040.IsNull("C010") = False Then C010 = DirectCast(dr040("C010"), Decimal?)
                                        Dim C012 As Decimal? = Nothing
                                        If dr040.IsNull("C012") = False Then C012 = DirectCast(dr040("C012"), Decimal?)
                                        Dim M032 As String = Nothing
                                        If dr040.IsNull("M032") = False Then M032 = CStr(dr040("M032"))
                                        updateCmd.CommandText = GetKeihiT040UpdateCommandText(SekkeisyoDataTableName, SekkeisyoNo, SekisanNo, _
                                             dr040.L002, A011, A012, A014, C010, C012, M032)
                                        ' The command must carry the pending transaction to run on
                                        ' this connection, and carrying it also puts the row
                                        ' inside the commit or rollback.
                                        updateCmd.Transaction = tr
                                        ' An update that affects no row counts as a failure. The
                                        ' exception names the table, the document, the estimate
                                        ' number, L002 and A011, and the Catch below rolls
                                        ' everything back.
                                        If updateCmd.ExecuteNonQuery <= 0 Then
                                            Throw New ApplicationException("データの書き込みができませんでした。" & vbCrLf & _
                                                           String.Format("テーブル名={0} ,設計書ID={1} ,積算No={2} ,明細ID={3} ,調整項目明細名={4}", _
                                                            SekkeisyoDataTableName, SekkeisyoNo, SekisanNo, _
                                                            dr040.L002, dr040("A011")))
                                        End If
                                End Select
                            Next

                            'コミット
                            tr.Commit()
                        Catch ex As Exception
                            'ロールバック
                            tr.Rollback()
                            ' After the rollback the original exception is rethrown, so the caller
                            ' sees the failure and none of the writes.
                            Throw
                        Finally
                            dr.Close()
                        End Try
                    End If

                ' This case follows the same steps as the U040 case, against the DataSet_Sekkeisyo
                ' tables with ta_T000 and ta_T040.
                Case "T040"
                    ' Sharing the T000 adapter's connection lets one transaction cover the writes
                    ' to both tables.
                    ta_T040.Connection = ta_T000.Connection
                    If KeihiTyoseiData.IsNewSekkeisyo Then
                        Dim SekkeisyoDataSet As New DataSet_Sekkeisyo
                        ' DirectCast requires these to be the typed T000 and T040 tables.
                        Dim SekkeisyoDataTable_T000 As DataSet_Sekkeisyo.T000DataTable = DirectCast(KeihiTyoseiData.SekkeisyoDataTable_T000, DataSet_Sekkeisyo.T000DataTable)
                        Dim SekkeisyoDataTable_T040 As DataSet_Sekkeisyo.T040DataTable = DirectCast(KeihiTyoseiData.SekkeisyoDataTable_T040, DataSet_Sekkeisyo.T040DataTable)
                        Dim KeihiOwnerID As Integer = KeihiTyoseiData.MaxL002

                        Dim NewJoinKeihiList = From JoinData In KeihiTyoseiData.T_KeihiList
                                               Where JoinData.親ID < 0

                        Dim JoinKeihiList As New List(Of T_Keihi)


                        ' Numbering matches the U040 new-document path: each item goes under
                        ' parent 20 and takes MaxL002 + 1, and its children are numbered through
                        ' the ByRef counters.
                        For Each JoinData As T_Keihi In NewJoinKeihiList
                            Dim NewT040JoinRowData = From dr000 In SekkeisyoDataTable_T000
                                                     Join dr040 In SekkeisyoDataTable_T040
                                                     On dr000.L002 Equals dr040.L002

                            Dim 名称 As String = JoinData.調整項目名
                            Dim 工事費ID As Integer = JoinData.工事費ID

                            KeihiTyoseiData.MaxL002 += 1

                            SekkeisyoKeihiNewDataAdd(SekkeisyoNo, SekisanNo, KeihiTyoseiData.MaxL002, 20, 1, JoinData, SekkeisyoDataTable_T000, SekkeisyoDataTable_T040)

                            ' Read before the children raise MaxL002, so it stays the parent's own
                            ' L002.
                            Dim ID As Integer = KeihiTyoseiData.MaxL002
                            JoinKeihiList.Add(New T_Keihi With {.ID = ID, .調整項目名 = JoinData.調整項目名, .工事費ID = JoinData.工事費ID, .調整総括金額 = JoinData.調整総括金額, .DeleteState = JoinData.DeleteState})

                            If JoinData.HasChildMeisai = True Then
                                ' Passed ByRef, so sibling children get L003 1, 2, 3.
                                Dim 表示順IDx As Integer = 0
                                For Each 子 In JoinData.ChildrenKeihiMeisai
                                    SekkeisyoKeihiDataAdd(SekkeisyoNo, SekisanNo, KeihiTyoseiData.MaxL002, ID, 表示順IDx, 子, SekkeisyoDataTable_T000, SekkeisyoDataTable_T040)
                                Next
                            End If
                        Next

                        Dim Zendata_T000 As New DataSet_Sekkeisyo.T000DataTable
                        Dim Zendata_T040 As New DataSet_Sekkeisyo.T040DataTable
                        ' The 80000-series tables are read fresh after the in-memory rows are
                        ' built.
                        ta_T000.FillBy_L000_L001(Zendata_T000, SekkeisyoNo, 80000 + SekisanNo)
                        ta_T040.FillBy_L000_L001(Zendata_T040, SekkeisyoNo, 80000 + SekisanNo)

                        Dim KoujihiData_T000 As New DataSet_Sekkeisyo.T000DataTable
                        Dim KoujihiData_T040 As New DataSet_Sekkeisyo.T040DataTable
                        ' The range tables are read only for several 工事費; otherwise they stay
                        ' empty.
                        If KeihiTyoseiData.KojihiCount > 1 Then
                            ta_T000.FillBy_L000_MoreThanL001_LessThanL001_L004(KoujihiData_T000, SekkeisyoNo, 210000 + SekisanNo, 210300 + SekisanNo, 30)
                            ta_T040.FillBy_L000_MoreThanL001_LessThanL001(KoujihiData_T040, SekkeisyoNo, 210000 + SekisanNo, 210300 + SekisanNo)
                        End If

                        ' Linking covers only the new top-level copies, with KeihiRenkei for 工事費ID
                        ' 0 and KeihiRenkei_HukusuKojihi for every item when there are several
                        ' 工事費.
                        For Each Data As T_Keihi In JoinKeihiList
                            If Data.工事費ID = 0 Then KeihiRenkei(Data.ID, Data.工事費ID, Data.調整項目名, Zendata_T000, Zendata_T040)
                            If KeihiTyoseiData.KojihiCount > 1 Then
                                KeihiRenkei_HukusuKojihi(Data.ID, SekisanNo, Data.工事費ID, Data.調整項目名, KoujihiData_T000, KoujihiData_T040)
                            End If
                        Next

                        Dim dr As System.Data.OleDb.OleDbConnection = ta_T000.Connection
                        ' The connection is opened so a transaction can begin on it.
                        dr.Open()

                        '書込み開始
                        Dim tr As System.Data.OleDb.OleDbTransaction = dr.BeginTransaction()
                        Try
                            ta_T000.Transaction = tr
                            ta_T040.Transaction = tr

                            ' Hierarchy rows are saved before detail rows, then the T000 tables
                            ' used for linking.
                            ta_T000.Update(SekkeisyoDataTable_T000)
                            ta_T040.Update(SekkeisyoDataTable_T040)

                            ta_T000.Update(Zendata_T000)
                            ta_T000.Update(KoujihiData_T000)

                            'コミット
                            tr.Commit()
                        Catch ex As Exception
                            'ロールバック
                            tr.Rollback()
                            ' The rollback has undone every save, and the original exception goes
                            ' to the caller.
                            Throw
                        Finally
                            dr.Close()
                        End Try

                    Else
                        ' Returns True without any reads or writes when there is no T040 table.
                        If KeihiTyoseiData.SekkeisyoDataTable_T040 Is Nothing Then Return True

                        Dim KeihiList As New List(Of T_Keihi)
                        Dim SekkeisyoDataTable_T000 As DataSet_Sekkeisyo.T000DataTable = DirectCast(KeihiTyoseiData.SekkeisyoDataTable_T000, DataSet_Sekkeisyo.T000DataTable)
                        Dim SekkeisyoDataTable_T040 As DataSet_Sekkeisyo.T040DataTable = DirectCast(KeihiTyoseiData.SekkeisyoDataTable_T040, DataSet_Sekkeisyo.T040DataTable)
                        ' As in the U040 case, each new item replaces this value with its own
                        ' R.ID.
                        Dim KeihiIndex As Integer = KeihiTyoseiData.MaxL002

                        Dim Level0DataYusenHyoujiJyun As Integer = 0
                        ' A KojihiCount of 0 visits nothing, and items outside the 0 to
                        ' KojihiCount - 1 range are never touched.
                        For kojihiIx As Integer = 0 To KeihiTyoseiData.KojihiCount - 1

                            Dim Level0querysource = From KeihiRow In KeihiTyoseiData.T_KeihiList
                                                    Where KeihiRow.工事費ID = kojihiIx

                            ' This counter restarts per 工事費 and counts only new level 0 items.
                            Dim Level0DataYusenHyoujiJyunIx As Integer = 0
                            Dim h As Integer
                            For Each R As T_Keihi In Level0querysource.ToArray
                                If R.OriginalSekkeisyoKaisoDataRow Is Nothing Then
                                    If R.DeleteState = False Then
                                        KeihiIndex = R.ID
                                        If R.Level = 0 Then
                                            ' A new top-level item goes under 20 plus the 工事費
                                            ' index; nested items keep their own 親ID and 表示順.
                                            h = 20 + kojihiIx
                                            Level0DataYusenHyoujiJyunIx += 1
                                            Level0DataYusenHyoujiJyun = Level0DataYusenHyoujiJyunIx
                                        Else
                                            h = R.親ID
                                            Level0DataYusenHyoujiJyun = R.表示順
                                        End If

                                        SekkeisyoKeihiNewDataAdd(SekkeisyoNo, SekisanNo, KeihiIndex, _
                                                              h, _
                                                              Level0DataYusenHyoujiJyun, _
                                                              R, SekkeisyoDataTable_T000, SekkeisyoDataTable_T040)
                                    Else
                                        ' An unsaved item marked deleted is dropped, so it is
                                        ' neither written nor linked.
                                        Continue For
                                    End If
                                Else

                                    ' Both rows of a saved, deleted item are marked Deleted and
                                    ' removed from the database by the saves below.
                                    If R.DeleteState Then
                                        R.OriginalSekkeisyoKaisoDataRow.Delete()
                                        R.OriginalSekkeisyoMeisaiDataRow.Delete()
                                    Else
                                        ' The remaining saved items are updated in their existing
                                        ' rows.
                                        SekkeisyoKeihiDataRowUpdate(R)
                                    End If
                                End If
                                ' Level 0 items reach this line whether new, updated or deleted.
                                If R.Level = 0 Then KeihiList.Add(New T_Keihi With {.ID = R.ID, .調整項目名 = R.調整項目名, .工事費ID = R.工事費ID, .調整総括金額 = R.調整総括金額, .DeleteState = R.DeleteState})
                            Next

                        Next

                        Dim Zendata_T000 As New DataSet_Sekkeisyo.T000DataTable
                        Dim Zendata_T040 As New DataSet_Sekkeisyo.T040DataTable
                        ' Read after the edits so the linking step sees stored data for L001 =
                        ' 80000 + SekisanNo.
                        ta_T000.FillBy_L000_L001(Zendata_T000, SekkeisyoNo, 80000 + SekisanNo)
                        ta_T040.FillBy_L000_L001(Zendata_T040, SekkeisyoNo, 80000 + SekisanNo)

                        Dim KoujihiData_T000 As New DataSet_Sekkeisyo.T000DataTable
                        Dim KoujihiData_T040 As New DataSet_Sekkeisyo.T040DataTable
                        If KeihiTyoseiData.KojihiCount > 1 Then
                            ta_T000.FillBy_L000_MoreThanL001_LessThanL001_L004(KoujihiData_T000, SekkeisyoNo, 210000 + SekisanNo, 210300 + SekisanNo, 30)
                            ta_T040.FillBy_L000_MoreThanL001_LessThanL001(KoujihiData_T040, SekkeisyoNo, 210000 + SekisanNo, 210300 + SekisanNo)
                        End If

                        For Each Data As T_Keihi In KeihiList
                            If Data.工事費ID = 0 Then KeihiRenkei(Data.ID, Data.工事費ID, Data.調整項目名, Zendata_T000, Zendata_T040)
                            If KeihiTyoseiData.KojihiCount > 1 Then
                                KeihiRenkei_HukusuKojihi(Data.ID, SekisanNo, Data.工事費ID, Data.調整項目名, KoujihiData_T000, KoujihiData_T040)
                            End If

                        Next

                        Dim dr As System.Data.OleDb.OleDbConnection = ta_T000.Connection
                        dr.Open()

                        '書込み開始
                        Dim tr As System.Data.OleDb.OleDbTransaction = dr.BeginTransaction()
                        Try
                            ta_T000.Transaction = tr
                            ta_T040.Transaction = tr

                            ' Unlike the U040 case, the hierarchy table is saved before the two
                            ' linking tables. Detail rows follow one by one.
                            ta_T000.Update(SekkeisyoDataTable_T000)
                            ta_T000.Update(Zendata_T000)
                            ta_T000.Update(KoujihiData_T000)
                            Dim updateCmd As OleDb.OleDbCommand = GetUpdateCommand(ta_T040.Adapter)
                            ' The copied row list still includes rows marked Deleted.
                            For Each dr040 As DataSet_Sekkeisyo.T040Row In SekkeisyoDataTable_T040.ToArray()
                                Select Case dr040.RowState
                                    Case DataRowState.Unchanged
                                        'does nothing
                                    Case DataRowState.Added
                                        ta_T040.Update(dr040)
                                    Case DataRowState.Deleted
                                        ta_T040.Update(dr040)
                                    ' Modified rows are written through command text built from
                                    ' the current column values and L002, not through the adapter.
                                    Case DataRowState.Modified
                                        Dim A011 As String = Nothing
                                        If dr040.IsNull("A011") = False Then A011 = CStr(dr040("A011"))
                                        Dim A012 As String = Nothing
                                        If dr040.IsNull("A012") = False Then A012 = CStr(dr040("A012"))
                                        Dim A014 As String = Nothing
                                        If dr040.IsNull("A014") = False Then A014 = CStr(dr040("A014"))
                                        Dim C010 As Decimal? = Nothing
                                        If dr040.IsNull("C010") = False Then C010 = DirectCast(dr040("C010"), Decimal?)
                                        Dim C012 As Decimal? = Nothing
                                        If dr040.IsNull("C012") = False Then C012 = DirectCast(dr040("C012"), Decimal?)
                                        Dim M032 As String = Nothing
                                        If dr040.IsNull("M032") = False Then M032 = CStr(dr040("M032"))
                                        updateCmd.CommandText = GetKeihiT040UpdateCommandText(SekkeisyoDataTableName, SekkeisyoNo, SekisanNo, _
                                             dr040.L002, A011, A012, A014, C010, C012, M032)
                                        ' The reused command must carry the pending transaction to
                                        ' run on this connection.
                                        updateCmd.Transaction = tr
                                        ' A write that affects no row raises an exception and
                                        ' triggers the rollback below.
                                        If updateCmd.ExecuteNonQuery <= 0 Then
                                            Throw New ApplicationException("データの書き込みができませんでした。" & vbCrLf & _
                                                           String.Format("テーブル名={0} ,設計書ID={1} ,積算No={2} ,明細ID={3} ,調整項目明細名={4}", _
                                                            SekkeisyoDataTableName, SekkeisyoNo, SekisanNo, _
                                                            dr040.L002, dr040("A011")))
                                        End If
                                End Select
                            Next

                            'コミット
                            tr.Commit()
                        Catch ex As Exception
                            'ロールバック
                            tr.Rollback()
                            ' The original exception is rethrown after the rollback.
                            Throw
                        Finally
                            ' The connection is closed on success and on failure alike.
                            dr.Close()
                        End Try
                    End If

                Case ""
                    ' An empty table name stops the save before any table is touched.
                    Throw New ArgumentException("保存するテーブルが指定されていません。")
                Case Else
                    ' The unsupported DataKubun value is put into the message, and nothing is
                    ' written.
                    Throw New ArgumentException(CStr(KeihiTyoseiData.DataKubun) & "は対応していないテーブルです。")
            End Select

        Catch ex As Exception
            ' The outer handler rethrows unchanged, so every exception reaches the caller as it
            ' was raised.
            Throw
        End Try
        ' Reached after either case finishes normally. A failure never produces False; it always
        ' surfaces as an exception.
        Return True
    End Function

End Class
End Namespace
