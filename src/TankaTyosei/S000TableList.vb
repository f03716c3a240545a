Imports System.Data.OleDb
Imports SkClasses.Common

Namespace TankaTyosei
''' <summary>
''' ctsys.mdb のテーブル S000 の内容：単価テーブルごとの格納MDBとそのパスワード。
''' S000 の列：L000 番号（読込順）、A000 テーブル名、A001 MDBパス（相対ならctsysのフォルダから）、A002 パスワード。
''' </summary>
Public Class S000TableList
    ''' <summary>
    ''' Empty until S000Load succeeds. Each load replaces the whole list.
    ''' </summary>
    Private _lstS000 As New List(Of T_S000)

    ''' <summary>S000 を読み込み済みかどうか</summary>
    Public ReadOnly Property IsS000Loaded As Boolean

    ''' <summary>ワークグループ情報ファイル（ctsys.mdw）のパス</summary>
    Public Property mdwpath As String

    ''' <summary>
    ''' 指定フォルダの ctsys.mdb から S000 を読み込む。接続はアプリ設定 ctsysConnectionString のファイルだけを差し替える。
    ''' </summary>
    Public Sub S000Load(ByVal ctSysDirectoryPath As String)
        ' The flag is cleared first, so if Fill throws, IsS000Loaded stays False while _lstS000
        ' still holds the previous load.
        _IsS000Loaded = False
        mdwpath = System.IO.Path.Combine(ctSysDirectoryPath, "ctsys.mdw")
        ' Provider and credentials come from the settings string. Only the data source and the
        ' system database are replaced.
        Dim cn As New OleDbConnectionStringBuilder(My.Settings.ctsysConnectionString)
        cn.DataSource = System.IO.Path.Combine(ctSysDirectoryPath, "ctsys.mdb")
        cn.Item("Jet OLEDB:System database") = mdwpath
        ' Kept for GetConnectionString, which passes the same workgroup user to each table's MDB.
        _UserID = CStr(cn.Item("User ID"))
        _UserPassword = CStr(cn.Item("Password"))

        Dim dt As New DataTable
        Using conn As New OleDbConnection(cn.ConnectionString)
            ' ORDER BY L000 fixes the list order that GetTableInfo(Int16) indexes into.
            Dim da As New OleDbDataAdapter("SELECT L000, A000, A001, A002 FROM S000 ORDER BY L000", conn)
            da.Fill(dt)
        End Using

        _lstS000 = dt.Rows.Cast(Of DataRow).Select(Function(r) New T_S000(r, ctSysDirectoryPath)).ToList
        _IsS000Loaded = True
    End Sub

    Private _UserID As String
    Private _UserPassword As String

    ''' <summary>読込順 RecordSetIndex（0から）のテーブル情報。範囲外は Nothing</summary>
    Public Function GetTableInfo(ByVal RecordSetIndex As Int16) As T_S000
        ' Negative indexes or indexes at or past Count return Nothing instead of throwing.
        If RecordSetIndex < 0 OrElse RecordSetIndex >= _lstS000.Count Then Return Nothing
        Return _lstS000(RecordSetIndex)
    End Function

    ''' <summary>テーブル名のテーブル情報。S000 にないときは Nothing</summary>
    Public Function GetTableInfo(ByVal TableName As String) As T_S000
        ' The match ignores case. If S000 has duplicate names, the row with the lowest L000 wins.
        Return _lstS000.FirstOrDefault(Function(a) String.Equals(a.TableName, TableName, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>テーブルを格納するMDBへの接続文字列。S000 にないテーブルは ""</summary>
    Public Function GetConnectionString(ByVal TableName As String) As String
        Dim ts As T_S000 = GetTableInfo(TableName)
        If ts Is Nothing Then Return ""
        ' A null A001 or A002 reaches here as an empty path or password.
        Return New Access().ConnectionStringGet_Jet4(ts.MDBPath, mdwpath, ts.PassWord, _UserID, _UserPassword)
    End Function
End Class
End Namespace
