' Runs a modal WPF dialog that edits a tree of T_Keihi rows through a KeihiListViewModel, in one
' of two layouts chosen by the "mode" parameter. The "経費区分編集" mode hides the amount columns and
' every summary control; any other mode keeps the amount columns and dgrdSyukei. The constructor
' builds the view model and the optional 工事費名 combo. Loaded sets up the columns and restores the
' saved window and grid layout, and Closing writes that layout back under the same view name and
' mode. Context-menu clicks and routed commands both reach the same click handlers. These check
' the selected row's Level against limits set per mode and then call the view model to insert,
' paste, delete, re-level or reorder rows, while OK checks every row before closing with
' DialogResult True.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Data
Imports System.Windows.Input
Imports System.Windows.Media
Imports System.Windows.Media.Imaging
Imports H2Classes
Imports H2Classes.Model
Imports H2Classes.ViewModel
Imports DORVEVIA.Sentaku.KeihiTyosei
Imports SkClasses.WPF.Gakusyu
Imports H2Classes.WPF.Design
Imports 調整履歴 = DORVEVIA.Sentaku

''' <summary>
''' Row changes are made by calling KeihiListViewModel; this class reads the grid selection, applies
''' the level limits for each mode, shows messages and moves the focus afterwards.
''' </summary>
Public Class KeihiTyoseiView

    ''' <summary>
    ''' "経費区分編集" or any other string from the "mode" parameter. It picks the column layout and the
    ''' level limits in every handler, and it is passed with the view name to every layout save and
    ''' load call, so each mode has its own stored layout.
    ''' </summary>
    Public _Mode As String
    ''' <summary>
    ''' Default property values collected by ControlConfigLoad before saved settings are applied;
    ''' DataGridhyojiHabaMenu_Click passes them to the width dialog. It stays Nothing if
    ''' ControlConfigLoad fails before setting it.
    ''' </summary>
    Private _defultConfigSource() As skClasses.WPF.Gakusyu.ControlPropertyConfig
    ''' <summary>
    ''' Current Application, used in the Catch blocks to reach the event log and the file log; each
    ''' log is written to only when it is not Nothing.
    ''' </summary>
    Dim App_Properties As Application = Application.Current
    '依存関係プロパティ設定--------------
    Dim skDic As SkClasses.Common.Dictionary
    ''' <summary>
    ''' Keeps the view model's _viewSource as it stood right after construction.
    ''' </summary>
    Private _DataViewSourceALL As IEnumerable(Of 調整履歴.KeihiTyosei.T_Keihi)
    ''' <summary>
    ''' Parsed from the "prokubu" parameter and 0 when the value is not an Integer; it picks the
    ''' icon resource in system_ico and the settings folder in ControlConfigLoad.
    ''' </summary>
    Public _Prokubu As Integer
    '-----------------------------------
    Private _OKClose As Boolean
    ''' <summary>
    ''' Settings folder set by ControlConfigLoad and read by ControlConfigSave, so a save relies on
    ''' Loaded having run first; until then the field is Nothing.
    ''' </summary>
    Private _GakusyuSaveDirectoryPath As String
    '機能キー
    Public Shared MeisaiPasteCommand As New RoutedCommand("MeisaiPaste", GetType(KeihiTyoseiView))
    Public Shared MeisaiInsertCommand As New RoutedCommand("MeisaiInsert", GetType(KeihiTyoseiView))
    Public Shared MeisaiDeleteCommand As New RoutedCommand("MeisaiDelete", GetType(KeihiTyoseiView))
    Public Shared MeisaiChildInsertCommand As New RoutedCommand("MeisaiChildInsert", GetType(KeihiTyoseiView))
    Public Shared MeisaiLevelUpCommand As New RoutedCommand("MeisaiLevelUp", GetType(KeihiTyoseiView))
    Public Shared MeisaiLevelDownCommand As New RoutedCommand("MeisaiLevelDown", GetType(KeihiTyoseiView))
    Public Shared MeisaiMoveNextCommand As New RoutedCommand("MeisaiMoveNext", GetType(KeihiTyoseiView))
    Public Shared MeisaiMovePreviousCommand As New RoutedCommand("MeisaiMovePrevious", GetType(KeihiTyoseiView))

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' Creates only skDic and the XAML tree and leaves DataContext unset, so a
        ' KeihiListViewModel must be assigned before Loaded runs, because Loaded casts DataContext
        ' to that type.
        skDic = New SkClasses.Common.Dictionary()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Reads "mode" and "prokubu" from gdicPrm, wraps the caller's T_KeihiList in a new view model,
    ''' builds the 工事費名 selector when there are several entries, and then sets the icon and
    ''' subscribes to the amount error event.
    ''' </summary>
    Public Sub New(ByVal KeihiTyoseiData As 調整履歴.KeihiTyosei.KeihiTyoseiData,
                        ByVal gdicPrm As Dictionary(Of String, Object))

        skDic = New SkClasses.Common.Dictionary()

        InitializeComponent()
        ' If "prokubu" does not parse, for example "abc", TryParse fails and _Prokubu ends as 0,
        ' which system_ico maps to the _1000 resource.
        _Mode = CStr(skDic.ValueGet(gdicPrm, "mode", ""))
        If Integer.TryParse(CStr(skDic.ValueGet(gdicPrm, "prokubu", 0)), _Prokubu) = False Then
            _Prokubu = 0
        End If
        Dim vm = New KeihiListViewModel(KeihiTyoseiData.T_KeihiList)
        ' The second = is a comparison, so KeihiHosyuMode is True only for the exact mode string
        ' "経費区分編集".
        vm.KeihiHosyuMode = _Mode = "経費区分編集"
        ' The summary figures and MaxID are taken from the same KeihiTyoseiData before the view
        ' model becomes the DataContext, so bindings see them filled in from the start.
        vm.KingakuSyukeiDataSakusei(KeihiTyoseiData)
        vm.MaxID = KeihiTyoseiData.MaxID
        Me.DataContext = vm
        ' The combo appears only when KojihiCount is above 1 and a name list exists. Index 0 holds
        ' "すべて表示" and the names follow from index 1; with two names, they sit at indexes 1 and 2.
        If KeihiTyoseiData.KojihiCount > 1 AndAlso KeihiTyoseiData.KojihiMei IsNot Nothing Then
            cmbKojihi.Visibility = Windows.Visibility.Visible
            cmbKojihi.Items.Add("すべて表示")
            For Each KojihiMei In KeihiTyoseiData.KojihiMei
                cmbKojihi.Items.Add(KojihiMei)
            Next
            ' CurrentKojihiID starts at -1. SelectedIndex is bound to it through
            ' KojihiIDComboSelectedIndexConverter, with the view model as the explicit source, so
            ' choosing an entry changes CurrentKojihiID and the reverse.
            vm.CurrentKojihiID = -1
            Dim b = New Binding("CurrentKojihiID") With {.Source = vm, .Converter = New KojihiIDComboSelectedIndexConverter}
            cmbKojihi.SetBinding(ComboBox.SelectedIndexProperty, b)
            工事費名Column.Visibility = Windows.Visibility.Visible
        Else
            ' With one entry or no name list, both the combo and the 工事費名 column are collapsed, so
            ' Loaded's later DisplayIndex step is skipped.
            cmbKojihi.Visibility = Visibility.Collapsed
            工事費名Column.Visibility = Windows.Visibility.Collapsed
        End If

        '全体のデータをメンバーに保存しておく
        _DataViewSourceALL = vm._viewSource
        ' The icon depends on _Prokubu, so it is built only after that field has been parsed
        ' above.
        Me.Icon = Me.system_ico()
        ' Removing the handler before adding it keeps it attached once, so one error event shows
        ' one message box.
        RemoveHandler vm.InputKingakuDataErrorOccurred, AddressOf KeihiListViewModel_InputKingakuDataErrorOccurred
        AddHandler vm.InputKingakuDataErrorOccurred, AddressOf KeihiListViewModel_InputKingakuDataErrorOccurred

    End Sub


    ''' <summary>
    ''' Closing runs after OK, after 中止 and after the title-bar close alike. CommitEdit first pushes
    ''' any open cell edit into its row, and then the layout is saved.
    ''' </summary>
    Private Sub KeihiTyoseiView_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ItiranDataGrid.CommitEdit()
        Call ControlConfigSave()
    End Sub

    ''' <summary>
    ''' Windowロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub KeihiTyoseiView_Loaded(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        ' The mode sets which columns and summary controls are visible before the saved layout is
        ' applied. "経費区分編集" hides the six columns below and all three summary controls, while any
        ' other mode hides only grdSyukei and bdrSyukkei.
        Select Case _Mode
            Case "経費区分編集"
                Me.Title = "低入札経費区分保守"
                '非表示項目設定
                金額Column.Visibility = Windows.Visibility.Collapsed
                単位Column.Visibility = Windows.Visibility.Collapsed
                数量Column.Visibility = Windows.Visibility.Collapsed
                設計金額Column.Visibility = Windows.Visibility.Collapsed
                差額Column.Visibility = Windows.Visibility.Collapsed
                目標金額Column.Visibility = Windows.Visibility.Collapsed
                bdrSyukkei.Visibility = Windows.Visibility.Collapsed
                grdSyukei.Visibility = Windows.Visibility.Collapsed
                dgrdSyukei.Visibility = Windows.Visibility.Collapsed
            Case Else
                Me.Title = "低入札経費調整"
                grdSyukei.Visibility = Windows.Visibility.Collapsed
                bdrSyukkei.Visibility = Windows.Visibility.Collapsed
        End Select
        ' The ID and parent ID columns are hidden in every mode.
        IDColumn.Visibility = Windows.Visibility.Collapsed
        親IDColumn.Visibility = Windows.Visibility.Collapsed

        ' DataContext is cast directly, so this needs the view model from the two-argument
        ' constructor. Both grids get it explicitly, and CurrentKojihiID is reset to -1 again when
        ' the view model reports several 工事費 IDs.
        Dim vm1 As KeihiListViewModel = DataContext
        ItiranDataGrid.DataContext = vm1
        dgrdSyukei.DataContext = vm1
        If vm1.HasHukusuKojihiID Then
            vm1.CurrentKojihiID = -1
        End If

        ' Runs after the visibility changes above, so any defaults built from the controls reflect
        ' this mode's columns, and the saved settings are applied over them.
        Call ControlConfigLoad()

        ' Runs after the saved layout so that a stored column order cannot move 工事費名 off the first
        ' position; for example, a saved DisplayIndex of 3 is reset to 0.
        If 工事費名Column.Visibility = Windows.Visibility.Visible AndAlso 工事費名Column.DisplayIndex > 0 Then
            工事費名Column.DisplayIndex = 0
        End If

    End Sub


    ''' <summary>
    ''' Returns the window icon, or Nothing after any failure, which is logged. The bitmap comes
    ''' either from an image resource named by the application's Global_Variable or from an embedded
    ''' resource chosen by _Prokubu.
    ''' </summary>
    Friend Function system_ico() As ImageSource
        Dim frm As System.Windows.Media.Imaging.BitmapFrame
        Dim bmp As New System.IO.MemoryStream
        Try
            ' Each listed _Prokubu value writes its own embedded resource into the memory stream,
            ' and every other value writes _1000, so the stream always has content when no
            ' exception occurs.
            Select Case _Prokubu
                Case 0
                    My.Resources._1000.Save(bmp)
                Case 3
                    My.Resources._1003.Save(bmp)
                Case 6
                    My.Resources._1006.Save(bmp)
                Case 7
                    My.Resources._1007.Save(bmp)
                Case 9
                    My.Resources._1009.Save(bmp)
                Case 10
                    My.Resources._1010.Save(bmp)
                Case 14
                    My.Resources._1014.Save(bmp)
                Case 15
                    My.Resources._1015.Save(bmp)
                Case 18
                    My.Resources._1018.Save(bmp)
                Case 16
                    My.Resources._1016.Save(bmp)
                Case Else
                    My.Resources._1000.Save(bmp)
            End Select

            Dim img As System.Windows.Media.ImageSource
            ' The Global_Variable comes from Application.Current.Properties("variable"). When it
            ' is missing, the method goes straight to the stream-based frame below.
            Dim VariableData = TryCast(Application.Current.Properties("variable"), H2Classes.Model.Global_Variable)
            If VariableData IsNot Nothing Then
                Select Case VariableData.Program_Kubu
                    ' For these Program_Kubu values no named image is tried. For any other value,
                    ' an image built from ApplicationIconImageResourceName is returned when it
                    ' loads, and a failure there falls back to the stream instead of the outer
                    ' Catch.
                    Case 3, 6, 7, 9, 10, 15, 18
                        img = Nothing
                    Case Else
                        Dim th1 As New H2Classes.WPF.Design.ResourceManager
                        Try
                            img = th1.CreateBitmapSource(VariableData.ApplicationIconImageResourceName)
                        Catch ex As Exception
                            img = Nothing
                        End Try
                End Select
                If img IsNot Nothing Then
                    Return img
                End If
            End If
        Catch ex As Exception
            ' Failures are written as warnings with event id 1 to whichever of the two logs
            ' exists, and Nothing is returned; the other Catch blocks follow the same pattern with
            ' the id given in each.
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 1)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 1)
            End If
            Return Nothing
        End Try
        ' Reached when no named image was returned; the frame is decoded from the stream that the
        ' Select Case above filled.
        frm = BitmapFrame.Create(bmp)
        Return frm
    End Function
    ''' <summary>
    ''' 幅設定ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridhyojiHabaMenu_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        ' Uses the type name when the window has no Name, the same rule as in ControlConfigSave
        ' and ControlConfigLoad, so all three refer to the same stored settings.
        Dim myViewName As String
        If String.IsNullOrEmpty(Me.Name) Then
            myViewName = Me.GetType.Name
        Else
            myViewName = Me.Name
        End If
        ' Passes the grid and the defaults collected at load, so the width dialog can work against
        ' the original column settings and not only the current ones.
        Dim HabaKanri As New DataGridHyojiHabaKanri
        HabaKanri.DataGridHyojiHabaSettei(myViewName, _Mode, ItiranDataGrid, _defultConfigSource)
    End Sub
    ''' <summary>
    ''' Collects the current properties of the window and ItiranDataGrid and writes them under the
    ''' view name and mode. A failure is logged with id 2 and does not stop the window from closing.
    ''' </summary>
    Private Sub ControlConfigSave()
        Try
            Dim myViewName As String
            If String.IsNullOrEmpty(Me.Name) Then
                myViewName = Me.GetType.Name
            Else
                myViewName = Me.Name
            End If
            Dim ctrlCon As New ControlConfigManager
            ' Calls Initialize, then ConfigAdd for the window and then the grid, and finally Save,
            ' all with the same view name, mode and folder.
            Call ctrlCon.Initialize(myViewName, _Mode, _GakusyuSaveDirectoryPath)
            Call ctrlCon.ConfigAdd(myViewName, _Mode, Me)
            Call ctrlCon.ConfigAdd(myViewName, _Mode, ItiranDataGrid)
            Call ctrlCon.Save(myViewName, _Mode, _GakusyuSaveDirectoryPath)
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 2)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 2)
            End If
            Return
        End Try

    End Sub
    ''' <summary>
    ''' Builds the settings folder from getOEM_Registry_Name_Folder(_Prokubu) with ConfigData and
    ''' H2Sentaku below it, records the default layout and then applies any saved layout. A failure
    ''' is logged with id 3 and the window opens with its XAML layout.
    ''' </summary>
    Private Sub ControlConfigLoad()
        Try
            Dim _vm As New H2Classes.ViewModel.ViewModel_Path
            _GakusyuSaveDirectoryPath = System.IO.Path.Combine(_vm.getOEM_Registry_Name_Folder(_Prokubu), "ConfigData", "H2Sentaku")

            Dim myViewName As String
            Dim ctrlCon As New ControlConfigManager
            If String.IsNullOrEmpty(Me.Name) Then
                myViewName = Me.GetType.Name
            Else
                myViewName = Me.Name
            End If
            'ディフォルト読み込み先が無かった場合
            Dim DefaultConfig = ctrlCon.GetDefaultConfig(myViewName, _Mode, _GakusyuSaveDirectoryPath, "")
            ' When no stored default is found, the current properties of the window and of the
            ' grid are used as defaults; Union drops entries that compare equal.
            If DefaultConfig.Count = 0 Then
                DefaultConfig = ctrlCon.GetEnumControlPropertyConfig(myViewName, _Mode, Me)
                DefaultConfig = DefaultConfig.Union(ctrlCon.GetEnumControlPropertyConfig(myViewName, _Mode, ItiranDataGrid))
            End If
            ' ToArray captures the defaults now, before Load and the property setters below change
            ' the controls they were read from.
            _defultConfigSource = DefaultConfig.ToArray

            ' Saved values go to the window itself through WindowPropertySet and to LayoutRoot
            ' through PropertySet.
            ctrlCon.Load(myViewName, _Mode, _GakusyuSaveDirectoryPath, "")
            ctrlCon.WindowPropertySet(myViewName, _Mode, Me)
            ctrlCon.PropertySet(myViewName, _Mode, LayoutRoot)
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 3)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 3)
            End If
            Return
        End Try
    End Sub
    ''' <summary>
    ''' 行挿入ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridInsert_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        ' A sibling can be inserted only next to a row at Level 2 or deeper, or at Level 1 or
        ' deeper in "経費区分編集". For example, a Level 1 row in the default mode shows the message and
        ' nothing is added. Errors are logged with id 4.
        Try
            Dim myLineSelect As 調整履歴.KeihiTyosei.T_Keihi = ItiranDataGrid.SelectedItem
            Dim myViewmodel As KeihiListViewModel = DataContext
            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 1
                Case Else
                    TargetLevel = 2
            End Select
            If (myLineSelect.Level < TargetLevel) Then
                MessageBox.Show("指定の明細のレベルには行挿入できません。", "確認")
                Exit Sub
            End If
            ' AddNewItem returns the new row, which is then selected with 調整項目名Column opened for
            ' editing, so the name can be typed at once.
            Dim AddNewItem = myViewmodel.AddNewItem(myLineSelect, True, MeisaiInsertLevel.CurrentLevel)
            DataGridActiveCell(ItiranDataGrid, AddNewItem, 調整項目名Column, True)
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 4)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 4)
            End If
            Return
        End Try

    End Sub


    ''' <summary>
    ''' 子明細挿入ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridChildInsert_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        ' Children may be added under rows at Level 1 or deeper, or under rows at any level, 0
        ' included, in "経費区分編集". So a Level 1 row in the default mode is refused by
        ' DataGridInsert_Click but accepted here. Errors are logged with id 5.
        Try
            Dim myLineSelect As 調整履歴.KeihiTyosei.T_Keihi = ItiranDataGrid.SelectedItem
            Dim myViewmodel As KeihiListViewModel = DataContext

            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 0
                Case Else
                    TargetLevel = 1
            End Select
            If (myLineSelect.Level < TargetLevel) Then
                MessageBox.Show("指定の明細のレベルには子明細行を追加挿入できません。", "確認")
                Exit Sub
            End If

            ' The focus step is the same as in DataGridInsert_Click, but False and
            ' MeisaiInsertLevel.ChildLevel are passed in place of True and CurrentLevel.
            Dim AddNewItem = myViewmodel.AddNewItem(myLineSelect, False, MeisaiInsertLevel.ChildLevel)
            DataGridActiveCell(ItiranDataGrid, AddNewItem, 調整項目名Column, True)
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 5)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 5)
            End If
            Return
        End Try

    End Sub
    ''' <summary>
    ''' カレントセルをアクティブにし、必要なら編集モードに移行する
    ''' </summary>
    ''' <param name="dgrd">対象データグリッド</param>
    ''' <param name="currentitem">写す品目の内容</param>
    ''' <param name="ActiveColumn">カラム</param>
    ''' <param name="blnEditMode">セルを編集モードにするかどうか。エンターキー操作の場合はTrueを設定する</param>
    ''' <remarks></remarks>
    Private Sub DataGridActiveCell(ByVal dgrd As System.Windows.Controls.DataGrid,
                                   ByVal currentitem As Object, ByVal ActiveColumn As System.Windows.Controls.DataGridColumn, ByVal blnEditMode As Boolean)
        ' ScrollIntoView runs first so the row is brought into view before it is selected.
        ' CurrentItem and CurrentColumn together name the cell that BeginEdit opens, so both are
        ' set before it.
        With dgrd
            .ScrollIntoView(currentitem)
            .SelectedItem = currentitem
            .CurrentItem = currentitem
            .CurrentColumn = ActiveColumn
            If blnEditMode Then
                .BeginEdit()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Only stores the selected row and the Copy or Cut state in the view model; the row is placed
    ''' later, when the paste handler calls PasteKeihiMeisai.
    ''' </summary>
    Private Sub DataGridCopy_Click(sender As System.Object, e As Windows.RoutedEventArgs)
        Try
            Dim myViewmodel As KeihiListViewModel = DataContext
            Dim CopyOrCutKeihiMeisai As T_Keihi = ItiranDataGrid.SelectedItem
            ' Cleared first, so a tag other than "Copy" or "Cut", or a source that is not a
            ' MenuItem, leaves no row to paste; the empty Catch covers the failed cast case.
            myViewmodel.CopyKeihiMeisai = Nothing
            Dim wTag As Object = TryCast(e.Source, MenuItem).Tag
            If wTag = "Copy" Then
                myViewmodel.CopyOrCutMode = KeihiListViewModel.CopyState.Copy
                myViewmodel.CopyKeihiMeisai = CopyOrCutKeihiMeisai
            ElseIf wTag = "Cut" Then
                myViewmodel.CopyOrCutMode = KeihiListViewModel.CopyState.Cut
                myViewmodel.CopyKeihiMeisai = CopyOrCutKeihiMeisai
            Else
                myViewmodel.CopyOrCutMode = KeihiListViewModel.CopyState.None
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The enabled state follows the view model's CanPaste alone; the level and ancestor checks
    ''' happen only in DataGridPaste_Click.
    ''' </summary>
    Private Sub CanPasteExecute(sender As Object, e As System.Windows.Input.CanExecuteRoutedEventArgs)
        Dim myViewmodel As KeihiListViewModel = DataContext
        If (myViewmodel.CanPaste) Then
            e.CanExecute = True
        Else
            e.CanExecute = False
        End If
    End Sub
    ''' <summary>
    ''' ExecutedRoutedEventArgs derives from RoutedEventArgs, so each command handler can call its
    ''' click handler directly.
    ''' </summary>
    Private Sub PasteCommandExecute(sender As Object, e As System.Windows.Input.ExecutedRoutedEventArgs)
        Call DataGridPaste_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Uses the same limits as DataGridInsert_Click, and is also disabled when nothing, or
    ''' something other than a T_Keihi, is selected.
    ''' </summary>
    Private Sub CanMeisaiInsertExecute(sender As Object, e As System.Windows.Input.CanExecuteRoutedEventArgs)
        Dim myLineSelect As 調整履歴.KeihiTyosei.T_Keihi = TryCast(ItiranDataGrid.SelectedItem, 調整履歴.KeihiTyosei.T_Keihi)
        If myLineSelect Is Nothing Then
            e.CanExecute = False
            Exit Sub
        End If
        Dim TargetLevel As Integer = 2
        Select Case _Mode
            Case "経費区分編集"
                TargetLevel = 1
            Case Else
                TargetLevel = 2
        End Select
        If (myLineSelect.Level < TargetLevel) Then
            e.CanExecute = False
            Exit Sub
        End If
        e.CanExecute = True
    End Sub

    Private Sub MeisaiInsertCommandExecute(sender As Object, e As System.Windows.Input.ExecutedRoutedEventArgs)
        Call DataGridInsert_Click(sender, e)
    End Sub
    Private Sub MeisaiDeleteCommandExecute(sender As Object, e As System.Windows.Input.ExecutedRoutedEventArgs)
        Call DataGridDelete_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The default mode allows deletion only at Level 2 or deeper, while "経費区分編集" allows any level,
    ''' 0 included.
    ''' </summary>
    Private Sub CanMeisaiDeleteExecute(sender As Object, e As System.Windows.Input.CanExecuteRoutedEventArgs)
        Dim myLineSelect As 調整履歴.KeihiTyosei.T_Keihi = TryCast(ItiranDataGrid.SelectedItem, 調整履歴.KeihiTyosei.T_Keihi)
        Dim TargetLevel As Integer = 2
        If myLineSelect Is Nothing Then
            e.CanExecute = False
            Exit Sub
        End If
        Select Case _Mode
            Case "経費区分編集"
                TargetLevel = 0
            Case Else
                TargetLevel = 2
        End Select
        If (myLineSelect.Level < TargetLevel) Then
            e.CanExecute = False
            Exit Sub
        End If
        e.CanExecute = True
    End Sub

    Private Sub MeisaiChildInsertCommandExecute(sender As Object, e As System.Windows.Input.ExecutedRoutedEventArgs)
        Call DataGridChildInsert_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Uses the same limits as DataGridChildInsert_Click: Level 1 or deeper in the default mode and
    ''' any level in "経費区分編集".
    ''' </summary>
    Private Sub CanMeisaiChildInsertExecute(sender As Object, e As System.Windows.Input.CanExecuteRoutedEventArgs)
        Dim myLineSelect As 調整履歴.KeihiTyosei.T_Keihi = TryCast(ItiranDataGrid.SelectedItem, 調整履歴.KeihiTyosei.T_Keihi)
        If myLineSelect Is Nothing Then
            e.CanExecute = False
            Exit Sub
        End If
        Dim TargetLevel As Integer = 2
        Select Case _Mode
            Case "経費区分編集"
                TargetLevel = 0
            Case Else
                TargetLevel = 1
        End Select
        If (myLineSelect.Level < TargetLevel) Then
            e.CanExecute = False
            Exit Sub
        End If
        e.CanExecute = True
    End Sub

    Private Sub MeisaiLevelUpCommandExecute(sender As Object, e As System.Windows.Input.ExecutedRoutedEventArgs)
        Call DataGridLevelUp_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Raising a row's level needs Level 3 or deeper, or Level 2 in "経費区分編集". An exception leaves
    ''' CanExecute at its default of False.
    ''' </summary>
    Private Sub CanMeisaiLevelUpExecute(sender As Object, e As System.Windows.Input.CanExecuteRoutedEventArgs)
        Try
            Dim myLineSelect As 調整履歴.KeihiTyosei.T_Keihi = TryCast(ItiranDataGrid.SelectedItem, 調整履歴.KeihiTyosei.T_Keihi)
            If myLineSelect Is Nothing Then
                e.CanExecute = False
                Exit Sub
            End If
            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 2
                Case Else
                    TargetLevel = 3
            End Select
            If (myLineSelect.Level < TargetLevel) Then
                e.CanExecute = False
            Else
                e.CanExecute = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MeisaiLevelDownCommandExecute(sender As Object, e As System.Windows.Input.ExecutedRoutedEventArgs)
        Call DataGridLevelDown_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Needs Level 2 or deeper (Level 1 in "経費区分編集") and a row that is not its parent's first
    ''' child. A row without a parent throws inside the Try and ends up disabled.
    ''' </summary>
    Private Sub CanMeisaiLevelDownExecute(sender As Object, e As System.Windows.Input.CanExecuteRoutedEventArgs)
        Try
            Dim myLineSelect As T_Keihi = TryCast(ItiranDataGrid.SelectedItem, T_Keihi)
            Dim TargetLevel As Integer = 2
            If myLineSelect Is Nothing Then
                e.CanExecute = False
                Exit Sub
            End If
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 1
                Case Else
                    TargetLevel = 2
            End Select
            If (myLineSelect.Level < TargetLevel) Then
                e.CanExecute = False
                Return
            End If
            ' With children A, B and C, A is refused while B and C are allowed.
            If myLineSelect.ParentKeihiMeisai.ChildrenKeihiMeisai(0).Equals(myLineSelect) Then
                e.CanExecute = False
                Return
            End If
            e.CanExecute = True
        Catch ex As Exception
            e.CanExecute = False
        End Try
    End Sub

    Private Sub MeisaiMoveNextCommandExecute(sender As Object, e As System.Windows.Input.ExecutedRoutedEventArgs)
        Call DataGridHyojiDown_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Both modes need Level 1 or deeper, and the row must not be the last of its parent's
    ''' children.
    ''' </summary>
    Private Sub CanMeisaiMoveNextExecute(sender As Object, e As System.Windows.Input.CanExecuteRoutedEventArgs)
        Try
            Dim myLineSelect As 調整履歴.KeihiTyosei.T_Keihi = TryCast(ItiranDataGrid.SelectedItem, 調整履歴.KeihiTyosei.T_Keihi)
            If myLineSelect Is Nothing Then
                e.CanExecute = False
                Exit Sub
            End If
            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 1
                Case Else
                    TargetLevel = 1
            End Select
            If (myLineSelect.Level < TargetLevel) Then
                e.CanExecute = False
                Return
            End If
            ' With three siblings the indexes run from 0 to 2; index 2 is >= Count - 1 = 2, so the
            ' last row cannot move further down.
            Dim myindex As Integer = myLineSelect.ParentKeihiMeisai.ChildrenKeihiMeisai.IndexOf(myLineSelect)
            If myindex >= myLineSelect.ParentKeihiMeisai.ChildrenKeihiMeisai.Count - 1 Then
                e.CanExecute = False
                Return
            End If
            e.CanExecute = True
        Catch ex As Exception
            e.CanExecute = False
        End Try
    End Sub

    Private Sub MeisaiMovePreviousCommandExecute(sender As Object, e As System.Windows.Input.ExecutedRoutedEventArgs)
        Call DataGridHyojiUp_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Mirrors CanMeisaiMoveNextExecute: the first child cannot move up, and a missing parent ends
    ''' in the Catch and disables the command.
    ''' </summary>
    Private Sub CanMeisaiMovePreviousExecute(sender As Object, e As System.Windows.Input.CanExecuteRoutedEventArgs)
        Try
            Dim myLineSelect As 調整履歴.KeihiTyosei.T_Keihi = TryCast(ItiranDataGrid.SelectedItem, 調整履歴.KeihiTyosei.T_Keihi)
            If myLineSelect Is Nothing Then
                e.CanExecute = False
                Exit Sub
            End If
            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 1
                Case Else
                    TargetLevel = 1
            End Select
            If (myLineSelect.Level < TargetLevel) Then
                e.CanExecute = False
                Return
            End If
            If myLineSelect.ParentKeihiMeisai.ChildrenKeihiMeisai(0).Equals(myLineSelect) Then
                e.CanExecute = False
                Return
            End If
            e.CanExecute = True
        Catch ex As Exception
            e.CanExecute = False
        End Try
    End Sub

    ''' <summary>
    ''' 行貼付けボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridPaste_Click(sender As System.Object, e As Windows.RoutedEventArgs)
        ' Checks that a row was copied or cut, that a target is selected, and that the target's
        ' level is high enough (2 or deeper, or 1 in "経費区分編集"). The ancestor walk follows, and
        ' only then does PasteKeihiMeisai run for the selected row.
        Try
            Dim currentitem As 調整履歴.KeihiTyosei.T_Keihi = ItiranDataGrid.SelectedItem
            Dim myViewmodel As KeihiListViewModel = DataContext
            If myViewmodel.CopyKeihiMeisai Is Nothing Then
                MessageBox.Show("コピーまたは切り取り貼り付けする明細を選択してください。", "確認")
                Exit Sub
            End If
            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 1
                Case Else
                    TargetLevel = 2
            End Select
            If currentitem Is Nothing Then
                Exit Sub
            End If
            ' For example, a Level 1 target in the default mode is refused even though a row has
            ' been copied.
            If (currentitem.Level < TargetLevel) Then
                MessageBox.Show("選択した明細のレベルには行挿入できません。", "確認")
                Exit Sub
            End If
            ' Walks up to the root. If the copied or cut row is any ancestor, pasting would put it
            ' inside its own subtree, so it is refused. A cut row is taken out of the list before
            ' it is inserted, so for a cut the walk starts at the target row itself; a copy may be
            ' pasted onto its own row, so for a copy it starts at the target's parent.
            Dim copyActiveItem As T_Keihi = If(myViewmodel.IsCutMode, currentitem, currentitem.ParentKeihiMeisai)
            Do While copyActiveItem IsNot Nothing
                If copyActiveItem.Equals(myViewmodel.CopyKeihiMeisai) Then
                    MessageBox.Show("コピーする明細の下位階層明細には行挿入できません。", "確認")
                    Exit Sub
                End If
                copyActiveItem = copyActiveItem.ParentKeihiMeisai
            Loop

            ' PasteKeihiMeisai runs only in the Copy or Cut state; with any other state the checks
            ' above pass but nothing is pasted.
            If (myViewmodel.IsCopyMode OrElse myViewmodel.IsCutMode) Then
                myViewmodel.PasteKeihiMeisai(currentitem)
            End If
        Catch ex As Exception
            ' Unlike the other handlers, this one passes errors on to its caller instead of
            ' logging them.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 行削除ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridDelete_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        ' The level check runs before the confirmation: in the default mode, rows below Level 2
        ' are refused without asking. Errors are logged with id 6.
        Try

            Dim currentitem As 調整履歴.KeihiTyosei.T_Keihi = ItiranDataGrid.SelectedItem
            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 0
                Case Else
                    TargetLevel = 2
            End Select
            If (currentitem.Level < TargetLevel) Then
                MessageBox.Show("指定の明細は削除できない項目です。", "確認")
                Exit Sub
            End If
            ' Cancel leaves both the view model and the tree unchanged.
            If MessageBox.Show("行削除してもよろしいですか？", "確認", MessageBoxButton.OKCancel) = MessageBoxResult.Cancel Then
                Exit Sub
            End If

            Dim myViewmodel As KeihiListViewModel = DataContext
            ' The row is removed from the view model first and then detached from its parent's
            ' ChildrenKeihiMeisai; a row without a parent is removed from the view model only.
            myViewmodel.RemoveItem(currentitem)

            If currentitem.ParentKeihiMeisai IsNot Nothing Then
                currentitem.ParentKeihiMeisai.ChildrenKeihiMeisai.Remove(currentitem)
            End If

        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 6)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 6)
            End If
            Return
        End Try

    End Sub

    ''' <summary>
    ''' ←ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridLevelUp_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        ' Rows at Level 3 or deeper (Level 2 in "経費区分編集") are passed to LevelUp; a Level 2 row in
        ' the default mode gets the message instead. Errors are logged with id 7.
        Try
            Dim currentitem As 調整履歴.KeihiTyosei.T_Keihi = ItiranDataGrid.SelectedItem

            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 2
                Case Else
                    TargetLevel = 3
            End Select
            If (currentitem.Level < TargetLevel) Then
                MessageBox.Show("指定の明細はレベル変更できない項目です。", "確認")
                Exit Sub
            End If

            Dim myViewmodel As KeihiListViewModel = DataContext
            myViewmodel.LevelUp(currentitem)
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 7)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 7)
            End If
            Return
        End Try

    End Sub

    ''' <summary>
    ''' →ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridLevelDown_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        ' Rows at Level 2 or deeper (Level 1 in "経費区分編集") are passed to LevelDown. The first-child
        ' test from CanMeisaiLevelDownExecute is not repeated here. Errors are logged with id 8.
        Try
            Dim currentitem As 調整履歴.KeihiTyosei.T_Keihi = ItiranDataGrid.SelectedItem

            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 1
                Case Else
                    TargetLevel = 2
            End Select
            If (currentitem.Level < TargetLevel) Then
                MessageBox.Show("指定の明細はレベル変更できない項目です。", "確認")
                Exit Sub
            End If

            Dim myViewmodel As KeihiListViewModel = DataContext
            myViewmodel.LevelDown(currentitem)
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 8)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 8)
            End If
            Return
        End Try

    End Sub

    ''' <summary>
    ''' ↑ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridHyojiUp_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        ' Both modes need Level 1 or deeper. The current column is saved before the move so that
        ' focus returns to the same column on the moved row.
        Try
            Dim currentitem As 調整履歴.KeihiTyosei.T_Keihi = ItiranDataGrid.SelectedItem
            Dim ActiveColumn As System.Windows.Controls.DataGridColumn = ItiranDataGrid.CurrentColumn
            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 1
                Case Else
                    TargetLevel = 1
            End Select
            If (currentitem.Level < TargetLevel) Then
                MessageBox.Show("指定の明細は表示順が変更できない項目です。", "確認")
                Exit Sub
            End If

            Dim myViewmodel As KeihiListViewModel = DataContext

            ' False from MovePrevious means the row did not move, so the message is shown and the
            ' selection is left as it was.
            Dim result = myViewmodel.MovePrevious(currentitem)
            If result Then
                DataGridActiveCell(ItiranDataGrid, currentitem, ActiveColumn, False)
            Else
                MessageBox.Show("先頭行の為、表示順が変更できません。", "確認")
            End If
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 7)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 7)
            End If
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors DataGridHyojiUp_Click but calls MoveNext, which returns False for a row that cannot
    ''' move further down.
    ''' </summary>
    Private Sub DataGridHyojiDown_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
        Try
            Dim currentitem As 調整履歴.KeihiTyosei.T_Keihi = ItiranDataGrid.SelectedItem
            Dim ActiveColumn As System.Windows.Controls.DataGridColumn = ItiranDataGrid.CurrentColumn

            Dim TargetLevel As Integer = 2
            Select Case _Mode
                Case "経費区分編集"
                    TargetLevel = 1
                Case Else
                    TargetLevel = 1
            End Select
            If (currentitem.Level < TargetLevel) Then
                MessageBox.Show("指定の明細は表示順が変更できない項目です。", "確認")
                Exit Sub
            End If

            Dim myViewmodel As KeihiListViewModel = DataContext
            Dim result = myViewmodel.MoveNext(currentitem)
            If result Then
                DataGridActiveCell(ItiranDataGrid, currentitem, ActiveColumn, False)
            Else
                MessageBox.Show("最終行の為、表示順が変更できません。", "確認")
            End If
        Catch ex As Exception
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 8)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, System.Diagnostics.EventLogEntryType.Warning, 8)
            End If
            Return
        End Try
    End Sub

    ''' <summary>
    ''' OKボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnOK.Click
        ' CommitEdit comes first so that a cell still being edited is included in the checks
        ' below.
        ItiranDataGrid.CommitEdit()
        Dim viewModel = TryCast(Me.DataContext, KeihiListViewModel)
        If viewModel IsNot Nothing Then
            ' Rows with DeleteState set are skipped. The first remaining row with an empty 調整項目名
            ' is selected and scrolled to without entering edit mode, and the window stays open.
            Dim Copy_AllData = viewModel._viewSource.Where(Function(a) a.DeleteState = False)
            Dim ErrorItem = Copy_AllData.Where(Function(a) String.IsNullOrEmpty(a.調整項目名)).FirstOrDefault
            If ErrorItem IsNot Nothing Then
                MessageBox.Show("調整項目名が未入力の明細があります。", "確認")
                Dim ActiveColumn As System.Windows.Controls.DataGridColumn = 調整項目名Column
                DataGridActiveCell(ItiranDataGrid, ErrorItem, ActiveColumn, False)
                Return
            End If
            ' Next, the first row in _viewSource whose HasError is True stops the close, and its
            ' Error text is shown.
            Dim EroorData = viewModel._viewSource.Where(Function(a) a.HasError()).FirstOrDefault
            If EroorData IsNot Nothing Then
                MessageBox.Show(EroorData.Error + "確認してください。", "確認")
                Return
            End If
        End If
        ' Also reached when DataContext is not a KeihiListViewModel; in that case no check runs
        ' before the dialog closes with True.
        Me.DialogResult = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' 中止ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnStop.Click
        ' Closes without setting DialogResult, so ShowDialog returns False to the caller; the
        ' Closing handler still commits edits and saves the layout.
        Me.Close()
    End Sub

    ''' <summary>
    ''' 数量セル電卓表示ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridSutiInputCell_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles ItiranDataGrid.MouseDoubleClick
        ' Acts only on a left-button double click while the current column is 金額Column.
        If e.LeftButton = Input.MouseButtonState.Pressed AndAlso DirectCast(sender, DataGrid).CurrentColumn Is 金額Column Then
            '金額列の場合
            Dim _dp As DependencyObject = e.OriginalSource
            ' Walks up the visual tree from the clicked element to the nearest TextBox, TextBlock
            ' or DataGridCell, and each of these is handled differently below; if none is found,
            ' the click is ignored.
            While (_dp IsNot Nothing AndAlso ((TypeOf (_dp) Is TextBox) = False) AndAlso (TypeOf (_dp) Is TextBlock = False) AndAlso (TypeOf (_dp) Is DataGridCell = False))
                _dp = VisualTreeHelper.GetParent(_dp)
            End While
            If _dp Is Nothing Then Exit Sub

            Dim dp As 調整履歴.KeihiTyosei.T_Keihi = Nothing
            ' A DataGridCell hit sends the row's 調整総括金額 through the calculator, and only for rows
            ' whose IsKingakuReadOnlyMeisai is False.
            If TypeOf (_dp) Is DataGridCell Then
                '調整総括金額列
                Dim _DataGridCell As DataGridCell = TryCast(_dp, DataGridCell)
                If TypeOf _DataGridCell.DataContext Is 調整履歴.KeihiTyosei.T_Keihi Then
                    Dim _Din As 調整履歴.KeihiTyosei.T_Keihi = _DataGridCell.DataContext
                    '最下層以外
                    If _Din.IsKingakuReadOnlyMeisai = False Then
                        Dim AmountString As String = _Din.調整総括金額
                        If Me.CalculaterShow(AmountString, _Din) Then
                            Dim Amount As Decimal
                            ' When the calculator's text does not parse as a Decimal, the amount
                            ' is left as it was.
                            If Decimal.TryParse(AmountString, Amount) Then
                                _Din.調整総括金額 = Amount
                                Return
                            End If
                        End If
                    End If
                End If
            ElseIf TypeOf (_dp) Is TextBox Then
                ' A TextBox hit means the cell is being edited. An empty box starts the calculator
                ' at "0", and the result is written into the text and then committed to the row.
                Dim _TextBox As TextBox = TryCast(_dp, TextBox)
                If Not _TextBox.IsReadOnly Then
                    If TypeOf _TextBox.DataContext Is 調整履歴.KeihiTyosei.T_Keihi Then
                        ' dp stays Nothing when the box's DataContext is not a T_Keihi, and
                        ' CalculaterShow then returns False without opening.
                        dp = DirectCast(_TextBox.DataContext, 調整履歴.KeihiTyosei.T_Keihi)
                    End If
                    Dim AmountString As String = If(String.IsNullOrEmpty(_TextBox.Text), "0", _TextBox.Text)
                    Dim Amount As Decimal
                    If Me.CalculaterShow(AmountString, dp) Then
                        If Decimal.TryParse(AmountString, Amount) Then
                            _TextBox.Text = Amount
                            ItiranDataGrid.CommitEdit()
                            Return
                        End If
                    End If
                End If
            ElseIf TypeOf (_dp) Is TextBlock AndAlso (DirectCast(_dp, TextBlock).Parent Is Nothing) Then
                If TypeOf DirectCast(sender, DataGrid).CurrentItem Is 調整履歴.KeihiTyosei.T_Keihi Then
                    Dim _Din As 調整履歴.KeihiTyosei.T_Keihi = DirectCast(sender, DataGrid).CurrentItem
                    '最下層以外
                    If _Din.IsKingakuReadOnlyMeisai = False Then
                        Dim AmountString As String = _Din.調整総括金額
                        If Me.CalculaterShow(AmountString, _Din) Then
                            Dim Amount As Decimal
                            If Decimal.TryParse(AmountString, Amount) Then
                                _Din.調整総括金額 = Amount
                                ItiranDataGrid.CommitEdit()
                                Return
                            End If
                        End If
                    End If
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' 電卓を表示
    ''' </summary>
    ''' <param name="strValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalculaterShow(ByRef strValue As String, ByVal wKeihi As 調整履歴.KeihiTyosei.T_Keihi) As Boolean
        ' Opens the calculator modally, with strValue as the start value and its settings passed
        ' as key=value pairs separated by semicolons. It returns True, and updates strValue
        ' through ByRef, only when the dialog closes with DialogResult True.
        Dim strPrm As New System.Text.StringBuilder
        strPrm.Append("最小値=-99999999999.9999;最大値=99999999999.9999;")
        strPrm.Append("最小値条件=>;最大値条件=<;")
        strPrm.Append("最小値条件メッセージ=最小値[-99,999,999,999.9998]より小さい値です。;")
        strPrm.Append("最大値条件メッセージ=最大値[99,999,999,999.9998]より大きい値です。;")
        strPrm.Append("小数点桁数=0;")
        strPrm.Append("フォームタイトル=入札価格入力;")
        ' Without a row there is no item name for the description text, so the method returns
        ' False before any dialog is shown.
        If (wKeihi IsNot Nothing) Then
            strPrm.Append("説明=入札価格入力 [調整項目名：" + wKeihi.調整項目名 + "];")
        Else
            Return False
        End If
        Dim form As New SkClasses.WPF.Calculator.CalculatorWindow(strValue, strPrm.ToString)
        form.ShowDialog()
        ' Cancel, or a close without a result, returns False and leaves strValue unchanged.
        If form.DialogResult.HasValue Then
            If form.DialogResult.Value Then
                strValue = form.LastValue
                form = Nothing
                Return True
            End If
        End If
        form = Nothing
        Return False
    End Function


    ''' <summary>
    ''' Subscribed in the constructor to the view model's InputKingakuDataErrorOccurred. It shows
    ''' the item's Error text in a message box owned by this window, and only when the item is a
    ''' T_Keihi whose HasError is True.
    ''' </summary>
    Private Sub KeihiListViewModel_InputKingakuDataErrorOccurred(sender As Object, e As ItemPropertyChangedEventArgs)
        If e.Item IsNot Nothing Then
            Dim ktEntiryObjErr = TryCast(e.Item, 調整履歴.KeihiTyosei.T_Keihi)
            If ktEntiryObjErr IsNot Nothing AndAlso ktEntiryObjErr.HasError Then
                MessageBox.Show(Me, ktEntiryObjErr.Error, "確認")
            End If
        End If

    End Sub
End Class
