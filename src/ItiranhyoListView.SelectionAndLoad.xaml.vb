' Handles the selection side of the list window: the OK button either passes control to the copy
' handler or returns the chosen rows through _selected_T_ItiranhyoList and SelectIDs, depending on
' _Mode. Each row carries two tick flags, 選択状態 for copy and 選択状態2 for link, and the two "all"
' boxes set one flag while clearing the other. A per-row PropertyChanged handler is attached once,
' on the first bulk pass that finds rows. _blnPropertychangedhandle records that and is cleared on
' Closed when the handlers are removed. Loaded fills the combo box, restores the control settings,
' wires the sorting and tree-view events, then filters rows and seeds the link ticks.
' syosaiModeChange sizes the detail panel and columns per mode.
Imports System.IO
Imports System.IO.Path
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media
Imports System.Windows.Media.Imaging
Imports DORVEVIA.Sentaku.ItiranhyoListViewModel
Imports DORVEVIA.Sentaku.ItiranhyoListViewModel.TreeViewControl
Imports Sekisan.SekisanSystemClassLibrary.CurrentData
Imports SkClasses
Imports SkClasses.Model.Collections

Partial Public Class ItiranhyoListView
    Inherits Window

    ''' <summary>
    ''' Serves both btnOK and btnSaiKeisan. In the default branch the pressed button's Tag becomes
    ''' _CopyMode, so the caller can tell which button closed the window.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnOK.Click, btnSaiKeisan.Click
        'big.74 Sub btnOK_Click(単価契約一覧表から数量書データをコピー) 2012/07/10()
        _dtStart = Now

        ' 歩掛調整, 一覧表表示, 検索 and the contract link list mode (no tick columns) hand off to the copy
        ' handler. Link list display, selection and setting fall through to the view model path below.
        ' Every other mode returns the rows ticked for copy or link, with the button's Tag as CopyMode.
        Select Case _Mode
            Case "歩掛調整", "一覧表表示", "検索"
                btnCopy_Click(sender, New RoutedEventArgs)
                Return
            Case MODE_単価契約リンク一覧
                btnCopy_Click(sender, New RoutedEventArgs)
                Return
            ' These three modes have an empty Case, so control leaves the Select and runs the
            ' view-model block below instead of falling into Case Else.
            Case "リンク一覧表示", "リンク一覧選択", "リンク一覧設定"
            Case Else
                ' Runs before SelectIDs is read, because it replaces _selected_T_ItiranhyoList
                ' with the currently ticked rows.
                _select_T_ItiranhyoList()
                _CopyMode = CStr(CType(sender, FrameworkElement).Tag)
                ' SelectIDs holds the L002 of each selected row in list order. It is an empty
                ' array when nothing is ticked.
                SelectIDs = _selected_T_ItiranhyoList.Select(Function(a) a.L002).ToArray
                Try
                    ' Throws when the window was not shown with ShowDialog, as below.
                    DialogResult = True
                Catch ex As Exception
                End Try
                Me.Close()
                Return
        End Select

        Try
            ' In the link-list modes the selection comes from the view model, not from the row
            ' tick flags. If DataContext is not that view model, both results are set to empty so
            ' no values from an earlier pass remain.
            Dim vm = TryCast(DataContext, ItiranhyoListViewModel)
            If Not vm Is Nothing Then
                _selected_T_ItiranhyoList = vm.GetList_LinkedMeisai()
                SelectIDs = _selected_T_ItiranhyoList.Select(Function(a) a.L002).ToArray()
            Else
                _selected_T_ItiranhyoList = New List(Of T_ItiranhyoList)
                SelectIDs = New Integer() {}
            End If
            ' No explicit Close follows here, unlike the default branch. The window therefore
            ' closes only if setting DialogResult succeeds, which needs a modal window.
            Try
                DialogResult = True
            Catch ex As Exception
                '閉じる時に例外？
            End Try
        Catch ex As Exception
            ' Any exception from the view model is shown in a message box, and DialogResult stays
            ' unset.
            Dim msg = ex.Message
            MessageBox.Show(msg)
        End Try

    End Sub

    ''' <summary>
    ''' A row counts as selected when either its copy or its link flag is set. For example, rows
    ''' with flags (True,False), (False,True) and (False,False) give a list of the first two.
    ''' </summary>
    Private Sub _select_T_ItiranhyoList()
        '選択されたT_ItiranhyoListオブジェクトを戻り値用変数に代入
        Dim lst = (From LstView As T_ItiranhyoList In _DataViewSourceALL Where LstView.選択状態 Or LstView.選択状態2)
        ' The result is always a new List, even when nothing is ticked, so callers never get
        ' Nothing here.
        If lst.Count > 0 Then
            _selected_T_ItiranhyoList = lst.ToList
        Else
            _selected_T_ItiranhyoList = New List(Of T_ItiranhyoList)
        End If
    End Sub

    ''' <summary>
    ''' Checking the copy-all box sets every row's copy flag and clears its link flag. Unchecking
    ''' clears only the copy flags and leaves link flags as they are.
    ''' </summary>
    Private Sub chkCopyALL_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles chkCopyALL.Click '全選択
        'big.102 Sub chkLinkALL_Click(統合データのチェックボックスチェック処理) 2012/08/06()
        '①、チェックされた
        If chkCopyALL.IsChecked Then
            '①-1、コピーALLチェックボックスチェックされた

            For Each lstview As T_ItiranhyoList In _DataViewSourceALL
                lstview.選択状態 = chkCopyALL.IsChecked : lstview.選択状態2 = False
                ' Handlers are added only while the flag is still False. The flag is raised after
                ' the loop, so each row of this pass gets one subscription and later passes add
                ' none.
                If _blnPropertychangedhandle = False Then AddHandler lstview.PropertyChanged, AddressOf T_ItiranhyoList_PropertyChanged
            Next
            ' The flag stays False when the source is empty, so a later pass over a filled source
            ' can still attach the handlers.
            If _blnPropertychangedhandle = False AndAlso _DataViewSourceALL IsNot Nothing AndAlso _DataViewSourceALL.Count > 0 Then _blnPropertychangedhandle = True
        Else
            '①-2、コピーALLチェックボックスチェックされていない。

            For Each lstview As T_ItiranhyoList In _DataViewSourceALL
                If lstview.選択状態 Then lstview.選択状態 = False
            Next
        End If
        ' Copy-all and link-all are kept exclusive: clicking one always clears the other.
        chkLinkALL.IsChecked = False
        'big.102End Sub
    End Sub

    ''' <summary>
    ''' Keeps the "all" boxes and the OK button in step with changes to individual rows, once the
    ''' handler has been attached by a bulk pass.
    ''' </summary>
    Private Sub T_ItiranhyoList_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs)
        'big.1063 Sub T_ItiranhyoList_PropertyChanged\() 2019/03/20(Hイチオシ No.72)
        Select Case e.PropertyName
            Case "選択状態"
                If TypeOf sender Is T_ItiranhyoList Then
                    Dim itiran = TryCast(sender, T_ItiranhyoList)
                    ' Unticking any row clears the matching all-box. Ticking a row never sets the
                    ' box back, even when every row ends up ticked.
                    If Not itiran.選択状態 Then
                        If chkCopyALL.IsChecked Then chkCopyALL.IsChecked = False
                    End If
                End If
            Case "選択状態2"
                If TypeOf sender Is T_ItiranhyoList Then
                    Dim itiran = TryCast(sender, T_ItiranhyoList)
                    If Not itiran.選択状態2 Then
                        If chkLinkALL.IsChecked Then chkLinkALL.IsChecked = False
                    End If
                    ' In link setting and link selection modes, OK stays enabled only while at
                    ' least one row has its link flag set. Ticking enables it at once; unticking
                    ' rescans all rows. Example: with two linked rows, unticking one leaves a
                    ' count of 1 and OK stays on; unticking the other gives 0 and disables OK.
                    Select Case _Mode
                        Case "リンク一覧設定", "リンク一覧選択"
                            If itiran.選択状態2 Then
                                If Not btnOK.IsEnabled Then btnOK.IsEnabled = True
                            Else
                                If btnOK.IsEnabled Then
                                    Dim srcsource = _DataViewSourceALL
                                    If srcsource Is Nothing Then
                                        btnOK.IsEnabled = False
                                    ElseIf (srcsource.Where(Function(a) a.選択状態2)).Count <= 0 Then
                                        btnOK.IsEnabled = False
                                    End If
                                End If
                            End If
                    End Select
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clears every copy flag, then sets link flags from the link-source row. If that row's strKey
    ''' value is empty or blnLink is False, each row's link flag copies the copy-all box. Otherwise,
    ''' rows whose strKey does not match exactly have their link flag cleared.
    ''' </summary>
    Private Sub chkLinkInitialize(ByVal blnLink As Boolean, ByVal strKey As String)
        'big.1012 Sub chkLinkInitialize(リンクトグルボタンの初期化) 2019/02/07(Hイチオシ No.64)
        Dim strFilterValue As String = String.Empty
        ' With no link-source row nothing changes, and no handlers are attached by this method.
        If Not _wT_ItiranhyoList_LinkMoto Is Nothing Then
            strFilterValue = _wT_ItiranhyoList_LinkMoto.GetFiledValue(strKey)
            For Each lstview As T_ItiranhyoList In _DataViewSourceALL
                lstview.選択状態 = False
                If ((strFilterValue Is Nothing Or strFilterValue = String.Empty) Or Not blnLink) Then
                    lstview.選択状態2 = chkCopyALL.IsChecked
                Else
                    ' Matching rows keep whatever link flag they already had; this path only ever
                    ' clears flags.
                    If Not lstview.FilterResult(strKey, strFilterValue, "完全一致") Then
                        lstview.選択状態2 = False
                    End If
                End If
                If _blnPropertychangedhandle = False Then AddHandler lstview.PropertyChanged, AddressOf T_ItiranhyoList_PropertyChanged
            Next
            If _blnPropertychangedhandle = False AndAlso _DataViewSourceALL IsNot Nothing AndAlso _DataViewSourceALL.Count > 0 Then _blnPropertychangedhandle = True

        End If
    End Sub

    ''' <summary>
    ''' Handles both link-all boxes, but the state is always read from chkLinkALL, including when
    ''' chkLinkALL2 raised the click.
    ''' </summary>
    Private Sub chkLinkALL_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles chkLinkALL.Click, chkLinkALL2.Click 'リンクALL
        'big.102 Sub chkLinkALL_Click(統合データのチェックボックスチェック処理) 2012/08/06()
        '①、チェックされた
        If chkLinkALL.IsChecked Then
            '①-1、リンクALLチェックボックスチェックされた

            For Each lstview As T_ItiranhyoList In _DataViewSourceALL
                ' Mirror of copy-all: the link flag follows the box and the copy flag is cleared.
                lstview.選択状態 = False : lstview.選択状態2 = chkLinkALL.IsChecked
                If _blnPropertychangedhandle = False Then AddHandler lstview.PropertyChanged, AddressOf T_ItiranhyoList_PropertyChanged
            Next
            If _blnPropertychangedhandle = False AndAlso
            _DataViewSourceALL IsNot Nothing AndAlso _DataViewSourceALL.Count > 0 Then _blnPropertychangedhandle = True
        Else
            '①-2、リンクALLチェックボックスチェックされていない。

            For Each lstview As T_ItiranhyoList In _DataViewSourceALL
                If lstview.選択状態2 Then
                    lstview.選択状態2 = False
                End If
            Next
        End If
        chkCopyALL.IsChecked = False
        'big.102End Sub
    End Sub

    Private Sub ckbSyosai_Click(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs)
        syosaiModeChange(CType(sender, CheckBox).IsChecked)

    End Sub

    ''' <summary>
    ''' Returns True as soon as any of the six 明細種類 check boxes is visible, and False only when all
    ''' six are not Visible.
    ''' </summary>
    Private Function Check明細種類明細有無() As Boolean
        'big.39 E5 FS Function Check種類明細有無(明細種類明細有無チェック) 2014/11/20()	
        Dim ブール As Boolean

        If CheckBox_明細種類_科目.Visibility = System.Windows.Visibility.Visible Then
            ブール = True
        ElseIf CheckBox_明細種類_細目.Visibility = System.Windows.Visibility.Visible Then
            ブール = True
        ElseIf CheckBox_明細種類_種目.Visibility = System.Windows.Visibility.Visible Then
            ブール = True
        ElseIf CheckBox_明細種類_代価表.Visibility = System.Windows.Visibility.Visible Then
            ブール = True
        ElseIf CheckBox_明細種類_中科目.Visibility = System.Windows.Visibility.Visible Then
            ブール = True
        ElseIf CheckBox_明細種類_別紙明細.Visibility = System.Windows.Visibility.Visible Then
            ブール = True
        Else
            ブール = False
        End If
        Return ブール

        'big.39End Sub
    End Function
    '※少備考(No.52 2014/02/18) 
    Private Sub syosaiModeChange(ByVal bol As Boolean)
        'big.61 E16 E17 FS Sub syosaiModeChange(一覧表選択の副変更) 2016/04/24(国交対応（新しい積算コードへの変換対応）)
        Try
            ' True shows the detail panel with a mode-specific height and layout. False collapses
            ' the panel to height 0 and adjusts the grid columns. _Mode is passed through LCase,
            ' so the PDF case label is lowered too so it still matches.
            If bol Then
                Select Case LCase(_Mode)
                    Case "一覧表表示"
                        grdSyosai.Height = 120
                        No3.Height = 0
                        'big.76End Case
                    Case "リンク先設定", LCase("PDF読込後リンク設定"), "リンク設定一覧表"
                        grdSyosai.Height = 90
                        No0.Height = 0
                        No2.Height = 0
                        imgNumber3.Visibility = Visibility.Hidden
                        imgNumber2.Visibility = Visibility.Visible
                        ItiranDataGrid.Columns(0).Visibility = Visibility.Visible
                        ItiranDataGrid.Columns(1).Visibility = Visibility.Visible
                        btnCopy.Visibility = Windows.Visibility.Hidden
                        btnLink.Visibility = Windows.Visibility.Hidden
                        btnOK.Visibility = Windows.Visibility.Visible
                    'big.8End Case
                    Case "検索"
                        ' 検索 and 歩掛調整 only set the panel height and return at once.
                        grdSyosai.Height = 120 : Exit Sub
                    Case "歩掛調整"
                        grdSyosai.Height = 120 : Exit Sub
                    Case "リンク一覧表示", "リンク一覧設定", "リンク一覧選択"
                        'big.68 E16 E17 FE Case "リンク一覧表示"(一覧表選択の副変更) 2016/04/24(国交対応（新しい積算コードへの変換対応）)
                        grdSyosai.Height = 120
                        ' No3 is first set to 0 and then to 30 below. The effective result is
                        ' height 30 and visible.
                        No3.Height = 0
                        No4.Visibility = Visibility.Hidden
                        No3.Height = 30
                        No3.Visibility = Visibility.Visible
                        chkCopyALL.Visibility = Visibility.Hidden

                        TextBlock_Setumei3.Visibility = Visibility.Visible



                        imgNumber3_2.Visibility = Visibility.Hidden
                        imgNumber3.Visibility = Visibility.Visible

                        'bi64.14
                        If Check明細種類明細有無() = True Then
                            txtNum3.Text = "4"
                        Else
                            imgNumber4.Visibility = Visibility.Hidden
                            TextBlock1.Visibility = Visibility.Hidden

                            No2.Height = 30
                            If Not No2.RowDefinitions Is Nothing AndAlso No2.RowDefinitions.Count > 1 Then
                                No2.RowDefinitions(1).Height = New GridLength(0)
                            End If


                            txtNum3.Text = "3"
                        End If

                        No4.Visibility = Visibility.Hidden

                        'big.68End Case
                    Case MODE_単価契約リンク一覧
                        grdSyosai.Height = 120
                        No3.Height = 0
                    Case Else
                        ' An unrecognised mode shows a message and leaves the layout as it was.
                        MessageBox.Show("モードが不正です")
                End Select
            Else
                grdSyosai.Height = 0
                Select Case LCase(_Mode)
                    Case "一覧表表示"
                        ItiranDataGrid.Columns(0).Visibility = Visibility.Hidden
                        ItiranDataGrid.Columns(1).Visibility = Visibility.Hidden
                    'big.76End Case
                    Case "リンク先設定", LCase("PDF読込後リンク設定"), "リンク設定一覧表"
                        ItiranDataGrid.Columns(0).Visibility = Visibility.Visible
                        ItiranDataGrid.Columns(1).Visibility = Visibility.Visible
                        btnCopy.Visibility = Windows.Visibility.Hidden
                        btnLink.Visibility = Windows.Visibility.Hidden
                        btnOK.Visibility = Windows.Visibility.Visible
                    'big.8End Case
                    Case "検索"
                        ItiranDataGrid.Columns(0).Visibility = Visibility.Hidden
                        ItiranDataGrid.Columns(1).Visibility = Visibility.Hidden
                    Case "歩掛調整"
                    Case "リンク一覧表示", "リンク一覧設定", "リンク一覧選択"
                        'big.68 E16 E17 FE Case "リンク一覧表示"(一覧表選択の副変更) 2016/04/24(国交対応（新しい積算コードへの変換対応）)
                        No4.Visibility = Visibility.Visible
                    'big.68End Case
                    Case MODE_単価契約リンク一覧
                    Case Else
                        MessageBox.Show("モードが不正です")
                End Select
            End If
        Catch ex As Exception
            ' Exceptions are only logged as warnings, so a layout that failed partway through
            ' stays partly applied.
            If Not App_Properties.myFileLog Is Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
            End If
        End Try
        'big.61End Sub
    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs)
        ' Only a non-empty Tag is passed to Process.Start, which opens it with the shell's default
        ' handler.
        If CType(sender, Button).Tag <> "" Then
            Process.Start(CType(sender, Button).Tag)
        End If
    End Sub

    ''' <summary>
    ''' Writes a 1-based row number into each row header and records the row in rowContainer under
    ''' its index.
    ''' </summary>
    Private Sub ItiranDataGrid_LoadingRow(ByVal sender As Object, ByVal e As System.Windows.Controls.DataGridRowEventArgs) Handles ItiranDataGrid.LoadingRow
        'big.48 Z0 FS Sub ItiranDataGrid_LoadingRow(行ヘッダーに行番号を表示する処理) 2014/07/04(環境変更対応(Windows8対応))
        Dim RN = e.Row.GetIndex + 1
        Try

            If Not CType(sender, DataGrid).Items Is Nothing Then
                ' If the first item has L000, L001 and L002 all equal to -1, every number shifts
                ' down by one. For example, index 0 gives RN 1, which becomes 0, so that item is
                ' shown as 0. Any failure here, such as an empty item list, leaves the number
                ' unshifted.
                Dim aaa = CType(CType(sender, DataGrid).Items, IEnumerable).Cast(Of Object)().ElementAt(0)
                If aaa.L000 = -1 AndAlso aaa.L001 = -1 AndAlso aaa.L002 = -1 Then
                    RN = RN - 1
                End If
            End If
        Catch ex As Exception

        End Try
        'big.48End Try
        e.Row.Header = RN.ToString
        rowContainer(e.Row.GetIndex) = e.Row
        ' In リンク一覧表示 mode, the row whose L002 equals _MeisaiNo gets " ＞" after its number to mark
        ' it.
        If _Mode = "リンク一覧表示" Then
            Dim q = TryCast(e.Row.DataContext, T_ItiranhyoList)
            If Not q Is Nothing AndAlso q.L002 = _MeisaiNo Then
                e.Row.Header = RN.ToString & " ＞"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the window icon. _Prokubu picks an embedded resource that is saved into MS, and
    ''' unlisted values use _1000. If Global_Variable exists and its Program_Kubu is not listed in
    ''' the cases, the application icon resource is tried first and returned when it is not Nothing.
    ''' </summary>
    Friend Function system_ico() As ImageSource
        'big.30CREATE Z0 FS Function system_ico(システム系アイコンを読み込む)) 2014/07/18()
        Dim retBitmapSource As ImageSource
        Dim MS As MemoryStream = New MemoryStream()
        Try
            Select Case _Prokubu
                Case 0, 13
                    My.Resources._1000.Save(MS)
                Case 3
                    My.Resources._1003.Save(MS)
                Case 6
                    My.Resources._1006.Save(MS)
                Case 7
                    My.Resources._1007.Save(MS)
                Case 9
                    My.Resources._1009.Save(MS)
                Case 10
                    My.Resources._1010.Save(MS)
                Case 14
                    My.Resources._1014.Save(MS)
                Case 15
                    My.Resources._1015.Save(MS)
                Case 18
                    My.Resources._1018.Save(MS)
                Case 16
                    My.Resources._1016.Save(MS)
                Case Else
                    My.Resources._1000.Save(MS)
            End Select

            ' The listed Program_Kubu values have empty cases, so they keep the resource image
            ' chosen above.
            If Not Global_Variable Is Nothing Then
                Select Case Global_Variable.Program_Kubu
                    Case 3, 9, 15, 18
                    'big.15 E12 FE Case 18(Hイチ一行追加のため) 2015/06/21(Hイチオレンジのための改造)

                    Case 6, 7, 10

                    Case Else
                        Dim img = New H2Classes.WPF.Design.ResourceManager
                        ' A failure to build the application icon is ignored, so the stream image
                        ' is still used.
                        Try
                            Dim Number1ImageSource = img.CreateBitmapSource(Global_Variable.ApplicationIconImageResourceName)

                            If Not Number1ImageSource Is Nothing Then
                                Return Number1ImageSource
                            End If
                        Catch ex As Exception
                        End Try
                End Select
            End If


        Catch ex As Exception
            If Not App_Properties.myEventlog Is Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            End If
            If Not App_Properties.myFileLog Is Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
            End If
            ' Errors while saving the resource are logged to the event log and the file log, and
            ' the caller then gets Nothing.
            Return Nothing
        End Try

        retBitmapSource = BitmapFrame.Create(MS)
        Return retBitmapSource
        'big.30End Function
    End Function

    ''' <summary>
    ''' Passes the rows to the view model. It returns False when DataContext is not an
    ''' ItiranhyoListViewModel or when the call throws, in which case the exception is logged.
    ''' </summary>
    Public Function CreatTreeViewModel(ByVal viewsource As IEnumerable(Of T_ItiranhyoList)) As Boolean
        Try

            Dim vm = TryCast(DataContext, ItiranhyoListViewModel)
            If vm Is Nothing Then Return False
            Return vm.CreatTreeViewModel(viewsource)

        Catch ex As Exception
            If Not App_Properties.myFileLog Is Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Removes the row handler from every row in the current source, but only when the flag shows
    ''' the handlers were attached, and then resets the flag. The control settings are saved on each
    ''' close.
    ''' </summary>
    Private Sub ItiranhyoListView_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        'big.1011 Sub ItiranhyoListView_Closed\() 2019/02/03(Hイチオシ No.72)
        If _blnPropertychangedhandle AndAlso Not _DataViewSourceALL Is Nothing Then
            For Each lstview As T_ItiranhyoList In _DataViewSourceALL
                RemoveHandler lstview.PropertyChanged, AddressOf T_ItiranhyoList_PropertyChanged
            Next
            _blnPropertychangedhandle = False
        End If
        ControlConfigSave()
        'big.1011End Sub
    End Sub

    ''' <summary>
    ''' The combo box gets the second design name only when _Tanomdbpath is non-empty, so a
    ''' _SelectedIndex of 1 needs that path. Saved control settings are loaded before the sorting
    ''' handler and the project name list are set.
    ''' </summary>
    Private Sub ItiranhyoListView_Loaded(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        'big.1064 Sub ItiranhyoListView_Loaded\() 2019/04/03(Hイチオシ No.72)
        _dtStart = Now
        cmbKouji.Items.Add(_SekkeisyoMei)
        If Len(_Tanomdbpath) > 0 Then
            cmbKouji.Items.Add(_TanoSekkeisyoMei)
        End If
        cmbKouji.SelectedIndex = _SelectedIndex
        ControlConfigLoad()

        ' Removing before adding keeps a single subscription even if Loaded runs more than once.
        ' The same is done for the tree-view event below.
        RemoveHandler ItiranDataGrid.Sorting, AddressOf DataGrid_SortingTreeState
        AddHandler ItiranDataGrid.Sorting, AddressOf DataGrid_SortingTreeState
        Set_CmbList_cmbKojihimei(_FukusuuSelectedIndex)

        Dim vm = TryCast(DataContext, ItiranhyoListViewModel)
        If Not vm Is Nothing Then
            ExTreeViewKaiso.Treeview_CheckBox_Visibility = Visibility.Visible
            ExTreeViewKaiso.ItemsSource = vm.TreeViewModel.Children
            RemoveHandler vm.TreeViewModel.ChildrenIsCheckBoxSelectedChanged, AddressOf TreeViewModelIsCheckBoxChanged
            AddHandler vm.TreeViewModel.ChildrenIsCheckBoxSelectedChanged, AddressOf TreeViewModelIsCheckBoxChanged
        End If
        パラメータセンターによる列幅の初期化()

        ' Filtering runs first, and then the link flags are seeded with the "コード名称規格" key. _Loaded
        ' is set only after all of this initial state is in place.
        _DataViewSourceALL_filter()
        chkLinkInitialize(True, "コード名称規格")
        _Loaded = True

        'big.1064End Sub
    End Sub

    ''' <summary>
    ''' Any checkbox change in the tree view re-runs the row filter.
    ''' </summary>
    Private Sub TreeViewModelIsCheckBoxChanged(sender As Object, e As EventArgs)
        _DataViewSourceALL_filter()

    End Sub

End Class
