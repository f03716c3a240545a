''' <summary>
''' 設計書基本情報 T030（U030）の1行。行がなければ M900 は ""
''' </summary>
Public Class T_KihonJoho_T030
    Public Sub New(ByVal drT030 As DataRow)
        If drT030 IsNot Nothing AndAlso Not drT030.IsNull("M900") Then M900 = CStr(drT030("M900")) Else M900 = ""
    End Sub

    Public ReadOnly Property M900 As String
End Class
