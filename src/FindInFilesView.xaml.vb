''' <summary>
''' ファイル横断検索
''' </summary>
Public Class FindInFilesView

    ''' <summary>
    ''' InitializeComponent builds the XAML controls; named fields stay Nothing until then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
