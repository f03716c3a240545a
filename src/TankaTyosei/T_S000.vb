Namespace TankaTyosei
''' <summary>
''' S000 の1行：テーブル名、それを格納するMDBのパス、そのパスワード
''' </summary>
Public Class T_S000
    Public Sub New(ByVal drS000 As DataRow, ByVal ctSysDirectoryPath As String)
        ' Null columns become empty strings, so the properties are never Nothing.
        TableName = If(drS000.IsNull("A000"), "", CStr(drS000("A000")))
        ' 相対パスは ctsys のフォルダから
        MDBPath = If(drS000.IsNull("A001"), "", System.IO.Path.Combine(ctSysDirectoryPath, CStr(drS000("A001"))))
        PassWord = If(drS000.IsNull("A002"), "", CStr(drS000("A002")))
    End Sub

    Public ReadOnly Property TableName As String
    Public ReadOnly Property MDBPath As String
    Public ReadOnly Property PassWord As String
End Class
End Namespace
