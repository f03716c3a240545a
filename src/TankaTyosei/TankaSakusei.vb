' Reads unit-price (単価) records from Access databases over OLE DB and wraps them in price objects.
' TankaSakusei sets the directory that holds ctsys.mdb and then loads S000TableList in its
' constructor; each lookup then gets the MDB path, password and table name from that list, fills a
' typed DataTable and builds the result from its first row. GetKisoTankaData and
' GetSonryoTankaData keep one prepared OleDbDataAdapter per table name and reuse it on later
' calls. T_kijunTankas keeps every T_Tanka or T_SonryoTanka it has handed out, keyed by 採用単価名,
' 単価標準ID and 歩掛年度, and uses a delegate to produce the ones it does not yet hold. The
' Japanese-named properties of T_Tanka (単価, 単位, 更新日, 単価標準ID) read and write the coded fields C010,
' A010, D010 and A000.
Imports SkClasses.Common
Imports System.Data
Imports System.Data.OleDb

Namespace TankaTyosei
''' <summary>
''' 歩掛形状設計書への転記などのための単価の操作管理するクラス
''' </summary>
''' <remarks></remarks>
Public Class TankaSakusei
    ''' <summary>
    ''' T_s000の内容を格納するクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Property S000TableList As S000TableList

    ''' <summary>
    ''' Full path of ctsys.mdb. The two property setters keep this field and _ctSysMDBDirectoryPath
    ''' in step with each other.
    ''' </summary>
    Private _ctSysMDBPath As String
    Public Property ctSysMDBPath As String
        Get
            Return _ctSysMDBPath
        End Get
        Set(ByVal value As String)
            _ctSysMDBPath = value
            ' Setting the file path also sets the directory, e.g. "C:\app\ctsys.mdb" stores
            ' "C:\app" as the directory.
            _ctSysMDBDirectoryPath = System.IO.Path.GetDirectoryName(value)
        End Set
    End Property

    Private _ctSysMDBDirectoryPath As String
    Public Property ctSysMDBDirectoryPath As String
        Get
            Return _ctSysMDBDirectoryPath
        End Get
        Set(ByVal value As String)
            _ctSysMDBDirectoryPath = value
            ' The file path is rebuilt only when the directory exists. Otherwise the directory is
            ' still stored, but _ctSysMDBPath keeps its earlier value, which is Nothing on a new
            ' instance.
            If System.IO.Directory.Exists(value) = True Then
                _ctSysMDBPath = System.IO.Path.Combine(value, "ctsys.mdb")
            End If
        End Set
    End Property

    Public Sub New()
        ' The directory must be set before S000Initialize runs, because S000Load is given this
        ' directory.
        ctSysMDBDirectoryPath = My.Application.Info.DirectoryPath
        S000Initialize()
    End Sub

    Public Sub New(ByVal apppath As String)
        ' A folder that does not exist is still passed to S000Load, but ctSysMDBPath is left
        ' unset.
        Me.ctSysMDBDirectoryPath = apppath
        S000Initialize()
    End Sub

    ''' <summary>
    ''' S000テーブル内容の取り込み処理と初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub S000Initialize()
        Try
            ' On the first call the list is created and loaded. If a list is already present but
            ' IsS000Loaded is False, the load is tried again. A list that is already loaded is
            ' left as it is.
            If Me.S000TableList Is Nothing Then
                Me.S000TableList = New S000TableList
                S000TableList.S000Load(Me.ctSysMDBDirectoryPath)
            ElseIf Me.S000TableList.IsS000Loaded = False Then
                Me.S000TableList.S000Load(Me.ctSysMDBDirectoryPath)
            End If
        Catch ex As Exception
            ' Throw with no argument rethrows the same exception with its original stack trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 指定された単価コード　から　T_単価を取り出す
    ''' </summary>
    ''' <param name="単価コード"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTankaT010Data(RecordSetIndex As Int16, ByVal 単価コード As String) As T_Tanka_T010
        Dim ts As T_S000
        ' RecordSetIndex picks the table entry by its position in the S000 list.
        ' GetSonryoTankaT120Data looks the entry up by table name instead.
        ts = S000TableList.GetTableInfo(RecordSetIndex)
        Dim dt As DataSet_ctHyoujun.T110DataTable = New DataSet_ctHyoujun.T110DataTable
        Dim objAccess As Access = New Access
        ' The connection string is built from the MDB path, the workgroup file (mdwpath), the
        ' database password and a fixed user account.
        Using conn As OleDbConnection = New OleDbConnection(objAccess.ConnectionStringGet_Jet4(ts.MDBPath, Me.S000TableList.mdwpath, ts.PassWord, "CTﾕｰｻﾞｰ", "PASSWORD_PLACEHOLDER"))
            ' When the table is missing, an empty T_Tanka_T010 is returned instead of raising an
            ' error. The Using block still disposes the connection on that Return.
            If objAccess.TableExists(ts.TableName, conn.ConnectionString) = True Then
                Dim da As OleDb.OleDbDataAdapter = New OleDbDataAdapter(GetSQL(ts.TableName, 単価コード), conn)
                ' GetSQL adds "WHERE A000 = ?" only for a non-blank code, so the parameter must be
                ' added under exactly the same test. With a blank code the whole table is read and
                ' only its first row is used.
                If String.IsNullOrWhiteSpace(単価コード) = False Then
                    da.SelectCommand.Parameters.AddWithValue("A000", 単価コード)
                End If
                Try
                    ' The Finally block closes the connection whether Fill succeeds or throws.
                    conn.Open()
                    da.Fill(dt)
                Catch ex As Exception
                    Throw
                Finally
                    conn.Close()
                End Try

            Else
                Return New T_Tanka_T010
            End If 'ある場合　/　ない場合
        End Using
        ' Only the first row is used; any further matching rows are ignored.
        If dt.Rows.Count > 0 Then
            Return New T_Tanka_T010(dt(0))
        Else
            Return New T_Tanka_T010
        End If

    End Function

    ''' <summary>
    ''' 指定された単価コード　から　T_単価を取り出す
    ''' </summary>
    ''' <param name="単価コード"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private _dicDataAdapter As Dictionary(Of String, OleDbDataAdapter)
    ''' <summary>
    ''' Kept apart from _dicDataAdapter because the Sonryo query selects more columns and fills a
    ''' different DataTable type. If both used one cache, the same table name would clash.
    ''' </summary>
    Private _dicSonryoDataAdapter As Dictionary(Of String, OleDbDataAdapter)
    Public Function GetKisoTankaData(ByVal TableName As String, ByVal 単価コード As String) As T_Tanka
        Try
            Dim da As OleDbDataAdapter
            Dim dt As DataSet_ctHyoujun.T110DataTable = New DataSet_ctHyoujun.T110DataTable
            ' The cache is created on first use, so each TankaSakusei instance has its own cache.
            If _dicDataAdapter Is Nothing Then _dicDataAdapter = New Dictionary(Of String, OleDbDataAdapter)
            ' Adapters are cached by table name only. GetSonryoTankaData keeps its own
            ' dictionary. Each cached adapter keeps its own connection and command, so
            ' only the parameter values are reset on later calls.
            If _dicDataAdapter.ContainsKey(TableName) = True Then
                da = _dicDataAdapter.Item(TableName)
                ' Both paths bind 0 to L000, so only rows with L000 = 0 are ever returned. For
                ' example, calling for "A1" and then "B2" on the same table reuses one adapter and
                ' only swaps the A000 value.
                da.SelectCommand.Parameters(0).Value = 0
                da.SelectCommand.Parameters(1).Value = 単価コード
                ' The connection is never opened explicitly. DbDataAdapter.Fill opens a closed
                ' connection itself and closes it again after filling.
                da.Fill(dt)
            Else
                da = New OleDbDataAdapter
                Dim con As OleDbConnection = New OleDbConnection(S000TableList.GetConnectionString(TableName))
                ' OLE DB binds "?" placeholders by position, not by name. The parameters must
                ' therefore be added in the same order as the placeholders: L000 first, then A000.
                ' The table name is placed directly into the SQL text; only the values are bound.
                Dim sql As OleDbCommand = New OleDbCommand($" SELECT B000 , L000 , A000 , A002 , A004 , A010 , D010 , C010 , M900 , M020 FROM {TableName} WHERE L000 = ? AND A000 = ? ", con)
                Dim paramL000 As OleDbParameter = New OleDbParameter("L000", OleDb.OleDbType.Integer, 0, "L000")
                Dim paramA000 As OleDbParameter = New OleDbParameter("A000", OleDb.OleDbType.WChar, 0, "A000")

                sql.Parameters.Add(paramL000)
                sql.Parameters.Add(paramA000)
                da.SelectCommand = sql
                da.SelectCommand.Parameters(0).Value = 0
                da.SelectCommand.Parameters(1).Value = 単価コード
                da.Fill(dt)
                ' The adapter is cached only after Fill succeeds. If Fill throws, this line is
                ' never reached, and the next call builds a new adapter.
                _dicDataAdapter.Add(TableName, da)
            End If

            Dim tanka As T_Tanka = New T_Tanka
            tanka.TableName = TableName
            tanka.単価標準ID = 単価コード
            ' IsLoaded is True even when no row matched. Has単価Value is what tells a found price
            ' apart from a missing one.
            tanka.IsLoaded = True
            If dt.Rows.Count > 0 Then
                With tanka

                    .Has単価Value = True
                    .OriginalDataRow = dt.Rows(0)
                    ' A null C010 gives 単価 = 0 with Has単価Value = False. A price that really is
                    ' zero keeps Has単価Value = True. 単価 writes through to C010, so both always hold
                    ' the same value.
                    If dt(0).IsC010Null = False Then
                        .C010 = dt(0).C010
                        .単価 = dt(0).C010
                    Else
                        .Has単価Value = False
                        .単価 = 0D
                    End If

                End With

            Else
                tanka.単価 = 0D
                tanka.Has単価Value = False
            End If
            Return tanka
        Catch ex As Exception
            Throw
        End Try

    End Function

    ''' <summary>
    ''' 指定された単価コード　から　T_単価を取り出す
    ''' </summary>
    ''' <param name="単価コード"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSonryoTankaData(ByVal TableName As String, ByVal 単価コード As String) As T_SonryoTanka
        Try
            Dim da As OleDbDataAdapter
            ' The T120 table type has the extra Sonryo columns listed in the query below.
            Dim dt As DataSet_Sonryo.T120DataTable = New DataSet_Sonryo.T120DataTable

            If _dicSonryoDataAdapter Is Nothing Then _dicSonryoDataAdapter = New Dictionary(Of String, OleDbDataAdapter)
            If _dicSonryoDataAdapter.ContainsKey(TableName) = True Then
                da = _dicSonryoDataAdapter.Item(TableName)
                da.SelectCommand.Parameters(0).Value = 0
                da.SelectCommand.Parameters(1).Value = 単価コード
                da.Fill(dt)
            Else
                da = New OleDbDataAdapter
                Dim con As OleDbConnection = New OleDbConnection(S000TableList.GetConnectionString(TableName))
                ' Same query shape as GetKisoTankaData, but with more columns, including C014 and
                ' C015, which T_Tanka.Get単価 reads from OriginalDataRow.
                Dim sql As OleDbCommand = New OleDbCommand($" SELECT {"B000 , L000 , A000 , A002 , A004 , A010 , D010 , C010 , M900 , M020, C011, C012, C013, C014, C015, S010, S011, S012, S013, S014, S015, S016, S017, S018, S019, S020, S021, S022, S023,M010, S030, S031, S032, S033, S034, S035, S036, S040, S041, C040, C041, C042, C043"} FROM {TableName} WHERE L000 = ? AND A000 = ? ", con)
                Dim paramL000 As OleDbParameter = New OleDbParameter("L000", OleDb.OleDbType.Integer, 0, "L000")
                Dim paramA000 As OleDbParameter = New OleDbParameter("A000", OleDb.OleDbType.WChar, 0, "A000")

                sql.Parameters.Add(paramL000)
                sql.Parameters.Add(paramA000)
                da.SelectCommand = sql
                da.SelectCommand.Parameters(0).Value = 0
                da.SelectCommand.Parameters(1).Value = 単価コード
                da.Fill(dt)

                ' As in GetKisoTankaData, the adapter is cached only after a Fill that did not
                ' throw.
                _dicSonryoDataAdapter.Add(TableName, da)

            End If


            Dim tanka As T_SonryoTanka = New T_SonryoTanka
            tanka.TableName = TableName
            tanka.単価標準ID = 単価コード
            tanka.IsLoaded = True
            If dt.Rows.Count > 0 Then


                With tanka
                    .Has単価Value = True
                    .OriginalDataRow = dt.Rows(0)
                    If dt(0).IsC010Null = False Then
                        .C010 = dt(0).C010
                        .単価 = dt(0).C010
                    Else
                        .Has単価Value = False
                        .単価 = 0D
                    End If

                End With

            Else
                tanka.単価 = 0D
                tanka.Has単価Value = False
            End If

            Return tanka
        Catch ex As Exception
            Throw
        End Try

    End Function

    ''' <summary>
    ''' 指定された単価コード　から　T_単価を取り出す
    ''' </summary>
    ''' <param name="単価コード"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSonryoTankaT120Data(ByVal TableName As String, ByVal 単価コード As String) As T_SonryoTanka_T120
        Dim ts As T_S000
        ' The table entry is looked up by name. An unknown name (ts is Nothing), a missing MDB
        ' file or a missing table all lead to an empty T_SonryoTanka_T120 below.
        ts = S000TableList.GetTableInfo(TableName)
        Dim dt As DataSet_Sonryo.T120DataTable = New DataSet_Sonryo.T120DataTable
        Dim objAccess As Access = New Access
        If ts IsNot Nothing Then
            If System.IO.File.Exists(ts.MDBPath) = True Then
                Using conn As OleDbConnection = New OleDbConnection(objAccess.ConnectionStringGet_Jet4(ts.MDBPath, Me.S000TableList.mdwpath, ts.PassWord, "CTﾕｰｻﾞｰ", "PASSWORD_PLACEHOLDER"))
                    If objAccess.TableExists(ts.TableName, conn.ConnectionString) = True Then
                        Dim da As OleDb.OleDbDataAdapter = New OleDbDataAdapter(GetSQL(ts.TableName, 単価コード), conn)
                        If String.IsNullOrWhiteSpace(単価コード) = False Then
                            da.SelectCommand.Parameters.AddWithValue("A000", 単価コード)
                        End If
                        Try
                            conn.Open()
                            da.Fill(dt)
                        Catch ex As Exception
                            Throw
                        Finally
                            conn.Close()
                        End Try

                    End If 'ある場合　/　ない場合
                End Using
            End If
        End If
        ' As in GetTankaT010Data, only the first row builds the result.
        If dt.Rows.Count > 0 Then
            Return New T_SonryoTanka_T120(dt(0))
        Else
            Return New T_SonryoTanka_T120
        End If

    End Function

    ''' <summary>
    ''' SQL文真を作成
    ''' </summary>
    ''' <param name="TableName">歩掛テーブル名</param>
    ''' <param name="単価コード">単価コード</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetSQL(ByVal TableName As String, ByVal 単価コード As String) As String
        ' Example: ("T120", "X") gives "SELECT * FROM T120 WHERE A000 = ?;". A blank code gives
        ' "SELECT * FROM T120", with no placeholder.
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        sb.Append("SELECT * FROM ")
        sb.Append(TableName)
        If String.IsNullOrWhiteSpace(単価コード) = False Then
            sb.Append(" WHERE A000 = ?;")
        End If
        Return sb.ToString
    End Function

    Public Function GetTankaList(ByVal 単価コード As String, ByVal lstTankaMei As List(Of YusenTankaMei)) As List(Of T_Tanka_T010)
        Dim lst As List(Of T_Tanka_T010) = New List(Of T_Tanka_T010)
        Dim idx As Integer = 0
        For Each tank As YusenTankaMei In lstTankaMei
            ' TableName is converted with CShort and used as the S000 index. Text that is not a
            ' number makes CShort throw InvalidCastException.
            Dim t As T_Tanka_T010 = GetTankaT010Data(CShort(tank.TableName), 単価コード)
            ' YusenJun is the 0-based position in lstTankaMei, so the results keep the caller's
            ' priority order.
            t.YusenJun = idx
            t.YusenJun = idx
            idx += 1
            lst.Add(t)
        Next
        Return lst
    End Function

    Public Function GetSonryoTankaList(ByVal 単価コード As String, ByVal 単位 As String, ByVal lstTankaMei As List(Of YusenTankaMei)) As List(Of T_SonryoTanka_T120)
        Dim lst As List(Of T_SonryoTanka_T120) = New List(Of T_SonryoTanka_T120)
        Dim idx As Integer = 0
        For Each tank As YusenTankaMei In lstTankaMei
            ' Unlike GetTankaList, the table name is passed as a name and not converted to an
            ' index.
            Dim t As T_SonryoTanka_T120 = GetSonryoTankaT120Data(tank.TableName, 単価コード)
            t.YusenJun = idx
            ' The same design-document unit is stamped on every result in the list.
            t.設計書単位 = 単位
            lst.Add(t)
            idx += 1
        Next
        Return lst
    End Function

End Class


''' <summary>
''' 採用した歩掛データの確認型を取得する
''' </summary>
''' <remarks></remarks>
Public Class T_kijunTankas

    ''' <summary>
    ''' 基礎単価データオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Private _lstKisoTanka As List(Of T_Tanka) = New List(Of T_Tanka)

    ''' <summary>
    ''' 基礎単価データオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Private _lstSonryoTanka As List(Of T_SonryoTanka) = New List(Of T_SonryoTanka)

    ''' <summary>
    ''' 基礎単価Tデータを取得できるデリゲート
    ''' </summary>
    ''' <remarks></remarks>
    Public GetKisoTankaDelegate As GetNewTanka(Of T_Tanka)

    ''' <summary>
    ''' 基礎単価Tデータを取得できるデリゲート
    ''' </summary>
    ''' <remarks></remarks>
    Public GetSonryoTankaDelegate As GetNewTanka(Of T_SonryoTanka)

    ''' <summary>
    ''' 指定された掘削年度の基礎データを取得する
    ''' </summary>
    ''' <param name="SaiyoTankaMei"></param>
    ''' <param name="TankaID"></param>
    ''' <param name="BukakariDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKisoTanka(ByVal SaiyoTankaMei As String, ByVal TankaID As String, ByVal BukakariDate As DateTime) As T_Tanka

        ' Linear search on all three keys. 歩掛年度 is compared as a full DateTime, so the time part
        ' must match too.
        Dim tanka As T_Tanka = _lstKisoTanka.Where(Function(tnk) tnk.採用単価名 = SaiyoTankaMei AndAlso tnk.単価標準ID = TankaID AndAlso tnk.歩掛年度 = BukakariDate).FirstOrDefault
        If tanka Is Nothing Then
            If GetKisoTankaDelegate Is Nothing Then
                ' With no delegate set, a placeholder with IsLoaded = False is created and cached.
                ' Because it is cached, setting a delegate later will not refetch that key.
                tanka = New T_Tanka With {.採用単価名 = SaiyoTankaMei, .単価標準ID = TankaID, .歩掛年度 = BukakariDate, .Has単価Value = False, .IsLoaded = False}
            Else
                tanka = GetKisoTankaDelegate(SaiyoTankaMei, TankaID, BukakariDate)
            End If
            ' Whatever the delegate returns is cached, so later calls with the same key skip the
            ' delegate.
            _lstKisoTanka.Add(tanka)
        End If
        Return tanka

    End Function

    ''' <summary>
    ''' 指定された掘削年度の基礎データを取得する
    ''' </summary>
    ''' <param name="SaiyoTankaMei"></param>
    ''' <param name="TankaID"></param>
    ''' <param name="BukakariDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSonryoTanka(ByVal SaiyoTankaMei As String, ByVal TankaID As String, ByVal BukakariDate As DateTime) As T_SonryoTanka

        ' Same caching rule as GetKisoTanka, but this list is separate, so Kiso and Sonryo entries
        ' never match each other.
        Dim tanka As T_SonryoTanka = _lstSonryoTanka.Where(Function(tnk) tnk.採用単価名 = SaiyoTankaMei AndAlso tnk.単価標準ID = TankaID AndAlso tnk.歩掛年度 = BukakariDate).FirstOrDefault
        If tanka Is Nothing Then
            If GetSonryoTankaDelegate Is Nothing Then
                ' With no delegate set, an empty placeholder is cached here as well, with
                ' Has単価Value and IsLoaded both False.
                tanka = New T_SonryoTanka With {.採用単価名 = SaiyoTankaMei, .単価標準ID = TankaID, .歩掛年度 = BukakariDate, .Has単価Value = False, .IsLoaded = False}
            Else
                tanka = GetSonryoTankaDelegate(SaiyoTankaMei, TankaID, BukakariDate)
            End If
            _lstSonryoTanka.Add(tanka)
        End If
        Return tanka

    End Function

    ''' <summary>
    ''' 基礎データを取得する
    ''' </summary>
    ''' <param name="SaiyoTankaMei"></param>
    ''' <param name="TankaID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Delegate Function GetNewTanka(Of T As T_Tanka)(ByVal SaiyoTankaMei As String, ByVal TankaID As String, ByVal BukakariDate As DateTime) As T
End Class

''' <summary>
''' 採用した単価の内容を保持するクラス
''' </summary>
''' <remarks></remarks>
Public Class T_Tanka
    Implements System.ComponentModel.INotifyPropertyChanged
    Protected skStringD As SkStringMath.SkStringData
    Protected skstringHenkan As SkStringMath.StringConvert
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Protected Sub OnPropertyChanged(ByVal propertyName As String)

        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))

    End Sub

    Private _L000 As Integer
    Public Property L000 As Integer
        Get
            Return _L000
        End Get
        Set(ByVal value As Integer)
            _L000 = value
        End Set
    End Property

    Private _A000 As String
    Public Property A000 As String
        Get
            Return _A000
        End Get
        Set(ByVal value As String)
            _A000 = value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes A000, so a change to either property shows in both.
    ''' </summary>
    Public Property 単価標準ID() As String
        Get
            Return A000
        End Get
        Set(ByVal value As String)
            A000 = value
        End Set
    End Property

    Private _D010 As Date
    Public Property D010 As Date
        Get
            Return _D010
        End Get
        Set(ByVal value As Date)
            _D010 = value
        End Set
    End Property

    Private _A004 As String
    Public Property A004 As String
        Get
            Return _A004
        End Get
        Set(ByVal value As String)
            _A004 = value
        End Set
    End Property

    Private _M900 As String
    Public Property M900 As String
        Get
            Return _M900
        End Get
        Set(ByVal value As String)
            _M900 = value
        End Set
    End Property

    Private _C010 As Decimal
    Public Property C010 As Decimal
        Get
            Return _C010
        End Get
        Set(ByVal value As Decimal)
            _C010 = value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes C010; the loaders set both, with the same value.
    ''' </summary>
    Public Property 単価() As Decimal
        Get
            Return C010
        End Get
        Set(ByVal value As Decimal)
            C010 = value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes D010.
    ''' </summary>
    Public Property 更新日() As Date
        Get
            Return D010
        End Get
        Set(ByVal value As Date)
            D010 = value
        End Set
    End Property
    Private _A010 As String
    Public Property A010 As String
        Get
            Return _A010
        End Get
        Set(ByVal value As String)
            _A010 = value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes A010.
    ''' </summary>
    Public Property 単位() As String
        Get
            Return A010
        End Get
        Set(ByVal value As String)
            A010 = value
        End Set
    End Property
    ''' <summary>
    ''' Not filled by the queries above; it is set through T_kijunTankas, where it is part of the
    ''' cache key.
    ''' </summary>
    Private _歩掛年度 As Date
    Public Property 歩掛年度() As Date
        Get
            Return _歩掛年度
        End Get
        Set(ByVal value As Date)
            _歩掛年度 = value
        End Set
    End Property

    Private _採用単価名 As String
    Public Property 採用単価名 As String
        Get
            Return _採用単価名
        End Get
        Set(ByVal value As String)
            _採用単価名 = value
        End Set
    End Property

    Private _TableName As String
    Public Property TableName As String
        Get
            Return _TableName
        End Get
        Set(ByVal value As String)
            _TableName = value
        End Set
    End Property

    ''' <summary>
    ''' The source row is kept so that Get単価 and GetDataValue can read columns that have no property
    ''' of their own.
    ''' </summary>
    Private _OriginalDataRow As DataRow
    Public Property OriginalDataRow As DataRow
        Get
            Return _OriginalDataRow
        End Get
        Set(ByVal value As DataRow)
            _OriginalDataRow = value
        End Set
    End Property

    ''' <summary>
    ''' False means no usable price, whether no row matched or C010 was null. In both cases 単価 is 0.
    ''' </summary>
    Private _Has単価Value As Boolean
    Public Property Has単価Value As Boolean
        Get
            Return _Has単価Value
        End Get
        Set(ByVal value As Boolean)
            _Has単価Value = value
        End Set
    End Property

    Private _IsLoaded As Boolean
    Public Property IsLoaded As Boolean
        Get
            Return _IsLoaded
        End Get
        Set(ByVal value As Boolean)
            _IsLoaded = value
        End Set
    End Property

    ''' <summary>
    ''' Maps a unit word to a price column. "供用日" and "日" read C015; half-width "h" and full-width
    ''' "ｈ" read C014; any other unit returns Nothing. For example, "h" with C014 = 1200 returns
    ''' 1200. With no stored row the result is Nothing. If the row's table has no such column,
    ''' DataRow.IsNull throws ArgumentException.
    ''' </summary>
    Public Function Get単価(ByVal Tani As String) As Decimal?
        If Me.OriginalDataRow Is Nothing Then
            Return Nothing

        End If
        Select Case Tani
            Case "供用日"
                If OriginalDataRow.IsNull("C015") = True Then
                    Return Nothing
                Else
                    Return CType(OriginalDataRow.Item("C015"), Decimal?)
                End If
            Case "h", "ｈ"
                If OriginalDataRow.IsNull("C014") = True Then
                    Return Nothing
                Else
                    Return CType(OriginalDataRow.Item("C014"), Decimal?)
                End If
            Case "日"
                If OriginalDataRow.IsNull("C015") = True Then
                    Return Nothing
                Else
                    Return CType(OriginalDataRow.Item("C015"), Decimal?)
                End If
            Case Else
                Return Nothing
        End Select

    End Function

    ''' <summary>
    ''' レコードから値を取得する
    ''' </summary>
    ''' <typeparam name="T"></typeparam>
    ''' <param name="drOrigin"></param>
    ''' <param name="strFieldName"></param>
    ''' <param name="DefalutValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetDataValue(Of T)(ByVal drOrigin As DataRow, ByVal strFieldName As String, ByVal DefalutValue As T) As T
        ' Returns the default for a Nothing row, a DBNull field or a value that fails conversion.
        ' For example, "abc" read as Decimal with default 0 returns 0. A missing column makes
        ' IsNull throw, and that error passes through the outer Catch unchanged.
        Try
            If drOrigin Is Nothing Then
                Return DefalutValue
            End If
            If drOrigin.IsNull(strFieldName) Then
                Return DefalutValue
            Else
                Try
                    Return CType(drOrigin.Item(strFieldName), T)
                Catch ex As Exception
                    Return DefalutValue
                End Try
            End If
        Catch ex As Exception
            Throw
        End Try

    End Function

End Class

''' <summary>
''' 採用した賃料単価の内容を保持するクラス
''' </summary>
''' <remarks></remarks>
Public Class T_SonryoTanka
    Inherits T_Tanka

End Class


End Namespace
