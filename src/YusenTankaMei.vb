''' <summary>
''' 優先して使う単価テーブル：S000 のテーブル名とその名称（明細の採用単価名）
''' </summary>
Public Class YusenTankaMei
    Public Property TableName As String
    Public Property TableMeisyo As String
End Class
