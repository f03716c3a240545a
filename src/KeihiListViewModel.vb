' Keeps a flat, grid-ordered list of expense rows (T_Keihi) that also form a tree through
' ParentKeihiMeisai, ChildrenKeihiMeisai and Level, and keeps totals and per-工事費ID summary rows in
' step with edits. The constructor wraps the source in a NotifiableObservableCollection, builds
' its default collection view for the search, and listens to item changes, which feed the summary
' rows. KingakuSyukeiDataSakusei has to run before the per-ID filtering and summary updates take
' effect, because it fills SekkeisyoKingakuDataList and MaxKojihiID. The add, insert, remove,
' level and move operations change both the flat order and the parent/child collections. They rely
' on each row's descendants sitting directly after it in the flat list.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Data
Imports SkClasses.Model.Extensions
Imports SkClasses.WPF.Search.ViewModels
Imports SkClasses.WPF.Extensions
Imports DORVEVIA.Sentaku.KeihiTyosei

Public Class KeihiListViewModel
    Implements INotifyPropertyChanged
    ''' <summary>
    ''' The sequence given to the constructor, read by every total. Rows are added to it only when
    ''' it is a List(Of T_Keihi). Removed rows stay in it with DeleteState set, which is why the
    ''' totals filter on DeleteState.
    ''' </summary>
    Public Property _viewSource As IEnumerable(Of T_Keihi)
    Public Property _collectionView As ICollectionView
    Public Property _search As SearchViewModel(Of T_Keihi)

    ''' <summary>
    ''' Raised by _view_ItemPropertyChanged for a 調整総括金額入力エラー notification whose row has HasError
    ''' set; the original sender and item event args are passed on unchanged.
    ''' </summary>
    Public Event InputKingakuDataErrorOccurred(sender As Object, e As ItemPropertyChangedEventArgs)

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Property KeihiHosyuMode As Boolean

    ''' <summary>
    ''' True once MaxKojihiID, which KingakuSyukeiDataSakusei copies from KojihiCount, is 2 or more;
    ''' this switches the list properties to per-ID filtering.
    ''' </summary>
    Public ReadOnly Property HasHukusuKojihiID As Boolean
        Get
            Return MaxKojihiID > 1
        End Get
    End Property

    Public Property MaxKojihiID As Integer

    Private _nocViewSource As NotifiableObservableCollection(Of T_Keihi)

    ''' <summary>
    ''' With several 工事費IDs and CurrentKojihiID other than -1, the getter returns a new collection
    ''' holding only that ID's rows; otherwise it returns the backing collection. For example, ID 2
    ''' yields a fresh filtered copy, so CollectionViewSourceRefresh has to re-announce this
    ''' property after edits. The setter only replaces the field and raises no notification.
    ''' </summary>
    Public Property OvservalCollectionViewSource As NotifiableObservableCollection(Of T_Keihi)
        Get
            If HasHukusuKojihiID Then
                If CurrentKojihiID = -1 Then
                    Return _nocViewSource
                Else
                    Dim guraph = _nocViewSource.Where(Function(a) a.工事費ID = CurrentKojihiID)
                    Return New NotifiableObservableCollection(Of T_Keihi)(guraph)
                End If
            Else
                Return _nocViewSource
            End If
        End Get
        Set(value As NotifiableObservableCollection(Of T_Keihi))
            _nocViewSource = value
        End Set
    End Property

    ''' <summary>
    ''' Picks the same rows as the OvservalCollectionViewSource getter, but the CurrentKojihiID
    ''' setter does not announce this property.
    ''' </summary>
    Public ReadOnly Property OvservalCollectionViewSoreceByCurrentKojihiID As NotifiableObservableCollection(Of T_Keihi)
        Get
            If HasHukusuKojihiID Then
                If CurrentKojihiID = -1 Then
                    Return _nocViewSource
                Else
                    Dim guraph = _nocViewSource.Where(Function(a) a.工事費ID = CurrentKojihiID)
                    Return New NotifiableObservableCollection(Of T_Keihi)(guraph)
                End If
            Else
                Return _nocViewSource
            End If
        End Get
    End Property

    Private _CurrentKojihiID As Integer
    ''' <summary>
    ''' -1 stands for all 工事費IDs. Setting it announces both ID-dependent views, so bindings re-read
    ''' them.
    ''' </summary>
    Public Property CurrentKojihiID As Integer
        Get
            Return _CurrentKojihiID
        End Get
        Set(value As Integer)
            _CurrentKojihiID = value
            OnPropertyChanged(NameOf(SekkeisyoKingakuDataListByKojihiID))
            OnPropertyChanged(NameOf(OvservalCollectionViewSource))
        End Set
    End Property

    Public Property MaxID As Integer

    ''' <summary>
    ''' Sums 設計金額 over non-deleted rows of every level and skips empty values. For example,
    ''' non-deleted rows of 100, empty and 50 give 150.
    ''' </summary>
    ReadOnly Property SekkeiKeikiTotal As Decimal
        Get
            Return _viewSource.Where(Function(a) Not a.DeleteState) _
                                      .Where(Function(a) a.設計金額.HasValue) _
                                      .Sum(Function(a) a.設計金額.Value)
        End Get
    End Property
    ReadOnly Property TargetKeikiTotal As Decimal
        Get
            Return _viewSource.Where(Function(a) Not a.DeleteState) _
                                      .Where(Function(a) a.目標金額.HasValue) _
                                      .Sum(Function(a) a.目標金額.Value)
        End Get
    End Property
    ''' <summary>
    ''' Unlike the two totals above, only level-0 rows count here, and 調整総括金額 is summed directly.
    ''' </summary>
    ReadOnly Property TyoseiKeihiTotal As Decimal
        Get
            Return _viewSource.Where(Function(a) Not a.DeleteState) _
                              .Where(Function(a) a.Level = 0) _
                              .Sum(Function(a) a.調整総括金額)
        End Get
    End Property

    ''' <summary>
    ''' For example, a design total of 1000 and an adjusted total of 940 give 60.
    ''' </summary>
    ReadOnly Property TyoseiKeihiSagaku As Decimal
        Get
            Return SekkeiKeikiTotal - TyoseiKeihiTotal
        End Get
    End Property
    ReadOnly Property TyoseiKeihiTargetSagaku As Decimal
        Get
            Return TargetKeikiTotal - TyoseiKeihiTotal
        End Get
    End Property

    Public Property SekkeisyoKingakuDataList As NotifiableObservableCollection(Of KeihiSyukeiData)

    ''' <summary>
    ''' Returns the whole list, possibly Nothing, when there is one 工事費ID or no list yet. With
    ''' several IDs and CurrentKojihiID -1, it picks the summary rows whose ID is -1, which are the
    ''' rows _view_ItemPropertyChanged fills with all-ID sums.
    ''' </summary>
    Public ReadOnly Property SekkeisyoKingakuDataListByKojihiID As IEnumerable(Of KeihiSyukeiData)
        Get
            If SekkeisyoKingakuDataList IsNot Nothing AndAlso HasHukusuKojihiID Then
                Return SekkeisyoKingakuDataList.Where(Function(a) a.工事費ID = Me.CurrentKojihiID)
            Else
                Return SekkeisyoKingakuDataList
            End If
        End Get
    End Property
    ''' <summary>
    ''' Each read builds a new CollectionViewSource over the current list, filtered on
    ''' CurrentKojihiID. Unlike SekkeisyoKingakuDataListByKojihiID, it filters even when there is
    ''' only one 工事費ID.
    ''' </summary>
    Public ReadOnly Property SekkeisyoKingakuSyukeiDataView As CollectionViewSource
        Get
            Dim ret As New CollectionViewSource With {.Source = SekkeisyoKingakuDataList}
            AddHandler ret.Filter, AddressOf SekkeisyoKingakuSyukei_Filter
            Return ret
        End Get
    End Property

    Private Sub SekkeisyoKingakuSyukei_Filter(sender As Object, e As FilterEventArgs)
        e.Accepted = (DirectCast(e.Item, KeihiSyukeiData).工事費ID = Me.CurrentKojihiID)
    End Sub

    ''' <summary>
    ''' Leaves _viewSource, _collectionView and _search unset and attaches no ItemPropertyChanged
    ''' handler, so the totals and the search depend on the other constructor.
    ''' </summary>
    Public Sub New()
        _nocViewSource = New NotifiableObservableCollection(Of T_Keihi)
    End Sub
    Public Sub New(newViewSource As IEnumerable(Of KeihiTyosei.T_Keihi))
        '新しいビューソースをプロパティに設定します。
        _viewSource = newViewSource
        ' Edits act on this observable copy, while the totals keep reading _viewSource.
        _nocViewSource = New NotifiableObservableCollection(Of T_Keihi)(newViewSource)
        '新しいコレクションビューをビューソースに基づいて作成します。
        ' It is the default view of the collection the grid shows (OvservalCollectionViewSource), so
        ' the search filters the grid's rows.
        _collectionView = CollectionViewSource.GetDefaultView(_nocViewSource)

        '検索機能ビューモデルを作成します。
        _search = New SearchViewModel(Of KeihiTyosei.T_Keihi)(_collectionView, AddressOf ItemMatch)
        ' Row-level change notifications from here drive the total notifications and the
        ' summary-row updates.
        AddHandler _nocViewSource.ItemPropertyChanged, AddressOf _view_ItemPropertyChanged
    End Sub

    ''' <summary>
    ''' Builds one KeihiSyukeiData for each of the KingakuDataType values 0, 1 and 2 by casting the
    ''' loop index.
    ''' </summary>
    Private Sub NewKingakuSyukeiDataSakusei()
        SekkeisyoKingakuDataList = New NotifiableObservableCollection(Of KeihiSyukeiData)
        For index = 0 To 2
            SekkeisyoKingakuDataList.Add(New KeihiSyukeiData(CType(index, KingakuDataType)))
        Next
    End Sub

    ''' <summary>
    ''' Outside 補修 mode, replaces SekkeisyoKingakuDataList with KeihiTyoseiData's summary rows,
    ''' leaving out the 設計金額 and 下限金額 types. With one 工事費, only ID-0 rows are kept; otherwise rows
    ''' of every ID, including any -1 totals rows, are kept.
    ''' </summary>
    Public Sub KingakuSyukeiDataSakusei(KeihiTyoseiData As KeihiTyoseiData)
        If Not KeihiHosyuMode Then
            '補修モードの場合、この処理は全くなにもしない
            If KeihiTyoseiData.KojihiCount = 1 Then
                '1工事費IDの場合
                Dim lst = KeihiTyoseiData.KeihiSyukeiDataList.Where(Function(a) a.工事費ID = 0).Where(Function(a) a.DataType <> KingakuDataType.設計金額 AndAlso a.DataType <> KingakuDataType.下限金額).ToList
                Me.SekkeisyoKingakuDataList = New NotifiableObservableCollection(Of KeihiSyukeiData)(lst)
            Else
                '複数工事費IDの場合
                Dim lst = KeihiTyoseiData.KeihiSyukeiDataList.Where(Function(a) a.DataType <> KingakuDataType.設計金額 AndAlso a.DataType <> KingakuDataType.下限金額).ToList
                Me.SekkeisyoKingakuDataList = New NotifiableObservableCollection(Of KeihiSyukeiData)(lst)
            End If
            ' Set after the list. Neither assignment raises PropertyChanged, so bound views see
            ' the new values only on their next read.
            Me.MaxKojihiID = KeihiTyoseiData.KojihiCount
        End If
    End Sub

    ''' <summary>
    ''' For a 調整総括金額 change on a level-0 row, copies the value into that 工事費ID's 調整金額 summary row,
    ''' picking the field by 調整項目名. With several IDs it then re-sums that item into the -1 row.
    ''' Example: level-0 現場管理費 rows of 120 (ID 1) and 80 (ID 2); changing the first to 150 sets ID
    ''' 1's field to 150 and the -1 row's field to 230.
    ''' </summary>
    Private Sub _view_ItemPropertyChanged(sender As Object, e As ItemPropertyChangedEventArgs)
        If e.PropertyName = "調整総括金額" Then
            ' All three adjusted figures depend on 調整総括金額, so all three are announced before the
            ' summary update.
            OnPropertyChanged(NameOf(TyoseiKeihiTargetSagaku))
            OnPropertyChanged(NameOf(TyoseiKeihiSagaku))
            OnPropertyChanged(NameOf(TyoseiKeihiTotal))
            Dim keihi As KeihiTyosei.T_Keihi = DirectCast(e.Item, KeihiTyosei.T_Keihi)
            If keihi.Level = 0 AndAlso SekkeisyoKingakuDataList IsNot Nothing Then
                Dim correctData = SekkeisyoKingakuDataList.Where(Function(a) a.DataType = KingakuDataType.調整金額).Where(Function(a) a.工事費ID = keihi.工事費ID).FirstOrDefault
                ' Any 調整項目名 other than these three matches no Case and leaves the summary row
                ' unchanged.
                Select Case keihi.調整項目名
                    Case "共通仮設費率額"
                        correctData.共通仮設費率額 = keihi.調整総括金額
                    Case "現場管理費"
                        correctData.現場管理費 = keihi.調整総括金額
                    Case "一般管理費"
                        correctData.一般管理費 = keihi.調整総括金額

                End Select

                ' Each per-ID row takes a single row's value, but the -1 row needs a sum. That sum
                ' is recomputed from _viewSource, not adjusted by the change.
                If HasHukusuKojihiID Then
                    '複数工事IDがある場合、全工事費IDのデータを更新する
                    Dim allKojihiData As KeihiSyukeiData = SekkeisyoKingakuDataList.Where(Function(a) a.DataType = KingakuDataType.調整金額).Where(Function(a) a.工事費ID = -1).FirstOrDefault
                    SekkeisyoKeihiSyukeiGokeiCal(keihi.調整項目名, allKojihiData)
                    Exit Sub
                End If
            End If
        Else
            ' Error events are raised only for rows whose HasError is already true when the
            ' notification arrives.
            If e.PropertyName = "調整総括金額入力エラー" AndAlso e.Item IsNot Nothing Then
                Dim KingakuInput As T_Keihi = TryCast(e.Item, T_Keihi)
                If KingakuInput IsNot Nothing AndAlso KingakuInput.HasError Then
                    RaiseEvent InputKingakuDataErrorOccurred(sender, e)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rewrites one item of the all-ID summary row with the sum over every ID's non-deleted level-0
    ''' rows of that item name.
    ''' </summary>
    Private Sub SekkeisyoKeihiSyukeiGokeiCal(KeihiKomokuMei As String, SekkeisyoKeihiSyukeiGokeiData As KeihiSyukeiData)
        Dim KeihiKomoku = KeihiKomokuMei
        ' Like TyoseiKeihiTotal, this sum excludes DeleteState rows. Example: two level
        ' 0 現場管理費 rows of 120 and 80 give 200.
        Dim sekkeisyoKeihiGokei As Decimal = _viewSource.Where(Function(a) Not a.DeleteState).Where(Function(a) a.Level = 0).Where(Function(a) a.調整項目名 = KeihiKomoku).Sum(Function(a) a.調整総括金額)
        Select Case KeihiKomoku
            Case "共通仮設費率額"
                SekkeisyoKeihiSyukeiGokeiData.共通仮設費率額 = sekkeisyoKeihiGokei
            Case "現場管理費"
                SekkeisyoKeihiSyukeiGokeiData.現場管理費 = sekkeisyoKeihiGokei
            Case "一般管理費"
                SekkeisyoKeihiSyukeiGokeiData.一般管理費 = sekkeisyoKeihiGokei
        End Select

    End Sub


    ''' <summary>
    ''' Announces all five totals. Inserts and removals call this because they change which rows
    ''' pass the DeleteState filter.
    ''' </summary>
    Private Sub KeihiTotalChanged()
        OnPropertyChanged(NameOf(SekkeiKeikiTotal))
        OnPropertyChanged(NameOf(TargetKeikiTotal))
        OnPropertyChanged(NameOf(TyoseiKeihiTotal))
        OnPropertyChanged(NameOf(TyoseiKeihiSagaku))
        OnPropertyChanged(NameOf(TyoseiKeihiTargetSagaku))
    End Sub

    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Adds a blank row next to selectedItem and returns it; a Nothing selectedItem returns
    ''' Nothing. The new ID is MaxID + 1, for example 10 gives 11. CurrentLevel makes a sibling
    ''' before or after selectedItem, ChildLevel makes its last child, and ParentLevel throws.
    ''' </summary>
    Public Function AddNewItem(selectedItem As T_Keihi, MaeniSonyu As Boolean, SonyuLevel As MeisaiInsertLevel) As T_Keihi
        Try
            If selectedItem Is Nothing Then
                If Not _nocViewSource Is Nothing AndAlso _nocViewSource.Count <> 0 Then

                    Return Nothing
                End If
                Exit Try
            End If
            Dim index As Integer
            index = _nocViewSource.IndexOf(selectedItem)

            ' Example: flat [A, A1, A2, B], inserting after A. GetChildrenLastIndex(A) returns
            ' A2's index 2, so the row goes in at 3, before B. Inserting before uses A's own
            ' index.
            If index < 0 Then
                index = _nocViewSource.Count
            Else
                If MaeniSonyu = False Then
                    index = GetChildrenLastIndex(selectedItem) + 1
                End If
            End If

            Dim newitem As T_Keihi = New T_Keihi
            Select Case SonyuLevel
                Case MeisaiInsertLevel.CurrentLevel
                    MaxID += 1
                    With newitem
                        .ID = MaxID
                        .ChangeKojihiID(selectedItem.工事費ID, selectedItem.工事費名)
                        .親ID = selectedItem.親ID
                        .L003 = selectedItem.L003
                        .Level = selectedItem.Level
                        .ParentKeihiMeisai = selectedItem.ParentKeihiMeisai
                        If MaeniSonyu = True Then
                            ' The tree position matches the flat one: the new row goes directly
                            ' before or after selectedItem among its parent's children.
                            Dim selectedIndex As Integer = selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.IndexOf(selectedItem)
                            .ParentKeihiMeisai.ChildrenKeihiMeisai.Insert(selectedIndex, newitem)
                        Else
                            Dim selectedIndex As Integer = selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.IndexOf(selectedItem)
                            .ParentKeihiMeisai.ChildrenKeihiMeisai.Insert(selectedIndex + 1, newitem)
                        End If
                    End With
                Case MeisaiInsertLevel.ChildLevel
                    MaxID += 1
                    ' The child is added as the last child, so it goes past the selected row's
                    ' whole subtree.
                    index = GetChildrenLastIndex(selectedItem) + 1
                    With newitem
                        .ID = MaxID
                        .ChangeKojihiID(selectedItem.工事費ID, selectedItem.工事費名)
                        .親ID = selectedItem.ID
                        If selectedItem.HasChildMeisai Then
                            ' Takes one more than the largest L003 among existing children, so 1,
                            ' 2, 3 give 4. A first child gets 1 and a new children collection.
                            .L003 = selectedItem.ChildrenKeihiMeisai.Max(Function(a) a.L003) + 1
                        Else
                            selectedItem.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                            .L003 = 1
                        End If
                        .Level = selectedItem.Level + 1
                        .ParentKeihiMeisai = selectedItem
                    End With
                    selectedItem.ChildrenKeihiMeisai.Add(newitem)
                Case MeisaiInsertLevel.ParentLevel
                    Throw New ApplicationException("親明細位置への挿入は対応していません。")
            End Select

            _nocViewSource.Insert(index, newitem)
            ' Only a List(Of T_Keihi) source is extended; other sequence types are left as they
            ' are.
            If TypeOf _viewSource Is List(Of T_Keihi) Then
                Dim convList = DirectCast(_viewSource, List(Of T_Keihi))
                convList.Add(newitem)
            End If
            Me.CollectionViewSourceRefresh()

            Return newitem
        Catch ex As Exception
            Throw
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Follows each row's last child down to the deepest last descendant and returns its flat
    ''' index; a childless row returns its own index. Example: [A, A1, A1a, B] gives 2 for A. The
    ''' result is correct only if every subtree is contiguous in the flat list.
    ''' </summary>
    Protected Function GetChildrenLastIndex(currentItem As T_Keihi) As Integer
        If currentItem.HasChildMeisai Then
            Dim LastChild = currentItem.ChildrenKeihiMeisai.LastOrDefault
            Return GetChildrenLastIndex(LastChild)
        Else
            Return _nocViewSource.IndexOf(currentItem)
        End If
    End Function

    ''' <summary>
    ''' Returns the flat index of the previous sibling, or -1 for rows without a parent and for
    ''' first children. Example: [P, S1, S1a, S2] at S2 skips the deeper S1a, reaches S1 at the same
    ''' level, and returns 1. At S1 it meets the shallower P and returns -1.
    ''' </summary>
    Protected Function GetPreviousIndex(currentItem As T_Keihi) As Integer
        Dim parent = currentItem.ParentKeihiMeisai
        If parent Is Nothing Then
            Return -1
        End If
        Dim index = _nocViewSource.IndexOf(currentItem)
        Dim indexItem = _nocViewSource(index - 1)
        While (Not indexItem Is Nothing) AndAlso indexItem.Level > currentItem.Level
            index = index - 1
            indexItem = _nocViewSource(index - 1)
        End While
        If indexItem.Level = currentItem.Level Then
            Return index - 1
        End If
        Return -1
    End Function

    ''' <summary>
    ''' Inserts a row and then its descendants depth-first at consecutive positions, clearing
    ''' DeleteState and setting each Level one deeper than its parent's. Insetindex is ByRef and
    ''' advances per row, so the caller ends up with the index just past the whole subtree.
    ''' Parent/child collections are not touched here, and totals are announced once per inserted
    ''' row.
    ''' </summary>
    Public Sub InsertItem(ByRef Insetindex As Integer, selectedItem As T_Keihi, intInsertLevel As Integer)
        Try
            If selectedItem Is Nothing Then Exit Sub
            If _nocViewSource Is Nothing Then Exit Sub
            _nocViewSource.Insert(Insetindex, selectedItem)

            Insetindex += 1
            selectedItem.DeleteState = False
            selectedItem.Level = intInsertLevel
            If TypeOf _viewSource Is List(Of T_Keihi) Then
                Dim lst = DirectCast(_viewSource, List(Of T_Keihi))
                If Not lst.Contains(selectedItem) Then
                    lst.Add(selectedItem)
                End If
            End If

            If selectedItem.HasChildMeisai Then
                For Each child In selectedItem.ChildrenKeihiMeisai.ToArray
                    InsertItem(Insetindex, child, intInsertLevel + 1)
                Next
            End If
            KeihiTotalChanged()

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Takes a row and all its descendants out of the flat list and flags them DeleteState, which
    ''' drops them from every total. They stay in their parent's ChildrenKeihiMeisai and in
    ''' _viewSource, so a move has to detach the row from its parent separately.
    ''' </summary>
    Public Sub RemoveItem(selectedItem As T_Keihi)
        Try
            If selectedItem Is Nothing Then Exit Sub
            If _nocViewSource Is Nothing OrElse _nocViewSource.Count = 0 Then Exit Sub
            _nocViewSource.Remove(selectedItem)
            selectedItem.DeleteState = True
            If selectedItem.HasChildMeisai Then
                For Each child In selectedItem.ChildrenKeihiMeisai.ToArray
                    RemoveItem(child)
                Next
            End If
            CollectionViewSourceRefresh()
            KeihiTotalChanged()
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Makes the row a sibling of its parent, placed right after it. Rows without a parent are
    ''' ignored, and level-1 rows are refused. When the row is its parent's last child, only the
    ''' tree collections change: its subtree already ends the parent's subtree, so its flat position
    ''' is already the right one.
    ''' </summary>
    Public Sub LevelUp(selectedItem As T_Keihi)
        Try
            If selectedItem Is Nothing Then
                Exit Sub
            Else
                If selectedItem.ParentKeihiMeisai Is Nothing Then
                    Exit Sub
                End If
                If selectedItem.Level = 1 Then
                    MessageBox.Show("レベル0にすることはできません", "確認")
                    Exit Sub
                End If
            End If
            Dim insertIndex As Integer

            ' Example: flat [R, P, A, B, Q], with P and Q children of R and A and B children of P.
            ' LevelUp(A) takes the else branch, which yields [R, P, B, A, Q] with A under R after
            ' P.
            If selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.IndexOf(selectedItem) = selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.Count - 1 Then
                '最終目次の場合
                Dim parent = selectedItem.ParentKeihiMeisai
                'まず明細を親の下の位置に移動する。
                selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.Remove(selectedItem)
                insertIndex = parent.ParentKeihiMeisai.ChildrenKeihiMeisai.IndexOf(parent) + 1

                parent.ParentKeihiMeisai.ChildrenKeihiMeisai.Insert(insertIndex, selectedItem)
                selectedItem.親ID = parent.ParentKeihiMeisai.ID
                selectedItem.ParentKeihiMeisai = parent.ParentKeihiMeisai
            Else
                '途中の目次の場合
                Dim parent = selectedItem.ParentKeihiMeisai
                Dim pParent As T_Keihi
                If parent Is Nothing Then
                    pParent = Nothing
                Else
                    pParent = parent.ParentKeihiMeisai
                End If

                RemoveItem(selectedItem) '明細からremove
                ' Computed after RemoveItem, so the index already excludes the moved subtree. In
                ' this branch the parent's last child is a different row that is still listed.
                insertIndex = GetChildrenLastIndex(selectedItem.ParentKeihiMeisai) + 1 '番号的にremove前に一番うしろのindexを取得
                Dim insertLevel As Integer = selectedItem.Level - 1 '一個上のレベルにする(レベルをデクリメント)
                selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.Remove(selectedItem)
                InsertItem(insertIndex, selectedItem, insertLevel)

                If Not pParent Is Nothing Then
                    Dim indexOfC = pParent.ChildrenKeihiMeisai.IndexOf(parent)
                    Dim targetIndex As Integer = indexOfC + 1

                    If targetIndex = pParent.ChildrenKeihiMeisai.Count Then
                        pParent.ChildrenKeihiMeisai.Add(selectedItem)
                    Else
                        pParent.ChildrenKeihiMeisai.Insert(targetIndex, selectedItem)
                    End If
                End If


                ' The parent's 親ID is the grandparent's ID, which becomes this row's new parent.
                selectedItem.親ID = parent.親ID
                selectedItem.ParentKeihiMeisai = pParent
            End If

            ' Level is recomputed from the new tree position by GetLevel.
            selectedItem.Level = selectedItem.GetLevel
            Me.CollectionViewSourceRefresh()

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Swaps a row with its previous sibling: its subtree is pulled out and reinserted at that
    ''' sibling's flat index, then the children order is fixed with Move. The index is read before
    ''' removal but stays valid, since the sibling lies earlier. Example: [P, S1, S1a, S2] becomes
    ''' [P, S2, S1, S1a].
    ''' </summary>
    Public Function MovePrevious(selectedItem As T_Keihi) As Boolean
        Dim index = GetPreviousIndex(selectedItem)
        If index < 0 Then Return False
        Dim currentLevel = selectedItem.Level
        Dim oldindex = selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.IndexOf(selectedItem)
        RemoveItem(selectedItem)
        InsertItem(index, selectedItem, currentLevel)
        CollectionViewSourceRefresh()
        selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.Move(oldindex, oldindex - 1)
        Return True
    End Function

    ''' <summary>
    ''' Moving down is done as moving the next sibling up, so it returns False for last children and
    ''' rows without a parent.
    ''' </summary>
    Public Function MoveNext(selectedItem As T_Keihi) As Boolean
        If selectedItem.ParentKeihiMeisai Is Nothing Then Return False
        Dim childindex = selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.IndexOf(selectedItem)
        Dim viewIndex = _nocViewSource.IndexOf(selectedItem)
        If childindex >= selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.Count - 1 Then
            Return False
        Else
            Dim nextItem = selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai(childindex + 1)
            Return MovePrevious(nextItem)
        End If
    End Function

    ''' <summary>
    ''' Only the filtered copy needs re-announcing. Without a filter the grid shows the backing
    ''' collection, which reports its own changes.
    ''' </summary>
    Private Sub CollectionViewSourceRefresh()

        If Me.HasHukusuKojihiID AndAlso Me.CurrentKojihiID > -1 Then
            OnPropertyChanged(NameOf(OvservalCollectionViewSource))
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Makes the row the last child of its previous sibling. Rows at level 0 or without a parent
    ''' are refused, and so are first children. The flat order stays unchanged, because the row
    ''' already follows that sibling's subtree.
    ''' </summary>
    Public Sub LevelDown(selectedItem As T_Keihi)
        Try
            If selectedItem Is Nothing Then Exit Sub
            If selectedItem.ParentKeihiMeisai Is Nothing OrElse selectedItem.Level = 0 Then
                MessageBox.Show("レベル0の明細をレベル1にはできません。", "確認")
                Exit Sub
            End If
            If selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai(0).Equals(selectedItem) Then
                MessageBox.Show("指定の明細はこれ以上レベルを下げることはできません。", "確認")
                Exit Sub
            End If


            Dim index As Integer = _nocViewSource.IndexOf(selectedItem)
            ' Example: [P, S1, S1a, S2] at S2. The predecessor S1a is deeper, so the walk climbs
            ' to its parent S1, which becomes S2's new parent.
            Dim prevous = _nocViewSource(index - 1) '前の項目を取得
            While (Not prevous Is Nothing) AndAlso prevous.Level > selectedItem.Level
                prevous = prevous.ParentKeihiMeisai
            End While
            selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.Remove(selectedItem)
            If Not prevous.HasChildMeisai Then prevous.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of KeihiTyosei.T_Keihi)
            prevous.ChildrenKeihiMeisai.Add(selectedItem)
            selectedItem.ParentKeihiMeisai = prevous

            If prevous Is Nothing Then
                selectedItem.親ID = 0
            Else
                selectedItem.親ID = prevous.ID
            End If



            selectedItem.Level = selectedItem.GetLevel
            Me.CollectionViewSourceRefresh()
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' None means nothing is pending for paste; Copy and Cut decide whether PasteKeihiMeisai
    ''' duplicates or moves CopyKeihiMeisai.
    ''' </summary>
    Public Enum CopyState
        None
        Copy
        Cut
    End Enum

    ''' <summary>
    ''' Puts the pending row before selectedItem as its sibling. A copy is built by
    ''' CopyKeihiMeisai.Copy(MaxID), while a cut moves the same object after detaching it from the
    ''' flat list and its old parent. The row takes selectedItem's 工事費ID, parent, 親ID and L003. Copy
    ''' mode stays set, so the same row can be pasted again; a cut is cleared after one paste.
    ''' </summary>
    Public Sub PasteKeihiMeisai(selectedItem As T_Keihi)
        Try
            If CopyOrCutMode <> CopyState.Copy AndAlso CopyOrCutMode <> CopyState.Cut Then Exit Sub
            Dim newKeihiMeisai As T_Keihi
            Dim insertIndex As Integer
            Dim childindex As Integer
            If CopyOrCutMode = CopyState.Copy Then
                newKeihiMeisai = CopyKeihiMeisai.Copy(MaxID)
            Else
                RemoveItem(CopyKeihiMeisai)
                If CopyKeihiMeisai.ParentKeihiMeisai IsNot Nothing Then
                    CopyKeihiMeisai.ParentKeihiMeisai.ChildrenKeihiMeisai.Remove(CopyKeihiMeisai)
                End If
                newKeihiMeisai = CopyKeihiMeisai
            End If

            If newKeihiMeisai.工事費ID <> selectedItem.工事費ID Then
                newKeihiMeisai.ChangeKojihiID(selectedItem.工事費ID, selectedItem.工事費名)
            End If

            newKeihiMeisai.ParentKeihiMeisai = selectedItem.ParentKeihiMeisai
            newKeihiMeisai.親ID = selectedItem.親ID
            newKeihiMeisai.L003 = selectedItem.L003
            ' Read after a cut's RemoveItem, so the index reflects the shortened list, and the
            ' pasted subtree lands just before selectedItem.
            insertIndex = _nocViewSource.IndexOf(selectedItem)
            InsertItem(insertIndex, newKeihiMeisai, selectedItem.Level)

            If selectedItem.ParentKeihiMeisai IsNot Nothing Then
                childindex = selectedItem.GetParentChildrenMeisaiIndex
                selectedItem.ParentKeihiMeisai.ChildrenKeihiMeisai.Insert(childindex, newKeihiMeisai)
            End If

            If CopyOrCutMode = CopyState.Cut Then
                CopyKeihiMeisai = Nothing
                CopyOrCutMode = CopyState.None
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private _CopyOrCutMode As CopyState
    ''' <summary>
    ''' The setter announces IsCutMode, IsCopyMode and CanPaste. CopyKeihiMeisai raises no
    ''' notification of its own, so it should be set before this for bindings to see both.
    ''' </summary>
    Public Property CopyOrCutMode As CopyState
        Get
            Return _CopyOrCutMode
        End Get
        Set(value As CopyState)

            _CopyOrCutMode = value
            OnPropertyChanged(NameOf(IsCutMode))
            OnPropertyChanged(NameOf(IsCopyMode))
            OnPropertyChanged(NameOf(CanPaste))
        End Set
    End Property

    ''' <summary>
    ''' True only when a row is pending and the mode is Copy or Cut.
    ''' </summary>
    ReadOnly Property CanPaste As Boolean
        Get
            If CopyKeihiMeisai Is Nothing Then
                Return False
            ElseIf CopyOrCutMode = CopyState.Copy Then
                Return True
            ElseIf CopyOrCutMode = CopyState.Cut Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    ReadOnly Property IsCopyMode As Boolean
        Get
            If CopyKeihiMeisai Is Nothing Then
                Return False
            ElseIf CopyOrCutMode = CopyState.Copy Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property
    ReadOnly Property IsCutMode As Boolean
        Get
            If CopyKeihiMeisai Is Nothing Then
                Return False
            ElseIf CopyOrCutMode = CopyState.Cut Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' The row that PasteKeihiMeisai duplicates or moves. In Copy mode it stays set after a paste.
    ''' </summary>
    Public Property CopyKeihiMeisai As T_Keihi

    ''' <summary>
    ''' The searchTerm argument is not used. Matching is left to _search, with 調整項目名 as the only
    ''' field checked.
    ''' </summary>
    Public Function ItemMatch(item As KeihiTyosei.T_Keihi, searchTerm As String) As Boolean
        Return _search.ItemMatchSearchTerm({item.調整項目名})
    End Function


End Class
