Imports System.Globalization
Imports System.Windows.Data

Public Class TotalTyoseiKingakuConverter : Implements IValueConverter
    Public Function Convert(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.Convert
        Dim meisaiItiran As IEnumerable(Of T_MeisaiForTankaTyousei)

        '値がListではない場合
        If TypeOf value Is IEnumerable(Of T_ItiranhyoList) Then
            ' Items are cast lazily, so an item that isn't a T_MeisaiForTankaTyousei throws
            ' InvalidCastException only when Sum enumerates the list.
            meisaiItiran = DirectCast(value, IEnumerable(Of T_ItiranhyoList)).Cast(Of T_MeisaiForTankaTyousei)()
        Else
            ' Any other value, including Nothing, returns the Integer 0 rather than a formatted
            ' string.
            Return 0
        End If

        If TypeOf parameter Is String Then
            ' The parameter picks the adjusted total or the original total. A non-string or
            ' unknown parameter gives the Integer 0.
            Select Case parameter
                Case "調整金額", "調整後金額"
                    ' "#,0" shows no decimals, e.g. 1234567 becomes "1,234,567".
                    Return meisaiItiran.Sum(Function(a) a.調整総括金額).ToString("#,0")

                Case "金額", "調整前金額"
                    ' Sums the unadjusted amounts with the same formatting; an empty list sums to
                    ' zero and shows "0".
                    Return meisaiItiran.Sum(Function(a) a.総括金額).ToString("#,0")
                Case Else
                    Return 0
            End Select
        Else
            Return 0
        End If

    End Function

    Public Function ConvertBack(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.ConvertBack
        ' Only binding toward the target is supported; a two-way binding that writes back will
        ' throw here.
        Throw New NotImplementedException()
    End Function

End Class
