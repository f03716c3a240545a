' Stand-in for the maker's SkClasses.WPF.Search.ViewModels.SearchViewModel(Of T) (not to be had): holds
' the search term of a list and filters the list's view with the caller's matcher while a term is set.
' Uses no WPF type but ICollectionView (WindowsBase), so a view model holding one loads under Mono.
Imports System.ComponentModel

Namespace SkClasses.WPF.Search.ViewModels
    Public Class SearchViewModel(Of T)
        Implements INotifyPropertyChanged

        Private ReadOnly _view As ICollectionView
        Private ReadOnly _matcher As Func(Of T, String, Boolean)
        Private _searchTerm As String = ""

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>view: the list to filter; matcher(item, term): whether an item matches the term.</summary>
        Public Sub New(view As ICollectionView, matcher As Func(Of T, String, Boolean))
            _view = view
            _matcher = matcher
        End Sub

        ''' <summary>
        ''' The term typed into the search box (SearchUserControl binds to it). A blank term shows
        ''' every item; any other term shows the items the matcher accepts.
        ''' </summary>
        Public Property SearchTerm As String
            Get
                Return _searchTerm
            End Get
            Set(value As String)
                _searchTerm = If(value, "")
                If String.IsNullOrWhiteSpace(_searchTerm) Then
                    _view.Filter = Nothing
                Else
                    _view.Filter = AddressOf Accepts
                End If
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SearchTerm"))
            End Set
        End Property

        Private Function Accepts(item As Object) As Boolean
            Return TypeOf item Is T AndAlso _matcher(DirectCast(item, T), _searchTerm)
        End Function

        ''' <summary>
        ''' Whether the values match the current term: each word of the term (split at half- and
        ''' full-width spaces) must appear, ignoring case, in the text of at least one value.
        ''' </summary>
        Public Function ItemMatchSearchTerm(ParamArray values() As Object) As Boolean
            Dim words = _searchTerm.Split(New Char() {" "c, "　"c}, StringSplitOptions.RemoveEmptyEntries)
            Return words.All(Function(word) values.Any(Function(v) v IsNot Nothing AndAlso Convert.ToString(v).IndexOf(word, StringComparison.OrdinalIgnoreCase) >= 0))
        End Function
    End Class
End Namespace
