Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports SkClasses.WPF.Gakusyu

''' <summary>
''' The list window's results read by the caller after ShowDialog, its button and grid handlers, its
''' filters and its layout memory.
''' </summary>
Partial Public Class ItiranhyoListView

    Private skDic As New SkClasses.Common.Dictionary

    ''' <summary>The IDs (L002) of the rows the window closed with.</summary>
    Public Property SelectIDs As Integer()
        Get
            Return _SelectIDs
        End Get
        Set(value As Integer())
            _SelectIDs = value
        End Set
    End Property

    ''' <summary>The action the window closed with: the Tag of the button pressed (e.g. "jump").</summary>
    Public ReadOnly Property CopyMode As String
        Get
            Return _CopyMode
        End Get
    End Property

    ''' <summary>
    ''' Closes the window with the action of the pressed button (link, copy, jump, or OK where OK
    ''' opens a unit-price table): CopyMode becomes the button's Tag, and the rows selected in the
    ''' grid are handed back with their IDs.
    ''' </summary>
    Private Sub btnCopy_Click(sender As Object, e As RoutedEventArgs)
        _CopyMode = CStr(CType(sender, FrameworkElement).Tag)
        _selected_T_ItiranhyoList = ItiranDataGrid.SelectedItems.OfType(Of T_ItiranhyoList).ToList
        SelectIDs = _selected_T_ItiranhyoList.Select(Function(a) a.L002).ToArray
        Try
            ' Throws when the window was not shown with ShowDialog (as in btnOK_Click).
            DialogResult = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Closes the window without a result (ShowDialog gives False).</summary>
    Private Sub btnStop_Click(sender As Object, e As RoutedEventArgs)
        Me.Close()
    End Sub

    ''' <summary>Applies the search box's term, with the tree and check-box filters, to the grid.</summary>
    Private Sub btnSearch_Click(sender As Object, e As RoutedEventArgs) Handles btnSearch.Click
        _DataViewSourceALL_filter()
    End Sub

    ''' <summary>
    ''' Groups the rows of one link together (chkLinkGroup), by 付替コード only when
    ''' chkGroupTukekaeCode is ticked, within the 工事費 chosen in cmbKojihimei; unticking restores
    ''' the rows.
    ''' </summary>
    Private Sub chkLinkGroup_Click(sender As Object, e As RoutedEventArgs) Handles chkLinkGroup.Click, chkGroupTukekaeCode.Click
        MeisaiGroupSyori(chkLinkGroup.IsChecked, chkGroupTukekaeCode.IsChecked, CInt(If(cmbKojihimei.SelectedValue, -1)))
        _DataViewSourceALL_filter()
    End Sub

    ''' <summary>The tree follows the row selected in the grid (when the view model links them).</summary>
    Private Sub ItiranhyoListView_SelectionChanged(sender As Object, e As SelectionChangedEventArgs)
        Dim vm = TryCast(Me.DataContext, ItiranhyoListViewModel)
        If vm IsNot Nothing Then vm.CurrentMeisai = TryCast(ItiranDataGrid.SelectedItem, T_ItiranhyoList)
    End Sub

    ''' <summary>The grid's rows are the list to choose from: the Delete key removes none.</summary>
    Private Sub ItiranDataGrid_PreviewCanExecute(sender As Object, e As CanExecuteRoutedEventArgs)
        If e.Command Is DataGrid.DeleteCommand Then
            e.CanExecute = False
            e.Handled = True
        End If
    End Sub

    Private Sub ItiranDataGrid_PreviewExecuted(sender As Object, e As ExecutedRoutedEventArgs)
        If e.Command Is DataGrid.DeleteCommand Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Shows in the grid the rows of _DataViewSourceALL that the filters let through: the items
    ''' unchecked in the tree (by I001, as in MeisaiGroupSyori), the unticked 明細種類 boxes (each
    ''' box shows its kind's current label), the unticked 明細種別 and 区分 boxes, and the 工事費
    ''' chosen in cmbKojihimei. The rows become the view model's source; its new SearchViewModel
    ''' takes over the search term, so the search box filters them further.
    ''' </summary>
    Private Sub _DataViewSourceALL_filter()
        Dim vm = TryCast(Me.DataContext, ItiranhyoListViewModel)
        If vm Is Nothing OrElse _DataViewSourceALL Is Nothing Then Return

        Dim UncheckItemList As New List(Of String)
        If vm.TreeViewModel IsNot Nothing Then UncheckItemList = vm.TreeViewModel.GetCheckBoxUnCheckedItiranID
        Dim 除外明細種類 = (From chk In {CheckBox_明細種類_工事, CheckBox_明細種類_種目, CheckBox_明細種類_科目, CheckBox_明細種類_中科目,
                                    CheckBox_明細種類_細目, CheckBox_明細種類_別紙明細, CheckBox_明細種類_代価表}
                      Where Not chk.IsChecked.GetValueOrDefault Select CStr(chk.Content)).ToList
        Dim 除外区分名 As New List(Of String)
        If Not chkUtiwake.IsChecked.GetValueOrDefault Then 除外区分名.Add("内訳表")
        If Not chkTankahyou.IsChecked.GetValueOrDefault Then 除外区分名.Add("単価表")
        If Not chkSekoP.IsChecked.GetValueOrDefault Then 除外区分名.Add("施工ﾊﾟｯｹｰｼﾞ")
        If Not chkTokutan.IsChecked.GetValueOrDefault Then 除外区分名.Add("特別単価表")
        If Not chkKikaiUnten.IsChecked.GetValueOrDefault Then 除外区分名.Add("機械運転")
        If Not chkKiso.IsChecked.GetValueOrDefault Then 除外区分名.AddRange({"基礎単価", "特殊基礎"})
        If Not chkSonryou.IsChecked.GetValueOrDefault Then 除外区分名.AddRange({"損料単価", "特殊損料"})
        ' 0 to 9: one 工事費; any other value (全て): all.
        Dim KojihiNo As Integer = CInt(If(cmbKojihimei.SelectedValue, -1))

        Dim rows = From a In _DataViewSourceALL
                   Where UncheckItemList.Exists(Function(b) b = a.I001) = False
                   Where 除外明細種類.Contains(a.明細種類) = False AndAlso 除外区分名.Contains(a.区分名) = False
                   Let 直工 = a.階層文字列.Contains("直-") OrElse a.階層文字列 = "直"
                   Where If(直工, chkChokkou.IsChecked.GetValueOrDefault, chkKyoutuukasetuhi.IsChecked.GetValueOrDefault)
                   Where KojihiNo < 0 OrElse KojihiNo > 9 OrElse a.SekkeisyoKojiSubID = KojihiNo
                   Select a

        Dim SearchTerm As String = If(vm._search Is Nothing, "", vm._search.SearchTerm)
        vm.RefreshViewSource(rows.ToArray)
        vm._search.SearchTerm = SearchTerm
        ItiranDataGrid.ItemsSource = vm._collectionView
        ' The search box binds "_search.SearchTerm" of its DataContext; it is handed the view model
        ' anew so that it binds the new SearchViewModel.
        SearchUserControl1.DataContext = Nothing
        SearchUserControl1.DataContext = vm
    End Sub

    ''' <summary>
    ''' Lists the 工事費 of the rows in cmbKojihimei, after a first entry 全て (every 工事費), and
    ''' selects the entry at SelectedIndex.
    ''' </summary>
    Private Sub Set_CmbList_cmbKojihimei(ByVal SelectedIndex As Integer)
        Dim KojihiList As New List(Of KeyValuePair(Of Integer, String))
        KojihiList.Add(New KeyValuePair(Of Integer, String)(-1, "全て"))
        If _DataViewSourceALL IsNot Nothing Then
            KojihiList.AddRange(From a In _DataViewSourceALL
                                Group By a.SekkeisyoKojiSubID Into g = Group
                                Order By SekkeisyoKojiSubID
                                Select New KeyValuePair(Of Integer, String)(SekkeisyoKojiSubID, g.First.RootMeisyo))
        End If
        cmbKojihimei.ItemsSource = KojihiList
        cmbKojihimei.SelectedIndex = SelectedIndex
    End Sub

    ''' <summary>
    ''' Column set-up from the parameter center settings, after the remembered layout: the 明細種類
    ''' column is shown only while the 明細種類 function is on (パラメータセンター設定 ticks
    ''' CheckBoxMeisaiSyuriEnable then).
    ''' </summary>
    Private Sub パラメータセンターによる列幅の初期化()
        If CheckBoxMeisaiSyuriEnable.IsChecked.GetValueOrDefault Then
            明細種類Column.Visibility = Visibility.Visible
        Else
            明細種類Column.Visibility = Visibility.Collapsed
        End If
    End Sub

#Region "コントロールのプロパティ保存・読込み"

    ''' <summary>
    ''' Called by the caller before ShowDialog: the window's layout is remembered per view and mode
    ''' in the program kind's folder. Without this call the layout is neither loaded nor saved.
    ''' </summary>
    Public Sub ControlConfigIntializeForm()
        Try
            Dim _vm As New H2Classes.ViewModel.ViewModel_Path
            _GakusyuSaveDirectoryPath = System.IO.Path.Combine(_vm.getOEM_Registry_Name_Folder(_Prokubu), "ConfigData", "H2Sentaku")
            _blnIntializedForm = True
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 3)
            If App_Properties.myFileLog IsNot Nothing Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 3)
        End Try
    End Sub

    ''' <summary>Puts back the window's and the grid's remembered layout (on Loaded).</summary>
    Private Sub ControlConfigLoad()
        If Not _blnIntializedForm Then Return
        Try
            Dim myViewName As String = If(String.IsNullOrEmpty(Me.Name), Me.GetType.Name, Me.Name)
            Dim ctrlCon As New ControlConfigManager
            ctrlCon.Load(myViewName, _Mode, _GakusyuSaveDirectoryPath, "")
            ctrlCon.WindowPropertySet(myViewName, _Mode, Me)
            ctrlCon.PropertySet(myViewName, _Mode, LayoutRoot)
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 3)
            If App_Properties.myFileLog IsNot Nothing Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 3)
        End Try
    End Sub

    ''' <summary>Remembers the window's and the grid's layout (on Closed).</summary>
    Private Sub ControlConfigSave()
        If Not _blnIntializedForm Then Return
        Try
            Dim myViewName As String = If(String.IsNullOrEmpty(Me.Name), Me.GetType.Name, Me.Name)
            Dim ctrlCon As New ControlConfigManager
            ctrlCon.Initialize(myViewName, _Mode, _GakusyuSaveDirectoryPath)
            ctrlCon.ConfigAdd(myViewName, _Mode, Me)
            ctrlCon.ConfigAdd(myViewName, _Mode, ItiranDataGrid)
            ctrlCon.Save(myViewName, _Mode, _GakusyuSaveDirectoryPath)
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 2)
            If App_Properties.myFileLog IsNot Nothing Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 2)
        End Try
    End Sub

#End Region

End Class
