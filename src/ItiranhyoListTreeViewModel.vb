' Builds a lazily filled tree of check-box view models over a flat list of T_ItiranhyoList rows,
' where a row's L002 is its key and L004 holds its parent's key. The nodes under one root share
' one list and one dictionary keyed by ID, so any node can look up any other node already created.
' A node is created only when its parent's Children is first read. Checking a node pushes the
' value down its whole subtree and sends a notice up through its parents to
' ChildrenIsCheckBoxSelectedChanged. LinkGroupData is a separate plain holder.
Imports SkClasses
Imports SkClasses.FrameList
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Collections.Specialized

''' <summary>
''' A node is either a root, made from a hierarchy ID with no row, or a child, made from one source
''' row by AddChild.
''' </summary>
Public Class ItiranhyoListTreeViewModel
    Inherits SkClasses.Model.Collections.TreeView_Model

    Public Event ChildrenIsCheckBoxSelectedChanged(sender As Object, e As EventArgs)

    ''' <summary>
    ''' The full flat row list, handed unchanged to every child so each node can query its own
    ''' children from it.
    ''' </summary>
    Protected _lstSource As IEnumerable(Of T_ItiranhyoList)
    ''' <summary>
    ''' Every node created under the same root, in creation order. GetCheckBoxUnCheckedItiranID
    ''' reads this list.
    ''' </summary>
    Protected _lstSourceTreeViewModel As List(Of SkClasses.Model.Collections.TreeView_Model)
    ''' <summary>
    ''' The same nodes keyed by ID. The first node registered under an ID keeps the key in the two
    ''' ByRef constructors. AddChild skips any row whose ID is already here, so a key is never built
    ''' twice.
    ''' </summary>
    Protected _dicSourceTreeViewModel As Dictionary(Of String, SkClasses.Model.Collections.TreeView_Model)
    Public Property lstSource() As IEnumerable(Of T_ItiranhyoList)
        Get
            Return _lstSource
        End Get
        Set(value As IEnumerable(Of T_ItiranhyoList))
            _lstSource = value
        End Set
    End Property
    Protected WithEvents _rowT000T040_Source As T_ItiranhyoList
    ''' <summary>
    ''' Set by AddChild and by the collection handler. It stays Nothing only for nodes never added
    ''' as a child, which is how the child-change handler recognises a root.
    ''' </summary>
    Protected _ParentTreeViewModel As SkClasses.Model.Collections.TreeView_Model
    Public Property ParentTreeViewModel() As ItiranhyoListTreeViewModel
        Get
            Return _ParentTreeViewModel
        End Get
        Set(value As ItiranhyoListTreeViewModel)
            _ParentTreeViewModel = value
        End Set
    End Property

    ''' <summary>
    ''' The list and dictionary are ByRef. When the caller passes Nothing, the new collections are
    ''' written back to the caller's variables, so those variables can be passed to the next root
    ''' and shared.
    ''' </summary>
    Public Sub New(HyoujyunUser As String, 設計書階層ID As String, source As IEnumerable(Of T_ItiranhyoList), ByRef SourceTreeViewModel As List(Of SkClasses.Model.Collections.TreeView_Model), ByRef DicSourceTreeViewModel As Dictionary(Of String, SkClasses.Model.Collections.TreeView_Model))
        MyBase.New()
        Me._lstSource = source
        Me._rowT000T040_Source = Nothing
        Me._ID = 設計書階層ID
        Me._Item = Nothing
        Me._Kubun = "A"
        Me._Line = 0
        Me._ParentID = ""
        Me._Text = ""
        Me._HyoujyunUser = HyoujyunUser

        If SourceTreeViewModel Is Nothing Then
            SourceTreeViewModel = New List(Of SkClasses.Model.Collections.TreeView_Model)
        End If
        Me._lstSourceTreeViewModel = SourceTreeViewModel
        Me._lstSourceTreeViewModel.Add(Me)

        If DicSourceTreeViewModel Is Nothing Then
            DicSourceTreeViewModel = New Dictionary(Of String, SkClasses.Model.Collections.TreeView_Model)
        End If
        Me._dicSourceTreeViewModel = DicSourceTreeViewModel
        If Me._dicSourceTreeViewModel.ContainsKey(Me._ID) = False Then
            Me._dicSourceTreeViewModel.Add(String.Copy(Me._ID), Me)
        End If

        Me._IsCheckBoxSelected = True
    End Sub
    Public Sub New(HyoujyunUser As String, 設計書階層ID As String, source As IEnumerable(Of T_ItiranhyoList))
        MyBase.New()
        Me._lstSource = source
        Me._rowT000T040_Source = Nothing
        Me._ID = 設計書階層ID
        Me._Item = Nothing
        Me._Kubun = "A"
        Me._Line = 0
        Me._ParentID = ""
        Me._Text = ""
        Me._HyoujyunUser = HyoujyunUser

        ' A fresh instance never has these fields set, so this constructor always starts a
        ' registry of its own. Nodes that AddChild creates under it share that registry.
        If Me._lstSourceTreeViewModel Is Nothing Then
            Me._lstSourceTreeViewModel = New List(Of SkClasses.Model.Collections.TreeView_Model)
        End If
        Me._lstSourceTreeViewModel.Add(Me)

        If Me._dicSourceTreeViewModel Is Nothing Then
            Me._dicSourceTreeViewModel = New Dictionary(Of String, SkClasses.Model.Collections.TreeView_Model)
        End If
        ' Unlike the other constructors, this one replaces an existing entry with the new node.
        If Me._dicSourceTreeViewModel.ContainsKey(Me._ID) = True Then
            Me._dicSourceTreeViewModel(Me._ID) = Me
        Else
            Me._dicSourceTreeViewModel.Add(Me._ID, Me)
        End If

    End Sub
    Public Sub New(HyoujyunUser As String, rowT000T040 As T_ItiranhyoList, source As IEnumerable(Of T_ItiranhyoList),
                   ByRef SourceTreeViewModel As List(Of SkClasses.Model.Collections.TreeView_Model), ByRef DicSourceTreeViewModel As Dictionary(Of String, SkClasses.Model.Collections.TreeView_Model))
        MyBase.New()
        Me._lstSource = source
        Me._rowT000T040_Source = rowT000T040
        Me._ID = rowT000T040.L002
        Me._Item = rowT000T040
        Me._Kubun = rowT000T040.A006
        Me._Line = 0
        Me._HyoujyunUser = HyoujyunUser

        ' Value throws when L004 is empty, so a row built into a node must have a parent key.
        Me._ParentID = rowT000T040.L004.Value
        Me._Text = rowT000T040.名称
        Me._HyoujyunUser = HyoujyunUser

        If SourceTreeViewModel Is Nothing Then
            SourceTreeViewModel = New List(Of SkClasses.Model.Collections.TreeView_Model)
        End If
        Me._lstSourceTreeViewModel = SourceTreeViewModel
        Me._lstSourceTreeViewModel.Add(Me)

        If DicSourceTreeViewModel Is Nothing Then
            DicSourceTreeViewModel = New Dictionary(Of String, SkClasses.Model.Collections.TreeView_Model)
        End If
        Me._dicSourceTreeViewModel = DicSourceTreeViewModel
        If Me._dicSourceTreeViewModel.ContainsKey(Me._ID) = False Then
            Me._dicSourceTreeViewModel.Add(String.Copy(Me._ID), Me)
        End If

        ' AddChild overwrites this right after construction with the parent's state.
        Me._IsCheckBoxSelected = True

        RemoveHandler Me._rowT000T040_Source.PropertyChanged, AddressOf _rowT000T040_Source_PropertyChanged
        AddHandler Me._rowT000T040_Source.PropertyChanged, AddressOf _rowT000T040_Source_PropertyChanged
    End Sub
    Protected WithEvents _children2 As ObservableCollection(Of SkClasses.Model.Collections.TreeView_Model)

    ''' <summary>
    ''' Called on every read of Children. It rescans the whole source each time. A repeat adds
    ''' nothing, because AddChild skips IDs already in the dictionary.
    ''' </summary>
    Public Sub ChildrenCreat()
        If Me._children2 Is Nothing Then
            Me._children2 = New ObservableCollection(Of SkClasses.Model.Collections.TreeView_Model)
        End If
        If Me._lstSource Is Nothing = False Then
            ' CDbl throws if this node's ID is not numeric. A row with an empty L004 never
            ' matches. Passing 0 to AddChild appends, so children keep their L003 order.
            For Each row1 In From row In Me._lstSource Where row.L004 = CDbl(Me._ID) Order By row.L003
                Me.AddChild(0, row1)
            Next
        End If
    End Sub
    Public Overrides Property Children() As ObservableCollection(Of SkClasses.Model.Collections.TreeView_Model)
        Get
            Me.ChildrenCreat()

            If Me._children2 Is Nothing Then
                Return MyBase.Children
            Else
                Return Me._children2
            End If
        End Get
        Set(value As ObservableCollection(Of SkClasses.Model.Collections.TreeView_Model))
            ' WithEvents moves the CollectionChanged hook to the new collection. Items already in
            ' that collection raise no Add event, so none of them get handlers or a parent link
            ' there.
            MyBase.Children = value
            Me._children2 = value
        End Set
    End Property

    ''' <summary>
    ''' Set by a parent while it pushes a check value down. It stops this node from raising
    ''' IsCheckBoxSelectedChanged, so only the node that was changed directly raises it.
    ''' </summary>
    Public Property UnPropertyChangedEvent As Boolean

    ''' <summary>
    ''' Bubbles a check change upward. The direct parent turns IsCheckBoxSelectedChanged into
    ''' ChildIsCheckBoxSelected, and raises the event itself only when it is a root. Each higher
    ''' ancestor re-raises ChildIsCheckBoxSelected and also raises the event.
    ''' </summary>
    Private Sub _ChildTreeViewModel_PropertyChanged(sender As Object, e As PropertyChangedEventArgs)
        Select Case e.PropertyName
            Case "IsCheckBoxSelectedChanged"
                Me.OnPropertyChanged("ChildIsCheckBoxSelected")
                If Me._ParentTreeViewModel Is Nothing Then
                    RaiseEvent ChildrenIsCheckBoxSelectedChanged(Me, New EventArgs)
                End If
            Case "ChildIsCheckBoxSelected"
                Me.OnPropertyChanged("ChildIsCheckBoxSelected")
                RaiseEvent ChildrenIsCheckBoxSelectedChanged(Me, New EventArgs)
        End Select
    End Sub

    Private Sub _rowT000T040_Source_PropertyChanged(sender As Object, e As PropertyChangedEventArgs)

    End Sub

    Private Sub _children2_CollectionChanged(ByVal sender As Object, ByVal e As NotifyCollectionChangedEventArgs) Handles _children2.CollectionChanged

        Select Case e.Action
            Case Specialized.NotifyCollectionChangedAction.Add
                ' Every item is cast to this class, so adding any other TreeView_Model throws
                ' here. Each child needs a non-null source row.
                For Each vItem As ItiranhyoListTreeViewModel In e.NewItems
                    RemoveHandler vItem._rowT000T040_Source.PropertyChanged, AddressOf _rowT000T040_Source_PropertyChanged
                    AddHandler vItem._rowT000T040_Source.PropertyChanged, AddressOf _rowT000T040_Source_PropertyChanged

                    ' Removing before adding keeps a single subscription if the same item is added
                    ' again.
                    RemoveHandler vItem.PropertyChanged, AddressOf _ChildTreeViewModel_PropertyChanged
                    AddHandler vItem.PropertyChanged, AddressOf _ChildTreeViewModel_PropertyChanged

                    vItem.ParentTreeViewModel = Me
                Next
            Case Specialized.NotifyCollectionChangedAction.Remove
                For Each vItem As ItiranhyoListTreeViewModel In e.OldItems
                    RemoveHandler vItem._rowT000T040_Source.PropertyChanged, AddressOf _rowT000T040_Source_PropertyChanged
                    RemoveHandler vItem.PropertyChanged, AddressOf _ChildTreeViewModel_PropertyChanged

                    vItem.ParentTreeViewModel = Nothing
                Next
            ' Replace, Move and Reset change no subscriptions or parent links.
            Case Specialized.NotifyCollectionChangedAction.Replace
            Case Specialized.NotifyCollectionChangedAction.Move
            Case Specialized.NotifyCollectionChangedAction.Reset
        End Select
    End Sub
    ''' <summary>
    ''' Reading Children at each level builds the entire subtree before it is expanded. CollapseAll
    ''' does the same.
    ''' </summary>
    Public Sub ExpandAll()

        Me._Expand = True

        For Each row1 As ItiranhyoListTreeViewModel In Me.Children
            row1.ExpandAll()
        Next

    End Sub
    Public Sub CollapseAll()

        Me._Expand = False

        For Each row1 As ItiranhyoListTreeViewModel In Me.Children
            row1.CollapseAll()
        Next

    End Sub
    ''' <summary>
    ''' Example: for root ID 10 and rows A(L002=1, L004=10), B(2, 1), C(3, 2), calling this with C
    ''' collects [C, B, A]. It then expands the root, A and B in turn, and selects C, which stays
    ''' collapsed.
    ''' </summary>
    Public Sub ExpendByRowT000T040(rowT000T040 As T_ItiranhyoList)
        If Me._lstSource.Contains(rowT000T040) = True Then
            Dim tree1 As New List(Of T_ItiranhyoList)
            Dim row1 As T_ItiranhyoList = rowT000T040
            Dim preRow1 As T_ItiranhyoList = Nothing
            ' Climbs from the row through L004 parents. It stops at this node's own row, or when
            ' no row has the parent key.
            Do While row1 IsNot Nothing
                tree1.Add(row1)
                If row1 Is Me._rowT000T040_Source Then
                    Exit Do
                End If
                preRow1 = row1
                row1 = (From row In Me._lstSource Where row.L002 = row1.L004).FirstOrDefault
            Loop
            ' When the climb runs off the top of the list, the topmost row's ParentMeisai is added
            ' as one more step, unless the climb already collected it.
            If preRow1 IsNot Nothing AndAlso preRow1.ParentMeisai IsNot Nothing AndAlso row1 Is Nothing Then
                If tree1.Contains(preRow1.ParentMeisai) = False Then
                    tree1.Add(preRow1.ParentMeisai)
                End If
            End If

            Dim treeViewModel1 As ItiranhyoListTreeViewModel = Me
            ' Walks from the topmost collected row down to the target, opening each node before
            ' its child is looked up.
            For intIndex As Integer = tree1.Count - 1 To 0 Step -1
                row1 = tree1(intIndex)
                treeViewModel1._Expand = True
                ' Nothing here ends the walk, leaving the levels opened so far expanded with
                ' nothing selected.
                treeViewModel1 = treeViewModel1.ExpendChildByRowT000T040(row1)
                If treeViewModel1 Is Nothing = True Then
                    Exit Sub
                End If
            Next
            If treeViewModel1 IsNot Nothing Then
                treeViewModel1.IsSelected = True
            End If
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Reading Children first creates this node's children, which registers them so the dictionary
    ''' lookup below can find them. The dictionary is shared by the whole tree, so the match is by
    ''' ID anywhere, not only among direct children.
    ''' </summary>
    Protected Function ExpendChildByRowT000T040(rowT000T040 As T_ItiranhyoList) As ItiranhyoListTreeViewModel
        If Me.Children Is Nothing OrElse Me.Children.Count = 0 Then
            Return Nothing
        ElseIf Me._dicSourceTreeViewModel IsNot Nothing AndAlso Me._dicSourceTreeViewModel.ContainsKey(rowT000T040.L002) = True Then
            Return Me._dicSourceTreeViewModel(rowT000T040.L002)
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' intLine is a 1-based position. With 3 children, intLine 2 inserts at index 1, while 0 or 5
    ''' appends.
    ''' </summary>
    Public Sub AddChild(intLine As Integer, rowT000T040 As T_ItiranhyoList)
        Try
            If Me._children2 Is Nothing Then
                Me._children2 = New ObservableCollection(Of SkClasses.Model.Collections.TreeView_Model)
            End If

            ' Skips a row whose ID is already a node anywhere in the tree, which keeps repeated
            ' ChildrenCreat calls from duplicating children.
            If Me._dicSourceTreeViewModel.ContainsKey(rowT000T040.L002) = False Then
                Dim treeViewModel As New ItiranhyoListTreeViewModel(Me._HyoujyunUser, rowT000T040, Me._lstSource,
                                     Me._lstSourceTreeViewModel,
                                     Me._dicSourceTreeViewModel)
                treeViewModel._Level = Me._Level + 1
                treeViewModel.ParentTreeViewModel = Me

                If intLine > 0 AndAlso Me._children2.Count >= intLine Then
                    Me._children2.Insert(intLine - 1, treeViewModel)
                Else
                    Me._children2.Add(treeViewModel)
                End If
                ' The new child takes the parent's check state directly, with no push-down and no
                ' notification.
                treeViewModel.SetIsCheckBoxSelected(Me.IsCheckBoxSelected)
            End If

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' A row that already has a node returns that node's parent, and AddChild on it then adds
    ''' nothing.
    ''' </summary>
    Private Function ShearchParentTreeViewModel(rowT000T040 As T_ItiranhyoList) As ItiranhyoListTreeViewModel
        Try
            If rowT000T040 Is Nothing = True Then
                Return Nothing
            End If
            If Me._dicSourceTreeViewModel.ContainsKey(rowT000T040.L002) = True Then
                Return TryCast(Me._dicSourceTreeViewModel(rowT000T040.L002), ItiranhyoListTreeViewModel).ParentTreeViewModel
            ElseIf Me._dicSourceTreeViewModel.ContainsKey(rowT000T040.L004.Value) = True Then

                Dim treeViewModel As ItiranhyoListTreeViewModel = TryCast(Me._dicSourceTreeViewModel(rowT000T040.L004.Value), ItiranhyoListTreeViewModel)
                If treeViewModel.Children.Count = 0 Then
                    Throw New Exception("階層の親子関係の作成に問題があります。")
                Else
                    Return treeViewModel
                End If
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw
        End Try

    End Function
    ''' <summary>
    ''' If the row has no node yet, finds its parent row's node recursively. It then reads that
    ''' node's Children, which creates the child nodes, and matches one by numeric ID.
    ''' </summary>
    Private Function ShearchTreeViewModel(rowT000T040 As T_ItiranhyoList) As ItiranhyoListTreeViewModel
        Try
            If rowT000T040 Is Nothing = True Then
                Return Nothing
            End If
            If Me._dicSourceTreeViewModel.ContainsKey(rowT000T040.L002) = True Then
                Return TryCast(Me._dicSourceTreeViewModel(rowT000T040.L002), ItiranhyoListTreeViewModel)
            Else

                Dim rowParent As T_ItiranhyoList = (From row In Me._lstSource Where row.L002 = rowT000T040.L004).FirstOrDefault
                If rowParent Is Nothing = True Then
                    Return Nothing
                End If
                Dim treeViewModelParent As ItiranhyoListTreeViewModel = Me.ShearchTreeViewModel(rowParent)
                If treeViewModelParent Is Nothing = False Then
                    Return CType((From treeView In treeViewModelParent.Children Where CDbl(treeView._ID) = rowT000T040.L002).FirstOrDefault, ItiranhyoListTreeViewModel)
                Else
                    Return Nothing
                End If

            End If
        Catch ex As Exception
            Throw
        End Try

    End Function
    ''' <summary>
    ''' Nothing happens when no parent node can be found for the row.
    ''' </summary>
    Public Sub AddChildWithSeekTreeViewModel(intLine As Integer, rowT000T040 As T_ItiranhyoList)
        If rowT000T040 Is Nothing = True Then
            Exit Sub
        End If
        Try
            Dim treeViewModelParent As ItiranhyoListTreeViewModel = Me.ShearchParentTreeViewModel(rowT000T040)
            If treeViewModelParent IsNot Nothing Then
                treeViewModelParent.AddChild(intLine, rowT000T040)
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Covers only nodes created so far. Unchecking a node reads Children all the way down, so all
    ''' its descendants exist by then. Any exception returns an empty list rather than a partial
    ''' one.
    ''' </summary>
    Public Function GetCheckBoxUnCheckedItiranID() As List(Of String)
        Dim lstString As New List(Of String)
        Try
            For Each itiran1 In Me._lstSourceTreeViewModel
                If itiran1.IsCheckBoxSelected = False Then
                    lstString.Add(itiran1._ID)
                End If
            Next
        Catch ex As Exception
            lstString.Clear()
        End Try
        Return lstString
    End Function

    ''' <summary>
    ''' Sets the value with no push-down to children and no notification.
    ''' </summary>
    Public Sub SetIsCheckBoxSelected(bln As Boolean)
        Me._IsCheckBoxSelected = bln
    End Sub
    Public Overloads Overrides Property IsCheckBoxSelected() As Boolean
        Get
            Return Me._IsCheckBoxSelected
        End Get
        Set(value As Boolean)
            ' Reading Children builds each child, and the recursive assignment then builds its
            ' descendants too.
            Me._IsCheckBoxSelected = value
            For Each treeMember As SkClasses.Model.Collections.TreeView_Model In Me.Children
                Dim treeItiranhyoListTreeViewModel As ItiranhyoListTreeViewModel = TryCast(treeMember, ItiranhyoListTreeViewModel)
                If treeItiranhyoListTreeViewModel IsNot Nothing Then
                    treeItiranhyoListTreeViewModel.UnPropertyChangedEvent = True
                End If
                ' Every child is set, even one already holding the value, so a node re-checked
                ' below it is reached too.
                treeMember.IsCheckBoxSelected = value
                If treeItiranhyoListTreeViewModel IsNot Nothing Then
                    treeItiranhyoListTreeViewModel.UnPropertyChangedEvent = False
                End If
            Next
            ' IsCheckBoxSelected is raised on every set. The bubbling notice is raised only when a
            ' parent is not pushing the value down.
            Me.OnPropertyChanged("IsCheckBoxSelected")
            If Me.UnPropertyChangedEvent = False Then
                Me.OnPropertyChanged("IsCheckBoxSelectedChanged")
            End If

        End Set
    End Property

End Class

''' <summary>
''' A plain holder for an integer link ID and a group name, with no behaviour.
''' </summary>
Public Class LinkGroupData
    Public Property LinkID As Integer
    Public Property LinkGroupName As String
End Class
