' Builds the hierarchical detail list that the price-adjustment screens work on, and writes
' adjusted and selected prices back to the database. QueryKaisoSyori takes flat estimate rows,
' picks the top rows under ParentID, then walks down level by level, giving each child its
' parent's path, quantities and a shared base-price cache. That cache calls back into GetKisoTanka
' and GetSonryoTanka, which look up preferred price tables in KihonData_T031, so that property
' should be set before the rows' prices are read. The GetGroupItiranhyoList overloads merge rows
' with equal LinkHanteiData, and TyoseiTankaUpdate writes adjusted prices for every member of a
' merged row. Every data access reads DataTableName: "U040" picks the U-tables on ta_U_Sekkeisyo,
' and any other value picks the T-tables on ta_T_Sekkeisyo.
Imports System.Data.OleDb
Imports DORVEVIA.Sentaku.算定モジュール
Imports DORVEVIA.Sentaku.TankaTyosei

Public Class MeisaiForTankaTyouseiListSakusei
    Inherits ItiranhyoListSakusei

    ''' <summary>
    ''' Created by whichever of GetKisoTanka or GetSonryoTanka runs first, using CtSysPath, and then
    ''' shared by both lookups.
    ''' </summary>
    Private clsTankaSakusei As TankaSakusei
    ''' <summary>
    ''' Holds the preferred base-price and result-price table lists. When it is Nothing, both
    ''' lookups throw internally and return a bare price object that carries only its ID.
    ''' </summary>
    Private _KihonData_T031 As T_KihonJoho_T031
    ''' <summary>
    ''' Filled only by T042DataTableLoad, and Nothing until that has run.
    ''' </summary>
    Private _T042DataTable As DataTable
    ''' <summary>
    ''' Does not set CtSysPath here, so a TankaSakusei built later gets whatever CtSysPath holds at
    ''' that time.
    ''' </summary>
    Sub New()
    End Sub

    Sub New(ByVal AppPath As String)
        MyBase.New(AppPath)
        ' The TankaSakusei instances created lazily by the price lookups receive this path.
        CtSysPath = AppPath
    End Sub

    Public Property KihonData_T031 As T_KihonJoho_T031
        Get
            Return _KihonData_T031
        End Get
        Set(value As T_KihonJoho_T031)
            _KihonData_T031 = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only, so callers refresh it through T042DataTableLoad.
    ''' </summary>
    Public ReadOnly Property T042DataTable As DataTable
        Get
            Return _T042DataTable
        End Get
    End Property

    ''' <summary>
    ''' Seeds one level of rows under ParentID, then repeatedly joins rows whose L004 equals a
    ''' previous level's L002, one level per pass. The seed rows act only as parents: the result
    ''' holds the rows from level StartLv+1 downward.
    ''' </summary>
    Public Function QueryKaisoSyori(ByVal ParentID As Integer, StartLv As Integer, TyokoType As Integer, lstSekkeisyo As IEnumerable(Of T_ItiranhyoList)) As IEnumerable(Of T_MeisaiForTankaTyousei)
        '結果
        Dim lstResult As IEnumerable(Of T_MeisaiForTankaTyousei)
        Try

            ''基準単価のキャッシュ
            Dim KijunTankas As New TankaTyosei.T_kijunTankas
            KijunTankas.GetKisoTankaDelegate = AddressOf GetKisoTanka
            KijunTankas.GetSonryoTankaDelegate = AddressOf GetSonryoTanka


            ' With hierarchy processing off, the input is returned as it is. Every element must
            ' then already be a T_MeisaiForTankaTyousei, or the cast fails when the caller
            ' enumerates.
            If KaisoSyoriMode = False Then
                Return lstSekkeisyo.Cast(Of T_MeisaiForTankaTyousei)()
            End If

            Dim KaisoHeader As String

            ' Only {0}, the header prefix, is used for ParentID 0 to 2, so the row's own name is
            ' dropped. For example, prefix "A-" with ParentID 0 gives "A-直". Any other ParentID
            ' uses "{1}" and keeps only the row's name.
            Select Case ParentID
                Case 0
                    KaisoHeader = "{0}直" '工事費
                Case 1
                    KaisoHeader = "{0}共" '共通仮設費
                Case 2
                    KaisoHeader = "{0}経費" '現場管理費
                Case Else

                    KaisoHeader = "{1}"
            End Select


            ' Rows with L004 = 0 are the top headers, and their L002 values key the prefix
            ' dictionary below.
            Dim KaisoHeader2 = lstSekkeisyo.Where(Function(a) a.L004 = 0).ToArray
            Dim dicKaisoHeader As New Dictionary(Of Integer, String)
            ' Each header is registered under L002, L002+10 and L002+20, so header 100 covers 100,
            ' 110 and 120. If two headers produce the same key, Add throws and the whole call
            ' returns an empty list.
            If KaisoHeader2.Count > 1 AndAlso ParentID < 3 Then
                For Each row In KaisoHeader2
                    dicKaisoHeader.Add(row.L002, row.名称_編集 + "-")
                    dicKaisoHeader.Add(row.L002 + 10, row.名称_編集 + "-")
                    dicKaisoHeader.Add(row.L002 + 20, row.名称_編集 + "-")
                Next
            Else
                For Each row In KaisoHeader2
                    dicKaisoHeader.Add(row.L002, "")
                    dicKaisoHeader.Add(row.L002 + 10, "")
                    dicKaisoHeader.Add(row.L002 + 20, "")
                Next

            End If


            '####################################################################
            'レベル2の明細を生成する[after逆転Ver]
            '####################################################################

            Dim lstResult2 As IEnumerable(Of T_MeisaiForTankaTyousei)
            ' Keeps non-"W" rows under ParentID whose L002 is below 300 and whose last two digits
            ' are 10 to 39. For example, 112 is kept, while 105 and 140 are dropped. Each kept
            ' L002 must exist in dicKaisoHeader, or the lookup throws when the query runs and the
            ' call returns an empty list.
            lstResult2 = lstSekkeisyo.Where(Function(a) a.L004 = ParentID AndAlso a.L002 < 300 AndAlso a.L002 Mod 100 >= 10 AndAlso a.L002 Mod 100 < 40).Where(Function(a) a.区分 <> "W").
                Select(Function(a)
                           Dim b As New T_MeisaiForTankaTyousei
                           b.L000 = a.L000
                           b.L001 = a.L001
                           b.L002 = a.L002
                           b.L004 = ParentID
                           b.L005 = a.L005
                           b.コード = a.コード
                           b.名称 = String.Format(KaisoHeader, dicKaisoHeader(a.L002), a.名称)
                           b.規格 = a.規格
                           b.区分 = a.区分
                           b.数量 = a.数量
                           b.OriginalDataRow = a.OriginalDataRow
                           b.単価 = a.単価
                           b.金額 = a.金額
                           b.備考 = a.備考
                           ' Root rows get the fixed parent class "A", and deeper rows copy their
                           ' parent's 区分 instead.
                           b.Oya_A006 = "A"
                           b.A052 = a.A052
                           b.明細備考 = a.明細備考
                           b.M900 = a.M900
                           b.階層文字列 = ""
                           ' Parent quantities of 1 and 総括数量 equal to the row's own 数量 make the
                           ' roots neutral multipliers for the children computed below.
                           b.Level = StartLv
                           b.Tyokukou = TyokoType
                           b.T_T041 = Me.T041Data
                           b.RootL002 = a.L002
                           ' The root name is the header prefix without its trailing "-", so it is
                           ' empty when headers got "" above.
                           b.RootMeisyo = dicKaisoHeader(a.L002).TrimEnd("-")
                           b.親総括数量 = 1
                           b.親算定数量 = 1
                           b.総括数量 = a.数量
                           b.KijunTankaData = KijunTankas
                           b.C013 = a.C013
                           Return b
                       End Function)


            Dim lstsub As IEnumerable(Of T_MeisaiForTankaTyousei)


            ' The level counter also caps the loop, so there are at most 999 - StartLv passes even
            ' if the L002/L004 links form a cycle.
            Dim loopLevel As Integer = StartLv
            '#################################
            '入力済みのレベル3の明細を生成する(Level=0の場合複数＆基準点があり)[after逆転Ver]
            '#################################
            While lstResult2.Count > 0 AndAlso loopLevel < 999
                ' Matches only L004 against the previous level's L002. Rows with no parent in that
                ' level, and "W" rows, are dropped from this pass.
                lstsub = lstSekkeisyo.GroupJoin(lstResult2,
                                        Function(a) a.L004,
                                        Function(b) b.L002,
                                        Function(a, b) New With {.a = a, .g = b}).
                                        Where(Function(a) a.g.Count > 0 AndAlso a.a.区分 <> "W").
                                        Select(Function(a)
                                                   Dim b As New T_MeisaiForTankaTyousei
                                                   b.L000 = a.a.L000
                                                   b.L001 = a.a.L001
                                                   b.L002 = a.a.L002
                                                   b.L004 = a.a.L004
                                                   b.L005 = a.a.L005
                                                   b.コード = a.a.コード
                                                   b.名称 = a.a.名称
                                                   b.規格 = a.a.規格
                                                   b.区分 = a.a.区分
                                                   b.数量 = a.a.数量
                                                   b.OriginalDataRow = a.a.OriginalDataRow
                                                   b.単価 = a.a.単価
                                                   b.金額 = a.a.金額
                                                   b.備考 = a.a.備考
                                                   b.明細備考 = a.a.明細備考
                                                   b.M900 = a.a.M900
                                                   b.A052 = a.a.A052
                                                   b.Oya_A006 = a.g.FirstOrDefault.区分
                                                   ' The path is the parent's path, then "-", then the
                                                   ' parent's name, with leading dashes trimmed. For
                                                   ' example, a root with path "" and name "A-直" gives
                                                   ' "A-直", and its child then passes "A-直-B" on to
                                                   ' children of a row named "B".
                                                   b.階層文字列 = (a.g.FirstOrDefault.階層文字列 & "-" & a.g.FirstOrDefault.名称).TrimStart("-")
                                                   b.Level = loopLevel + 1
                                                   b.Tyokukou = TyokoType
                                                   b.T_T041 = Me.T041Data
                                                   b.RootL002 = a.g.FirstOrDefault.RootL002
                                                   b.RootMeisyo = a.g.FirstOrDefault.RootMeisyo
                                                   ' Parent quantities are copied before 総括数量 is
                                                   ' computed, because the inherited Get総括数量 uses them.
                                                   ' Each level's total therefore builds on its
                                                   ' parent's.
                                                   b.親総括数量 = a.g.FirstOrDefault.総括数量
                                                   b.親算定数量 = a.g.FirstOrDefault.算定数量
                                                   b.総括数量 = Me.Get総括数量(b.数量, b.S038, b.I048, b.親総括数量, b.I011, b.親算定数量)
                                                   ' When several previous-level rows share the matched
                                                   ' L002, only the first becomes the parent.
                                                   b.ParentMeisai = a.g.FirstOrDefault
                                                   b.KijunTankaData = KijunTankas
                                                   b.C013 = a.a.C013
                                                   Return b
                                               End Function)


                ' ToArray runs the query now, while loopLevel still has this pass's value. A
                ' deferred query would read the incremented counter and set Level one too high,
                ' and it would also rebuild new objects on every enumeration.
                lstResult2 = lstsub.ToArray()
                If lstResult Is Nothing Then
                    lstResult = lstResult2
                Else
                    ' Union is deferred and removes duplicates by the type's equality, and the
                    ' combined sequence is evaluated when the caller enumerates it.
                    lstResult = lstResult.Union(lstResult2) 'とりあえず結合
                End If

                loopLevel += 1
            End While
            ' If the seed level is empty, the loop never runs and this returns Nothing rather than
            ' an empty list.
            Return lstResult
        Catch ex As Exception
            ' Any failure is logged as a warning to whichever logs exist, and the caller gets an
            ' empty list instead of an exception.
            App_Properties.myEventlog?.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            App_Properties.myFileLog?.Append(ex.ToString, EventLogEntryType.Warning, 1)

            Return New List(Of T_MeisaiForTankaTyousei)
        End Try
    End Function

    ''' <summary>
    ''' 代表となる優先の基準単価を決める
    ''' </summary>
    ''' <param name="SaiyoTankaMei"></param>
    ''' <param name="TankaID"></param>
    ''' <param name="BukakariDate"></param>
    ''' <returns></returns>
    Public Function GetKisoTanka(ByVal SaiyoTankaMei As String, ByVal TankaID As String, BukakariDate As Date) As TankaTyosei.T_Tanka

        Dim ResultData As TankaTyosei.T_Tanka
        ' Created outside the Try, so a failure in the TankaSakusei constructor reaches the caller
        ' instead of the fallback.
        If clsTankaSakusei Is Nothing Then
            clsTankaSakusei = New TankaSakusei(CtSysPath)
        End If
        Try

            If KihonData_T031 Is Nothing Then
                Throw New ApplicationException("設計書基本情報T031がありません")
            End If

            ' Matches the display name TableMeisyo against the requested price name, and the first
            ' entry wins when names repeat. With no match, the result is a bare object holding
            ' only the ID.
            Dim yusenTankamei = KihonData_T031.YusenKisoTankaList.Where(Function(a) a.TableMeisyo = SaiyoTankaMei).FirstOrDefault()
            If yusenTankamei Is Nothing Then
                ResultData = New TankaTyosei.T_Tanka With {.単価標準ID = TankaID}
            Else
                ResultData = clsTankaSakusei.GetKisoTankaData(yusenTankamei.TableName, TankaID)
            End If
            ' If GetKisoTankaData returns Nothing, this assignment throws, and the Catch below
            ' builds the same bare fallback. Every return path therefore carries the requested
            ' name and year.
            ResultData.採用単価名 = SaiyoTankaMei
            ResultData.歩掛年度 = BukakariDate
        Catch ex As Exception
            App_Properties.myEventlog?.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            App_Properties.myFileLog?.Append(ex.ToString, EventLogEntryType.Warning, 1)

            ResultData = New TankaTyosei.T_Tanka With {.単価標準ID = TankaID}
            ResultData.採用単価名 = SaiyoTankaMei
            ResultData.歩掛年度 = BukakariDate
        End Try

        Return ResultData
    End Function

    ''' <summary>
    ''' 代表となる優先の単価結果算定データを決める
    ''' </summary>
    ''' <param name="SaiyoTankaMei"></param>
    ''' <param name="TankaID"></param>
    ''' <param name="BukakariDate"></param>
    ''' <returns></returns>
    Public Function GetSonryoTanka(ByVal SaiyoTankaMei As String, ByVal TankaID As String, BukakariDate As Date) As TankaTyosei.T_SonryoTanka


        Dim ResultData As TankaTyosei.T_SonryoTanka
        ' Same flow as GetKisoTanka, except that the lookup list is YusenSonryoTankaList and the
        ' loader is GetSonryoTankaData.
        If clsTankaSakusei Is Nothing Then
            clsTankaSakusei = New TankaSakusei(CtSysPath)
        End If
        Try

            If KihonData_T031 Is Nothing Then
                Throw New ApplicationException("設計書基本情報T031がありません")
            End If

            Dim yusenTankamei = KihonData_T031.YusenSonryoTankaList.Where(Function(a) a.TableMeisyo = SaiyoTankaMei).FirstOrDefault()
            If yusenTankamei Is Nothing Then
                ResultData = New TankaTyosei.T_SonryoTanka With {.単価標準ID = TankaID}
            Else
                ResultData = clsTankaSakusei.GetSonryoTankaData(yusenTankamei.TableName, TankaID)
            End If
            ResultData.採用単価名 = SaiyoTankaMei
            ResultData.歩掛年度 = BukakariDate
        Catch ex As Exception
            App_Properties.myEventlog?.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            App_Properties.myFileLog?.Append(ex.ToString, EventLogEntryType.Warning, 1)

            ' A missing T031, a missing table or a failed load all end in this ID-only result, so
            ' the delegate caller always receives an object.
            ResultData = New TankaTyosei.T_SonryoTanka With {.単価標準ID = TankaID}
            ResultData.採用単価名 = SaiyoTankaMei
            ResultData.歩掛年度 = BukakariDate
        End Try

        Return ResultData

    End Function


    ''' <summary>
    ''' 単価調整画面用に同じ単価区分＋単価標準IDで集計した一覧表を作る
    ''' </summary>
    ''' <param name="enumItiranhyo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetGroupItiranhyoList(enumItiranhyo As IEnumerable(Of T_MeisaiForTankaTyousei)) As IEnumerable(Of T_MeisaiForTankaTyousei)
        ' Groups by LinkHanteiData in order of first appearance. A group of two or more becomes
        ' one clone built from its first row and holding all members. A single row is returned as
        ' the same object, not a copy.
        Dim lstGroup = enumItiranhyo.GroupBy(Function(a) a.LinkHanteiData).Select(Function(g) If(g.Count > 1, g.FirstOrDefault.GetLinkMeisaiClone(g.FirstOrDefault.L002, g.AsEnumerable), g.FirstOrDefault)).ToArray
        Return lstGroup
    End Function

    ''' <summary>
    ''' 選択単価設定画面用に同じ選択単価区分＋単価標準IDで集計した選択一覧表を作る
    ''' </summary>
    ''' <param name="enumItiranhyo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>

    Public Function GetGroupItiranhyoList(enumItiranhyo As IEnumerable(Of T_MeisaiForTankaTyousei), SenyoTankas As TankaTyosei.T_ShiteiTankas) As IEnumerable(Of T_MeisaiForTankaTyousei)
        Dim lstGroup = enumItiranhyo.GroupBy(Function(a) a.LinkHanteiData).Select(Function(g) If(g.Count > 1, g.FirstOrDefault.GetLinkMeisaiClone(g.FirstOrDefault.L002, g.AsEnumerable), g.FirstOrDefault)).ToArray
        ' Attaches one shared SenyoTankas to every grouped row. Single rows are the caller's own
        ' objects, so they are changed in place.
        For Each row In lstGroup
            row.SenyoTanka = SenyoTankas
        Next
        Return lstGroup

    End Function

    Public Sub T042DataTableLoad(ByVal SekkeisyoNo As Integer, ByVal SekisanNo As Integer)
        ' Replaces any previously loaded table, and errors propagate because GetT042DataTable
        ' rethrows.
        _T042DataTable = GetT042DataTable(SekkeisyoNo, SekisanNo)
    End Sub

    Public Function GetT030Data(ByVal SekkeisyoNo As Integer) As DataRow
        ' Returns the first row for this estimate, or Nothing when none exists. The row type
        ' depends on which table family DataTableName selects.
        If DataTableName = "U040" Then
            Dim da As New DataSet_SagyoTableAdapters.U030TableAdapter With {.Connection = ta_U_Sekkeisyo.Connection}
            Dim dt As New DataSet_Sagyo.U030DataTable
            da.FillBy_SekkeisyoID(dt, SekkeisyoNo)
            If dt.Rows.Count > 0 Then
                Return dt.Rows(0)
            Else
                Return Nothing
            End If
        Else
            Dim da As New DataSet_SekkeisyoTableAdapters.T030TableAdapter With {.Connection = ta_T_Sekkeisyo.Connection}
            Dim dt As New DataSet_Sekkeisyo.T030DataTable
            da.FillBy_SekkeisyoID(dt, SekkeisyoNo)
            If dt.Rows.Count > 0 Then
                Return dt.Rows(0)
            Else
                Return Nothing
            End If
        End If


    End Function

    Public Function GetT031Data(ByVal SekkeisyoNo As Integer, SekisanNo As Integer) As DataRow
        ' Same shape as GetT030Data, but filtered by both the estimate number and SekisanNo.
        If DataTableName = "U040" Then
            Dim da As New DataSet_SagyoTableAdapters.U031TableAdapter With {.Connection = ta_U_Sekkeisyo.Connection}
            Dim dt As New DataSet_Sagyo.U031DataTable
            da.FillBy_SekkeisyoID_SekisanNo(dt, SekkeisyoNo, SekisanNo)
            If dt.Rows.Count > 0 Then
                Return dt.Rows(0)
            Else
                Return Nothing
            End If
        Else
            Dim da As New DataSet_SekkeisyoTableAdapters.T031TableAdapter With {.Connection = ta_T_Sekkeisyo.Connection}
            Dim dt As New DataSet_Sekkeisyo.T031DataTable
            da.FillBy_SekkeisyoID_SekisanNo(dt, SekkeisyoNo, SekisanNo)
            If dt.Rows.Count > 0 Then
                Return dt.Rows(0)
            Else
                Return Nothing
            End If
        End If
    End Function

    Public Function GetT010DataTable(ByVal SekkeisyoNo As Integer) As DataTable
        Try

            Select Case DataTableName
                Case "U040"

                    Dim da As New DataSet_SagyoTableAdapters.U010TableAdapter With {.Connection = ta_U_Sekkeisyo.Connection}
                    Dim dt As New DataSet_Sagyo.U010DataTable
                    ' The U-table adapter filters on L000, while the T-table adapter filters by
                    ' estimate ID. Both receive the same estimate number.
                    da.FillBy_L000(dt, SekkeisyoNo)

                    Return dt
                Case Else
                    Dim da As New DataSet_SekkeisyoTableAdapters.T010TableAdapter With {.Connection = ta_T_Sekkeisyo.Connection}
                    Dim dt As New DataSet_Sekkeisyo.T010DataTable
                    da.FillBy_SekkeisyoID(dt, SekkeisyoNo)

                    Return dt
            End Select
        Catch ex As Exception
            ' Rethrows unchanged, so callers see the adapter's exception.
            Throw
        End Try
    End Function

    Public Function GetT020DataTable(ByVal SekkeisyoNo As Integer) As DataTable
        Try

            Select Case DataTableName
                Case "U040"

                    Dim da As New DataSet_SagyoTableAdapters.U020TableAdapter With {.Connection = ta_U_Sekkeisyo.Connection}
                    Dim dt As New DataSet_Sagyo.U020DataTable
                    da.FillBy_L000(dt, SekkeisyoNo)

                    Return dt

                Case Else
                    Dim da As New DataSet_SekkeisyoTableAdapters.T020TableAdapter With {.Connection = ta_T_Sekkeisyo.Connection}
                    Dim dt As New DataSet_Sekkeisyo.T020DataTable
                    da.FillBy_SekkeisyoID(dt, SekkeisyoNo)

                    Return dt
            End Select
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function GetT042DataTable(ByVal SekkeisyoNo As Integer, SekisanNo As Integer) As DataTable
        Try

            Select Case DataTableName
                Case "U040"
                    Dim da As New DataSet_SagyoTableAdapters.U042TableAdapter With {.Connection = ta_U_Sekkeisyo.Connection}
                    Dim dt As New DataSet_Sagyo.U042DataTable
                    ' The third filter value is fixed at 0, so only rows with I000 = 0 are loaded.
                    da.FillBy_L000_L001_I000(dt, SekkeisyoNo, SekisanNo, 0)

                    Return dt
                Case Else
                    Dim da As New DataSet_SekkeisyoTableAdapters.T042TableAdapter With {.Connection = ta_T_Sekkeisyo.Connection}
                    Dim dt As New DataSet_Sekkeisyo.T042DataTable
                    da.FillBy_L000_L001_I000(dt, SekkeisyoNo, SekisanNo, 0)

                    Return dt
            End Select
        Catch ex As Exception
            Throw
        End Try
    End Function


    ''' <summary>
    ''' 直接工事費の単価を更新する
    ''' </summary>
    ''' <param name="enumMeisai"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function TyoseiTankaUpdate(enumMeisai As IEnumerable(Of T_MeisaiForTankaTyousei)) As Boolean
        ' Stays True unless a write fails. An empty or Nothing input writes nothing.
        TyoseiTankaUpdate = True
        If enumMeisai Is Nothing OrElse enumMeisai.Count = 0 Then
            Return True
        End If


        ' Only changed rows are written, and only when their 区分 is exactly E or I, or D or H with
        ' the price name "見積単価". Like "[EI]" matches a single character.
        Dim lst = enumMeisai.Where(Function(a) a.TyoseiTankaChanged).Where(Function(a) a.区分 Like "[EI]" OrElse (a.区分 Like "[DH]" AndAlso a.採用単価名 = "見積単価"))


        Dim sb As New System.Text.StringBuilder

        Dim cnn As OleDbConnection
        Select Case DataTableName
            Case "U040"
                cnn = ta_U_Sekkeisyo.Connection
            Case Else
                cnn = ta_T_Sekkeisyo.Connection
        End Select
        ' DataTableName supplies the table name. OleDb binds ? markers by position, so the
        ' parameters must be added in the order A053, C034, L000, L001, L002.
        Dim cmd As New OleDbCommand(String.Format(" UPDATE {0} SET A053 = ? , C034 = ? WHERE L000 = ? AND L001 = ? AND L002 = ? ", DataTableName), cnn)
        Dim prmA053 As New OleDbParameter("A053", OleDbType.VarChar, 50, "A053")
        prmA053.IsNullable = True

        Dim prmC034 As New OleDbParameter("C034", OleDbType.Currency, 0, "C034")
        prmC034.IsNullable = True

        Dim prmL000 As New OleDbParameter("L000", OleDbType.Integer, 0, "L000")

        Dim prmL001 As New OleDbParameter("L001", OleDbType.Integer, 0, "L001")

        Dim prmL002 As New OleDbParameter("L002", OleDbType.Integer, 0, "L002")

        cmd.Parameters.Add(prmA053)
        cmd.Parameters.Add(prmC034)
        cmd.Parameters.Add(prmL000)
        cmd.Parameters.Add(prmL001)
        cmd.Parameters.Add(prmL002)


        Try
            ' If the connection is already open, Open throws and the outer Catch returns False.
            ' Finally closes the connection in every case.
            cnn.Open()
            Dim tr = cnn.BeginTransaction
            cmd.Transaction = tr
            Try
                For Each item In lst
                    ' A linked row stands for several merged rows, so each member in
                    ' GroupDetailLinkMeisai is written under its own key instead of the grouped
                    ' row.
                    If item.LinkState Then
                        For Each ItemMeisai In item.GroupDetailLinkMeisai
                            ' A cleared adjusted price nulls A053. C034 is nulled only when the
                            ' stored C034 is 0, and otherwise receives the pre-adjustment price,
                            ' so the original price is kept for rows that already had one.
                            If ItemMeisai.調整単価 Is Nothing Then
                                cmd.Parameters("A053").Value = DBNull.Value

                                If ItemMeisai.C034 = 0 Then
                                    cmd.Parameters("C034").Value = DBNull.Value
                                Else
                                    cmd.Parameters("C034").Value = ItemMeisai.調整前単価
                                End If
                            Else
                                cmd.Parameters("A053").Value = ItemMeisai.調整単価
                                cmd.Parameters("C034").Value = ItemMeisai.調整前単価
                            End If
                            cmd.Parameters("L000").Value = ItemMeisai.L000
                            cmd.Parameters("L001").Value = ItemMeisai.L001
                            cmd.Parameters("L002").Value = ItemMeisai.L002

                            cmd.ExecuteNonQuery()
                        Next
                    Else
                        Dim L000 = item.L000
                        Dim L001 = item.L001
                        Dim L002 = item.L002
                        Dim A053 = item.調整単価
                        ' Same rule as the linked branch, applied to the single row itself.
                        If item.調整単価 Is Nothing Then
                            cmd.Parameters("A053").Value = DBNull.Value

                            If item.C034 = 0 Then
                                cmd.Parameters("C034").Value = DBNull.Value
                            Else
                                cmd.Parameters("C034").Value = item.調整前単価
                            End If
                        Else
                            cmd.Parameters("A053").Value = item.調整単価
                            cmd.Parameters("C034").Value = item.調整前単価
                        End If
                        cmd.Parameters("L000").Value = item.L000
                        cmd.Parameters("L001").Value = item.L001
                        cmd.Parameters("L002").Value = item.L002

                        cmd.ExecuteNonQuery()
                    End If

                Next

                ' Nothing is committed until every row has been written. Any failed UPDATE rolls
                ' back all of them and returns False.
                tr.Commit()
            Catch ex As Exception
                tr.Rollback()
                Return False
            End Try

        Catch ex As Exception
            ' Failures to open the connection or start the transaction return False without
            ' logging.
            Return False
        Finally
            cnn.Close()
        End Try

    End Function

    ''' <summary>
    ''' 選択単価の更新(工事費)
    ''' </summary>
    ''' <param name="SenyoTanka"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SenyoTankaUpdate(SenyoTanka As TankaTyosei.T_ShiteiTankas) As Boolean

        Try

            ' The object first copies its selections into its own T010 and T020 tables, which the
            ' adapters below then send to the database in that order.
            SenyoTanka.T010DataTableUpdate()
            SenyoTanka.T020DataTableUpdate()

            Select Case DataTableName
                Case "U040"

                    Dim da1 As New DataSet_SagyoTableAdapters.U010TableAdapter With {.Connection = ta_U_Sekkeisyo.Connection}
                    Dim da2 As New DataSet_SagyoTableAdapters.U020TableAdapter With {.Connection = ta_U_Sekkeisyo.Connection}
                    da1.Update(SenyoTanka.T010DataTable)
                    da2.Update(SenyoTanka.T020DataTable)


                Case Else
                    Dim da1 As New DataSet_SekkeisyoTableAdapters.T010TableAdapter With {.Connection = ta_T_Sekkeisyo.Connection}
                    Dim da2 As New DataSet_SekkeisyoTableAdapters.T020TableAdapter With {.Connection = ta_T_Sekkeisyo.Connection}
                    da1.Update(SenyoTanka.T010DataTable)
                    da2.Update(SenyoTanka.T020DataTable)
            End Select

        Catch ex As Exception
            App_Properties.myEventlog?.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            App_Properties.myFileLog?.Append(ex.ToString, EventLogEntryType.Warning, 1)
            ' Logs and rethrows, so a True result means both adapter updates finished.
            Throw
        End Try
        Return True
    End Function

    ''' <summary>
    ''' 経費関連のデータを集計ごとにロードする
    ''' </summary>
    ''' <param name="SekkeisyoNo"></param>
    ''' <param name="SekisanNo"></param>
    ''' <param name="intKojihiCount"></param>
    ''' <remarks></remarks>
    Public Function GetSekkeisyoSyukeiData(ByVal SekkeisyoNo As Integer, SekisanNo As Integer, intKojihiCount As Integer) As System.Collections.Generic.List(Of DORVEVIA.Sentaku.KeihiTyosei.KeihiSyukeiData)
        ' Loads two sets of header (000) and 040 rows and hands all four tables to T_KeihiSakusei.
        ' The first set is this estimate's rows for SekisanNo. The second spans the whole
        ' estimate, with L001 bounded by the fixed values 60000 and 210130, and the header rows
        ' are further limited to L004 = 30.
        Dim keihiSakusei As New KeihiTyosei.T_KeihiSakusei
        Dim keihiData As System.Collections.Generic.List(Of DORVEVIA.Sentaku.KeihiTyosei.KeihiSyukeiData)

        If DataTableName = "U040" Then

            Dim ds As New DataSet_Sagyo
            Dim dsKanrihi As New DataSet_Sagyo


            Dim daU000 As New DataSet_SagyoTableAdapters.U000TableAdapter
            Dim daU040 As New DataSet_SagyoTableAdapters.U040TableAdapter

            daU000.Connection = ta_U_Sekkeisyo.Connection
            daU040.Connection = ta_U_Sekkeisyo.Connection

            daU000.FillBy_L000_L001(ds.U000, SekkeisyoNo, SekisanNo)
            daU040.FillBy_L000_L001(ds.U040, SekkeisyoNo, SekisanNo)

            ' Filled into a separate dataset so the range rows do not mix with the SekisanNo rows
            ' in ds.
            daU000.FillBy_L000_MoreThanL001_LessThanL001_L004(dsKanrihi.U000, SekkeisyoNo, 60000, 210130, 30)
            daU040.FillBy_L000_MoreThanL001_LessThanL001(dsKanrihi.U040, SekkeisyoNo, 60000, 210130)
            keihiData = keihiSakusei.GetSekkeisyoSyukeiData(SekkeisyoNo, SekisanNo, intKojihiCount, ds.U000, ds.U040, dsKanrihi.U000, dsKanrihi.U040)


        Else

            Dim ds As New DataSet_Sekkeisyo
            Dim dsKanrihi As New DataSet_Sekkeisyo


            Dim daT000 As New DataSet_SekkeisyoTableAdapters.T000TableAdapter
            Dim daT040 As New DataSet_SekkeisyoTableAdapters.T040TableAdapter

            daT000.Connection = ta_T_Sekkeisyo.Connection
            daT040.Connection = ta_T_Sekkeisyo.Connection

            daT000.FillBy_L000_L001(ds.T000, SekkeisyoNo, SekisanNo)
            daT040.FillBy_L000_L001(ds.T040, SekkeisyoNo, SekisanNo)

            ' Same loads as the U branch, made against the T-tables.
            daT000.FillBy_L000_MoreThanL001_LessThanL001_L004(dsKanrihi.T000, SekkeisyoNo, 60000, 210130, 30)
            daT040.FillBy_L000_MoreThanL001_LessThanL001(dsKanrihi.T040, SekkeisyoNo, 60000, 210130)

            keihiData = keihiSakusei.GetSekkeisyoSyukeiData(SekkeisyoNo, SekisanNo, intKojihiCount, ds.T000, ds.T040, dsKanrihi.T000, dsKanrihi.T040)

        End If
        Return keihiData
    End Function
End Class
