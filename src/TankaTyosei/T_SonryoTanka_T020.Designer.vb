Option Strict Off
Option Explicit On

Namespace TankaTyosei
Partial Public Class T_SonryoTanka_T020
#Region "プロパティ-表示制御用"
    Public Property 指定単価 As Decimal?
        Get
            If Me.T020Row Is Nothing Then Return Nothing
            If Me.T020Row.IsNull("C010") Then Return Nothing
            Return GetRowValue(Of Decimal)(Me.T020Row, "C010", 0)
        End Get
        Set(value As Decimal?)
            If Me.T020Row IsNot Nothing Then
                If value IsNot Nothing Then
                    If Me.T020Row.IsNull("C010") OrElse Not (Me.T020Row("C010") = value.Value) Then
                        T020Row("C010") = value.Value
                        T020Row("D010") = Now()
                    End If
                    Me.IsDeleteState = False
                Else
                    If Me.T020Row.IsNull("C010") = False Then
                        T020Row("C010") = DBNull.Value
                        T020Row("D010") = Now()
                    End If
                    Me.IsDeleteState = True
                End If


            End If
        End Set
    End Property

    Public ReadOnly Property 単価 As Decimal?
        Get
            Return Me.単価(設計書単位)
        End Get
    End Property

    Public ReadOnly Property 単価(tanni As String) As Decimal?
        Get
            If Me.T020Row Is Nothing Then Return Nothing
            If Me.T020Row IsNot Nothing Then
                If tanni = A010 Then
                    If Me.T020Row.IsNull("C010") Then Return Nothing
                    Return GetRowValue(Of Decimal)(Me.T020Row, "C010", 0)
                Else
                    Select Case tanni
                        Case "供用日"
                            If Me.T020Row.IsNull("C015") Then Return Nothing
                            Return GetRowValue(Of Decimal)(Me.T020Row, "C015", 0)
                        Case "h", "ｈ"
                            If Me.T020Row.IsNull("C014") Then Return Nothing
                            Return GetRowValue(Of Decimal)(Me.T020Row, "C014", 0)
                        Case "日"
                            If Me.T020Row.IsNull("C015") Then Return Nothing
                            Return GetRowValue(Of Decimal)(Me.T020Row, "C015", 0)
                        Case Else
                            Return Nothing
                    End Select
                End If
            End If
        End Get
    End Property

    Public ReadOnly Property 更新日 As Date?
        Get
            If Me.T020Row Is Nothing Then Return Nothing
            If Me.T020Row.IsNull("D010") Then Return Nothing
            Return GetRowValue(Of Date)(Me.T020Row, "D010", Date.MinValue)
        End Get
    End Property

#End Region
End Class
End Namespace
