Namespace フォーム.出力機能.一覧表
Partial Public Class ItiranhyoListView_KO

End Class
End Namespace
