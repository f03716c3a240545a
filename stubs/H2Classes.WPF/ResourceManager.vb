' Stand-in for the maker's H2Classes.WPF.Design.ResourceManager (not to be had): the maker's icon
' resources can't be had, so every named icon is a blank (transparent) 32 x 32 placeholder image.
Imports System.Windows.Media
Imports System.Windows.Media.Imaging

Namespace H2Classes.WPF.Design
    Public Class ResourceManager
        Private Const Size As Integer = 32

        Public Function CreateBitmapSource(resourceName As String) As BitmapSource
            Dim image = BitmapSource.Create(Size, Size, 96, 96, PixelFormats.Bgra32, Nothing, New Byte(Size * Size * 4 - 1) {}, Size * 4)
            image.Freeze()
            Return image
        End Function
    End Class
End Namespace
