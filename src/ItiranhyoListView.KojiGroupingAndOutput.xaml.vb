' Handles the parts of the list window that switch which estimate is shown, reset column sorting,
' group detail rows by cost item, react to double-clicks and send the grid's text to printing.
' Both estimate loaders follow the same order: read rows, build a new view model, rebind the tree,
' take its view source into _DataViewSourceALL, clear the saved ungrouped rows, filter, then
' refill the cost-item combo. _Loaded stops the combo handlers from reloading while code is
' changing selections. _DataViewSourceALL holds the rows on show, and _DataViewSourceALL_Orignal
' keeps the ungrouped rows while grouping is on.
#Const myELOGdef = 1
Imports System.Reflection
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports System.Windows.Media
Imports System.Windows.Media.Animation
Imports System.Windows.Threading
Imports H2.Model
Imports H2Class
Imports H2.Sekisan
Imports Microsoft.Win32   ' ダイアログ使用のため

Partial Public Class ItiranhyoListView
    Inherits System.Windows.Window

    ''' <summary>
    ''' Loads a second estimate from another database into slot 1 of cmbKouji, where slot 0 is the
    ''' window's own estimate. Link and jump are turned off because CmbKouji_SelectionChanged turns
    ''' them on only for slot 0.
    ''' </summary>
    Private Sub btnKouji_Click(sender As Object, e As RoutedEventArgs)
        Dim BeforeCursor = Mouse.OverrideCursor
        Try
            '---------------------------
            Mouse.OverrideCursor = Cursors.Wait
            '---------------------------
            Dim obj = New FX.DataOperator_GI
            Dim prmDic As New Dictionary(Of String, Object)
            prmDic.Add("データベースパス", _SekkeisyoMdbPath)
            prmDic.Add("工事No", -1)
            prmDic.Add("積算No", -1)
            prmDic.Add("XMLタイプ", "FX_kihon")
            ' The data operator is given -1 for both numbers and a type key, and only a True
            ' answer goes on to fetch the chosen estimate's path and numbers.
            Dim ans = obj.DataGetID(prmDic)
            If ans = True Then '1件のとき
                ' Clearing _Loaded first means setting cmbKouji.SelectedIndex below does not start
                ' CmbKouji_SelectionChanged's own reload. The rows are loaded here instead, and
                ' _Loaded is set again at the end.
                _Loaded = False
                Dim obj2 = New FX.DataManager_GI
                Dim ret2Dic As New Dictionary(Of String, Object)
                obj2.MDCDataGet(prmDic, ret2Dic)
                ' The other database's path, numbers and name are kept in fields so that
                ' CmbKouji_SelectionChanged can reload this estimate later when slot 1 is picked
                ' again.
                _Tanomdbpath = skDic.ValueGet(ret2Dic, "データベースパス", "")
                Dim BasePath = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
                Dim objSK = New ItiranhyoListSakusei(BasePath)
                objSK.ctDataMDBPath = _Tanomdbpath


                objSK.All_FillMode = True

                objSK.KaisoSyoriMode = True
                _TanoSekkeisyoNo = skDic.ValueGet(ret2Dic, "工事No", 0)
                _TanoSekisanNo = skDic.ValueGet(ret2Dic, "積算No", 0)
                _TanoSekkeisyoMei = skDic.ValueGet(ret2Dic, "工事名", "工事名無し")

                ' The combo only ever grows to two entries: the first load appends slot 1, and
                ' later loads overwrite its text.
                If Me.cmbKouji.Items.Count = 1 Then
                    Me.cmbKouji.Items.Add(_TanoSekkeisyoMei)
                Else
                    Me.cmbKouji.Items(1) = _TanoSekkeisyoMei
                End If

                _SelectedIndex = 1
                Me.cmbKouji.SelectedIndex = _SelectedIndex

                Me.btnLink.IsEnabled = False
                Me.imgLink.Opacity = 0.5

                Me.btnJump.IsEnabled = False
                Me.imgJump.Opacity = 0.5


                ' Detail number 0 and an empty key are passed, as CmbKouji_SelectionChanged also
                ' does for slot 1, so the whole other estimate is read.
                Dim nenu = objSK.ItiranListYomikomi_Sekkeisyo(_TanoSekkeisyoNo, _TanoSekisanNo, 0, "")
                Dim qq As IEnumerable(Of T_ItiranhyoList)
                If objSK.KaisoSyoriMode = True Then
                    ' Two hierarchy queries are joined. Union drops rows that both results share,
                    ' so a row found by both is listed once.
                    qq = objSK.QueryKaisoSyori(0, 0, 0, nenu)
                    qq = qq.Union(objSK.QueryKaisoSyori(1, 0, 1, nenu))
                Else
                    qq = From a In nenu
                         Where a.A003 <> ""
                End If
                Dim __ItiranhyoListViewModel = New ItiranhyoListViewModel(qq)
                Me.DataContext = __ItiranhyoListViewModel
                ' The tree is bound again, as in Loaded, so that it shows and filters this estimate.
                ExTreeViewKaiso.ItemsSource = __ItiranhyoListViewModel.TreeViewModel.Children
                AddHandler __ItiranhyoListViewModel.TreeViewModel.ChildrenIsCheckBoxSelectedChanged, AddressOf TreeViewModelIsCheckBoxChanged

                _DataViewSourceALL = __ItiranhyoListViewModel._viewSource
                ' Cleared, as in CmbKouji_SelectionChanged, so that ungrouping never restores the
                ' previous estimate's rows.
                _DataViewSourceALL_Orignal = Nothing

                ' The filter runs after _DataViewSourceALL is replaced, so the new rows are
                ' narrowed by the current check boxes and combos.
                _DataViewSourceALL_filter()

                Set_CmbList_cmbKojihimei(0)

                _Loaded = True

            Else
                If App_Properties.myEventlog IsNot Nothing Then
                    App_Properties.myEventlog.WriteEntry("指定された工事の設計書IDを取得できません。", EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
                End If
                If App_Properties.myFileLog IsNot Nothing Then
                    App_Properties.myFileLog.Append("指定された工事の設計書IDを取得できません。", EventLogEntryType.Warning, 1)
                End If
            End If

            '---------------------------
            Mouse.OverrideCursor = BeforeCursor
            '---------------------------
        Catch ex As Exception
            Mouse.OverrideCursor = BeforeCursor
            ' _Loaded is set back in the catch as well, so that a failed load does not leave the
            ' combo handlers switched off.
            _Loaded = True
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 2, Nothing, Nothing, Nothing)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 2)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reloads whichever estimate cmbKouji now points at. Index 0 uses the window's own path,
    ''' numbers and detail number and turns link and jump on. Any other index uses the fields saved
    ''' by btnKouji_Click with detail number 0 and turns them off.
    ''' </summary>
    Private Sub CmbKouji_SelectionChanged(sender As Object, e As SelectionChangedEventArgs)
        Try
            If _Loaded Then
                _SelectedIndex = sender.SelectedIndex
                Dim objSK As ItiranhyoListSakusei
                Dim pSekkeisyono As Integer
                Dim pSekisanno As Integer
                Dim pMeisaino As Integer

                Dim BasePath = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
                objSK = New ItiranhyoListSakusei(BasePath)
                objSK.All_FillMode = True

                objSK.KaisoSyoriMode = True
                If _SelectedIndex = 0 Then
                    objSK.ctDataMDBPath = _mdbpath
                    pSekkeisyono = _SekkeisyoNo
                    pSekisanno = _SekisanNo
                    pMeisaino = _MeisaiNo
                    Me.btnLink.IsEnabled = True
                    Me.imgLink.Opacity = 1

                    Me.btnJump.IsEnabled = True
                    Me.imgJump.Opacity = 1
                Else
                    objSK.ctDataMDBPath = _Tanomdbpath
                    pSekkeisyono = _TanoSekkeisyoNo
                    pSekisanno = _TanoSekisanNo
                    pMeisaino = 0
                    Me.btnLink.IsEnabled = False
                    Me.imgLink.Opacity = 0.5

                    Me.btnJump.IsEnabled = False
                    Me.imgJump.Opacity = 0.5

                End If

                Dim nenu = objSK.ItiranListYomikomi_Sekkeisyo(pSekkeisyono, pSekisanno, pMeisaino, "")

                Dim qq As IEnumerable(Of T_ItiranhyoList)
                If objSK.KaisoSyoriMode = True Then
                    qq = objSK.QueryKaisoSyori(0, 0, 0, nenu)
                    qq = qq.Union(objSK.QueryKaisoSyori(1, 0, 1, nenu))
                Else
                    qq = From a In nenu
                         Where a.A003 <> ""
                End If
                Dim __ItiranhyoListViewModel = New ItiranhyoListViewModel(qq)
                Me.DataContext = __ItiranhyoListViewModel
                ' The tree is bound again, as in Loaded, so that it shows and filters this estimate.
                ExTreeViewKaiso.ItemsSource = __ItiranhyoListViewModel.TreeViewModel.Children
                AddHandler __ItiranhyoListViewModel.TreeViewModel.ChildrenIsCheckBoxSelectedChanged, AddressOf TreeViewModelIsCheckBoxChanged

                _DataViewSourceALL = __ItiranhyoListViewModel._viewSource
                ' Any saved ungrouped rows belong to the previous estimate, so they are dropped
                ' here. Otherwise a later ungroup in MeisaiGroupSyori would bring them back.
                _DataViewSourceALL_Orignal = Nothing

                _DataViewSourceALL_filter()

                Set_CmbList_cmbKojihimei(0)

            End If

        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
            End If
        End Try

    End Sub
    ''' <summary>
    ''' With Ctrl held, clicking a column that is already sorted removes its sort instead of
    ''' reversing it. Shift with Ctrl removes only that column's entry, and Ctrl alone clears every
    ''' sort. Without Ctrl, the grid sorts as usual.
    ''' </summary>
    Private Sub DataGrid_SortingRelease(sender As Object, e As DataGridSortingEventArgs)
        If (Keyboard.Modifiers And ModifierKeys.Control) = ModifierKeys.Control Then
            Dim column = e.Column.SortMemberPath
            ' A column with no SortDirection is not sorted yet, so the handler returns and the
            ' default sort goes ahead.
            If column Is Nothing OrElse Not e.Column.CanUserSort OrElse Not e.Column.SortDirection.HasValue Then Return
            Dim dataGrid = DirectCast(sender, DataGrid)
            Dim index = -1
            For i = 0 To dataGrid.Items.SortDescriptions.Count - 1
                If dataGrid.Items.SortDescriptions(i).PropertyName = column Then
                    index = i
                End If
            Next
            ' The loop keeps the last matching entry. If the column is not among the grid's
            ' SortDescriptions, the click is left to the default sort.
            If index < 0 Then Return
            e.Column.SortDirection = Nothing
            If (Keyboard.Modifiers And ModifierKeys.Shift) = ModifierKeys.Shift Then
                dataGrid.Items.SortDescriptions.RemoveAt(index)
            Else
                dataGrid.Items.SortDescriptions.Clear()
            End If
            dataGrid.Items.Refresh()
            ' Marking the event handled stops the grid from putting the sort straight back after
            ' it was removed.
            e.Handled = True
        Else

        End If
    End Sub
    'DataGrid の sortingイベントをshiftキー+クリックで元に戻す--------------------------------
    Private Sub DataGrid_SortingTreeState(sender As Object, e As DataGridSortingEventArgs)
        Dim column = e.Column.SortMemberPath
        If column Is Nothing OrElse Not e.Column.CanUserSort OrElse Not e.Column.SortDirection.HasValue Then Return
        Dim st? As Integer = e.Column.SortDirection
        Dim b = st = 1
        If b Then
            Dim dataGrid = DirectCast(sender, DataGrid)
            Dim index = -1
            For i = 0 To dataGrid.Items.SortDescriptions.Count - 1
                If dataGrid.Items.SortDescriptions(i).PropertyName = column Then
                    index = i
                End If
            Next
            If index < 0 Then Return
            e.Column.SortDirection = Nothing
            If (Keyboard.Modifiers And ModifierKeys.Shift) = ModifierKeys.Shift Then
                dataGrid.Items.SortDescriptions.RemoveAt(index)
            Else
                dataGrid.Items.SortDescriptions.Clear()
            End If
            dataGrid.Items.Refresh()
            e.Handled = True
        Else

        End If
    End Sub
    ''' <summary>
    ''' Groups without the account-code-only option unless _blnSekoPTukekaeCodeOnly is set.
    ''' </summary>
    Private Sub MeisaiGroupSyori(GroupState As Boolean?, KojihiNo As Integer)
        MeisaiGroupSyori(GroupState, False, KojihiNo)
    End Sub
    Private Sub MeisaiGroupSyori(GroupState As Boolean?, TukekaeCodeOnly As Boolean?, KojihiNo As Integer)
        ' A null state counts as ungrouping.
        If GroupState Is Nothing Then
            GroupState = False
        End If

        Dim __viewmodel As ItiranhyoListViewModel = TryCast(Me.DataContext, ItiranhyoListViewModel)
        If GroupState = True Then
            'グルーピングのとき
            If _DataViewSourceALL_Orignal Is Nothing Then
                _DataViewSourceALL_Orignal = _DataViewSourceALL
            Else
                _DataViewSourceALL = _DataViewSourceALL_Orignal
            End If

            Dim TVM = __viewmodel.TreeViewModel
            If TVM IsNot Nothing Then
                Dim UncheckItemList = TVM.GetCheckBoxUnCheckedItiranID

                If UncheckItemList.Count > 0 Then
                    ' Rows whose I001 appears in the tree's unchecked list are left out before
                    ' grouping. For example, with IDs 3 and 7 unchecked, those rows are not added
                    ' to any group total.
                    _DataViewSourceALL = From a As T_ItiranhyoList In _DataViewSourceALL
                                         Where UncheckItemList.Exists(Function(b) b = a.I001) = False
                End If
            End If


            Dim _SKOBJ = New ItiranhyoListSakusei
            Dim tmpSource As T_ItiranhyoList()
            ' Either the window-wide flag or the caller's argument asks GetGroupItiranhyoList to
            ' group by account code only.
            If _blnSekoPTukekaeCodeOnly = True OrElse (TukekaeCodeOnly.HasValue AndAlso TukekaeCodeOnly.Value = True) Then
                tmpSource = _SKOBJ.GetGroupItiranhyoList(_DataViewSourceALL, KojihiNo, True).ToArray
            Else
                tmpSource = _SKOBJ.GetGroupItiranhyoList(_DataViewSourceALL, KojihiNo).ToArray
            End If
            If __viewmodel Is Nothing Then
                __viewmodel = New ItiranhyoListViewModel(tmpSource)
                Me.DataContext = __viewmodel

                _DataViewSourceALL = __viewmodel._viewSource
            ElseIf __viewmodel.RefreshViewSource(tmpSource) = True Then
                _DataViewSourceALL = __viewmodel._viewSource
            End If

            ' Grouped rows are built totals and not real detail rows, so link and copy are turned
            ' off while grouping is on.
            Me.btnLink.IsEnabled = False
            Me.imgLink.Opacity = 0.5

            Me.btnCopy.IsEnabled = False
            Me.imgCopy.Opacity = 0.5
        Else
            ' Ungrouping with nothing saved treats the current rows as the original, so there is
            ' always a source to restore.
            If _DataViewSourceALL_Orignal Is Nothing Then
                _DataViewSourceALL_Orignal = _DataViewSourceALL
            End If

            If __viewmodel Is Nothing Then
                __viewmodel = New ItiranhyoListViewModel(_DataViewSourceALL_Orignal)
                Me.DataContext = __viewmodel
            Else
                __viewmodel.RefreshViewSource(_DataViewSourceALL_Orignal)
            End If
            _DataViewSourceALL = __viewmodel._viewSource

            Me.btnCopy.IsEnabled = True
            Me.imgCopy.Opacity = 1.0

            ' Clearing the saved rows marks grouping as off, so the next grouping saves a fresh
            ' original.
            _DataViewSourceALL_Orignal = Nothing

            ' Link comes back only for the window's own estimate, matching
            ' CmbKouji_SelectionChanged.
            If cmbKouji.SelectedIndex = 0 Then
                Me.btnLink.IsEnabled = True
                Me.imgLink.Opacity = 1.0
            End If

        End If

    End Sub

    ''' <summary>
    ''' Ticking or unticking the box reapplies the row filter to the rows on show.
    ''' </summary>
    Private Sub CheckBox1_Checked(sender As Object, e As RoutedEventArgs)
        _DataViewSourceALL_filter()


    End Sub
    Private Sub CheckBox1_Unchecked(sender As Object, e As RoutedEventArgs)
        _DataViewSourceALL_filter()
    End Sub

    Private Sub chkSetumei_Click(sender As Object, e As RoutedEventArgs)
        Dim a As Boolean? = Me.chkSetumei.IsChecked
        If a.GetValueOrDefault() = False Then

        Else

        End If
    End Sub
    Private Sub ItiranDataGrid_MouseDoubleClick(sender As Object, e As MouseButtonEventArgs) Handles ItiranDataGrid.MouseDoubleClick
        REM *****************************************************************************
        REM 機能      : 設計書明細一覧表_DataGridダブルクリック処理
        REM 
        REM 引数      : なし
        REM 
        REM 戻り値    : なし
        REM *****************************************************************************

        If e.LeftButton Then
            Dim dependencyObject As DependencyObject = DirectCast(e.OriginalSource, DependencyObject)
            ' Walks up the visual tree from the clicked element, stopping at the first cell or at
            ' the grid itself. A double-click on a header, scroll bar or empty area therefore
            ' reaches the grid without finding a cell and is ignored.
            Do While dependencyObject IsNot Nothing AndAlso TypeOf dependencyObject IsNot DataGridCell AndAlso TypeOf dependencyObject IsNot DataGrid
                dependencyObject = VisualTreeHelper.GetParent(dependencyObject)
            Loop
            If dependencyObject IsNot Nothing AndAlso TypeOf dependencyObject Is DataGridCell Then
                Dim dataGrid = DirectCast(sender, DataGrid)
                ' Acts only when exactly one row is selected.
                If dataGrid IsNot Nothing AndAlso dataGrid.SelectedItems IsNot Nothing AndAlso dataGrid.SelectedItems.Count = 1 AndAlso dataGrid.SelectedItem IsNot Nothing Then
                    ' The copy handler is reused, and the sender button tells it which action to
                    ' take: jump when that button is visible and enabled, otherwise OK in the two
                    ' modes listed.
                    If btnJump.Visibility = Visibility.Visible AndAlso btnJump.IsEnabled Then
                        btnCopy_Click(btnJump, New RoutedEventArgs)
                    Else
                        Select Case _Mode
                            Case "歩掛調整", MODE_単価契約リンク一覧
                                btnCopy_Click(btnOK, New RoutedEventArgs)
                            Case Else

                        End Select

                    End If
                End If
            Else

            End If
        Else

        End If
    End Sub

    Private Sub cmbKojihimei_SelectionChanged(sender As Object, e As SelectionChangedEventArgs)
        Try
            If _Loaded Then
                ' The chosen index is kept in a field so that the filter can read it.
                _FukusuuSelectedIndex = sender.SelectedIndex
                _DataViewSourceALL_filter() '工事名指定の場合
            End If

        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Builds tab-separated text from the grid as shown, then passes it to the print form. Columns
    ''' follow their on-screen DisplayIndex. The copy, link and kind columns are skipped, and hidden
    ''' or zero-width columns are skipped too, except that the detail ID column is kept even at zero
    ''' width. The header text swaps the half-width slash in one title for a full-width one.
    ''' </summary>
    Private Sub btnOutPut_Click(sender As Object, e As RoutedEventArgs)
        Dim s As String
        Dim lstCol As List(Of System.Windows.Controls.DataGridColumn)
        Dim mDataRow As DataGridRow
        Dim irow As Integer
        Try

            s = ""

            lstCol = ItiranDataGrid.Columns.OrderBy(Function(p) p.DisplayIndex).ToList
            '見出し行作成
            For Each col As DataGridColumn In lstCol
                If col.Header = "ｺﾋﾟｰ" Or col.Header = "ﾘﾝｸ" Or col.Header = "区分" Then
                    '何もする必要ない
                Else
                    If (col.Visibility = Visibility.Visible AndAlso (col.ActualWidth > 0 Or col.Header = "明細ID")) Then
                        s = s & col.Header.ToString.Replace("名称/規格", "名称／規格") & vbTab
                    End If
                End If

            Next
            '右端の空的なタブ削除
            s = s.TrimEnd(vbTab)
            '末尾に改行追加
            s = s + vbCrLf

            'dataGrid行 列ループ
            irow = -1
            Dim currow As Object
            currow = ItiranDataGrid.SelectedItem

            ' The grid creates row containers only for rows near the view. Each row is scrolled
            ' into view and the dispatcher is drained before ContainerFromIndex, so the container
            ' and its cells exist when they are read.
            For Each xRow As Object In ItiranDataGrid.Items
                Dim colcnt As Integer = 0
                Dim strRow As String = ""
                irow = irow + 1

                'dataGridをスクロールさせないと空行データとる場合ある?
                ItiranDataGrid.ScrollIntoView(xRow)
                DoEvents()

                mDataRow = DirectCast(ItiranDataGrid.ItemContainerGenerator.ContainerFromIndex(irow), DataGridRow)

                For Each col As DataGridColumn In lstCol

                    'フリーズ列
                    If col.Header = "ｺﾋﾟｰ" Or col.Header = "ﾘﾝｸ" Or col.Header = "区分" Then
                        '何もする必要ない
                    Else
                        If (col.Visibility = Visibility.Visible AndAlso (col.ActualWidth > 0 Or col.Header = "明細ID")) Then
                            Dim cellContents As String = ""

                            Try
                                If TypeOf col.GetCellContent(mDataRow) Is TextBlock Then
                                    Dim TB = DirectCast(col.GetCellContent(mDataRow), TextBlock)
                                    ' Line breaks inside a cell become a bare CR, so CRLF marks
                                    ' only the end of a row. The trailing CRs are trimmed before
                                    ' the text is sent.
                                    cellContents = TB.Text.Replace(vbCrLf, vbCr)
                                Else
                                    Dim B = col.GetCellContent(mDataRow)
                                    ' A cell with no content adds no field and does not advance
                                    ' colcnt.
                                    If B Is Nothing Then Continue For
                                    Dim TB = Me.GetElement(Of TextBlock)(B)
                                    cellContents = TB.Text.Replace(vbCrLf, vbCr)
                                End If

                                If colcnt = 0 Then
                                    strRow = cellContents
                                Else
                                    strRow = strRow & vbTab & cellContents
                                End If
                            Catch ex As Exception
                                '結合していて列の数が足りない場合
                                If colcnt = 0 Then
                                Else
                                    ' A cell that throws while being read adds an empty field, so
                                    ' later values keep their tab position.
                                    strRow = strRow & vbTab
                                End If
                            End Try
                            colcnt = colcnt + 1
                        End If
                    End If
                Next
                ' The last row gets no trailing CRLF, so the text does not end with an empty line.
                If irow = ItiranDataGrid.Items.Count - 1 Then
                    '最終行
                    s = s & strRow
                Else
                    If irow < ItiranDataGrid.Items.Count Then
                        s = s & strRow & vbCrLf
                    End If

                End If
            Next
            ' After the export has scrolled through every row, the view returns to the row that
            ' was selected before.
            If currow IsNot Nothing Then
                ItiranDataGrid.ScrollIntoView(currow)

            End If

            ' The print form takes a keyed dictionary: the mode, the database path, the built text
            ' and the estimate numbers.
            Dim objDic As Scripting.Dictionary
            objDic = New Scripting.Dictionary

            objDic.Add("モード", "印刷設計書明細")
            objDic.Add("ProKubu", "0")
            objDic.Add("data", _mdbpath)


            s = s.TrimEnd(vbCr)
            s = s.TrimEnd(vbCr).TrimEnd(vbCr)

            objDic.Add("text", s)
            objDic.Add("sekkeisyono", _SekkeisyoNo)
            objDic.Add("sekisanno", _SekisanNo)
            objDic.Add("bukakarinenngetu", "2013/01/01")
            Dim kk As New VB6_Innsatu
            kk.Show_Innsatu(objDic)
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Pushes a nested dispatcher frame that ends only when a callback queued at Background
    ''' priority runs. Every layout and render job of higher priority runs first, which is how
    ''' btnOutPut_Click waits for scrolled rows to be created.
    ''' </summary>
    Private Sub DoEvents()
        Dim frame = New DispatcherFrame()
        Dispatcher.CurrentDispatcher.BeginInvoke(DispatcherPriority.Background, New DispatcherOperationCallback(Function(obj)
                                                                                                                   DirectCast(obj, DispatcherFrame).Continue = False
                                                                                                                   Return Nothing
                                                                                                               End Function), frame)
        Dispatcher.PushFrame(frame)
    End Sub

    ''' <summary>
    ''' Returns the first TextBlock inside the given column's cell for the given row, or Nothing
    ''' when the cell has no content.
    ''' </summary>
    Private Function GetTextBlock(ByVal col As Integer, rowInstance As DataGridRow) As TextBlock
        Dim cellContent As FrameworkElement = ItiranDataGrid.Columns(col).GetCellContent(rowInstance)
        If cellContent Is Nothing Then Return Nothing

        Dim txtBlock As TextBlock = GetElement(Of TextBlock)(cellContent)

        Return txtBlock
    End Function

    ''' <summary>
    ''' Depth-first search of the visual tree for the first element of type T, checking the
    ''' reference itself first. Children are tried in index order, and the search stops at the first
    ''' child subtree that yields a match.
    ''' </summary>
    Private Function GetElement(Of T As FrameworkElement)(reference As DependencyObject) As T
        Dim element As DependencyObject = Nothing

        If TypeOf reference Is T Then
            element = TryCast(reference, T)
        Else
            For i As Integer = 0 To VisualTreeHelper.GetChildrenCount(reference) - 1
                element = GetChildElement(Of T)(reference, i)
                If element IsNot Nothing Then
                    Exit For
                End If
            Next
        End If

        Return TryCast(element, T)
    End Function

    ''' <summary>
    ''' Checks one child. It returns the child if it is of type T, otherwise the first match in the
    ''' child's own subtree, and Nothing when none is found.
    ''' </summary>
    Private Function GetChildElement(Of T As FrameworkElement)(reference As DependencyObject, childIdx As Integer) As T
        Dim element As DependencyObject = Nothing

        Dim child = VisualTreeHelper.GetChild(reference, childIdx)
        If child Is Nothing Then
            Return Nothing
        ElseIf TypeOf child Is T Then
            Return TryCast(child, T)
        Else
            element = reference
            For i As Integer = 0 To VisualTreeHelper.GetChildrenCount(child) - 1
                element = GetChildElement(Of T)(child, i)
                If element IsNot Nothing Then
                    Exit For
                End If
            Next
        End If

        Return TryCast(element, T)
    End Function

    ''' <summary>
    ''' Any focus inside the window turns off Topmost, so the window stops staying above other
    ''' windows once the user works in it.
    ''' </summary>
    Private Sub Window_GotFocus(sender As Object, e As RoutedEventArgs)
        Topmost = False
    End Sub


End Class
