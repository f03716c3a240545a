' Backs a WPF list-and-tree screen for T_ItiranhyoList rows. Each constructor stores the rows in
' _viewSource, wraps a list copy of them in a collection view that a SearchViewModel filters, and
' builds a tree whose top level is derived from the rows' L004 values. In the link modes chosen by
' _Mode, GetListLinkID hooks each row's PropertyChanged and groups rows by L005 into numbered
' names in LinkGroupNames. Setting CurrentMeisai can expand the tree to that row. Dispose detaches
' the handlers and empties the dictionaries, lists and tree children.
Imports System.ComponentModel
Imports System.Windows.Data
Imports SkClasses.WPF.Search.ViewModels
Imports SkClasses.Model
Imports SkClasses.Model.Collections
Imports System.Collections.ObjectModel

Public Class ItiranhyoListViewModel
    Implements INotifyPropertyChanged, IDisposable

    ''' <summary>
    ''' The row set that the tree, the link grouping and GetList_LinkedMeisai read. It keeps the
    ''' enumerable as passed, not the list copy behind _collectionView.
    ''' </summary>
    Property _viewSource() As IEnumerable(Of T_ItiranhyoList)
    ''' <summary>
    ''' A default view over a ToList copy, so rows added to the original enumerable later do not
    ''' appear in it.
    ''' </summary>
    Property _collectionView() As ICollectionView
    ''' <summary>
    ''' Built with _collectionView and ItemMatch. RefreshViewSource replaces it together with the
    ''' view.
    ''' </summary>
    Property _search() As SearchViewModel(Of T_ItiranhyoList)

    Protected _treeviewmodel As ItiranhyoListTreeViewModel
    Protected _Mode As String
    Private _dictreeviewmodel As System.Collections.Generic.Dictionary(Of String, SkClasses.Model.Collections.TreeView_Model)
    Private _lsttreeviewmodel As System.Collections.Generic.List(Of SkClasses.Model.Collections.TreeView_Model)

#Region "コンストラクタ"
    ''' <summary>
    ''' _Mode is not set here, so the link getters treat this as a non-link mode. The tree is built
    ''' from _viewSource, as the other constructors build it from theirs.
    ''' </summary>
    Sub New()
        Dim obj = New ItiranhyoListSakusei("C:\Program Files\ct\sys")
        obj.ctDataMDBPath = "C:\Program Files (x86)\CTGIテスト用20130515\設計書\Ct設計書.mdb"
        obj.All_FillMode = True
        Dim col As System.Collections.Generic.IEnumerable(Of T_ItiranhyoList)
        Dim viewsource1 = obj.ItiranListYomikomi_Sekkeisyo(2, 0, 0, "")
        col = obj.QueryKaisoSyori(0, 0, 0, viewsource1)
        ' Union drops rows that compare equal, so a row returned by both queries appears once.
        col = col.Union(obj.QueryKaisoSyori(1, 0, 1, viewsource1))
        Me._viewSource = col
        GetTreeViewModel(col)
        _collectionView = CollectionViewSource.GetDefaultView(viewsource1.ToList)
        _search = New SearchViewModel(Of T_ItiranhyoList)(_collectionView, AddressOf ItemMatch)

        _明細一覧階層ツリー連動 = False
    End Sub

    Sub New(ByVal ViewSource As IEnumerable(Of T_ItiranhyoList))
        Me.New("", ViewSource)
    End Sub
    ''' <summary>
    ''' Unlike the parameterless constructor, this one leaves _明細一覧階層ツリー連動 at its default of False.
    ''' </summary>
    Sub New(ByVal Mode As String, ByVal ViewSource As IEnumerable(Of T_ItiranhyoList))
        _Mode = Mode
        Me._viewSource = ViewSource
        Me._collectionView = CollectionViewSource.GetDefaultView(ViewSource.ToList)
        Me._search = New SearchViewModel(Of T_ItiranhyoList)(_collectionView, AddressOf ItemMatch)
        GetTreeViewModel(ViewSource)
    End Sub
    ''' <summary>
    ''' Returns False when the same instance is passed again or when the swap throws. The tree is
    ''' not rebuilt here; CreatTreeViewModel does that. The old rows' handlers are detached but none
    ''' are attached to the new rows until GetListLinkID runs.
    ''' </summary>
    Public Function RefreshViewSource(ByVal ViewSource As IEnumerable(Of T_ItiranhyoList)) As Boolean
        If Me._viewSource Is ViewSource Then
            Return False
        Else
            Try
                If Me._viewSource IsNot Nothing Then
                    For Each sender In Me._viewSource
                        RemoveHandler sender.PropertyChanged, AddressOf LinkMeisaiPropertyChanged
                    Next
                End If
                Me._viewSource = ViewSource
                Me._collectionView = CollectionViewSource.GetDefaultView(ViewSource.ToList)
                Me._search = New SearchViewModel(Of T_ItiranhyoList)(_collectionView, AddressOf ItemMatch)
            Catch ex As Exception
                Return False
            End Try
        End If

        Return True
    End Function
    ''' <summary>
    ''' Passes seven display fields of the row to the SearchViewModel, which decides whether the row
    ''' stays visible in the filtered view.
    ''' </summary>
    Public Function ItemMatch(item As T_ItiranhyoList, searchTerm As String) As Boolean
        Return _search.ItemMatchSearchTerm(item.コード,
                                            item.区分名,
                                            item.名称規格,
                                            item.数量,
                                            item.単位,
                                            item.単価,
                                            item.金額)
    End Function

    ''' <summary>
    ''' Public route to rebuild the tree, for example after RefreshViewSource has swapped the rows.
    ''' </summary>
    Function CreatTreeViewModel(ByVal ViewSourcce As System.Collections.Generic.IEnumerable(Of Global.DORVEVIA.Sentaku.T_ItiranhyoList)) As Boolean
        Return Me.GetTreeViewModel(ViewSourcce)
    End Function
#End Region

#Region "Tree作成"
    ''' <summary>
    ''' Adds one or two level-0 root nodes for each distinct L004 in 10–19, 110–119 or 210–219. If
    ''' any step throws, the exception is swallowed and _treeviewmodel keeps its previous tree.
    ''' </summary>
    Private Function GetTreeViewModel(ByVal ViewSource As IEnumerable(Of T_ItiranhyoList)) As Boolean
        Dim viewmodelTree = New ItiranhyoListTreeViewModel("0", "0", ViewSource, _lsttreeviewmodel, _dictreeviewmodel)
        viewmodelTree.IsCheckBoxSelected = True

        ' Rows are grouped by L004 so each qualifying value gives one root. The group's first row
        ' supplies L000, L001 and RootMeisyo.
        Dim rtnCountlevel1 = From t In ViewSource
                    Where (t.L004 >= 10 AndAlso t.L004 <= 19) OrElse (t.L004 >= 110 AndAlso t.L004 <= 119) OrElse (t.L004 >= 210 AndAlso t.L004 <= 219)
                    Select t Group By t.L004
                    Into group
        Dim rtnCount = From g In rtnCountlevel1
                       Select g.group.FirstOrDefault

        Try
            For Each g In rtnCount
                ' .Value assumes L004 has a value. The range filter above keeps only rows whose
                ' L004 fell inside a range.
                Dim L004 As Integer = g.L004.Value
                Dim RootItiranhyoListV2 = New T_ItiranhyoList()
                With RootItiranhyoListV2
                    .L000 = g.L000
                    .L001 = g.L001
                    ' The root's L002 carries the source L004. For example, L004 = 12 gives a root
                    ' with L002 = 12 and L004 = 0.
                    .L002 = L004
                    If String.IsNullOrWhiteSpace(g.RootMeisyo) Then
                        .名称 = "直接工事費"
                    Else
                        .名称 = g.RootMeisyo
                    End If

                    .L004 = 0

                End With
                viewmodelTree.AddChild(0, RootItiranhyoListV2)

                ' A second root is added only when some row has L004 ten higher. With L004 = 12, a
                ' row with L004 = 22 gives a root with L002 = 22, named RootMeisyo & "-共通仮設費積上げ",
                ' or just "共通仮設費積上げ" when RootMeisyo is blank.
                If ViewSource.Where(Function(t) t.L004 = L004 + 10).FirstOrDefault IsNot Nothing Then
                    Dim RootItiranhyoListV1 = New T_ItiranhyoList()
                    With RootItiranhyoListV1
                        .L000 = g.L000
                        .L001 = g.L001
                        .L002 = L004 + 10
                        If String.IsNullOrWhiteSpace(g.RootMeisyo) Then
                            .名称 = "共通仮設費積上げ"
                        Else
                            .名称 = g.RootMeisyo & "-共通仮設費積上げ"

                        End If

                        .L004 = 0

                    End With
                    viewmodelTree.AddChild(0, RootItiranhyoListV1)

                End If
            Next

            ' The tree is published only after every root has been added.
            Me._treeviewmodel = viewmodelTree
        Catch ex As Exception

        End Try

    End Function
    ReadOnly Property TreeViewModel() As ItiranhyoListTreeViewModel
        Get
            Return _treeviewmodel
        End Get
    End Property
    ReadOnly Property lstTreeViewModel() As System.Collections.Generic.List(Of SkClasses.Model.Collections.TreeView_Model)
        Get
            Return _lsttreeviewmodel
        End Get
    End Property
#End Region

#Region "選択しリンク一覧"
    ''' <summary>
    ''' In "リンク一覧表示" mode every row is returned. In "リンク一覧選択" or "リンク一覧設定" mode only rows with 選択状態2
    ''' = True are returned. Any other mode with rows present returns Nothing, and no rows gives an
    ''' empty list.
    ''' </summary>
    Public Function GetList_LinkedMeisai() As List(Of T_ItiranhyoList)
        Try
            If Me._viewSource IsNot Nothing Then
#Region "リンク一覧表示"
                Select Case Me._Mode
                    Case "リンク一覧表示"
                        Return Me._viewSource.ToList
                    Case "リンク一覧選択", "リンク一覧設定"
                        Dim lstSelected As System.Collections.Generic.List(Of T_ItiranhyoList)
                        lstSelected = Me._viewSource.Where(Function(a) a.選択状態2 = True).ToList

                        If lstSelected Is Nothing Then
                            Return New List(Of T_ItiranhyoList)

                        Else

                            Return lstSelected
                        End If
                End Select
#End Region
            Else
#Region "上位工事一覧用"
                Return New System.Collections.Generic.List(Of T_ItiranhyoList)
#End Region
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

#End Region

#Region "リンクグループ一覧コンボボートに表示するための処理"

    ''' <summary>
    ''' Maps each L005 seen so far to its display name. It is created by GetListLinkID and must
    ''' exist before the public AddLinkGroup or RemoveLinkGroup is called.
    ''' </summary>
    Dim _dicLinkGroup As Dictionary(Of Integer, String)
    ''' <summary>
    ''' The collection bound to the link-group combo box. It holds one LinkGroupData per named L005.
    ''' </summary>
    Private _LinkGroupNames As System.Collections.ObjectModel.ObservableCollection(Of LinkGroupData)
    ''' <summary>
    ''' Maps L005 to the distinct L002 values of the rows that carry it.
    ''' </summary>
    Private _dicLinkL002 As Dictionary(Of Integer, List(Of Integer))

    ''' <summary>
    ''' The number given to the next new non-zero L005 group. It is never decremented, so names
    ''' freed by RemoveLinkGroup are not reused.
    ''' </summary>
    Dim intCount As Integer
    ''' <summary>
    ''' Numbering starts at 1 when the group map is first built and continues on later calls. Groups
    ''' already in _dicLinkGroup keep their earlier names. Only L005 values not seen before get new numbers.
    ''' </summary>
    Public Sub GetListLinkID()
        If (Me._dicLinkGroup Is Nothing) Then
            Me._dicLinkGroup = New System.Collections.Generic.Dictionary(Of Integer, String)
            intCount = 1
        End If
        If Me._LinkGroupNames Is Nothing Then
            Me._LinkGroupNames = New System.Collections.ObjectModel.ObservableCollection(Of LinkGroupData)
            Me._LinkGroupNames.Clear()

        End If



        If Me._viewSource IsNot Nothing Then
            For Each sender In Me._viewSource
                ' Removing before adding keeps a row from being subscribed twice when
                ' GetListLinkID runs again.
                RemoveHandler sender.PropertyChanged, AddressOf LinkMeisaiPropertyChanged
                AddHandler sender.PropertyChanged, AddressOf LinkMeisaiPropertyChanged
                Me.AddLinkGroup(sender.L005, sender.L002)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Only reacts in the setting and selection modes, and only to changes of 選択状態2.
    ''' </summary>
    Private Sub LinkMeisaiPropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs)
        Select Case Me._Mode
            Case "リンク一覧表示"

            Case "リンク一覧設定", "リンク一覧選択"
                Select Case e.PropertyName
                    Case "選択状態2"
                        Try
                            If TypeOf (sender) Is T_ItiranhyoList Then
                                Dim mei = CType(sender, T_ItiranhyoList)

                            Else

                            End If

                        Catch ex As Exception

                        End Try

                End Select

        End Select
    End Sub
    ''' <summary>
    ''' Removes L002 from the L005 entry unless it is that entry's only member, so an entry never
    ''' becomes empty. Returns Nothing when L005 is absent or the dictionary has not been created.
    ''' </summary>
    Private Function RemoveLinkL002(ByVal L005 As Integer, ByVal L002 As Integer) As List(Of Integer)
        Dim rtnLst As List(Of Integer)
        Try

            If Me._dicLinkL002.ContainsKey(L005) Then
                rtnLst = Me._dicLinkL002(L005)
                If rtnLst.Contains(L002) AndAlso rtnLst.Count <> 1 Then
                    rtnLst.Remove(L002)
                End If


            End If

            Return rtnLst
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Creates the dictionary on first use and adds L002 under L005 without duplicates. The
    ''' returned list is the live one held in the dictionary.
    ''' </summary>
    Private Function AddLinkL002(ByVal L005 As Integer, ByVal L002 As Integer) As List(Of Integer)
        Try
            If Me._dicLinkL002 Is Nothing Then
                Me._dicLinkL002 = New Dictionary(Of Integer, List(Of Integer))
            End If

            Dim rtnLst As List(Of Integer)
            If Me._dicLinkL002.ContainsKey(L005) Then
                rtnLst = Me._dicLinkL002(L005)
                If Not rtnLst.Contains(L002) Then

                    rtnLst.Add(L002)

                End If

            Else

                rtnLst = New List(Of Integer)
                rtnLst.Add(L002)
                Me._dicLinkL002.Add(L005, rtnLst)

            End If

            Return rtnLst
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' After L002 is removed from removeL005's group, a single remaining member gets a "LinkExist"
    ''' change notification through its row's PropertyChangeReview. If the group still has two or
    ''' more members, nothing is notified.
    ''' </summary>
    Private Sub RemoveLinkGroup(ByVal addedL005 As Integer, ByVal removeL005 As Integer, ByVal addedL002 As Integer)
        Try

            Dim rmList = Me.RemoveLinkL002(removeL005, addedL002)

            If rmList IsNot Nothing AndAlso rmList.Count <= 1 Then
                If rmList.Count = 1 Then
                    Dim objStart = Me._viewSource.Where(Function(r) r.L002 = rmList(0)).FirstOrDefault
                    If objStart IsNot Nothing Then
                        objStart.PropertyChangeReview("LinkExist")
                    End If
                End If
            End If

        Catch ex As Exception

        End Try
        Return
    End Sub

    ''' <summary>
    ''' Records the row's L002 under its L005, then names the group if the L005 is new. L005 = 0 is
    ''' always named "リンク解除". Other values are numbered in the order they are first met: for L005 7
    ''' then 3, the names are "リンク1" and "リンク2".
    ''' </summary>
    Private Sub AddLinkGroup(ByVal addedL005 As Integer, ByVal addedL002 As Integer)
        Try
            If Me._dicLinkL002 Is Nothing Then
                Me._dicLinkL002 = New Dictionary(Of Integer, List(Of Integer))
            End If

            Dim rtnLst As List(Of Integer)
            If Me._dicLinkL002.ContainsKey(addedL005) Then
                rtnLst = Me._dicLinkL002(addedL005)
                If Not rtnLst.Contains(addedL002) Then

                    rtnLst.Add(addedL002)

                End If

            Else

                ' Clear on a new list changes nothing; the first member is added next.
                rtnLst = New List(Of Integer)
                rtnLst.Clear()
                rtnLst.Add(addedL002)
                Me._dicLinkL002.Add(addedL005, rtnLst)

            End If

            If Not Me._dicLinkGroup.ContainsKey(addedL005) Then

                If addedL005 = 0 Then
                    Me._dicLinkGroup.Add(0, "リンク解除")
                    Me._LinkGroupNames.Add(New LinkGroupData With {.LinkID = 0, .LinkGroupName = "リンク解除"})
                Else
                    Me._dicLinkGroup.Add(addedL005, "リンク" & intCount)
                    Me._LinkGroupNames.Add(New LinkGroupData With {.LinkID = addedL005, .LinkGroupName = "リンク" & intCount})
                    intCount += 1
                End If
            End If

        Catch ex As Exception

        End Try
        Return
    End Sub



    ''' <summary>
    ''' Names a group without recording any L002. For L005 = 0 the dictionary stores "リンクなし" while
    ''' the combo entry shows "リンク解除".
    ''' </summary>
    Public Sub AddLinkGroup(ByVal addedL005 As Integer)
        If Not Me._dicLinkGroup.ContainsKey(addedL005) Then
            If addedL005 = 0 Then
                Me._dicLinkGroup.Add(0, "リンクなし")
                Me._LinkGroupNames.Add(New LinkGroupData With {.LinkID = 0, .LinkGroupName = "リンク解除"})
            Else
                Me._dicLinkGroup.Add(addedL005, "リンク" & intCount)
                Me._LinkGroupNames.Add(New LinkGroupData With {.LinkID = addedL005, .LinkGroupName = "リンク" & intCount})
                intCount += 1
            End If
        End If

        Return
    End Sub

    ''' <summary>
    ''' Removes the name from both the dictionary and the combo collection so they stay in step.
    ''' Later new groups still continue from intCount.
    ''' </summary>
    Public Sub RemoveLinkGroup(ByVal RemoveL005 As Integer)
        If Me._dicLinkGroup.ContainsKey(RemoveL005) Then
            Me._dicLinkGroup.Remove(RemoveL005)
            Dim objRemove = Me._LinkGroupNames.Where(Function(g) g.LinkID = RemoveL005).FirstOrDefault

            If objRemove IsNot Nothing Then Me._LinkGroupNames.Remove(objRemove)
        End If


        Return
    End Sub

    Public Property LinkGroupNames() As System.Collections.ObjectModel.ObservableCollection(Of LinkGroupData)
        Get
            ' In the link modes the collection is built lazily through GetListLinkID, which also
            ' hooks the rows. Other modes get an empty collection. No change notification is
            ' raised when it is created lazily.
            Select Case Me._Mode
                Case "リンク一覧表示", "リンク一覧設定", "リンク一覧選択"
                    If Me._LinkGroupNames Is Nothing Then
                        Call Me.GetListLinkID()
                    End If

                Case Else
                    If Me._LinkGroupNames Is Nothing Then
                        Me._LinkGroupNames = New System.Collections.ObjectModel.ObservableCollection(Of LinkGroupData)
                        Me._LinkGroupNames.Clear()
                    End If

            End Select
            Return Me._LinkGroupNames

        End Get
        Set(value As System.Collections.ObjectModel.ObservableCollection(Of LinkGroupData))
            ' Only replacing the whole collection raises PropertyChanged. Adding to or removing
            ' from it relies on the ObservableCollection's own notifications.
            Me._LinkGroupNames = value
            Me.OnPropertyChanged("LinkGroupNames")
        End Set
    End Property

#End Region

#Region "明細選択によってツリー連動"
    ''' <summary>
    ''' Turns on expanding the tree to follow the current row. The parameterless constructor sets it
    ''' to False.
    ''' </summary>
    Protected _明細一覧階層ツリー連動 As Boolean
    Public Property 明細一覧階層ツリー連動() As Boolean
        Get
            Return _明細一覧階層ツリー連動
        End Get
        Set(ByVal value As Boolean)
            _明細一覧階層ツリー連動 = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' When True, the tree is not expanded when CurrentMeisai changes, even if tracking is on.
    ''' </summary>
    Private _IsCurrentmeisaiTreeViewOpenOff As Boolean
    Property IsCurrentmeisaiTreeViewOpenOff() As Boolean
        Get
            Return _IsCurrentmeisaiTreeViewOpenOff
        End Get
        Set(ByVal value As Boolean)
            _IsCurrentmeisaiTreeViewOpenOff = value
        End Set
    End Property
    Protected _CurrentMeisai As T_ItiranhyoList
    Public Property CurrentMeisai() As T_ItiranhyoList
        Get
            Return _CurrentMeisai
        End Get
        Set(ByVal value As T_ItiranhyoList)
            ' The value is stored first. The tree is expanded only when this flag is off, tracking
            ' is on and a tree has been built.
            _CurrentMeisai = value
            If Not IsCurrentmeisaiTreeViewOpenOff Then
                If _明細一覧階層ツリー連動 Then
                    If _treeviewmodel IsNot Nothing Then
                        _treeviewmodel.ExpendByRowT000T040(value)
                    End If

                End If
            End If
        End Set
    End Property

#Region "インタフェース"
    Private Sub OnPropertyChanged(ByVal Propertyname As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(Propertyname))

    End Sub
    Public Event PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

#End Region

#Region "IDisposable Support"
    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' Detaching the handlers stops the rows from keeping this instance alive through
                ' their PropertyChanged subscriptions.
                If Me._viewSource IsNot Nothing Then
                    For Each sender In Me._viewSource
                        RemoveHandler sender.PropertyChanged, AddressOf LinkMeisaiPropertyChanged
                    Next
                End If
                If Me._treeviewmodel IsNot Nothing AndAlso Me._treeviewmodel.Children IsNot Nothing Then
                    ' Clearing Children also empties any view still bound to this tree.
                    Me._treeviewmodel.Children.Clear()
                End If
                If Me._lsttreeviewmodel IsNot Nothing Then
                    Me._lsttreeviewmodel.Clear()
                    Me._lsttreeviewmodel = Nothing
                End If
                If Me._dictreeviewmodel IsNot Nothing Then
                    Me._dictreeviewmodel.Clear()
                    Me._dictreeviewmodel = Nothing
                End If
                If Me._dicLinkL002 IsNot Nothing Then
                    Me._dicLinkL002.Clear()
                    Me._dicLinkL002 = Nothing
                End If
                If Me._dicLinkGroup IsNot Nothing Then
                    Me._dicLinkGroup.Clear()
                    Me._dicLinkGroup = Nothing
                End If
                If Me._LinkGroupNames IsNot Nothing Then
                    Me._LinkGroupNames.Clear()
                    Me._LinkGroupNames = Nothing
                End If

                Me._collectionView = Nothing
                Me._search = Nothing
                Me._viewSource = Nothing
                Me._treeviewmodel = Nothing
            End If

        End If
        ' Set even when disposing is False, so a later Dispose(True) call no longer does the
        ' cleanup.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region


End Class
