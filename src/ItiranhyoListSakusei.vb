' Builds lists of T_ItiranhyoList items from one of two Access databases, chosen by DataTableName.
' U040 reads through the DataSet_Sagyo adapters and T040 through the DataSet_Sekkeisyo adapters.
' Setting ctDataMDBPath picks both the table name and the path. Each read first calls
' SagyoMDBPathChange or SekkeisyoMDBPathChange to rebuild the adapter connections, then fills a
' fresh dataset, wraps its rows and keeps that dataset for GetOyaMeisaiID. The リンク高速 readers index
' the rows by L002 and L005 and pass them to Yomikomi_リンク高速, which walks each candidate up its
' L004 parent chain to build a hierarchy string and decide whether the candidate is kept;
' QueryKaisoSyori and its 一括リンク variant expand a list level by level, and the GetGroup functions
' merge items that share link data.
Option Explicit On
Imports System.Data.OleDb

''' <summary>
''' Holds the adapters, paths and last-read results for one database at a time, so results such as
''' 上位階層ID, T041Data and the cached datasets always reflect whichever read ran last; Dispose
''' releases the adapters and datasets.
''' </summary>
Public Class ItiranhyoListSakusei
    Implements IDisposable

#Region "インスタンス変数宣言部"

    ''' <summary>
    ''' App is the running Application, or one created and started by AppInitialize; App_Properties
    ''' is the object whose myFileLog and myEventlog the catch blocks write to.
    ''' </summary>
    Protected App As Application
    Protected App_Properties As Application

    ''' <summary>
    ''' The full item list from the most recent read; Dispose walks it to drop each item's
    ''' OriginalDataRow before clearing it.
    ''' </summary>
    Protected _lstItiranhyoListOriginal As List(Of T_ItiranhyoList)

    Private _All_FillMode As Boolean ' True=>データ読み込み時にFILLBYを使って読込、False=>個別のSelect文で読込
    ''' <summary>
    ''' When False, QueryKaisoSyori and QueryKaisoSyori一括リンク hand their input straight back; both
    ''' constructors set it to False, so a caller must enable it before those functions do any work.
    ''' </summary>
    Private _KaisoSyoriMode As Boolean

    ''' <summary>
    ''' Copied onto every T_ItiranhyoList the read and expansion methods create, so it must be set
    ''' before a read for that read's items to carry it.
    ''' </summary>
    Private _TeinyusatuBukakariMode As Boolean

    ''' <summary>
    ''' _T_T041 is replaced by every read that fills a T041 or U041 table, while _T_T043 is replaced
    ''' only by T043DataYomikomi and U043DataYomikomi; both arrays are handed to the items
    ''' QueryKaisoSyori builds.
    ''' </summary>
    Private _T_T041() As T_T041
    Private _T_T043() As T_T043

    ''' <summary>
    ''' A comma-led chain of ancestor L002 values, such as ",20,0", written by the three-argument
    ''' readers and by Yomikomi_リンク高速 when it reaches the origin row.
    ''' </summary>
    Private _上位階層ID As String

    '===== 2014.04.24 Add ======================================================
    Protected _OyaMeisaiID As Integer

    ''' <summary>
    ''' Both path-change methods require ctSysMDWPath to name an existing file; _CtSysPath is only
    ''' stored and returned by its property.
    ''' </summary>
    Private _ctSysMDWPath As String
    Private _CtSysPath As String

    ''' <summary>
    ''' The U-side and T-side database paths; the ctDataMDBPath setter fills at most one of them and
    ''' blanks the other.
    ''' </summary>
    Private _ctSagyoMDBPath As String '作業MDBパス
    Private _ctSekkeisyoMDBPath As String '単価情報MDBパス
    Private _ctDataMDBPath As String ' ファイルパス

    ''' <summary>
    ''' Set by the ctDataMDBPath setter; the methods that switch on it treat any value other than
    ''' U040 or T040 as their default case, which yields empty results, 0 or False.
    ''' </summary>
    Public DataTableName As String ' U040 または T040         
    '===========================================================================

    Protected _U000TableConnectionString As String
    ''' <summary>
    ''' Rebuilt by each path change; QueryExec in MDBUpdateCompleteCheckFlagInitilize uses these
    ''' strings directly rather than an adapter's connection.
    ''' </summary>
    Protected _T000TableConnectionString As String

    ''' <summary>
    ''' Adapters start here and are recreated by the path-change methods if Dispose has set them to
    ''' Nothing; once a path change runs, the 041 and 043 adapters share the Sekkeisyo adapter's
    ''' connection object.
    ''' </summary>
    Protected ta_U_Sekkeisyo As New DataSet_SagyoTableAdapters.SekkeisyoTableAdapter
    Protected ta_T_Sekkeisyo As New DataSet_SekkeisyoTableAdapters.SekkeisyoTableAdapter
    Protected ta_U041 As New DataSet_SagyoTableAdapters.U041TableAdapter
    Protected ta_T041 As New DataSet_SekkeisyoTableAdapters.T041TableAdapter

    Protected ta_U043 As New DataSet_SagyoTableAdapters.U043TableAdapter
    Protected ta_T043 As New DataSet_SekkeisyoTableAdapters.T043TableAdapter

    ''' <summary>
    ''' Datasets from the latest U-side and T-side reads, kept so GetOyaMeisaiID can answer without
    ''' another query, and released in Dispose.
    ''' </summary>
    Private _dsSagyo As DataSet_Sagyo
    Private _dsSekkeisyo As DataSet_Sekkeisyo


    ' 重複する呼び出しを検出するには
    Private disposedValue As Boolean

#End Region

    ''' <summary>
    ''' Reuses the running Application when there is one; otherwise creates one and runs its
    ''' Application_Startup with no sender or arguments. Overridable so a subclass can supply its
    ''' own setup.
    ''' </summary>
    Protected Overridable Sub AppInitialize()
        If Application.Current Is Nothing Then
            App = New Application
            App.Application_Startup(Nothing, Nothing)
        Else
            App = CType(Application.Current, Application)
        End If


        ' App_Properties is always read from Application.Current, whichever branch set App.
        App_Properties = CType(Application.Current, Application)

    End Sub

    ''' <summary>
    ''' コンストラクタ<br/>
    ''' アプリケーションの.exe.configファイルからライブラリに必要な文字列を取るバージョン
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' Application setup comes first so the logging objects used by the catch blocks are
        ' reachable before any path work starts.
        AppInitialize()

        KaisoSyoriMode = False

        ' 2007/03/06 SYSデータベースの格納先をカレントディレクトリに変更
        ctSysMDWPath = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "ctsys.mdw")

        ' The U-side database path is the data source of the configured Ct作業 connection string,
        ' and its Jet system database entry replaces the workgroup path combined just above; any
        ' parse failure is rethrown unchanged.
        Try
            ' 設計書パス取得
            Dim cn As New OleDbConnectionStringBuilder(My.Settings.Ct作業ConnectionString)
            ctSagyoMDBPath = cn.DataSource
            ctSysMDWPath = cn.Item("Jet OLEDB:System database")


        Catch ex As Exception
            Throw
        End Try

    End Sub


    ''' <summary>
    ''' OverLoaded コンストラクタ<br/>
    ''' アプリケーションのパスを指定するバージョン
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(AppPath As String)

        AppInitialize()

        KaisoSyoriMode = False

        ' Unlike the parameterless constructor, the paths here are derived from AppPath alone; the
        ' configured connection string plays no part in them.
        Try
            AppDirectoryPathSet(AppPath)

        Catch ex As Exception
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' アプリケーションのディレクトリパスを元にライブラリに必要な文字列を作成
    ''' </summary>
    ''' <param name="AppPath"></param>
    ''' <remarks></remarks>
    Private Sub AppDirectoryPathSet(AppPath As String)

        ' SYSデータベースの格納先をカレントディレクトリに変更
        ctSysMDWPath = System.IO.Path.Combine(AppPath, "ctsys.mdw")

        Dim strConnectionString As String = My.Settings.Ct作業ConnectionString
        Dim cn As New OleDbConnectionStringBuilder(strConnectionString)

        ' The U-side database sits in a 作業 folder beside AppPath's parent: for AppPath X\bin the
        ' result is X\作業\ct作業.mdb, while the workgroup file stays at X\bin\ctsys.mdw.
        ctSagyoMDBPath = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(AppPath), "作業", "ct作業.mdb")

    End Sub

    ''' <summary>
    ''' 全件読込のFillModeを使うか否か
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property All_FillMode As Boolean
        Get
            Return _All_FillMode
        End Get
        Set(ByVal Value As Boolean)
            _All_FillMode = Value
        End Set
    End Property

    Public Property KaisoSyoriMode As Boolean
        Get
            Return _KaisoSyoriMode
        End Get
        Set(ByVal Value As Boolean)
            _KaisoSyoriMode = Value
        End Set
    End Property

    Public Property TeinyusatuBukakariMode() As Boolean
        Get
            Return _TeinyusatuBukakariMode
        End Get
        Set(ByVal Value As Boolean)
            _TeinyusatuBukakariMode = Value
        End Set
    End Property

    ''' <summary>
    ''' 指定された設計書から明細一覧を作成する
    ''' </summary>
    ''' <param name="TukekaeCode"></param>
    ''' <remarks></remarks>
    Public Function ItiranListYomikomi(ByVal TukekaeCode As String) As IEnumerable(Of T_ItiranhyoList)

        ' Uses the adapter's plain Fill, so every row that query returns is read whatever the
        ' design document; only the optional code filter below narrows it.
        SagyoMDBPathChange()

        Dim ds As New DataSet_Sagyo
        ta_U_Sekkeisyo.Fill(ds.Sekkeisyo)

        Dim enumRet As IEnumerable(Of T_ItiranhyoList)

        enumRet = From SekkeisyoRow In ds.Sekkeisyo
          Select New T_ItiranhyoList(SekkeisyoRow) With {.TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode}

        ' A blank or whitespace code means no filter; otherwise an item matches on either its
        ' edited or its original 付替コード.
        If String.IsNullOrWhiteSpace(TukekaeCode) = False Then
            enumRet = From Record In enumRet
                        Where Record.付替コード_編集 = TukekaeCode OrElse Record.付替コード = TukekaeCode
        End If

        ' ToArray runs the deferred queries now and gives callers a fixed snapshot instead of a
        ' query that would re-run on each enumeration.
        Return enumRet.ToArray

    End Function

    ''' <summary>
    ''' 指定された設計書から明細一覧を作成する
    ''' </summary>
    ''' <param name="TukekaeCode"></param>
    ''' <remarks></remarks>
    Public Function ItiranListYomikomi(ByVal SekkeisyoNo As Integer, _
                                       ByVal SekisanNo As Integer, _
                                       ByVal TukekaeCode As String) As IEnumerable(Of T_ItiranhyoList)

        Dim enumRet As IEnumerable(Of T_ItiranhyoList)
        ' Always reads the U-side tables, whatever DataTableName says. MeisaiID 0 means only rows
        ' with L002 0 are left out, and 上位階層ID is reset to an empty string.
        enumRet = U040Yomikomi(SekkeisyoNo, SekisanNo, 0)
        If String.IsNullOrWhiteSpace(TukekaeCode) = False Then
            enumRet = From Record In enumRet
                    Where Record.付替コード_編集 = TukekaeCode OrElse Record.付替コード = TukekaeCode
        End If

        Return enumRet.ToArray

    End Function


    ''' <summary>
    ''' 設計書から取得された階層データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property T041Data() As T_T041()
        Get
            ' Returns the array itself, not a copy, so a caller's changes reach the items
            ' QueryKaisoSyori later builds from it.
            Return _T_T041
        End Get
    End Property
    ''' <summary>
    ''' 設計書から取得された定入歩掛データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property T043Data() As T_T043()
        Get
            Return _T_T043
        End Get
    End Property
    ''' <summary>
    ''' 指定された設計書から検索条件 
    ''' </summary>
    ''' <remarks></remarks>
    Public Function ItiranListYomikomi_Sekkeisyo(ByVal SekkeisyoNo As Integer, _
                                       ByVal SekisanNo As Integer, _
                                       ByVal MeisaiID As Integer, _
                                       ByVal KensakuJoken As String) As IEnumerable(Of T_ItiranhyoList)


        Dim enumRet As IEnumerable(Of T_ItiranhyoList)

        ' The four-argument readers honour All_FillMode. In fill mode they ignore KensakuJoken, so
        ' the in-memory filter below is what applies it; in SQL mode the condition has already
        ' shaped the WHERE clause and this filter runs over those rows again.
        Select Case DataTableName
            Case "U040"
                enumRet = U040Yomikomi(SekkeisyoNo, SekisanNo, MeisaiID, KensakuJoken)
            Case "T040"
                enumRet = T040Yomikomi(SekkeisyoNo, SekisanNo, MeisaiID, KensakuJoken)
            Case Else
                ' An empty or unknown table name gives an empty list rather than an error.
                enumRet = New List(Of T_ItiranhyoList)
        End Select

        If String.IsNullOrWhiteSpace(KensakuJoken) = False Then
            enumRet = From Record In enumRet
                      Where Record.FilterResult(KensakuJoken)
        End If

        ' Materialised so the filter runs once, against the rows just read.
        Return enumRet.ToArray


    End Function

    Public Property 上位階層ID As String
        Get
            Return _上位階層ID
        End Get
        Set(value As String)
            _上位階層ID = value
        End Set
    End Property


    ''' <summary>
    ''' 指定された設計書から明細一覧を作成する
    ''' </summary>
    ''' <remarks></remarks>

    Public Function T040Yomikomi(ByVal SekkeisyoNo As Integer, _
                                 ByVal SekisanNo As Integer, _
                                 ByVal MeisaiID As Integer) As IEnumerable(Of T_ItiranhyoList)


        ' Validates the paths and rebuilds the T-side connection first; a missing file throws
        ' ArgumentException before any adapter runs.
        SekkeisyoMDBPathChange()

        Dim ds As New DataSet_Sekkeisyo

        ta_T_Sekkeisyo.FillBy_SekkeisyoID_SekisanNo(ds.Sekkeisyo, SekkeisyoNo, SekisanNo)

        ' Two FillBy_Sekkeisyo calls collect two sets of T041 rows into one table. ClearBeforeFill
        ' is turned off between them so the second fill appends, then turned back on so later
        ' fills on this shared adapter start from an empty table.
        ta_T041.FillBy_Sekkeisyo(ds.T041, SekkeisyoNo, SekisanNo, 5, 8)
        ta_T041.ClearBeforeFill = False
        ta_T041.FillBy_Sekkeisyo(ds.T041, SekkeisyoNo, SekisanNo, 5, 3)
        ta_T041.ClearBeforeFill = True

        ' Every row becomes an item, including the MeisaiID row; the full list is kept in
        ' _lstItiranhyoListOriginal while the returned array leaves that row out.
        _lstItiranhyoListOriginal = (From T040Record In ds.Sekkeisyo
            Select New T_ItiranhyoList(T040Record) With {.TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode}).ToList


        Dim enumChild = (From RecordData In _lstItiranhyoListOriginal
                             Where RecordData.L002 <> MeisaiID).ToArray

        ' Builds the ancestor chain by looking up the row whose L002 is the current value and
        ' moving to its L004. Example: MeisaiID 50, row 50 with L004 20 and row 20 with L004 0
        ' give ",20,0", and the walk stops because no row has L002 0. MeisaiID 0 skips the walk
        ' entirely.
        Dim intSearchL002 As Integer = MeisaiID
        Dim strJoiID As String = ""
        If MeisaiID <> 0 Then
            Do

                Dim Row = ds.Sekkeisyo.FirstOrDefault(Function(Mei) Mei.L002 = intSearchL002)
                If Row Is Nothing Then
                    Exit Do
                Else
                    intSearchL002 = Row.L004
                    strJoiID = strJoiID & "," & intSearchL002

                End If

            Loop
        End If
        上位階層ID = strJoiID


        ' T041Data now holds the combined rows from both fills.
        _T_T041 = GetT041(ds.T041)
        ' Whatever was cached before, the dataset from this read becomes _dsSekkeisyo, so
        ' GetOyaMeisaiID answers from the latest read.
        If _dsSekkeisyo Is Nothing Then
            _dsSekkeisyo = ds
        Else
            If Object.ReferenceEquals(_dsSekkeisyo, ds) = False Then
                _dsSekkeisyo = ds
            End If

        End If


        Return enumChild

    End Function

    ''' <summary>
    ''' 指定された設計書から明細一覧を作成する
    ''' </summary>
    ''' <param name="SekkeisyoNo"></param>
    ''' <param name="SekisanNo"></param>
    ''' <param name="MeisaiID"></param>
    ''' <param name="KensakuJoken"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function T040Yomikomi(ByVal SekkeisyoNo As Integer, _
                                 ByVal SekisanNo As Integer, _
                                 ByVal MeisaiID As Integer, _
                                 ByVal KensakuJoken As String) As IEnumerable(Of T_ItiranhyoList)


        Dim enumRet As IEnumerable(Of T_ItiranhyoList)

        ' Fill mode delegates to the three-argument reader, which also updates 上位階層ID and
        ' T041Data; the SQL branch below updates neither.
        If All_FillMode Then
            enumRet = T040Yomikomi(SekkeisyoNo, SekisanNo, MeisaiID)

        Else

            SekkeisyoMDBPathChange()

            Dim ds As New DataSet_Sekkeisyo

            ' A separate connection is built from the adapter's connection string, which
            ' SekkeisyoMDBPathChange has just refreshed; the data adapter opens and closes it
            ' around Fill.
            Using con As OleDbConnection = _
                New OleDbConnection(ta_T_Sekkeisyo.Connection.ConnectionString)

                'データアダプタの作成
                Dim adapter As OleDbDataAdapter = New OleDbDataAdapter()
                ' The SELECT names its columns explicitly, and its WHERE already excludes L002 =
                ' MeisaiID and L002 = 30 and adds any condition built from KensakuJoken.
                adapter.SelectCommand = New OleDbCommand( _
                    GetSekkeisyoQuery(SekkeisyoNo, SekisanNo, MeisaiID, KensakuJoken), _
                    con)
                adapter.Fill(ds.Sekkeisyo)

            End Using

            _lstItiranhyoListOriginal = (From T040Record In ds.Sekkeisyo
                        Select New T_ItiranhyoList(T040Record) With {.TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode}).ToList

            ' The extra L004 <> 30 test drops rows whose parent is row 30, which the SQL does not
            ' exclude; the MeisaiID test repeats the SQL one.
            enumRet = (From RecordData In _lstItiranhyoListOriginal
                             Where RecordData.L002 <> MeisaiID AndAlso RecordData.L004 <> 30).ToArray

            If _dsSekkeisyo Is Nothing Then
                _dsSekkeisyo = ds
            Else
                If Object.ReferenceEquals(_dsSekkeisyo, ds) = False Then
                    _dsSekkeisyo = ds
                End If
            End If

        End If

        Return enumRet

    End Function

    ''' <summary>
    ''' 指定された工事費内訳から明細一覧を作成する
    ''' </summary>
    ''' <remarks></remarks>
    ''' 
    Public Function U040Yomikomi(ByVal SekkeisyoNo As Integer, _
                                 ByVal SekisanNo As Integer, _
                                 ByVal MeisaiID As Integer) As IEnumerable(Of T_ItiranhyoList)

        ' Mirrors the three-argument T-side reader on the U-side tables, except that U041 gets a
        ' single FillBy_Sekkeisyo rather than two appended fills.
        SagyoMDBPathChange()

        Dim ds As New DataSet_Sagyo

        ta_U_Sekkeisyo.FillBy_SekkeisyoID_SekisanNo(ds.Sekkeisyo, SekkeisyoNo, SekisanNo)
        ta_U041.FillBy_Sekkeisyo(ds.U041, SekkeisyoNo, SekisanNo, 5, 8)
        _lstItiranhyoListOriginal = (From U040Record In ds.Sekkeisyo
            Select New T_ItiranhyoList(U040Record) With {.TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode}).ToList

        Dim enumChild = (From RecordData In _lstItiranhyoListOriginal
                         Where RecordData.L002 <> MeisaiID).ToArray

        Dim intSearchL002 As Integer = MeisaiID
        Dim strJoiID As String = ""
        If MeisaiID <> 0 Then
            Do

                Dim Row = ds.Sekkeisyo.FirstOrDefault(Function(Mei) Mei.L002 = intSearchL002)
                If Row Is Nothing Then
                    Exit Do
                Else
                    intSearchL002 = Row.L004
                    strJoiID = strJoiID & "," & intSearchL002

                End If

            Loop
        End If
        上位階層ID = strJoiID


        ' The U041 overload of GetT041 gives T041Data the same T_T041 shape whichever side was
        ' read.
        _T_T041 = GetT041(ds.U041)
        If _dsSagyo Is Nothing Then
            _dsSagyo = ds
        Else
            If Object.ReferenceEquals(_dsSagyo, ds) = False Then
                _dsSagyo = ds
            End If

        End If

        Return enumChild

    End Function


    ''' <summary>
    ''' 指定された設計書から明細一覧を作成する
    ''' </summary>
    ''' <param name="SekkeisyoNo"></param>
    ''' <param name="SekisanNo"></param>
    ''' <param name="MeisaiID"></param>
    ''' <param name="KensakuJoken"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function U040Yomikomi(ByVal SekkeisyoNo As Integer, _
                                 ByVal SekisanNo As Integer, _
                                 ByVal MeisaiID As Integer, _
                                 ByVal KensakuJoken As String) As IEnumerable(Of T_ItiranhyoList)


        Dim enumRet As IEnumerable(Of T_ItiranhyoList)

        ' Same split as the T-side four-argument reader. In SQL mode GetSekkeisyoQuery uses the
        ' U040/U000 column list only while DataTableName is U040, so the table name must match the
        ' side being read.
        If All_FillMode Then
            enumRet = U040Yomikomi(SekkeisyoNo, SekisanNo, MeisaiID)

        Else

            SagyoMDBPathChange()


            Dim ds As New DataSet_Sagyo

            Using con As OleDbConnection = _
                New OleDbConnection(ta_U_Sekkeisyo.Connection.ConnectionString)

                'データアダプタの作成
                Dim adapter As OleDbDataAdapter = New OleDbDataAdapter()
                adapter.SelectCommand = New OleDbCommand( _
                    GetSekkeisyoQuery(SekkeisyoNo, SekisanNo, MeisaiID, KensakuJoken), _
                    con)
                adapter.Fill(ds.Sekkeisyo)
            End Using


            _lstItiranhyoListOriginal = (From U040Record In ds.Sekkeisyo
                Select New T_ItiranhyoList(U040Record) With {.TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode}).ToList

            enumRet = (From RecordData In _lstItiranhyoListOriginal
                         Where RecordData.L002 <> MeisaiID AndAlso RecordData.L004 <> 30).ToArray


            If _dsSagyo Is Nothing Then
                _dsSagyo = ds
            Else
                If Object.ReferenceEquals(_dsSagyo, ds) = False Then
                    _dsSagyo = ds
                End If
            End If

        End If

        Return enumRet

    End Function

    ''' <summary>
    ''' リンク高速読込処理
    ''' &amp;
    ''' 階層構造データベースリンク条件チェック処理
    ''' ⇒リンク条件にヒットした明細を調べ直し
    ''' &amp;
    ''' お気に入り条件チェック処理
    ''' </summary>
    ''' <param name="MeisaiID"></param>
    ''' <param name="wLinkID">親データリンクID</param>
    ''' <param name="リンク除外"></param>
    ''' <param name="リンク対象リンク明細除外"></param>
    ''' <param name="リンク元明細リンク除外"></param>
    ''' <param name="親リンク除外"></param>
    ''' <param name="親明細標準単価表除外"></param>
    ''' <param name="blnGassan"></param>
    ''' <param name="lstLinkTaisyo"></param>
    ''' <param name="dicT_ItiranhyoList"></param>
    ''' <param name="dicKojikubunMei"></param>
    ''' <param name="dic既存LinkMeisai"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Yomikomi_リンク高速(ByVal MeisaiID As Integer, _
                                    ByVal wLinkID As Integer, _
                                    ByVal リンク除外 As Boolean, _
                                    ByVal リンク対象リンク明細除外 As Boolean, _
                                    ByVal リンク元明細リンク除外 As Boolean, _
                                    ByVal 親リンク除外 As Boolean, _
                                    ByVal 親明細標準単価表除外 As Boolean, _
                                    blnGassan As Boolean, _
                                    ByVal lstLinkTaisyo As IEnumerable(Of T_ItiranhyoList), _
                                    dicT_ItiranhyoList As Dictionary(Of Integer, T_ItiranhyoList), _
                                    dicKojikubunMei As Dictionary(Of Integer, String),
                                    dic既存LinkMeisai As Dictionary(Of Integer, T_ItiranhyoList)
                                    ) As Object

        ' Collects the candidates that survive the parent walk; it is returned as Object, and
        ' callers cast it back to a List with CType.
        Dim enumRet As List(Of T_ItiranhyoList)

        Dim preT_ItiranhyoList As T_ItiranhyoList

        Try
            If enumRet Is Nothing Then
                enumRet = New List(Of T_ItiranhyoList)
                enumRet.Clear()
            End If

            ' Each candidate passes three gates: the L005 link-ID test, the shared-link map, and
            ' the walk up its parents. The walk must reach a 直 or 共 grouping row for the candidate
            ' to be added.
            For Each record As T_ItiranhyoList In lstLinkTaisyo

                Dim bln計算型 As Boolean = False

                Dim 階層構造下限連結ID As Integer? = Nothing

                階層構造下限連結ID = record.L004

                ' The candidate's L004 starts the walk; a null L004 means no parent, and the
                ' candidate is skipped.
                If 階層構造下限連結ID.HasValue = True Then
                    Dim wID As Integer = record.L005

                    ' With リンク対象リンク明細除外 set and a non-zero wLinkID, candidates sharing the
                    ' origin's L005 are dropped, except the origin row itself; clearing either
                    ' setting lets every candidate through this gate.
                    If ((MeisaiID = record.L002) OrElse (リンク対象リンク明細除外 = False) OrElse (wLinkID = 0)) OrElse ((wID <> wLinkID)) Then

                        ' dic既存LinkMeisai holds, for each L005 seen on two or more link-target
                        ' rows, the first such row.
                        If dic既存LinkMeisai IsNot Nothing AndAlso dic既存LinkMeisai.ContainsKey(wID) Then

                            ' With リンク除外 set, every branch below continues, so a candidate whose
                            ' L005 is in the map never reaches enumRet; the map entry may also be
                            ' set to Nothing along the way.
                            If リンク除外 Then
                                Dim preRecord As T_ItiranhyoList = dic既存LinkMeisai(wID)
                                'CONTAINSKEYがTrueなのにNothingが返ったとしたら、押されたのは親行だから処理を抜ける
                                If preRecord Is Nothing Then
                                    Continue For
                                ElseIf enumRet.Contains(preRecord) Then
                                    '登録されていたら削除して
                                    enumRet.Remove(preRecord)
                                    Continue For
                                Else
                                    '登録されていなければ親なのでCONTINUE
                                    dic既存LinkMeisai(wID) = Nothing
                                    Continue For
                                End If
                            Else

                                '親リンク時にenumRet_リンク対象はdic既存LinkMeisaiの2重登録がある為必要
                                If dic既存LinkMeisai(wID).L002 <> record.L002 Then
                                    Continue For
                                End If
                            End If
                        End If

                        Dim parentLevel As Integer = 0


                        Dim strParentID As String = ""
                        Dim strDisplayCode As String = ""

                        ' A parent link already on the item is reused; otherwise the parent is
                        ' looked up through dicT_ItiranhyoList by L004 and stored back on the
                        ' item, so later passes skip the lookup.
                        If record.ParentMeisai Is Nothing Then

                            If dicT_ItiranhyoList IsNot Nothing AndAlso dicT_ItiranhyoList.ContainsKey(階層構造下限連結ID.Value) Then
                                preT_ItiranhyoList = dicT_ItiranhyoList(階層構造下限連結ID.Value)
                            Else
                                preT_ItiranhyoList = Nothing
                            End If


                            record.ParentMeisai = preT_ItiranhyoList

                        Else

                            preT_ItiranhyoList = record.ParentMeisai

                        End If

                        Dim joken As String = ""
                        Dim Tyokukou As String = ""
                        ' Walks up one parent per pass: parentLevel counts the steps and
                        ' strParentID collects each visited L002. The walk ends at the origin row,
                        ' at a grouping row, at an excluded parent, or when no parent is found.
                        Do Until preT_ItiranhyoList Is Nothing

                            parentLevel = parentLevel + 1
                            strParentID = strParentID & "," & preT_ItiranhyoList.L002

                            ' Reaching MeisaiID ends the walk with bln計算型 still False, so rows
                            ' below the origin row are never added.
                            If preT_ItiranhyoList.L002 = MeisaiID Then
                                Exit Do
                            ElseIf preT_ItiranhyoList.L002 < 400 AndAlso preT_ItiranhyoList.L002 >= 10 AndAlso preT_ItiranhyoList.L002 Mod 100 >= 10 Then
                                Select Case preT_ItiranhyoList.L002 Mod 100
                                    Case Is < 20
                                        strDisplayCode = "{0}直"
                                        Tyokukou = "0"
                                        bln計算型 = True
                                        Exit Do
                                    Case Is < 30
                                        strDisplayCode = "{0}共"
                                        Tyokukou = "1"
                                        bln計算型 = True
                                        Exit Do
                                    Case Else
                                        strDisplayCode = "{1}"
                                        Tyokukou = "4"
                                        Exit Do
                                End Select

                            Else

                                階層構造下限連結ID = preT_ItiranhyoList.L004


                                '標準単価表は除外
                                If 親明細標準単価表除外 Then
                                    ' With 親明細標準単価表除外 set, a B or J parent ends the walk before
                                    ' any grouping row is reached, which leaves the candidate out.
                                    Select Case preT_ItiranhyoList.区分
                                        Case "B", "J"
                                            Exit Do

                                    End Select

                                End If

                                ' With 親リンク除外 set, a parent that has a link sends control straight
                                ' to the next candidate, so this one is left out.
                                If 親リンク除外 AndAlso _
                                  preT_ItiranhyoList.LinkExist = True Then
                                    Continue For
                                End If

                                wID = preT_ItiranhyoList.L005

                                ' joken is built from the bottom up by prepending each ordinary
                                ' parent's 名称: parent A with B above it gives "B-A".
                                If String.IsNullOrEmpty(joken) Then
                                    joken = preT_ItiranhyoList.名称
                                Else
                                    joken = preT_ItiranhyoList.名称 & "-" & joken
                                End If


                                ' A stored parent link is used first; otherwise the next parent
                                ' comes from the dictionary by the L004 just taken, and a missing
                                ' key ends the walk.
                                If preT_ItiranhyoList.ParentMeisai IsNot Nothing Then
                                    preT_ItiranhyoList = preT_ItiranhyoList.ParentMeisai
                                Else
                                    If dicT_ItiranhyoList IsNot Nothing AndAlso dicT_ItiranhyoList.ContainsKey(階層構造下限連結ID.Value) Then
                                        preT_ItiranhyoList = dicT_ItiranhyoList(階層構造下限連結ID.Value)
                                    Else
                                        preT_ItiranhyoList = Nothing
                                    End If
                                End If

                            End If

                        Loop

                        ' For the origin row, 上位階層ID becomes the chain just walked, and with
                        ' リンク元明細リンク除外 set the origin itself is kept out of the candidates.
                        Dim id As Integer = record.L002
                        If id = MeisaiID Then
                            上位階層ID = strParentID
                            If リンク元明細リンク除外 Then
                                bln計算型 = False
                            End If

                        End If

                        ' Each step moved 階層構造下限連結ID to the next parent's key, so here it holds
                        ' the grouping row's own L002. With blnGassan the title stored under that
                        ' key is prefixed: grouping row 115 titled X and joken "A" give "X-直-A";
                        ' without it the result is "直-A". A key missing from the title map throws
                        ' and ends in the catch below.
                        If bln計算型 Then

                            If blnGassan Then
                                joken = String.Format(strDisplayCode, dicKojikubunMei(階層構造下限連結ID.Value) & "-") & "-" & joken
                            Else
                                joken = String.Format(strDisplayCode, "") & "-" & joken
                            End If

                            record.名称 = record.名称
                            ' Only added candidates get their hierarchy string, Level and Tyokukou
                            ' here; skipped ones keep their earlier values, though their
                            ' ParentMeisai may already have been filled in.
                            record.階層文字列 = joken
                            record.Level = parentLevel
                            record.Tyokukou = CInt(Tyokukou)

                            enumRet.Add(record)


                        End If
                    End If
                End If

            Next record


        Catch ex As Exception
            ' Any exception is logged as a warning, and the candidates gathered so far are
            ' returned instead of rethrowing.
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
            End If
        End Try

        Return enumRet

    End Function

    ''' <summary>
    ''' 工事費内訳からリンク高速化対応
    ''' </summary>
    ''' <param name="SekkeisyoNo"></param>
    ''' <param name="SekisanNo"></param>
    ''' <param name="MeisaiID"></param>
    ''' <param name="Kensaku"></param>
    ''' <param name="リンク除外"></param>
    ''' <param name="リンク元明細読込除外"></param>
    ''' <param name="リンク元明細リンク除外"></param>
    ''' <param name="親明細標準単価表除外"></param>
    ''' <param name="親リンク除外"></param>
    ''' <param name="リンク対象リンク明細除外"></param>
    ''' <param name="Listリンク候補"></param>
    ''' <param name="bln明細種類判定">変動対象明細判定を行うか否か　通常は行う。アラートなどで比率計上で確認をしているのでリンク確認の際の不要なアラートを表示しない為の対応</param>
    ''' <param name="str対象明細種類"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function U040Yomikomi_リンク高速(ByVal SekkeisyoNo As Integer, _
                                          ByVal SekisanNo As Integer, _
                                          ByVal MeisaiID As Integer, _
                                          ByVal Kensaku As String, _
                                          ByVal リンク除外 As Boolean, _
                                          ByVal リンク元明細読込除外 As Boolean, _
                                          ByVal リンク元明細リンク除外 As Boolean, _
                                          ByVal 親明細標準単価表除外 As Boolean, _
                                          ByVal 親リンク除外 As Boolean, _
                                          ByVal リンク対象リンク明細除外 As Boolean, _
                                          ByRef Listリンク候補 As IEnumerable(Of T_ItiranhyoList), _
                                          ByVal bln明細種類判定 As Boolean, _
                                          ByVal str対象明細種類 As String _
                                          ) As IEnumerable(Of T_ItiranhyoList)


        Dim a As Date

        Dim Record As T_ItiranhyoList
        Dim strWkCd As String

        Dim ds As DataSet_Sagyo
        Dim dicKojikubunMei As Dictionary(Of Integer, String) = Nothing

        Dim enumItiranhyoListRevise As List(Of T_ItiranhyoList) = Nothing 'リンク対象などを抽出時の出力用
        Dim lstLinkTaisyo As List(Of T_ItiranhyoList) = Nothing 'リンク対象を抽出時の一時保管用
        Dim dicT_ItiranhyoList As Dictionary(Of Integer, T_ItiranhyoList) = Nothing 'リンク対象時用階層構造高速チェック
        Dim dicT_ItiranhyoListLinkTaisyo As Dictionary(Of Integer, T_ItiranhyoList) = Nothing 'リンク対象を抽出時の一時保管用
        Dim dicT_ItiranhyoListParentTaisyo As Dictionary(Of Integer, T_ItiranhyoList) = Nothing 'リンク対象を抽出時の一時保管用
        Dim dicParentD As Dictionary(Of Integer, String) = Nothing
        Dim lstLinkKoho As List(Of T_ItiranhyoList) = Nothing
        Dim up As Integer
        Dim Level As Integer
        Dim blnMaxLinkTaisyo As Boolean
        Try
            a = Now()

            ' Validates and rebuilds the U-side connection; a missing path throws, and the catch
            ' logs it, sets Listリンク候補 to an empty list and rethrows.
            SagyoMDBPathChange() 'データベースパスを文字列から変更

            ds = New DataSet_Sagyo

            ta_U_Sekkeisyo.FillBy_SekkeisyoID_SekisanNo(ds.Sekkeisyo, SekkeisyoNo, SekisanNo)

            ta_U041.FillBy_Sekkeisyo(ds.U041, SekkeisyoNo, SekisanNo, 5, 3)

            _T_T041 = GetT041(ds.U041)

            ' dicKojikubunMei maps L002 to M010 for T041 rows with I000 5 and L004 3, keeping the
            ' first row per L002. It stays Nothing when no row qualifies, which the lookup below
            ' allows for.
            If _T_T041 IsNot Nothing AndAlso _T_T041.Length > 0 Then
                For Each rowT041 In _T_T041

                    With rowT041

                        If .I000 = 5 AndAlso .L004 = 3 Then

                            If dicKojikubunMei Is Nothing Then
                                dicKojikubunMei = New Dictionary(Of Integer, String)
                                dicKojikubunMei.Clear()

                            End If
                            If dicKojikubunMei.ContainsKey(.L002) = False Then
                                dicKojikubunMei.Add(.L002, .M010)
                            End If
                        End If
                    End With
                Next
            End If

            enumItiranhyoListRevise = New List(Of T_ItiranhyoList)
            enumItiranhyoListRevise.Clear()

            lstLinkTaisyo = New List(Of T_ItiranhyoList)
            lstLinkTaisyo.Clear()

            dicT_ItiranhyoListLinkTaisyo = New Dictionary(Of Integer, T_ItiranhyoList)
            dicT_ItiranhyoListLinkTaisyo.Clear()

            dicT_ItiranhyoListParentTaisyo = New Dictionary(Of Integer, T_ItiranhyoList)
            dicT_ItiranhyoListParentTaisyo.Clear()

            dicT_ItiranhyoList = New Dictionary(Of Integer, T_ItiranhyoList)
            dicT_ItiranhyoList.Clear()

            dicParentD = New Dictionary(Of Integer, String)
            blnMaxLinkTaisyo = False

            ' One pass over the rows builds every structure the candidate search needs. Rows
            ' arrive in the adapter's order, so a parent is linked here only if it came earlier;
            ' Yomikomi_リンク高速 fills in the rest from the finished dictionary.
            For Each row In ds.Sekkeisyo

                Record = New T_ItiranhyoList(row)
                With Record
                    .TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode

                    If dicKojikubunMei IsNot Nothing AndAlso dicKojikubunMei.ContainsKey(row.L002) Then
                        .SetYakanTinryo(dicKojikubunMei(row.L002))

                    Else

                        .SetYakanTinryo("")
                    End If

                End With

                ' _OyaMeisaiID comes from the origin row before any filter can skip it; a null
                ' L004 gives 0.
                If Record.L002 = MeisaiID Then
                    If Record.L004.HasValue Then
                        _OyaMeisaiID = Record.L004.Value
                    Else
                        _OyaMeisaiID = 0
                    End If
                End If
                ' With リンク元明細読込除外 set, the origin row jumps past the 諸雑費 test and the output list,
                ' but is still indexed, classified and offered as a link target below.
                If リンク元明細読込除外 Then
                    If Record.L002 = MeisaiID Then
                        GoTo Tyaku
                    End If
                End If
                ' 諸雑費 rows are dropped entirely: not listed, not indexed, and never a parent or a
                ' candidate.
                If Record.Is諸雑費 Then
                    Continue For
                End If

                enumItiranhyoListRevise.Add(Record)

Tyaku:
                ' Add throws on a repeated L002; the catch logs the exception and rethrows it.
                dicT_ItiranhyoList.Add(Record.L002, Record)

                '階層構造検索高速処理を作成したので実行します。
                '階層文字列作成には階層構造データテーブルを使用します
                '階層構造データテーブルはDictonaryコレクション
                'をデータセットから作っています。

                If Record.L004.HasValue AndAlso dicT_ItiranhyoList IsNot Nothing AndAlso dicT_ItiranhyoList.ContainsKey(Record.L004.Value) Then
                    Record.ParentMeisai = dicT_ItiranhyoList(Record.L004.Value)
                End If

                Dim intAmari As Integer
                ' Grouping rows (L002 10 to 399, remainder mod 100 at least 10) are set up here. A
                ' 直 row, remainder 10 to 19, stores its title under its own L002 and under L002
                ' plus 10 and plus 20, so the rows 10 and 20 above it find the same title: 115
                ' titled X gives keys 115, 125 and 135. The edited name wins when present. A
                ' second 直 row sets blnMaxLinkTaisyo, which turns on the title prefix in
                ' Yomikomi_リンク高速.
                If Record.L002 >= 10 AndAlso Record.L002 < 400 Then
                    intAmari = Record.L002 Mod 100
                    If intAmari >= 10 Then
                        Select Case intAmari
                            Case Is < 20
                                If Level > 0 Then
                                    blnMaxLinkTaisyo = True
                                End If
                                Level += 1
                                If String.IsNullOrEmpty(Record.名称_編集) Then
                                    dicParentD.Add(Record.L002, Record.名称)
                                    dicParentD.Add(Record.L002 + 10, Record.名称)
                                    dicParentD.Add(Record.L002 + 20, Record.名称)
                                Else
                                    dicParentD.Add(Record.L002, Record.名称_編集)
                                    dicParentD.Add(Record.L002 + 10, Record.名称_編集)
                                    dicParentD.Add(Record.L002 + 20, Record.名称_編集)
                                End If
                                With Record
                                    '親の数量=1 に第一階層項目限定
                                    .親算定数量 = 1
                                    ' Grouping rows get the same starting quantities
                                    ' QueryKaisoSyori gives its first-level items: parent
                                    ' quantities of 1 and a 総括数量 equal to their own 数量.
                                    .親総括数量 = 1
                                    .総括数量 = .数量
                                End With
                            Case Is < 30
                                With Record
                                    '親の数量=1 に第一階層項目限定
                                    .親算定数量 = 1
                                    .親総括数量 = 1
                                    .総括数量 = .数量
                                End With
                            ' Remainders 30 to 49 leave the row listed and indexed but keep it
                            ' from becoming a link target; remainders of 50 and above fall through
                            ' to the checks below.
                            Case Is < 40, Is < 50
                                Continue For
                        End Select

                    End If
                End If
                ' With bln明細種類判定 set, an origin row that fails IsCheck明細種類 ends the whole read at
                ' once: there are no candidates, and the returned list holds only the rows read so
                ' far. Any other row that fails the check is simply not a link target.
                If bln明細種類判定 Then
                    If Record.L002 = MeisaiID Then

                        If Record.IsCheck明細種類(str対象明細種類) = False Then
                            Listリンク候補 = New T_ItiranhyoList() {}
                            _lstItiranhyoListOriginal = enumItiranhyoListRevise
                            Return enumItiranhyoListRevise
                        End If
                    Else

                        If Record.IsCheck明細種類(str対象明細種類) = False Then

                            Continue For

                        End If
                    End If
                End If
                ' A006 decides link eligibility. W rows are never targets. A rows are not either,
                ' and an A origin ends the read early when the kind check is off. Every other
                ' value is indexed by L005 and may become a target.
                strWkCd = Record.A006

                Select Case strWkCd
                    Case "W" '見出し
                    Case "A" '空明細

                        If bln明細種類判定 = False Then
                            If Record.L002 = MeisaiID Then

                                Listリンク候補 = New T_ItiranhyoList() {}
                                _lstItiranhyoListOriginal = enumItiranhyoListRevise
                                Return enumItiranhyoListRevise
                            End If

                        End If
                    Case Else
                        ' The first row with a given L005 goes into the link-target map; a second
                        ' row with that L005 copies the first row into the parent map, which
                        ' becomes dic既存LinkMeisai for the candidate walk.
                        If dicT_ItiranhyoListLinkTaisyo.ContainsKey(Record.L005) Then
                            If dicT_ItiranhyoListParentTaisyo.ContainsKey(Record.L005) = False Then
                                dicT_ItiranhyoListParentTaisyo.Add(Record.L005, dicT_ItiranhyoListLinkTaisyo(Record.L005))
                            End If
                        Else
                            dicT_ItiranhyoListLinkTaisyo.Add(Record.L005, Record)
                        End If

                        ' The origin row is always a target, and its L005 becomes wLinkID; other
                        ' rows qualify only if FilterResult accepts Kensaku. If the origin row
                        ' never reaches this point, up stays 0.
                        If Record.L002 = MeisaiID Then
                            lstLinkTaisyo.Add(Record)
                            up = Record.L005

                        ElseIf Record.FilterResult(Kensaku) Then

                            lstLinkTaisyo.Add(Record)
                        End If

                End Select

            Next

            ' The argument order matches Yomikomi_リンク高速's signature, which lists リンク対象リンク明細除外
            ' before リンク元明細リンク除外; dicParentD serves as its title map, and the parent map as its
            ' shared-link map.
            lstLinkKoho = CType(Yomikomi_リンク高速(MeisaiID, up, リンク除外, リンク対象リンク明細除外, リンク元明細リンク除外, 親リンク除外, 親明細標準単価表除外, blnMaxLinkTaisyo, lstLinkTaisyo, dicT_ItiranhyoList, dicParentD, dicT_ItiranhyoListParentTaisyo), List(Of T_ItiranhyoList))
            Listリンク候補 = lstLinkKoho

            ' The dataset from this read replaces _dsSagyo in every case.
            If _dsSagyo Is Nothing Then
                _dsSagyo = ds
            Else
                If Object.ReferenceEquals(_dsSagyo, ds) = False Then
                    _dsSagyo = ds
                End If
            End If

        Catch ex As Exception

            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
            End If
            ' On failure the caller's ByRef list is set to an empty list before the exception is
            ' rethrown, so it never holds a partial result.
            If lstLinkKoho Is Nothing Then
                lstLinkKoho = New List(Of T_ItiranhyoList)
            End If
            lstLinkKoho.Clear()
            Listリンク候補 = lstLinkKoho

            Throw
        Finally

            ' The working dictionaries and the target list are cleared on every exit, including
            ' the early returns; the items kept in the returned list are unaffected.
            If dicParentD IsNot Nothing Then
                dicParentD.Clear()
                dicParentD = Nothing

            End If
            If dicT_ItiranhyoList IsNot Nothing Then
                dicT_ItiranhyoList.Clear()
                dicT_ItiranhyoList = Nothing
            End If

            If dicT_ItiranhyoListLinkTaisyo IsNot Nothing Then
                dicT_ItiranhyoListLinkTaisyo.Clear()
                dicT_ItiranhyoListLinkTaisyo = Nothing
            End If

            If dicT_ItiranhyoListParentTaisyo IsNot Nothing Then
                dicT_ItiranhyoListParentTaisyo.Clear()
                dicT_ItiranhyoListParentTaisyo = Nothing

            End If
            If lstLinkTaisyo IsNot Nothing Then
                lstLinkTaisyo.Clear()
                lstLinkTaisyo = Nothing

            End If

        End Try
        ' Both _lstItiranhyoListOriginal and the return value are the list of listed rows, not the
        ' candidates, which go out through Listリンク候補.
        _lstItiranhyoListOriginal = enumItiranhyoListRevise
        Return enumItiranhyoListRevise

    End Function

    ''' <summary>
    ''' 指定された設計書から明細一覧を作成する
    ''' </summary>
    ''' <param name="SekkeisyoNo"></param>
    ''' <param name="SekisanNo"></param>
    ''' <param name="MeisaiID"></param>
    ''' <param name="Kensaku"></param>
    ''' <param name="リンク除外"></param>
    ''' <param name="リンク元明細読込除外">リンク元明細を読み込まない</param>
    ''' <param name="リンク元明細リンク除外">リンク元明細のリンクは抽出しない</param>
    ''' <param name="親明細標準単価表除外">設計書明細並びの１つ上の大項目が標準単価表の場合リンク対象外とする</param>
    ''' <param name="親リンク除外">設計書明細並びの１つ上の大項目がリンクしている場合はリンク対象外とする</param>
    ''' <param name="リンク対象リンク明細除外">設計書明細並びの１つ上と２つ上の大項目に同じ連結IDがある場合除外</param>
    ''' <param name="Listリンク候補"></param>
    ''' <param name="bln明細種類判定">変動対象明細判定を行うか否か　通常は行う。アラートなどで比率計上で確認をしているのでリンク確認の際の不要なアラートを表示しない為の対応</param>
    ''' <param name="str対象明細種類"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function T040Yomikomi_リンク高速(ByVal SekkeisyoNo As Integer, _
                                          ByVal SekisanNo As Integer, _
                                          ByVal MeisaiID As Integer, _
                                          ByVal Kensaku As String, _
                                          ByVal リンク除外 As Boolean, _
                                          ByVal リンク元明細読込除外 As Boolean, _
                                          ByVal リンク元明細リンク除外 As Boolean, _
                                          ByVal 親明細標準単価表除外 As Boolean, _
                                          ByVal 親リンク除外 As Boolean, _
                                          ByVal リンク対象リンク明細除外 As Boolean, _
                                          ByRef Listリンク候補 As IEnumerable(Of T_ItiranhyoList), _
                                          ByVal bln明細種類判定 As Boolean, _
                                          ByVal str対象明細種類 As String _
                                          ) As IEnumerable(Of T_ItiranhyoList)


        Dim a As Date

        Dim Record As T_ItiranhyoList
        Dim strWkCd As String

        Dim ds As DataSet_Sekkeisyo
        Dim lstLinkKoho As List(Of T_ItiranhyoList) = Nothing
        Dim dicKojikubunMei As Dictionary(Of Integer, String) = Nothing

        'フィルタリングに対応するリンク候補コレクション
        Dim enumItiranhyoListRevise As List(Of T_ItiranhyoList) = Nothing 'リンク対象などを抽出時の出力用
        Dim lstLinkTaisyo As List(Of T_ItiranhyoList) = Nothing 'リンク対象を抽出時の一時保管用
        Dim dicT_ItiranhyoList As Dictionary(Of Integer, T_ItiranhyoList) = Nothing 'リンク対象時用階層構造高速チェック
        Dim dicT_ItiranhyoListLinkTaisyo As Dictionary(Of Integer, T_ItiranhyoList) = Nothing 'リンク対象を抽出時の一時保管用
        Dim dicT_ItiranhyoListParentTaisyo As Dictionary(Of Integer, T_ItiranhyoList) = Nothing 'リンク対象を抽出時の一時保管用 
        Dim dicParentD As Dictionary(Of Integer, String) = Nothing
        Dim up As Integer
        Dim Level As Integer
        Dim blnMaxLinkTaisyo As Boolean
        Dim strFieldName As String
        Dim strKeyword As String
        Dim strHikakuMode As String
        Dim sc As SkClasses.Common.SkStringMath.StringConvert = Nothing
        Dim sd As New SkClasses.Common.SkStringMath.SkStringData
        Try
            a = Now()

            ' Follows U040Yomikomi_リンク高速 step for step on the T-side tables. The differences are
            ' the pre-parsed search key, the inline 諸雑費 test, and a catch that returns an empty
            ' list instead of rethrowing.
            SekkeisyoMDBPathChange() 'データベースパスを文字列から変更

            ds = New DataSet_Sekkeisyo

            If lstLinkKoho Is Nothing Then
                lstLinkKoho = New List(Of T_ItiranhyoList)
                lstLinkKoho.Clear()
            End If

            'フィルタリングに用いるテーブルをデータベースから読み込む
            ta_T_Sekkeisyo.FillBy_SekkeisyoID_SekisanNo(ds.Sekkeisyo, SekkeisyoNo, SekisanNo)

            ' Unlike the three-argument T-side reader, only one T041 fill runs here.
            ta_T041.FillBy_Sekkeisyo(ds.T041, SekkeisyoNo, SekisanNo, 5, 3)

            _T_T041 = GetT041(ds.T041)

            If _T_T041 IsNot Nothing AndAlso _T_T041.Length > 0 Then
                For Each rowT041 In _T_T041

                    With rowT041

                        If .I000 = 5 AndAlso .L004 = 3 Then

                            If dicKojikubunMei Is Nothing Then
                                dicKojikubunMei = New Dictionary(Of Integer, String)
                                dicKojikubunMei.Clear()

                            End If
                            If dicKojikubunMei.ContainsKey(.L002) = False Then
                                dicKojikubunMei.Add(.L002, .M010)
                            End If
                        End If
                    End With
                Next
            End If

            enumItiranhyoListRevise = New List(Of T_ItiranhyoList)
            enumItiranhyoListRevise.Clear()

            lstLinkTaisyo = New List(Of T_ItiranhyoList)
            lstLinkTaisyo.Clear()

            dicT_ItiranhyoListLinkTaisyo = New Dictionary(Of Integer, T_ItiranhyoList)
            dicT_ItiranhyoListLinkTaisyo.Clear()

            dicT_ItiranhyoListParentTaisyo = New Dictionary(Of Integer, T_ItiranhyoList)
            dicT_ItiranhyoListParentTaisyo.Clear()

            dicT_ItiranhyoList = New Dictionary(Of Integer, T_ItiranhyoList)
            dicT_ItiranhyoList.Clear()

            dicParentD = New Dictionary(Of Integer, String)
            blnMaxLinkTaisyo = False

            ' Kensaku is parsed once rather than per row into field name, keyword and comparison
            ' mode; 完全一致 is the default mode.
            strFieldName = sd.PrmGet(Kensaku, "フィールド名")
            strKeyword = sd.PrmGet(Kensaku, "キーワード")
            strHikakuMode = sd.PrmGet(Kensaku, "比較モード")
            If strHikakuMode.Length = 0 Then
                strHikakuMode = "完全一致"
            End If

            ' For name-based fields the keyword's bracket tokens are turned back into the
            ' characters they name, then the keyword is trimmed and passed through Zenkaku; other
            ' keywords are only trimmed.
            If strFieldName.Contains("名称") OrElse strFieldName = "コード名称規格労務補正" Then
                If sc Is Nothing Then
                    sc = New SkClasses.Common.SkStringMath.StringConvert
                End If
                strKeyword = GetHenkan名称規格(strKeyword)
                strKeyword = sc.Zenkaku(strKeyword.Trim())
            Else
                strKeyword = strKeyword.Trim()
            End If

            For Each row In ds.Sekkeisyo

                Record = New T_ItiranhyoList(row)
                With Record
                    .TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode

                    If dicKojikubunMei IsNot Nothing AndAlso dicKojikubunMei.ContainsKey(row.L002) Then
                        .SetYakanTinryo(dicKojikubunMei(row.L002))
                    Else
                        .SetYakanTinryo("")
                    End If

                End With

                If Record.L002 = MeisaiID Then
                    If Record.L004.HasValue Then
                        _OyaMeisaiID = Record.L004.Value
                    Else
                        _OyaMeisaiID = 0
                    End If
                End If

                If リンク元明細読込除外 Then
                    If Record.L002 = MeisaiID Then
                        GoTo Tyaku
                    End If
                End If

                ' Here 諸雑費 means a 名称 that starts with 諸雑費 on a D or E row; such rows are dropped
                ' entirely.
                If Record.名称 IsNot Nothing AndAlso Record.名称.StartsWith("諸雑費") AndAlso _
                    (Record.A006 = "D" OrElse Record.A006 = "E") Then
                    Continue For
                End If

                enumItiranhyoListRevise.Add(Record)

Tyaku:
                dicT_ItiranhyoList.Add(Record.L002, Record)

                '階層構造検索高速処理を作成したので実行します。
                '階層文字列作成には階層構造データテーブルを使用します
                '階層構造データテーブルはDictonaryコレクション
                'をデータセットから作っています。

                If Record.L004.HasValue AndAlso dicT_ItiranhyoList IsNot Nothing AndAlso dicT_ItiranhyoList.ContainsKey(Record.L004.Value) Then
                    Record.ParentMeisai = dicT_ItiranhyoList(Record.L004.Value)
                End If

                Dim intAmari As Integer
                If Record.L002 >= 10 AndAlso Record.L002 < 400 Then
                    intAmari = Record.L002 Mod 100
                    If intAmari >= 10 Then
                        Select Case intAmari
                            Case Is < 20
                                If Level > 0 Then
                                    blnMaxLinkTaisyo = True
                                End If
                                Level += 1
                                If String.IsNullOrEmpty(Record.名称_編集) Then
                                    dicParentD.Add(Record.L002, Record.名称)
                                    dicParentD.Add(Record.L002 + 10, Record.名称)
                                    dicParentD.Add(Record.L002 + 20, Record.名称)
                                Else
                                    dicParentD.Add(Record.L002, Record.名称_編集)
                                    dicParentD.Add(Record.L002 + 10, Record.名称_編集)
                                    dicParentD.Add(Record.L002 + 20, Record.名称_編集)
                                End If
                                With Record
                                    '親の数量=1 に第一階層項目限定
                                    .親算定数量 = 1
                                    .親総括数量 = 1
                                    .総括数量 = .数量
                                End With
                            Case Is < 30
                                With Record
                                    '親の数量=1 に第一階層項目限定
                                    .親算定数量 = 1
                                    .親総括数量 = 1
                                    .総括数量 = .数量
                                End With
                            Case Is < 40, Is < 50
                                Continue For
                        End Select

                    End If
                End If
                If bln明細種類判定 Then
                    If Record.L002 = MeisaiID Then

                        If Record.IsCheck明細種類(str対象明細種類) = False Then
                            Listリンク候補 = New T_ItiranhyoList() {}
                            _lstItiranhyoListOriginal = enumItiranhyoListRevise
                            Return enumItiranhyoListRevise
                        End If
                    Else

                        If Record.IsCheck明細種類(str対象明細種類) = False Then

                            Continue For

                        End If
                    End If
                End If
                strWkCd = Record.A006

                Select Case strWkCd
                    Case "W" '見出し
                    Case "A" '空明細

                        If bln明細種類判定 = False Then
                            If Record.L002 = MeisaiID Then

                                Listリンク候補 = New T_ItiranhyoList() {}
                                _lstItiranhyoListOriginal = enumItiranhyoListRevise
                                Return enumItiranhyoListRevise
                            End If

                        End If
                    Case Else
                        If dicT_ItiranhyoListLinkTaisyo.ContainsKey(Record.L005) Then
                            If dicT_ItiranhyoListParentTaisyo.ContainsKey(Record.L005) = False Then
                                dicT_ItiranhyoListParentTaisyo.Add(Record.L005, dicT_ItiranhyoListLinkTaisyo(Record.L005))
                            End If
                        Else
                            dicT_ItiranhyoListLinkTaisyo.Add(Record.L005, Record)
                        End If

                        If Record.L002 = MeisaiID Then
                            lstLinkTaisyo.Add(Record)
                            up = Record.L005

                        ElseIf Record.FilterResult_KensakuKey全角(strFieldName, strKeyword, strHikakuMode) Then

                            lstLinkTaisyo.Add(Record)
                        End If

                End Select

            Next

            ' Same argument mapping as the U-side reader uses.
            lstLinkKoho = CType(Yomikomi_リンク高速(MeisaiID, up, リンク除外, リンク対象リンク明細除外, リンク元明細リンク除外, 親リンク除外, 親明細標準単価表除外, blnMaxLinkTaisyo, lstLinkTaisyo, dicT_ItiranhyoList, dicParentD, dicT_ItiranhyoListParentTaisyo), List(Of T_ItiranhyoList))
            Listリンク候補 = lstLinkKoho


            If _dsSekkeisyo Is Nothing Then
                _dsSekkeisyo = ds
            Else
                If Object.ReferenceEquals(_dsSekkeisyo, ds) = False Then
                    _dsSekkeisyo = ds
                End If
            End If


        Catch ex As Exception
            ' Unlike the U-side reader, the exception is not rethrown: the listed rows are
            ' cleared, and after the Finally the empty list is stored and returned. Listリンク候補 is
            ' not reset here.
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
            End If
            If enumItiranhyoListRevise Is Nothing Then
                enumItiranhyoListRevise = New List(Of T_ItiranhyoList)
            End If
            enumItiranhyoListRevise.Clear()

        Finally

            If dicParentD IsNot Nothing Then
                dicParentD.Clear()
                dicParentD = Nothing
            End If

            If dicT_ItiranhyoList IsNot Nothing Then
                dicT_ItiranhyoList.Clear()
                dicT_ItiranhyoList = Nothing
            End If
            If dicT_ItiranhyoListLinkTaisyo IsNot Nothing Then
                dicT_ItiranhyoListLinkTaisyo.Clear()
                dicT_ItiranhyoListLinkTaisyo = Nothing
            End If
            If dicT_ItiranhyoListParentTaisyo IsNot Nothing Then
                dicT_ItiranhyoListParentTaisyo.Clear()
                dicT_ItiranhyoListParentTaisyo = Nothing
            End If
            If lstLinkTaisyo IsNot Nothing Then
                lstLinkTaisyo.Clear()
                lstLinkTaisyo = Nothing

            End If

        End Try

        ' After a caught failure this stores and returns the empty list, so callers see no rows
        ' rather than an exception.
        _lstItiranhyoListOriginal = enumItiranhyoListRevise
        Return enumItiranhyoListRevise

    End Function

    ''' <summary>
    ''' 本体名称規格で変換文字列処理を行う場合の置き換え
    ''' </summary>
    ''' <param name="strOrg"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetHenkan名称規格(ByVal strOrg As String) As String

        ' Null or empty input returns an empty string. Each bracket token becomes the character it
        ' names: "A[カンマ]B" gives "A,B", and [改行] becomes CR LF.
        If String.IsNullOrEmpty(strOrg) Then
            Return ""
        End If

        '変換文字列処理を行う場合の置き換え
        Dim strRev As String

        strRev = ""

        strRev = strOrg.Replace("[カンマ]", ",").Replace("[セミコロン]", ";").Replace("[イコール]", "=").Replace("[改行]", vbCrLf)

        Return strRev

    End Function

    Public Function GetOyaMeisaiID(ByVal SekkeisyoNo As Integer, _
                             ByVal SekisanNo As Integer, _
                             ByVal MeisaiID As Integer) As Integer
        Dim ID As Integer = 0
        ' Answers from the dataset cached by the latest read on the matching side, not from the
        ' database, so it returns 0 until such a read has run.
        Select Case DataTableName
            Case "T040"
                If _dsSekkeisyo Is Nothing Then
                    Return 0
                End If

                Dim Record As DataSet_Sekkeisyo.SekkeisyoRow = _
                    _dsSekkeisyo.Sekkeisyo.Where(Function(Ro) Ro.L000 = SekkeisyoNo _
                                                        AndAlso Ro.L001 = SekisanNo _
                                                        AndAlso Ro.L002 = MeisaiID).FirstOrDefault

                ' On the T-side, a miss on all three keys falls back to the first row with that
                ' L002 alone; the U-side has no fallback.
                If Record Is Nothing Then
                    Record = _
                        _dsSekkeisyo.Sekkeisyo.Where(Function(Ro) Ro.L002 = MeisaiID).FirstOrDefault

                    ' A missing row and a null L004 both give 0, so 0 cannot tell "no parent" from
                    ' "not found".
                    If Record Is Nothing OrElse Record.IsL004Null Then
                        Return 0
                    Else
                        Return Record.L004
                    End If
                Else
                    If Record.IsL004Null Then
                        Return 0
                    Else
                        Return Record.L004
                    End If
                End If

            Case "U040"
                If _dsSagyo Is Nothing Then
                    Return 0
                End If

                Dim Record As DataSet_Sagyo.SekkeisyoRow = _
                    _dsSagyo.Sekkeisyo.Where(Function(Ro) Ro.L000 = SekkeisyoNo _
                                                        AndAlso Ro.L001 = SekisanNo _
                                                        AndAlso Ro.L002 = MeisaiID).FirstOrDefault

                If Record Is Nothing OrElse Record.IsL004Null Then
                    Return 0
                Else
                    Return Record.L004
                End If
            Case Else
                Return 0
        End Select


        Return ID

    End Function

    Private Function GetKaisoSyoriQuery(ByVal SekkeisyoNo As Integer, ByVal SekisanNo As Integer) As String


        Dim strSQLQueryString As String = ""
        Select Case DataTableName
            Case "T040"
            Case "U040"
        End Select

        Return strSQLQueryString

    End Function

    ''' <summary>
    ''' 読込したデータから必要な情報を抜き出す
    ''' </summary>
    ''' <param name="tbl_T041"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetT041(ByVal tbl_T041 As DataSet_Sekkeisyo.T041DataTable) As T_T041()

        ' Copies only the columns T_T041 uses; a null M010 becomes an empty string, so the M010
        ' values put into dicKojikubunMei are never null.
        Return (From Row In tbl_T041
               Select New T_T041 With _
               {.L000 = Row.L000, .L001 = Row.L001, .L002 = Row.L002, .L004 = Row.L004, .I000 = Row.I000, .M010 = If(Row.IsM010Null, "", Row.M010)}).ToArray

    End Function

    ''' <summary>
    ''' 読込したデータから必要な情報を抜き出す
    ''' </summary>
    ''' <param name="tbl_U041"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetT041(ByVal tbl_U041 As DataSet_Sagyo.U041DataTable) As T_T041()

        Return (From Row In tbl_U041
               Select New T_T041 With _
               {.L000 = Row.L000, .L001 = Row.L001, .L002 = Row.L002, .L004 = Row.L004, .I000 = Row.I000, .M010 = If(Row.IsM010Null, "", Row.M010)}).ToArray


    End Function


    Public Sub T043DataYomikomi(SekkeisyoNo As Integer, SekisanNo As Integer)

        Dim tbl As New DataSet_Sekkeisyo.T043DataTable
        ' ta_T043's connection is assigned only in SekkeisyoMDBPathChange, which this method does
        ' not call, so a T-side read or path change must run first. The result replaces T043Data,
        ' whichever side loaded it before.
        ta_T043.FillBy_TeinyuBukakari(tbl, SekkeisyoNo, SekisanNo, 20, 30, 0, 1)
        _T_T043 = GetT043(tbl)


    End Sub

    Public Sub U043DataYomikomi(SekkeisyoNo As Integer, SekisanNo As Integer)

        Dim tbl As New DataSet_Sagyo.U043DataTable
        ' ta_U043's connection is assigned only in SagyoMDBPathChange, so a U-side read or path
        ' change must run first.
        ta_U043.FillBy_TeinyuBukakari(tbl, SekkeisyoNo, SekisanNo, 20, 30, 0, 1)
        _T_T043 = GetT043(tbl)


    End Sub

    Private Function GetT043(tblU043 As DataSet_Sagyo.U043DataTable) As T_T043()

        ' A Nothing table gives Nothing rather than an empty array.
        If tblU043 Is Nothing Then
            Return Nothing
        Else
            Return (From row In tblU043
                    Select New T_T043() With
                    {.L000 = row.L000,
                    .L001 = row.L001,
                    .L002 = row.L002,
                    .L003 = row.L003,
                    .L011 = row.L011,
                    .I000 = row.I000,
                    .M010 = If(row.IsM010Null, "", row.M010)}).ToArray
        End If

    End Function

    Private Function GetT043(tblT043 As DataSet_Sekkeisyo.T043DataTable) As T_T043()

        If tblT043 Is Nothing Then
            Return Nothing
        Else

            Return (From row In tblT043
                    Select New T_T043() With
                    {.L000 = row.L000,
                    .L001 = row.L001,
                    .L002 = row.L002,
                    .L003 = row.L003,
                    .L011 = row.L011,
                    .I000 = row.I000,
                    .M010 = If(row.IsM010Null, "", row.M010)}).ToArray
        End If

    End Function


    ''' <summary>
    ''' クエリを実行する
    ''' </summary>
    ''' <param name="ConnectString"></param>
    ''' <param name="strSQL"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function QueryExec(ByVal ConnectString As String, ByVal strSQL As String) As Integer

        ' Opens its own connection for each call and returns ExecuteNonQuery's count of affected
        ' rows; the bare Throw statements keep the original stack trace.
        Dim intRecordsAffected As Integer = 0
        Try

            Using db As New OleDbConnection(ConnectString)
                Dim dbc As New OleDbCommand(strSQL, db)
                Try
                    db.Open()

                    intRecordsAffected = dbc.ExecuteNonQuery()


                Catch ex As Exception

                    Throw

                Finally
                    db.Close()
                    dbc = Nothing

                End Try

            End Using
        Catch ex As Exception

            Throw

        End Try

        Return intRecordsAffected

    End Function

    ''' <summary>
    ''' スカラークエリ（1レコード1カラムのデータを返すクエリ）を実行する
    ''' 作業MDBの更新実行フラグ使用
    ''' </summary>
    ''' <param name="ConnectString"></param>
    ''' <param name="strSQL"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ScalarQueryExec(ByVal ConnectString As String, ByVal strSQL As String) As Object

        ' Returns the first column of the first row, Nothing when no row matches, and DBNull.Value
        ' when the column is null.
        Dim objRet As Object
        Try

            Using db As New OleDbConnection(ConnectString)
                Dim dbc As New OleDbCommand(strSQL, db)

                db.Open()

                objRet = dbc.ExecuteScalar

                db.Close()

            End Using
        Catch ex As Exception

            Throw

        End Try

        Return objRet
    End Function

    Private Function GetMDBUpdateCompleteCheckQuery( _
        ByVal L000 As Integer, ByVal L001 As Integer) As String

        ' Values are formatted straight into the text. Example: T040, 12 and 3 blank A019 on the
        ' row with L000 12, L001 3 and L002 10, but only while A019 is non-empty, so a second run
        ' changes no rows.
        Return String.Format(" UPDATE  {0} SET A019 = ''  " &
                             " WHERE L000 = {1} AND L001 = {2} AND L002 = 10 AND A019 IS NOT NULL AND A019 <> '' ",
        DataTableName,
         L000, L001)


    End Function

    Private Function GetMDBUpdateCompleteCheckScalarQuery( _
        ByVal L000 As Integer, ByVal L001 As Integer) As String

        ' Reads A019 from the same L002 10 row; MDBUpdateCompleteCheck treats any non-empty value
        ' as the completion mark.
        Return String.Format(" SELECT A019 FROM {0} " &
                             " WHERE L000 = {1} AND L001 = {2} AND L002 = 10 ",
        DataTableName,
         L000, L001)


    End Function

    ''' <summary>
    ''' データアクセスエラーになった場合のDBの状態を復帰する際に行う更新完了チェック
    ''' </summary>
    ''' <param name="L000"></param>
    ''' <param name="L001"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MDBUpdateCompleteCheck(ByVal L000 As Integer, ByVal L001 As Integer) As Boolean

        Dim strSQL As String = GetMDBUpdateCompleteCheckQuery(L000, L001)
        Dim strSQL_Scalar As String = GetMDBUpdateCompleteCheckScalarQuery(L000, L001)
        Dim intRecordsAffected As Object
        Dim intResult As Integer
        Try
            Select Case DataTableName

                Case "U040"
                    SagyoMDBPathChange()

                    ' The path change refreshes the adapter's connection string right before it is
                    ' used.
                    intRecordsAffected = ScalarQueryExec(ta_U_Sekkeisyo.Connection.ConnectionString, strSQL_Scalar)

                Case "T040"
                    SekkeisyoMDBPathChange()

                    intRecordsAffected = ScalarQueryExec(ta_T_Sekkeisyo.Connection.ConnectionString, strSQL_Scalar)
                Case Else

                    intRecordsAffected = Nothing
                    intResult = -1
            End Select

            ' True only for a non-empty value. No row gives Nothing, and a null column gives
            ' DBNull, whose ToString is empty, so both give False; an unknown DataTableName also
            ' gives False.
            If intRecordsAffected IsNot Nothing AndAlso intRecordsAffected.ToString.Length > 0 Then

                Return True
            End If

            Return False

        Catch ex As Exception

            ' Failures are written to whichever logs exist and reported as False rather than
            ' thrown.
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            End If

            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
                App_Properties.myFileLog.Append("実行SQLCommand：" & strSQL, EventLogEntryType.Warning, 1)
            End If

            intResult = -1
            Return False
        End Try


    End Function

    ''' <summary>
    ''' 更新完了チェッククエリが実行された場合はフラグの中に文字列ができている。
    ''' このフラグの初期化処理
    ''' </summary>
    ''' <param name="L000"></param>
    ''' <param name="L001"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MDBUpdateCompleteCheckFlagInitilize(ByVal L000 As Integer, ByVal L001 As Integer) As Boolean

        ' Runs the UPDATE against the connection string the path change has just rebuilt, and
        ' reports True only when exactly one row was cleared; a flag that is already blank or a
        ' missing row gives False.
        Dim strSQL As String = GetMDBUpdateCompleteCheckQuery(L000, L001)
        Dim intRecordsAffected As Integer
        Try
            Select Case DataTableName

                Case "U040"
                    SagyoMDBPathChange()

                    intRecordsAffected = QueryExec(_U000TableConnectionString, strSQL)
                Case "T040"
                    SekkeisyoMDBPathChange()

                    intRecordsAffected = QueryExec(_T000TableConnectionString, strSQL)
                Case Else

                    intRecordsAffected = -1
            End Select

            If intRecordsAffected = 1 Then

                Return True
            End If

            Return False

        Catch ex As Exception

            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            End If

            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
                App_Properties.myFileLog.Append("実行SQLCommand：" & strSQL, EventLogEntryType.Warning, 1)
            End If

            intRecordsAffected = -1
            Return False
        End Try


    End Function


    ''' <summary>
    ''' 単一の値を返すクエリを実行する
    ''' </summary>
    ''' <param name="ConnectString"></param>
    ''' <param name="strSQL"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetValueQueryExec(ByVal ConnectString As String, ByVal strSQL As String) As Object
        Dim intRecordsAffected As Integer = 0
        Try
            Using db As New OleDbConnection(ConnectString)
                Dim dbc As New OleDbCommand(strSQL, db)

                intRecordsAffected = dbc.ExecuteNonQuery()

            End Using
        Catch ex As Exception

            Throw

        End Try

        Return intRecordsAffected


    End Function

    ''' <summary>
    ''' 指定された設計書からT040読み込みする為のクエリ文字列を取得する
    ''' </summary>
    ''' <param name="SekkeisyoNo"></param>
    ''' <param name="SekisanNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetSekkeisyoQuery(ByVal SekkeisyoNo As Integer, _
                                       ByVal SekisanNo As Integer, _
                                       ByVal MeisaiID As Integer, _
                                       ByVal KensakuJoken As String) As String

        Dim strSQLQueryString As String = ""

        Select Case DataTableName
            Case "U040"
                ' Each side has a fixed column list. L004 and L005 come from the U000 or T000 row
                ' joined on L000, L001 and L002, not from the 040 table. Any table name other than
                ' U040 gets the T-side text.
                strSQLQueryString = "SELECT U040.B000, U040.L000, U040.L001, U040.L002, U000.L004, U000.L005, " & _
                    " U040.A000, U040.A001, U040.A003, U040.A004, U040.A006,  U040.A011, U040.A012, U040.A013, U040.A014, U040.A015,  " & _
                    " U040.A016, U040.A051 ,U040.M010, U040.M011, U040.M013, U040.M014, " & _
                   "   U040.I033, U040.I034, U040.I035, U040.I054, U040.I045, " & _
                   "   U040.I024, U040.I025, U040.I026, U040.I053, U040.I020, " & _
                   "   U040.C010, U040.C011, U040.C012, U040.C013, U040.C014, " & _
                    " U040.M900, U040.M032, U040.M033, U040.A052 , U040.I048, U040.S038  FROM " & _
                    " (U000 INNER JOIN U040 ON U000.L000 = U040.L000 AND U000.L001 = U040.L001 AND U000.L002 = U040.L002) "

            Case Else

                strSQLQueryString = "SELECT T040.B000, T040.L000, T040.L001, T040.L002, T000.L004, T000.L005, " & _
                    " T040.A000, T040.A001, T040.A003, T040.A004, T040.A006,  T040.A011, T040.A012, T040.A013, T040.A014, T040.A015,  " & _
                    "  T040.A016, T040.A051, T040.M010, T040.M011, T040.M013, T040.M014, " & _
                   "   T040.I033, T040.I034, T040.I035, T040.I054, T040.I045, " & _
                   "   T040.I024, T040.I025, T040.I026, T040.I053, T040.I020, " & _
                    "   T040.C010, T040.C011, T040.C012, T040.C013, T040.C014, " & _
                    " T040.M900, T040.M032, T040.M033, T040.A052 , T040.I048, T040.S038  FROM " & _
                    " (T000 INNER JOIN T040 ON T000.L000 = T040.L000 AND T000.L001 = T040.L001 AND T000.L002 = T040.L002) "

        End Select


        ' GetWhereQuery always returns a WHERE clause, so the query never reads the whole table.
        strSQLQueryString = strSQLQueryString & GetWhereQuery(SekkeisyoNo, SekisanNo, MeisaiID, KensakuJoken)

        Return strSQLQueryString


    End Function

    ''' <summary>
    ''' </summary>
    ''' <param name="C010"></param>
    ''' <param name="S038"></param>
    ''' <param name="I048"></param>
    ''' <param name="親総括数量"></param>
    Protected Function Get総括数量(ByVal C010 As Decimal, _
                                ByVal S038 As Single, ByVal I048 As Integer, ByVal 親総括数量 As Decimal,
                                ByVal I011 As Integer, ByVal 親C013 As Decimal) As Decimal

        ' Integer division: an I011 of 85 gives 8, so the result is 0, while 79 gives 7 and the
        ' calculation goes on. A zero 親C013 also returns 0, so it is never used as a divisor.
        If I011 \ 10 >= 8 Then
            Return 0
        End If

        If 親C013 = 0 Then
            親C013 = 1
            Return 0
        End If

        ' With C010 2, 親総括数量 4 and 親C013 2: I048 8 to 10 with S038 1.5 gives 2 x 1.5 x 4 / 2 = 6;
        ' I048 11 with S038 0.5 gives (2 / 0.5) x 4 / 2 = 8, and with S038 0 it skips that
        ' division and gives 4; any other I048 gives 2 x 4 / 2 = 4.
        Select Case I048
            Case 8, 9, 10  '定入
                Return (C010 * CDec(S038) * 親総括数量) / 親C013
            Case 11
                If S038 = 0 Then
                    Return (C010 * 親総括数量) / 親C013
                Else
                    Return ((C010 / CDec(S038)) * 親総括数量) / 親C013
                End If
            Case Else

                Return (C010 * 親総括数量) / 親C013
        End Select

    End Function

    ''' <summary>
    ''' 指定された設計書から一覧作成の際に使用するSQL文にWhere文を足した物を作成する
    ''' </summary>
    ''' <param name="SekkeisyoNo"></param>
    ''' <param name="SekisanNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetWhereQuery(ByVal SekkeisyoNo As Integer, _
                                   ByVal SekisanNo As Integer, _
                                   ByVal MeisaiID As Integer, _
                                   ByVal KensakuJoken As String) As String

        Dim strWhereQuery As String = ""


        ' Example: T040, 12, 3 and MeisaiID 50 give (T040.L000 = 12) AND (T040.L001 = 3) AND
        ' (T040.L005 >= 0) AND (T040.L002 <> 50) AND (T040.L002 <> 30); the values are integers,
        ' so they go in unquoted.
        strWhereQuery = String.Format(" ({0}.L000 = {1}) AND ({0}.L001 = {2}) AND ({0}.L005 >= 0) " & _
                                       " AND ({0}.L002 <> {3}) AND ({0}.L002 <> 30)", DataTableName, SekkeisyoNo, SekisanNo, MeisaiID)


        Dim sentakujyoken As String = GetSentakuJokenQuery(KensakuJoken)

        ' The base clause is never empty, so only the condition part decides whether AND is added.
        If strWhereQuery.Length > 0 AndAlso sentakujyoken.Length > 0 Then
            strWhereQuery = strWhereQuery & " AND " & sentakujyoken

        End If
        If strWhereQuery.Length > 0 Then

            strWhereQuery = " WHERE " & strWhereQuery
        End If

        Return strWhereQuery

    End Function

    ''' <summary>
    ''' 選択条件　Where文生成
    ''' </summary>
    ''' <param name="KensakuJoken"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetSentakuJokenQuery(ByVal KensakuJoken As String) As String

        'データ種別=;フィルト=;区分=;フィールド名=;キーワード=;比較モード=
        Dim strWhere As String = ""
        Dim strLike As String = ""
        Dim sd As New SkClasses.Common.SkStringMath.SkStringData

        ' KensakuJoken is a key=value; string in the format noted above, read with PrmGet; a blank
        ' string adds no condition.
        If String.IsNullOrWhiteSpace(KensakuJoken) Then
            Return ""

        End If
        Dim strDataType As String = sd.PrmGet(KensakuJoken, "データ種別")


        ' Single quotes in the 区分 and in the keyword are doubled so they stay inside the SQL
        ' string literal.
        Dim strKubun As String = sd.PrmGet(KensakuJoken, "区分").Replace("'", "''")

        If strKubun.Length > 0 Then

            strWhere = $" {DataTableName}.A006 = '{strKubun}' "

        End If

        Dim strFieldName As String = sd.PrmGet(KensakuJoken, "フィールド名")
        Dim strKeyword As String = sd.PrmGet(KensakuJoken, "キーワード").Trim.Replace("'", "''")
        Dim strHikakuMode As String = sd.PrmGet(KensakuJoken, "比較モード")


        Dim selectField As String

        Select Case strFieldName
            ' Code searches match inside the M900 text. Example: keyword AB gives ( M900 LIKE
            ' '%ｺｰﾄﾞ=AB;%' OR M900 LIKE '%ｺｰﾄﾞ_編集=AB;%' ) with the table name prefixed; the
            ' closing semicolon keeps AB from matching an entry of ABC.
            Case "付替コード", "付替ｺｰﾄﾞ"
                selectField = DataTableName & ".M900  "

                strLike = "ｺｰﾄﾞ" & "=" & strKeyword & ";"
                strLike = String.Format(" {0} LIKE '%{1}%' ", selectField, strLike)

                strLike = strLike & String.Format(" OR {0} LIKE '%{1}%' ", selectField, "ｺｰﾄﾞ_編集" & "=" & strKeyword & ";")

                strLike = " ( " & strLike & " ) "

            Case "付替コード_編集", "付替ｺｰﾄﾞ_編集"
                selectField = DataTableName & ".M900  "

                strLike = String.Format(" {0} LIKE '%{1}%' ", selectField, "ｺｰﾄﾞ_編集" & "=" & strKeyword & ";")

            ' 設計コード also accepts an exact A004 match, so its clause has three alternatives inside
            ' parentheses.
            Case "設計コード"
                selectField = DataTableName & ".M900  "

                strLike = "ｺｰﾄﾞ" & "=" & strKeyword & ";"
                strLike = String.Format(" {0} LIKE '%{1}%' ", selectField, strLike)

                strLike = strLike & String.Format(" OR {0} LIKE '%{1}%' ", selectField, "ｺｰﾄﾞ_編集" & "=" & strKeyword & ";")

                strLike = strLike & String.Format(" OR  {0}.A004 = '{1}'  ", DataTableName, strKeyword)


                strLike = " ( " & strLike & " ) "

            Case "コード", "A004"
                selectField = DataTableName & ".A004 "
                strLike = String.Format(" {0} = '{1}' ", selectField, strKeyword)

            Case "名称", "A011"
                selectField = DataTableName & ".A011 "
                strLike = String.Format(" {0} = '{1}' ", selectField, strKeyword)

            ' Matches the joined A011 + A012 exactly, so the keyword must contain both parts with
            ' nothing in between.
            Case "名称規格"
                selectField = DataTableName & ".A011 + " & DataTableName & ".A012 "
                strLike = String.Format(" ( {0} ) = '{1}' ", selectField, strKeyword)

            Case ""
                strLike = ""

            ' For these combined fields the SQL only excludes A and W rows; the keyword itself
            ' stays out of the SQL and is left to the in-memory FilterResult that
            ' ItiranListYomikomi_Sekkeisyo runs afterwards.
            Case "コード名称規格空白なし", "コード名称規格空白削除", _
                "コード名称規格登録単価情報空白なし", "コード名称規格登録単価情報空白削除", _
                "コード名称規格登録単価情報労務一括割増補正空白なし", "コード名称規格登録単価情報労務一括割増補正空白削除", _
                "コード名称規格労務補正明細一覧条件登録単価情報単位単価"


                strLike = ""
                selectField = DataTableName & ".A006 "

                strLike = String.Format(" {0} <> 'A' AND {0} <> 'W' ", selectField)

            ' Any other field name throws ArgumentException, which reaches the caller of the read.
            Case Else
                Throw New ArgumentException(strFieldName & "は未対応のフィールドです。")
        End Select

        ' The 区分 part and the field part are joined with AND; either one alone is returned as it
        ' is, and neither gives an empty string.
        If strWhere.Length > 0 AndAlso strLike.Length > 0 Then

            strWhere = strWhere & " AND " & strLike

        ElseIf strLike.Length > 0 Then
            strWhere = strLike

        End If

        Return strWhere

    End Function

    ''' <summary>
    ''' 読み込み指定された設計書-積算No.の明細リストにて使われているリンクIDを抽出
    ''' </summary>
    ''' <param name="SekkeisyoNo"></param>
    ''' <param name="SekisanNo"></param>
    ''' <param name="TukekaeCode"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetLinkID_ItiranhyoList(ByVal SekkeisyoNo As Integer, _
                                       ByVal SekisanNo As Integer, _
                                       ByVal TukekaeCode As String) As Integer()
        ' Returns one L002 for each distinct L005, the first in read order. It reads through the
        ' three-argument ItiranListYomikomi, so it always uses the U-side tables and also updates
        ' 上位階層ID and T041Data.
        Dim enumLinkID = From ItiranhyoList In ItiranListYomikomi(SekkeisyoNo, SekisanNo, TukekaeCode)
                      Group By ByID = ItiranhyoList.L005 Into Group
                Select Group.First.L002

        Return enumLinkID.ToArray

    End Function

    ''' <summary>
    ''' リンク対象リンク明細除外モードおよび範囲指定にて検索時に使われるリンクＩＤを取得
    ''' </summary>
    ''' <param name="SekkeisyoNo"></param>
    ''' <param name="SekisanNo"></param>
    ''' <param name="MeisaiID"></param>
    ''' <param name="KensakuJoken"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetLinkID_ItiranhyoList(ByVal SekkeisyoNo As Integer, _
                                       ByVal SekisanNo As Integer, _
                                       ByVal MeisaiID As Integer, _
                                       ByVal KensakuJoken As String) As Integer()

        ' Groups by LinkHanteiData instead of L005, and reads through
        ' ItiranListYomikomi_Sekkeisyo, so the side follows DataTableName.
        Dim enumLinkID = From ItiranhyoList In ItiranListYomikomi_Sekkeisyo(SekkeisyoNo, SekisanNo, MeisaiID, KensakuJoken)
        Group By ByConditions = ItiranhyoList.LinkHanteiData Into Group
        Select Group.First.L002

        Return enumLinkID.ToArray

    End Function


#Region " 設計書階層構造データ "


    Public Property ctSysMDWPath() As String
        Get
            Return _ctSysMDWPath
        End Get
        Set(ByVal Value As String)
            _ctSysMDWPath = Value
        End Set
    End Property

    Public Property CtSysPath() As String
        Get
            Return _CtSysPath
        End Get
        Set(ByVal Value As String)
            _CtSysPath = Value
        End Set
    End Property

    Public Property ctSagyoMDBPath() As String
        Get
            Return _ctSagyoMDBPath
        End Get
        Set(ByVal Value As String)
            _ctSagyoMDBPath = Value
        End Set
    End Property

    Public Property ctSekkeisyoMDBPath() As String
        Get
            Return _ctSekkeisyoMDBPath
        End Get
        Set(ByVal Value As String)
            _ctSekkeisyoMDBPath = Value
        End Set
    End Property

    ' 2013.04.30 ctDataMDBPathのパス格納用プロパティ追加
    Public Property ctDataMDBPath() As String
        Get
            Return _ctDataMDBPath
        End Get
        Set(ByVal Value As String)
            _ctDataMDBPath = Value

            ' Cases are tested in order, and ToLower makes the extension test case-insensitive, so
            ' the extension wins over the file name: a file named 作業.mdc selects T040 with the
            ' T-side path, while 作業.mdb selects U040. A path that matches no case clears both
            ' paths and DataTableName.
            Select Case True
                Case System.IO.Path.GetExtension(Value).ToLower = ".mdc"
                    ctSekkeisyoMDBPath = Value
                    ctSagyoMDBPath = ""
                    DataTableName = "T040"
                Case System.IO.Path.GetExtension(Value).ToLower = ".tmp"
                    ctSekkeisyoMDBPath = Value
                    ctSagyoMDBPath = ""
                    DataTableName = "T040"
                Case System.IO.Path.GetFileNameWithoutExtension(Value).Contains("作業")
                    ctSekkeisyoMDBPath = ""
                    ctSagyoMDBPath = Value
                    DataTableName = "U040"
                Case System.IO.Path.GetFileNameWithoutExtension(Value).Contains("設計書")
                    ctSekkeisyoMDBPath = Value
                    ctSagyoMDBPath = ""
                    DataTableName = "T040"
                Case Else
                    ctSekkeisyoMDBPath = ""
                    ctSagyoMDBPath = ""
                    DataTableName = ""
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Must run before any T-side adapter call; every T-side read calls it itself.
    ''' </summary>
    Public Sub SekkeisyoMDBPathChange()

        ' Recreates adapters that Dispose has set to Nothing before any path is checked.
        If ta_T_Sekkeisyo Is Nothing Then
            ta_T_Sekkeisyo = New DataSet_SekkeisyoTableAdapters.SekkeisyoTableAdapter

        End If

        If ta_T041 Is Nothing Then
            ta_T041 = New DataSet_SekkeisyoTableAdapters.T041TableAdapter
        End If



        Try
            ' Whitespace-only paths count as unset, and a set path that does not exist throws with
            ' the path in the message; both are ArgumentException and are rethrown to the calling
            ' read before any connection changes.
            If String.IsNullOrWhiteSpace(ctSekkeisyoMDBPath) _
                OrElse String.IsNullOrWhiteSpace(ctSysMDWPath) Then
                Throw New ArgumentException("データベースのパスが設定されていません。")
            End If

            If System.IO.File.Exists(ctSekkeisyoMDBPath) = False Then
                Throw New ArgumentException("データベースのパスが不正です。" & vbCrLf & " " & ctSekkeisyoMDBPath)
            End If

            If System.IO.File.Exists(ctSysMDWPath) = False Then
                Throw New ArgumentException("データベースワークグループのパスが不正です。" & vbCrLf & " " & ctSysMDWPath)
            End If

            Dim acs As New SkClasses.Common.Access

            ' The command string for QueryExec and the adapter's connection are built from the
            ' same path pair and account, so both reach the same file.
            _T000TableConnectionString = acs.ConnectionStringGet_Jet4(ctSekkeisyoMDBPath, ctSysMDWPath,
                                                          "<DATABASE_PASSWORD>", "CTﾕｰｻﾞｰ", "<WORKGROUP_PASSWORD>")

            ta_T_Sekkeisyo.Connection.ConnectionString = acs.ConnectionStringGet_Jet4(ctSekkeisyoMDBPath, ctSysMDWPath,
                                                          "<DATABASE_PASSWORD>", "CTﾕｰｻﾞｰ", "<WORKGROUP_PASSWORD>")

            ' The T041 and T043 adapters are given the Sekkeisyo adapter's connection object
            ' itself, so they follow any later change to it.
            ta_T041.Connection = ta_T_Sekkeisyo.Connection

            If ta_T043 Is Nothing Then
                ta_T043 = New DataSet_SekkeisyoTableAdapters.T043TableAdapter
            End If
            ta_T043.Connection = ta_T_Sekkeisyo.Connection

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' The U-side counterpart, with the same checks; ta_U043 gets its connection only here, which
    ''' U043DataYomikomi depends on.
    ''' </summary>
    Public Sub SagyoMDBPathChange()
        If ta_U_Sekkeisyo Is Nothing Then
            ta_U_Sekkeisyo = New DataSet_SagyoTableAdapters.SekkeisyoTableAdapter
        End If


        If ta_U041 Is Nothing Then
            ta_U041 = New DataSet_SagyoTableAdapters.U041TableAdapter
        End If

        Try
            If String.IsNullOrWhiteSpace(ctSagyoMDBPath) _
                OrElse String.IsNullOrWhiteSpace(ctSysMDWPath) Then
                Throw New ArgumentException("データベースのパスが設定されていません。")
            End If

            If System.IO.File.Exists(ctSagyoMDBPath) = False Then
                Throw New ArgumentException("データベースのパスが不正です。" & vbCrLf & " " & ctSagyoMDBPath)
            End If

            If System.IO.File.Exists(ctSysMDWPath) = False Then
                Throw New ArgumentException("データベースワークグループのパスが不正です。" & vbCrLf & " " & ctSysMDWPath)
            End If

            Dim acs As New SkClasses.Common.Access
            _U000TableConnectionString = acs.ConnectionStringGet_Jet4(ctSagyoMDBPath, ctSysMDWPath,
                                                          "<LINK_DATABASE_PASSWORD>", "CTﾕｰｻﾞｰ", "<WORKGROUP_PASSWORD>")

            ta_U_Sekkeisyo.Connection.ConnectionString = acs.ConnectionStringGet_Jet4(ctSagyoMDBPath, ctSysMDWPath,
                                                          "<LINK_DATABASE_PASSWORD>", "CTﾕｰｻﾞｰ", "<WORKGROUP_PASSWORD>")
            ta_U041.Connection = ta_U_Sekkeisyo.Connection

            If ta_U043 Is Nothing Then
                ta_U043 = New DataSet_SagyoTableAdapters.U043TableAdapter
            End If

            ta_U043.Connection = ta_U_Sekkeisyo.Connection

        Catch ex As Exception
            Throw
        End Try


    End Sub

    ''' <summary>
    ''' 階層構造データから一括リンク作業時に使用する階層構造データを出力する関数
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub KaisoSyori(ByVal ParentID As Integer, _
                          ByVal KaisoLevel As Integer, _
                          ByVal KaisoName As String, _
                          ByVal KeihiKubun As Integer,
                          ByRef lstSekkeisyo As IEnumerable(Of T_ItiranhyoList),
                          ByRef intHyojiJun As Integer)

        Dim string_w As String

        ' Any exception ends the numbering quietly; items already visited keep their new values.
        Try

            ' Depth-first: each child of ParentID is numbered and given Level one deeper and the
            ' hierarchy string passed in, then its own children are handled before its next
            ' sibling. Example: called with level 0 and name A, child B gets Level 1, string A and
            ' the next HyoujiJun, and B's children get Level 2 and A-B.
            For Each record In (From Mei In lstSekkeisyo
                Where Mei.L004 = ParentID).ToArray

                record.Level = KaisoLevel + 1
                record.階層文字列 = KaisoName
                record.Tyokukou = KeihiKubun
                record.HyoujiJun = intHyojiJun
                ' intHyojiJun is ByRef, so numbering continues across the recursion and the caller
                ' sees the final count.
                intHyojiJun = intHyojiJun + 1

                string_w = KaisoName & "-" & record.名称
                '再帰的にこの関数を呼び出します
                KaisoSyori(record.L002, KaisoLevel + 1, string_w, KeihiKubun, lstSekkeisyo, intHyojiJun)

            Next
        Catch ex As Exception
            '何もしません
        End Try

    End Sub

    Public Function ItiranListYomikomi_Sekkeisyo_リンク高速(ByVal SekkeisyoNo As Integer, _
                                       ByVal SekisanNo As Integer, _
                                       ByVal MeisaiID As Integer, _
                                       ByVal KensakuJoken As String, _
                                       ByRef ListRet As IEnumerable(Of T_ItiranhyoList),
                                       ByVal bln明細種類判定 As Boolean,
                                       ByVal str対象明細種類 As String) As IEnumerable(Of T_ItiranhyoList)

        Dim enumRet As IEnumerable(Of T_ItiranhyoList)

        ' This overload fixes the flags: no link exclusion and the origin row is read, while
        ' origin-link, 標準単価表-parent, linked-parent and shared-link exclusion are all on.
        ' Candidates come back through ListRet; the return value is the listed rows.
        Select Case DataTableName
            Case "U040"
                enumRet = U040Yomikomi_リンク高速(SekkeisyoNo, SekisanNo, MeisaiID, KensakuJoken, _
                           False,
                           False, True, True, True, True, ListRet, bln明細種類判定, str対象明細種類)
            Case "T040"
                enumRet = T040Yomikomi_リンク高速(SekkeisyoNo, SekisanNo, MeisaiID, KensakuJoken, _
                                                      False,
                                                      False, True, True, True, True, ListRet, bln明細種類判定, str対象明細種類)
            Case Else

                enumRet = New List(Of T_ItiranhyoList)

        End Select


        ' The array is a separate collection from _lstItiranhyoListOriginal, though the items in
        ' it are shared.
        Return enumRet.ToArray

    End Function
    ''' <summary>
    ''' 設計書編集用明細一覧の読込（リンク高速Ver)
    ''' </summary>
    ''' <param name="SekkeisyoNo"></param>
    ''' <param name="SekisanNo"></param>
    ''' <param name="MeisaiID"></param>
    ''' <param name="KensakuJoken"></param>
    ''' <param name="ListRet"></param>
    ''' <param name="bln明細種類判定"></param>
    ''' <param name="str対象明細種類"></param>
    ''' <param name="リンク除外"></param>
    ''' <param name="リンク元明細読込除外"></param>
    ''' <param name="リンク元明細リンク除外"></param>
    ''' <param name="親明細標準単価表除外"></param>
    ''' <param name="親リンク除外"></param>
    ''' <param name="リンク対象リンク明細除外"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ItiranListYomikomi_Sekkeisyo_リンク高速(ByVal SekkeisyoNo As Integer, _
                                   ByVal SekisanNo As Integer, _
                                   ByVal MeisaiID As Integer, _
                                   ByVal KensakuJoken As String, _
                                  ByRef ListRet As IEnumerable(Of T_ItiranhyoList),
                                   ByVal bln明細種類判定 As Boolean,
                                   ByVal str対象明細種類 As String,
                                   ByVal リンク除外 As Boolean,
                                   ByVal リンク元明細読込除外 As Boolean,
                                   ByVal リンク元明細リンク除外 As Boolean,
                                   ByVal 親明細標準単価表除外 As Boolean,
                                   ByVal 親リンク除外 As Boolean,
                                   ByVal リンク対象リンク明細除外 As Boolean) As IEnumerable(Of T_ItiranhyoList)

        Dim enumRet As IEnumerable(Of T_ItiranhyoList)

        ' Passes every flag straight through; an unknown DataTableName returns an empty array and
        ' leaves ListRet untouched.
        Select Case DataTableName
            Case "U040"
                enumRet = U040Yomikomi_リンク高速(SekkeisyoNo, SekisanNo, MeisaiID, KensakuJoken, _
                           リンク除外, リンク元明細読込除外, リンク元明細リンク除外, 親明細標準単価表除外, 親リンク除外, リンク対象リンク明細除外, ListRet, bln明細種類判定, str対象明細種類)
            Case "T040"

                enumRet = T040Yomikomi_リンク高速(SekkeisyoNo, SekisanNo, MeisaiID, KensakuJoken, _
                                                       リンク除外, リンク元明細読込除外, リンク元明細リンク除外, 親明細標準単価表除外, 親リンク除外, リンク対象リンク明細除外, ListRet, bln明細種類判定, str対象明細種類)
            Case Else

                enumRet = New List(Of T_ItiranhyoList)

        End Select

        Return enumRet.ToArray

    End Function


    Public Function QueryKaisoSyori一括リンク(ByVal ParentID As Integer, _
                                     ByVal StartLv As Integer, _
                                     ByVal TyokoType As Integer,
                                     ByVal MeisaiID As Integer,
                                     ByVal lstSekkeisyo As IEnumerable(Of T_ItiranhyoList),
                                     ByVal リンク除外 As Boolean,
                                     ByVal 親明細標準単価表除外 As Boolean,
                                     ByVal 親リンク除外 As Boolean,
                                     ByVal リンク対象場外 As Boolean,
                                     ByVal リンク対象リンク明細除外 As Boolean) As IEnumerable(Of T_ItiranhyoList)


        Dim StringLv As String = ""
        Dim blnMultiTop As Boolean = False
        Dim リンク元明細リンク除外ID As Integer = 0
        Dim ListRet As IEnumerable(Of T_ItiranhyoList) = Nothing

        Try

            ' With KaisoSyoriMode off, the input is handed back unchanged.
            If KaisoSyoriMode = False Then
                Return lstSekkeisyo
            End If

            ' ParentID picks the name pattern for the first-level items: 0 gives 直, 1 共, 2 経費, and
            ' anything else the item's own 名称 through {1}.
            Select Case ParentID
                Case 0
                    StringLv = "{0}直"
                Case 1
                    StringLv = "{0}共"
                Case 2
                    StringLv = "{0}経費"
                Case Else
                    StringLv = "{1}"
            End Select


            ' Top rows have L004 0. Each one stores its title under its L002 and under L002 plus
            ' 10 and plus 20; a second top row sets blnMultiTop, which puts that title in front of
            ' the pattern.
            Dim TopList = (From temp In lstSekkeisyo
                Where temp.L004 = 0).ToArray

            Dim Dic上位階層 As New Dictionary(Of Integer, String) '2015.08.18 Add Dic上位階層

            Dim Count As Integer = 0


            For Each mei In TopList
                If Count > 0 Then
                    blnMultiTop = True
                End If

                If String.IsNullOrEmpty(mei.名称_編集) Then
                    Dic上位階層.Add(mei.L002, mei.名称)
                    Dic上位階層.Add(mei.L002 + 10, mei.名称)
                    Dic上位階層.Add(mei.L002 + 20, mei.名称)

                Else
                    Dic上位階層.Add(mei.L002, mei.名称_編集)
                    Dic上位階層.Add(mei.L002 + 10, mei.名称_編集)
                    Dic上位階層.Add(mei.L002 + 20, mei.名称_編集)
                End If
                Count += 1

            Next

            ' The first level is the children of ParentID that are grouping rows: L002 10 to 39,
            ' or under 400 with a remainder mod 100 of 10 to 39, so 25 and 215 qualify and 245
            ' does not. They are sorted by L003, W rows are dropped, and each becomes a new item
            ' at StartLv with parent quantities of 1. Example with two top rows, X at 110: item
            ' 120 under ParentID 1 is named X-共.
            Dim List As IEnumerable(Of T_ItiranhyoList)

            '一括リンク対象の取得
            List = (From temp In lstSekkeisyo
                Where temp.L004 = ParentID AndAlso
                      ((temp.L002 >= 10 AndAlso temp.L002 < 40) OrElse
                       (temp.L002 < 400 AndAlso temp.L002 Mod 100 >= 10 AndAlso temp.L002 Mod 100 < 40))
                ).OrderBy(Function(a) a.L003).Where(Function(Me区分) Me区分.区分 <> "W").Select(Function(a) New T_ItiranhyoList With _
                {
                .L000 = a.L000,
                .L001 = a.L001,
                .L002 = a.L002,
                .L003 = a.L003,
                .L004 = ParentID,
                .L005 = a.L005,
                .コード = a.コード,
                .名称 = CStr(IIf(blnMultiTop, String.Format(StringLv, Dic上位階層(a.L002) & "-", a.名称), String.Format(StringLv, "", a.名称))),
                .規格 = a.規格,
                .区分 = a.区分,
                .数量 = a.数量,
                .OriginalDataRow = a.OriginalDataRow,
                .単価 = a.単価,
                .金額 = a.金額,
                .備考 = a.備考,
                .Oya_A006 = "A",
                .明細備考 = a.明細備考,
                .M900 = a.M900,
                .階層文字列 = "",
                .Level = StartLv,
                .Tyokukou = TyokoType,
                .T_T041 = Me._T_T041,
                .T_T043 = Me._T_T043,
                .TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode,
                .RootL002 = a.L002,
                .RootMeisyo = Dic上位階層(a.L002).TrimEnd("-"c),
                .親総括数量 = 1,
                .親算定数量 = 1,
                .総括数量 = a.数量,
                .C013 = a.C013
                })


            ' With リンク対象リンク明細除外 set, the origin row's L005 is remembered so rows sharing it can be
            ' dropped during the expansion; without an origin row it is 0.
            If リンク対象リンク明細除外 Then
                Dim wkT_ItiranhyoList As T_ItiranhyoList =
                lstSekkeisyo.Where(Function(Me_L002) Me_L002.L002 = MeisaiID).FirstOrDefault

                If wkT_ItiranhyoList IsNot Nothing Then
                    リンク元明細リンク除外ID = wkT_ItiranhyoList.L005
                Else
                    リンク元明細リンク除外ID = 0
                End If

            End If

            ' Expands one level per pass: each row whose L004 matches an L002 in the current level
            ' joins the next level, until a level is empty or Level reaches 999. A row removed by
            ' the filters also cuts off its whole subtree, because the next pass joins only
            ' against surviving rows.
            Dim Level As Integer = StartLv
            While List.Count > 0 AndAlso Level < 999

                ' Each filter applies only when its flag is set: it drops the origin row, rows
                ' sharing the origin's L005, rows that have a link, children of a B or J parent,
                ' and children of a linked parent. W rows are always dropped. A child's hierarchy
                ' string is its parent's string plus the parent's name, so a child of X-共 gets X-共
                ' and a grandchild X-共-A.
                Dim Result = (From T As T_ItiranhyoList In lstSekkeisyo
                         Group Join U As T_ItiranhyoList In List
                         On T.L004 Equals U.L002
                         Into Group
                         Where Group.Count > 0 AndAlso _
                         T.区分 <> "W" AndAlso _
                         (リンク対象場外 = False OrElse (リンク対象場外 AndAlso T.L002 <> MeisaiID)) AndAlso _
                         (リンク対象リンク明細除外 = False OrElse (リンク対象リンク明細除外 AndAlso T.L005 <> リンク元明細リンク除外ID)) AndAlso _
                         (リンク除外 = False OrElse (リンク除外 AndAlso T.LinkExist = False)) AndAlso _
                         (親明細標準単価表除外 = False OrElse (親明細標準単価表除外 AndAlso Group.FirstOrDefault.区分 <> "B" AndAlso Group.FirstOrDefault.区分 <> "J")) AndAlso _
                         (親リンク除外 = False OrElse (親リンク除外 AndAlso Group.FirstOrDefault.LinkExist = False))
                         Select New T_ItiranhyoList With _
                {
                 .L000 = T.L000,
                 .L001 = T.L001,
                 .L002 = T.L002,
                 .L003 = T.L003,
                 .L004 = T.L004,
                 .L005 = T.L005,
                 .コード = T.コード,
                 .名称 = T.名称,
                 .規格 = T.規格,
                 .区分 = T.区分,
                 .数量 = T.数量,
                 .OriginalDataRow = T.OriginalDataRow,
                 .単価 = T.単価,
                 .金額 = T.金額,
                 .備考 = T.備考,
                 .明細備考 = T.明細備考,
                 .M900 = T.M900,
                 .A052 = T.A052,
                 .Oya_A006 = Group.FirstOrDefault().区分,
                 .階層文字列 = (Group.FirstOrDefault().階層文字列 & "-" & Group.FirstOrDefault().名称).TrimStart("-"c),
                .Level = Level + 1,
                .Tyokukou = TyokoType,
                .T_T041 = Me._T_T041,
                .T_T043 = Me._T_T043,
                .TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode,
                .RootL002 = Group.FirstOrDefault().RootL002,
                .RootMeisyo = Group.FirstOrDefault().RootMeisyo,
                .親総括数量 = CDec(Group.FirstOrDefault().総括数量),
                .親算定数量 = Group.FirstOrDefault().算定数量,
                .総括数量 = CDbl(Get総括数量(CDec(.数量), .S038, .I048, .親総括数量, .I011, Group.FirstOrDefault().C013)),
                .ParentMeisai = Group.FirstOrDefault(),
                .C013 = T.C013
                }).ToArray


                ' Each level is materialised with ToArray before it becomes the join source for
                ' the next pass.
                List = Result

                ' Levels are gathered with Union, which also drops items equal to ones already
                ' gathered. If the first level is empty the loop never runs, and Nothing is
                ' returned.
                If ListRet Is Nothing Then
                    ListRet = List
                Else

                    ListRet = ListRet.Union(List)
                End If
                Level += 1
            End While

            Return ListRet
        Catch ex As Exception
            ' Any exception, such as a first-level L002 with no title key, yields an empty list.
            Return New List(Of T_ItiranhyoList)
        End Try


    End Function

    Public Function QueryKaisoSyori(ByVal ParentID As Integer, _
                                    ByVal StartLv As Integer, _
                                    ByVal TyokoType As Integer,
                                    ByVal lstSekkeisyo As IEnumerable(Of T_ItiranhyoList)) As IEnumerable(Of T_ItiranhyoList)


        Dim StringLv As String = ""
        Dim ListRet As IEnumerable(Of T_ItiranhyoList) = Nothing

        Try


            If KaisoSyoriMode = False Then
                Return lstSekkeisyo
            End If

            Select Case ParentID 'ParentID Levelが0始まり
                Case 0
                    StringLv = "{0}直"
                Case 1
                    StringLv = "{0}共"
                Case 2
                    StringLv = "{0}経費"
                Case Else '3以降
                    StringLv = "{1}" '2018.04.16 3以降はCLEAR
            End Select


            Dim TopList = (From temp In lstSekkeisyo
                Where temp.L004 = 0).ToArray

            Dim Dic上位階層 As New Dictionary(Of Integer, String) '2015.08.18 Add Dic上位階層


            ' Titles are used only when there is more than one top row and ParentID is below 3;
            ' they are the edited names with a hyphen added, so top row 110 with edited name X
            ' names item 110 under ParentID 0 X-直. Otherwise every key maps to an empty string,
            ' and the pattern alone remains, such as 直.
            If TopList.Count > 1 AndAlso ParentID < 3 Then

                For Each mei In TopList

                    Dic上位階層.Add(mei.L002, mei.名称_編集 & "-")
                    Dic上位階層.Add(mei.L002 + 10, mei.名称_編集 & "-")
                    Dic上位階層.Add(mei.L002 + 20, mei.名称_編集 & "-")

                Next

            Else

                For Each mei In TopList
                    Dic上位階層.Add(mei.L002, "")
                    Dic上位階層.Add(mei.L002 + 10, "")
                    Dic上位階層.Add(mei.L002 + 20, "")
                Next
            End If


            Dim List As IEnumerable(Of T_ItiranhyoList)


            ' Same first-level selection as the 一括リンク variant, but without the L003 sort or the
            ' exclusion flags; RootMeisyo strips the trailing hyphen from the title.
            List = (From temp In lstSekkeisyo
                Where temp.L004 = ParentID AndAlso
                      ((temp.L002 >= 10 AndAlso temp.L002 < 40) OrElse
                       (temp.L002 < 400 AndAlso temp.L002 Mod 100 >= 10 AndAlso temp.L002 Mod 100 < 40))
                ).Where(Function(Me区分) Me区分.区分 <> "W").Select(Function(a) New T_ItiranhyoList With _
                {
                .L000 = a.L000,
                .L001 = a.L001,
                .L002 = a.L002,
                .L003 = a.L003,
                .L004 = ParentID,
                .L005 = a.L005,
                .コード = a.コード,
                .名称 = String.Format(StringLv, Dic上位階層(a.L002), a.名称),
                .規格 = a.規格,
                .区分 = a.区分,
                .数量 = a.数量,
                .OriginalDataRow = a.OriginalDataRow,
                .単価 = a.単価,
                .金額 = a.金額,
                .備考 = a.備考,
                .Oya_A006 = "A",
                .明細備考 = a.明細備考,
                .M900 = a.M900,
                .階層文字列 = "",
                .Level = StartLv,
                .Tyokukou = TyokoType,
                .T_T041 = Me._T_T041,
                .T_T043 = Me._T_T043,
                .TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode,
                .RootL002 = a.L002,
                .RootMeisyo = Dic上位階層(a.L002).TrimEnd("-"c),
                .親総括数量 = 1,
                .親算定数量 = 1,
                .総括数量 = a.数量,
                .C013 = a.C013
                })


            ' Unfiltered level-by-level expansion as in the 一括リンク variant; here 親算定数量 is taken
            ' from the parent's C013 rather than its 算定数量.
            Dim Level As Integer = StartLv
            While List.Count > 0 AndAlso Level < 999

                Dim Result = From a In lstSekkeisyo
                             Group Join b In List On a.L004 Equals b.L002 Into Group
                             Where Group.Count > 0 AndAlso a.区分 <> "W"
                             Select New T_ItiranhyoList With _
                {
                 .L000 = a.L000,
                 .L001 = a.L001,
                 .L002 = a.L002,
                 .L003 = a.L003,
                 .L004 = a.L004,
                 .L005 = a.L005,
                 .コード = a.コード,
                 .名称 = a.名称,
                 .規格 = a.規格,
                 .区分 = a.区分,
                 .数量 = a.数量,
                 .OriginalDataRow = a.OriginalDataRow,
                 .単価 = a.単価,
                 .金額 = a.金額,
                 .備考 = a.備考,
                 .明細備考 = a.明細備考,
                 .M900 = a.M900,
                 .A052 = a.A052,
                 .Oya_A006 = Group.FirstOrDefault().区分,
                 .階層文字列 = (Group.FirstOrDefault().階層文字列 & "-" & Group.FirstOrDefault().名称).TrimStart("-"c),
                .Level = Level + 1,
                .Tyokukou = TyokoType,
                .T_T041 = Me._T_T041,
                .T_T043 = Me._T_T043,
                .TeinyusatuBukakariMode = Me.TeinyusatuBukakariMode,
                .RootL002 = Group.FirstOrDefault().RootL002,
                .RootMeisyo = Group.FirstOrDefault().RootMeisyo,
                .親総括数量 = CDec(Group.FirstOrDefault().総括数量),
                .親算定数量 = Group.FirstOrDefault().C013,
                .総括数量 = CDbl(Get総括数量(CDec(.数量), .S038, .I048, .親総括数量, .I011, Group.FirstOrDefault().C013)),
                .ParentMeisai = Group.FirstOrDefault(),
                .C013 = a.C013
                }

                List = Result.ToArray


                If ListRet Is Nothing Then
                    ListRet = List
                Else
                    ListRet = ListRet.Union(List)
                End If
                Level += 1
            End While

            ' Returns Nothing when the first level is empty, and an empty list on any exception.
            Return ListRet
        Catch ex As Exception
            Return New List(Of T_ItiranhyoList)
        End Try

    End Function
#End Region

    ''' <summary>
    ''' 工事費内訳グループ化
    ''' </summary>
    ''' <param name="enumItiranhyo"></param>
    ''' <param name="KojihiNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetGroupItiranhyoList(ByVal enumItiranhyo As IEnumerable(Of T_ItiranhyoList), _
                                          ByVal KojihiNo As Integer) As IEnumerable(Of T_ItiranhyoList)

        ' A KojihiNo outside 0 to 9 means no restriction; otherwise only items whose
        ' SekkeisyoKojiSubID equals it are grouped.
        If KojihiNo < 0 OrElse KojihiNo > 9 Then
            Return GetGroupItiranhyoList(enumItiranhyo)
        Else
            Dim enumItiranhyo工事費限定 As IEnumerable(Of T_ItiranhyoList) =
                From Mei In enumItiranhyo
                Where Mei.SekkeisyoKojiSubID = KojihiNo
            Return GetGroupItiranhyoList(enumItiranhyo工事費限定)

        End If

    End Function


    ''' <summary>
    ''' 工事費内訳グループ化
    ''' </summary>
    ''' <param name="enumItiranhyo"></param>
    ''' <param name="KojihiNo"></param>
    ''' <param name="blnTukekaeCodeOnly">転記元を限定し変動対象件数を限定する</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetGroupItiranhyoList(ByVal enumItiranhyo As IEnumerable(Of T_ItiranhyoList), _
                                          ByVal KojihiNo As Integer,
                                          ByVal blnTukekaeCodeOnly As Boolean) As IEnumerable(Of T_ItiranhyoList)


        ' blnTukekaeCodeOnly switches the grouping key to LinkHanteiDataSekoPWithTukekaeCodeOnly;
        ' when it is False, the KojihiNo restriction is not applied at all.
        If blnTukekaeCodeOnly Then
            If KojihiNo < 0 OrElse KojihiNo > 9 Then
                Return GetGroupItiranhyoListWithTukekaeCodeOnly(enumItiranhyo)
            Else
                Dim enumItiranhyo工事費限定 As IEnumerable(Of T_ItiranhyoList) =
                    From Mei In enumItiranhyo
                    Where Mei.SekkeisyoKojiSubID = KojihiNo
                Return GetGroupItiranhyoListWithTukekaeCodeOnly(enumItiranhyo工事費限定)

            End If
        Else
            Return GetGroupItiranhyoList(enumItiranhyo)
        End If

    End Function



    ''' <summary>
    ''' 2013.08.30 Change
    ''' </summary>
    ''' <param name="enumItiranhyo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetGroupItiranhyoList(ByVal enumItiranhyo As IEnumerable(Of T_ItiranhyoList)) As IEnumerable(Of T_ItiranhyoList)

        Dim enumRet As IEnumerable(Of T_ItiranhyoList) = enumItiranhyo

        ' Items with equal LinkHanteiData collapse into one. A lone item is returned as it is; a
        ' group of two or more becomes the first item's GetLinkMeisaiClone over the whole group.
        ' The query is deferred, so it runs again each time the result is enumerated.
        Dim enumRet2 = From Recordr In enumRet
                   Group By ByConditions = Recordr.LinkHanteiData Into Group
                   Select If(Group.Count > 1,
                             Group.FirstOrDefault.GetLinkMeisaiClone(Group.FirstOrDefault.L002, Group.AsEnumerable),
                             Group.FirstOrDefault)

        Return enumRet2


    End Function

    ''' <summary>
    ''' 付替元限定
    ''' 2013.08.30 Change
    ''' </summary>
    ''' <param name="enumItiranhyo">リンク候補抽出処理後のenumerable</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetGroupItiranhyoListWithTukekaeCodeOnly(ByVal enumItiranhyo As IEnumerable(Of T_ItiranhyoList)) As IEnumerable(Of T_ItiranhyoList)

        Dim enumRet As IEnumerable(Of T_ItiranhyoList) = enumItiranhyo
        ' Same collapse as GetGroupItiranhyoList, keyed on LinkHanteiDataSekoPWithTukekaeCodeOnly.
        Dim enumRet2 = From Recordr In enumRet
                   Group By ByConditions = Recordr.LinkHanteiDataSekoPWithTukekaeCodeOnly Into Group
        Select If(Group.Count > 1,
            Group.FirstOrDefault.GetLinkMeisaiClone(Group.FirstOrDefault.L002, Group.AsEnumerable),
            Group.FirstOrDefault)

        Return enumRet2

    End Function

#Region " IDisposable Support "

    Protected Overridable Sub Dispose(disposing As Boolean)

        ' The release runs only once; later calls see disposedValue and do nothing.
        If Not Me.disposedValue Then
            If disposing Then
                ' マネージ リソースを解放します。
                Dim em As List(Of T_ItiranhyoList).Enumerator
                ' Each item's OriginalDataRow is cleared before the list is emptied, so items a
                ' caller still holds no longer reference the dataset rows.
                If _lstItiranhyoListOriginal IsNot Nothing AndAlso _lstItiranhyoListOriginal.Count > 0 Then
                    Try
                        em = _lstItiranhyoListOriginal.GetEnumerator
                        While em.MoveNext
                            em.Current.OriginalDataRow = Nothing

                        End While
                    Finally
                        em.Dispose()

                    End Try
                    _lstItiranhyoListOriginal.Clear()

                End If


                ' The datasets are cleared, disposed and set to Nothing, after which
                ' GetOyaMeisaiID returns 0.
                If _dsSagyo IsNot Nothing Then

                    If _dsSagyo.Sekkeisyo.Count > 0 Then
                        _dsSagyo.Sekkeisyo.Clear()

                    End If
                    _dsSagyo.Clear()
                    _dsSagyo.Dispose()
                    _dsSagyo = Nothing
                End If
                If _dsSekkeisyo IsNot Nothing Then

                    If _dsSekkeisyo.Sekkeisyo.Count > 0 Then
                        _dsSekkeisyo.Sekkeisyo.Clear()

                    End If
                    _dsSekkeisyo.Clear()
                    _dsSekkeisyo.Dispose()
                    _dsSekkeisyo = Nothing
                End If

                ' The adapters are disposed and set to Nothing; the path-change methods recreate
                ' them if the object is used again.
                If ta_T_Sekkeisyo IsNot Nothing Then

                    ta_T_Sekkeisyo.Dispose()
                    ta_T_Sekkeisyo = Nothing
                End If

                If ta_U_Sekkeisyo IsNot Nothing Then

                    ta_U_Sekkeisyo.Dispose()
                    ta_U_Sekkeisyo = Nothing
                End If

                If ta_T041 IsNot Nothing Then

                    ta_T041.Dispose()
                    ta_T041 = Nothing
                End If

                If ta_T043 IsNot Nothing Then
                    ta_T043.Dispose()
                    ta_T043 = Nothing
                End If

                If ta_U041 IsNot Nothing Then

                    ta_U041.Dispose()
                    ta_U041 = Nothing
                End If

                If ta_U043 IsNot Nothing Then
                    ta_U043.Dispose()
                    ta_U043 = Nothing
                End If

                ' Forces a full garbage collection once the release is done.
                GC.Collect()


            End If

        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードは変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        ' Dispose(True) has already released everything, so finalization is suppressed.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
