Namespace KeihiTyosei
    ''' <summary>
    ''' 金額のデータタイプ
    ''' </summary>
    Public Enum KingakuDataType
        ''' <summary>
        ''' 設計金額
        ''' </summary>
        設計金額 = 0

        ''' <summary>
        ''' 調整金額
        ''' </summary>
        調整金額 = 1

        ''' <summary>
        ''' 差額
        ''' </summary>
        差額 = 2

        ''' <summary>
        ''' 上限金額
        ''' </summary>
        上限金額 = 10

        ''' <summary>
        ''' 下限金額
        ''' </summary>
        下限金額 = 11
    End Enum
End Namespace
