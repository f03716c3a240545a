' The static labels that the list window (ItiranhyoListView.xaml) shows through x:Static.
Namespace Resx

    Public NotInheritable Class 賃率表の表側摘要選択項目
        Public Const Label As String = "賃率表の表側摘要選択項目"
    End Class

    Public NotInheritable Class 標準書
        Public Const RowLabel As String = "標準書"
    End Class

End Namespace
