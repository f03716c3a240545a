' Stores or clears a unit price in the attached row, picking the column from the unit text.
Namespace TankaTyosei
Partial Public Class T_SonryoTanka_T020
    Public Sub SetTankaValue(Tani As String, value As Decimal?)
        If Me.T020Row Is Nothing Then Exit Sub
        If value.HasValue Then
            Dim Col As String
            ' Half- and full-width h map to C014 and 供用日 maps to C015. 日 and other units only
            ' reach C010.
            Select Case Tani
                Case "h", "H", "ｈ", "Ｈ"
                    Col = "C014"
                Case "供用日"
                    Col = "C015"
                Case "日"
                    Col = ""
                Case Else
                    Col = ""
            End Select

            If Col <> "" Then
                T020Row(Col) = value.Value
            End If
            ' If A010 is empty, the first unit priced becomes A010. For example, ("供用日", 1200)
            ' sets C015 and C010 to 1200, and a later ("h", 800) sets only C014.
            If Me.A010 = "" Then
                T020Row.Item("A010") = Tani
                T020Row.Item("C010") = value.Value
            ElseIf Tani = Me.A010 Then
                T020Row.Item("C010") = value.Value
            End If
        Else
            '時価設定用の単価算出クリア
            T020Row("C014") = DBNull.Value
            T020Row("C015") = DBNull.Value
            If Me.A010 = "" Then
                T020Row("C010") = DBNull.Value

            ElseIf Tani = Me.A010 Then
                T020Row("C010") = DBNull.Value
            End If
        End If
    End Sub
End Class
End Namespace
