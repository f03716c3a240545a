' Stand-in for the maker's SkClasses.Model.Collections.TreeView_Model (not to be had): the node of a tree
' view, holding its own data in public fields that derived nodes fill, its children, and the check,
' selection and expansion states that the tree (SkClasses.WPF ExTreeView) binds to. No WPF types.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace SkClasses.Model.Collections
    Public Class TreeView_Model
        Implements INotifyPropertyChanged

        Public _ID As String
        Public _ParentID As String
        Public _Item As Object
        Public _Kubun As String
        Public _Text As String
        Public _HyoujyunUser As String
        Public _Line As Integer
        Public _Level As Integer
        Public _IsCheckBoxSelected As Boolean
        Public _Expand As Boolean
        Private _isSelected As Boolean
        Private _children As New ObservableCollection(Of TreeView_Model)

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub OnPropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

        Public Overridable Property Children As ObservableCollection(Of TreeView_Model)
            Get
                Return _children
            End Get
            Set(value As ObservableCollection(Of TreeView_Model))
                _children = value
                OnPropertyChanged("Children")
            End Set
        End Property

        ''' <summary>The node's check box.</summary>
        Public Overridable Property IsCheckBoxSelected As Boolean
            Get
                Return _IsCheckBoxSelected
            End Get
            Set(value As Boolean)
                _IsCheckBoxSelected = value
                OnPropertyChanged("IsCheckBoxSelected")
            End Set
        End Property

        Public Property IsSelected As Boolean
            Get
                Return _isSelected
            End Get
            Set(value As Boolean)
                _isSelected = value
                OnPropertyChanged("IsSelected")
            End Set
        End Property

        ''' <summary>Whether the node shows its children (the field _Expand).</summary>
        Public Property IsExpanded As Boolean
            Get
                Return _Expand
            End Get
            Set(value As Boolean)
                _Expand = value
                OnPropertyChanged("IsExpanded")
            End Set
        End Property

        ''' <summary>The text the tree shows for the node (the field _Text).</summary>
        Public ReadOnly Property Text As String
            Get
                Return _Text
            End Get
        End Property
    End Class
End Namespace
