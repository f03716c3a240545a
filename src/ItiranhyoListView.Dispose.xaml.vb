Imports SkClasses.WPF
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Windows.Controls
Imports SkClasses.WPF.Gakusyu

Partial Public Class ItiranhyoListView
    Inherits System.Windows.Window
    Implements IDisposable

#Region "Dispose"

    ''' <summary>
    ''' Releases the view model, row cache, grid data and default config array, but only on the
    ''' first call with disposing True; a call with False just marks the window disposed.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                If Me.DataContext IsNot Nothing Then
                    Dim vm As ItiranhyoListViewModel = TryCast(Me.DataContext, ItiranhyoListViewModel)

                    If vm IsNot Nothing Then
                        ' The handler is detached before the view model is disposed, so the view
                        ' model stops holding a reference to this window's method.
                        RemoveHandler vm.TreeViewModel.ChildrenIsCheckBoxSelectedChanged, AddressOf TreeViewModelIsCheckBoxChanged
                        vm.Dispose()
                    End If

                    Me.DataContext = Nothing
                End If

                If rowContainer IsNot Nothing Then
                    rowContainer.Clear()
                    rowContainer = Nothing
                End If

                RemoveHandler ItiranDataGrid.Sorting, AddressOf DataGrid_SortingTreeState

                If ItiranDataGrid.ItemsSource IsNot Nothing Then
                    ' The grid source may be an array or an ObservableCollection, and each is
                    ' emptied in place before the binding is removed.
                    If TypeOf ItiranDataGrid.ItemsSource Is T_ItiranhyoList() Then
                        Dim o As T_ItiranhyoList() = ItiranDataGrid.ItemsSource

                        If o.Length > 0 Then
                            Array.Clear(o, 0, o.Length)
                        End If

                    ElseIf TypeOf ItiranDataGrid.ItemsSource Is ObservableCollection(Of T_ItiranhyoList) Then
                        CType(ItiranDataGrid.ItemsSource, ObservableCollection(Of T_ItiranhyoList)).Clear()
                    ElseIf TypeOf ItiranDataGrid.ItemsSource Is ICollectionView Then
                        Dim cv As ICollectionView = ItiranDataGrid.ItemsSource
                    End If

                    ' The tree's source is cleared only inside this branch, so it stays set when
                    ' the grid had no ItemsSource.
                    ExTreeViewKaiso.ItemsSource = Nothing
                    ItiranDataGrid.ItemsSource = Nothing
                End If

                If _defultConfigSource IsNot Nothing Then
                    If _defultConfigSource.Length > 0 Then
                        ' The array is zeroed before the field is dropped; a null or empty array
                        ' skips straight to the reset below.
                        Array.Clear(_defultConfigSource, 0, _defultConfigSource.Length)

                    End If
                End If
                _defultConfigSource = Nothing

            End If

        End If
        ' This runs on every call, so any later call skips all cleanup.
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に入力します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region
#Region "イベント"
    ''' <summary>
    ''' The jump button is enabled only while it is visible and a row is selected.
    ''' </summary>
    Private Sub ItiranDataGrid_SelectedCellsChanged(sender As Object, e As SelectedCellsChangedEventArgs) Handles ItiranDataGrid.SelectedCellsChanged
        If btnJump.IsVisible = True Then
            If Me.ItiranDataGrid.SelectedItem Is Nothing Then
                btnJump.IsEnabled = False
            Else
                btnJump.IsEnabled = True
            End If
        Else
            btnJump.IsEnabled = False
        End If


        ' Link and copy follow the selection only in the two listed modes; in any other mode their
        ' state is left unchanged.
        Select Case _Mode
            Case "一覧表表示", "検索"
                If Me.ItiranDataGrid.SelectedItem Is Nothing Then
                    btnLink.IsEnabled = False
                    btnCopy.IsEnabled = False
                Else
                    btnLink.IsEnabled = True
                    btnCopy.IsEnabled = True
                End If
        End Select

    End Sub
#End Region



End Class
