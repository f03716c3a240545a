' A dialog for adjusting bid unit prices on detail rows. The caller builds it with the rows, a
' parameter dictionary supplying "mode" and "prokubu", and a basic-info record, and sets
' SyukeiDataList before showing it. The rows go to the TankaTyoseiViewModel window resource, and
' the view model's grid source is wrapped in an ItiranhyoListViewModel that serves as DataContext.
' Loaded binds the grid, runs the price and difference calculations, and loads saved layout
' settings; Closing saves them, so ControlConfigLoad must run first to set the folder path. A
' double-click on the adjusted price column opens a calculator dialog. The OK and recalculate
' buttons refuse to close while any row reports an error.
Imports System.ComponentModel
Imports System.Data
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Data
Imports System.Windows.Input
Imports System.Windows.Media
Imports System.Windows.Media.Imaging
Imports System.Windows.Shapes
Imports H2Classes.View
Imports SkClasses.Common
Imports SkClasses.Common.SkStringMath
Imports SkClasses.WPF.Calculator
Imports H2Classes.WPF.Design
Imports H2Classes.ViewModel
Imports H2Classes.Model
Imports skClasses.WPF.Gakusyu
Imports SkClasses_WPF_Search = SkClasses.WPF.Search
Imports SkClasses_WPF_Design = SkClasses.WPF.Design
Imports System.IO
Imports DORVEVIA.Sentaku.KeihiTyosei

Partial Public Class TankaTyoseiView
    Inherits System.Windows.Window

    Private skStringD As New SkStringData
    ''' <summary>
    ''' Reads parameters out of the caller's dictionary, returning the given default when a key is
    ''' absent.
    ''' </summary>
    Private skDic As New Dictionary

    ''' <summary>
    ''' Receives caught exceptions through its myEventlog and myFileLog members; only the
    ''' parameterized constructor assigns it.
    ''' </summary>
    Private App_Properties As Application

    ''' <summary>
    ''' Taken from the "mode" parameter; together with the window name it keys the saved control
    ''' configuration.
    ''' </summary>
    Public _Mode As String
    ''' <summary>
    ''' Chooses the window icon and the base folder for saved settings; it is 0 when "prokubu" is
    ''' missing or not an integer.
    ''' </summary>
    Public _Prokubu As Integer


    Private _DataViewSourceALL As IEnumerable(Of T_ItiranhyoList)
    ''' <summary>
    ''' Empty at construction and after Stop; OK and recalculate set it to their button's Tag, so
    ''' the caller can tell which button closed the dialog.
    ''' </summary>
    Property ResultMessage As String
    Private _KihonT031 As T_KihonJoho_T031
    ''' <summary>
    ''' Set by ControlConfigLoad and read by ControlConfigSave, so saving uses the folder that
    ''' loading computed.
    ''' </summary>
    Private _GakusyuSaveDirectoryPath As String

    ''' <summary>
    ''' The window's and grid's property values as they stood before saved settings were applied,
    ''' handed to the column-width menu.
    ''' </summary>
    Private _defultConfigSource() As ControlPropertyConfig

    ''' <summary>
    ''' Must be set before Loaded, which passes it to the view model ahead of the price
    ''' recalculation.
    ''' </summary>
    Property SyukeiDataList As List(Of KeihiSyukeiData)

    Sub New()
        InitializeComponent()
        Me.ResultMessage = ""
        Title = "低入札単価調整"

    End Sub

    ''' <summary>
    ''' Runs the parameterless constructor first, so InitializeComponent has created the view model
    ''' resource before it is looked up below.
    ''' </summary>
    Sub New(ByVal ViewSource As IEnumerable(Of T_MeisaiForTankaTyousei), ByVal gdicPrm As Dictionary(Of String, Object), ByVal T031Kihon As T_KihonJoho_T031)
        Me.New()

        ' Reuses the running application when it is this project's Application type; otherwise it
        ' creates one and calls its startup handler directly with Nothing arguments.
        If (Not System.Windows.Application.Current Is Nothing) AndAlso (TypeOf System.Windows.Application.Current Is Application) Then
            Me.App_Properties = CType(System.Windows.Application.Current, Application)
        Else
            Me.App_Properties = New Application
            Me.App_Properties.Application_Startup(Nothing, Nothing)
        End If

        _Mode = skDic.ValueGet(gdicPrm, "mode", "")

        ' For example "7" gives 7, while a missing key (default 0) or text such as "x" leaves 0.
        If Not Int32.TryParse(skDic.ValueGet(gdicPrm, "prokubu", 0), _Prokubu) Then
            _Prokubu = 0
        End If

        ' The rows are handed to the view model declared in the window resources under this key,
        ' and Loaded looks it up by the same key.
        Dim ViewModel As TankaTyoseiViewModel = CType(Me.Resources("TankaTyoseiViewModel1"), TankaTyoseiViewModel)
        ViewModel.ViewSourceSet(ViewSource)
        _DataViewSourceALL = ViewSource
        _KihonT031 = T031Kihon

        ' Loaded casts DataContext back to ItiranhyoListViewModel, so DataContext has to keep this
        ' type.
        Dim tmpItiranShow As New ItiranhyoListViewModel(ViewModel.DataGridViewSource)
        Me.DataContext = tmpItiranShow

        Icon = system_ico()

        ' Removing before adding keeps a single subscription, so one error raises one message box.
        RemoveHandler ViewModel.MeisaiTankaErrorOccurred, AddressOf TankaTyoseiViewModel_MeisaiTankaErrorOccurred
        AddHandler ViewModel.MeisaiTankaErrorOccurred, AddressOf TankaTyoseiViewModel_MeisaiTankaErrorOccurred
    End Sub

    ''' <summary>
    ''' Builds a fresh list wrapper from the view model's current grid source and rebinds the grid
    ''' to it; any failure is logged as a warning and not rethrown.
    ''' </summary>
    Private Sub ItiranDataGridItemSourceUpdate()
        Try
            Dim ViewModel As TankaTyoseiViewModel = CType(Me.Resources("TankaTyoseiViewModel1"), TankaTyoseiViewModel)
            Dim tmpItiran As New ItiranhyoListViewModel(ViewModel.DataGridViewSource)
            Me.DataContext = tmpItiran

            ' The grid shows the view model's search view: a snapshot of the view source at this
            ' moment, filtered by the search box. It shows later changes only when this method or
            ' Loaded runs again.
            ItiranDataGrid.ItemsSource = tmpItiran._collectionView
        Catch ex As Exception
            ' Every catch in this class logs the same way: the full exception text goes, as a
            ' warning with id 1, to each log that exists.
            If Me.App_Properties.myEventlog IsNot Nothing Then Me.App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1)
            If Me.App_Properties.myFileLog IsNot Nothing Then Me.App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a text column bound to DataPath. ColumnName is attached through DataGridColumnUI, and
    ''' a blank converter key means no converter; otherwise the converter is taken from this
    ''' window's resources.
    ''' </summary>
    Private Function DataGridColumnAdd(ByVal ColumnName As String,
                                       ByVal DataPath As String,
                                       ByVal HeaderTitle As String,
                                       ByVal ConverterKeyName As String,
                                       ByVal IsReadOnly As Boolean) As DataGridTextColumn

        Dim Result As New DataGridTextColumn
        With Result
            .SetValue(SkClasses_WPF_Design.DataGridColumnUI.ColumnNameProperty, ColumnName)
            .Header = HeaderTitle

            .Binding = New System.Windows.Data.Binding With {.Path = New PropertyPath(DataPath),
                                                .Converter = If(String.IsNullOrWhiteSpace(ConverterKeyName), Nothing, Me.Resources(ConverterKeyName))}

            ' A minimum width of 0 lets the user shrink the column down to nothing.
            .MinWidth = 0
            .IsReadOnly = IsReadOnly
        End With

        Return Result
    End Function

    ''' <summary>
    ''' Saves the icon chosen by _Prokubu into a memory stream, then prefers an image from the
    ''' global "variable" object when one is available. For example, with Program_Kubu 14 it tries
    ''' the named resource image and falls back to the _Prokubu icon if that fails; with
    ''' Program_Kubu 3 it goes straight to the fallback. Any exception in the selection returns
    ''' Nothing, and the window then has no icon.
    ''' </summary>
    Friend Function system_ico() As ImageSource
        Dim bi As ImageSource

        Dim strm As New MemoryStream
        Try

            Select Case Me._Prokubu
                Case 0 : My.Resources._1000.Save(strm)
                Case 3 : My.Resources._1003.Save(strm)
                Case 6 : My.Resources._1006.Save(strm)
                Case 7 : My.Resources._1007.Save(strm)
                Case 9 : My.Resources._1009.Save(strm)
                Case 10 : My.Resources._1010.Save(strm)
                Case 14 : My.Resources._1014.Save(strm)
                Case 15 : My.Resources._1015.Save(strm)
                Case 18 : My.Resources._1018.Save(strm)
                Case 16 : My.Resources._1016.Save(strm)
                ' Unlisted values share the icon used for 0.
                Case Else : My.Resources._1000.Save(strm)
            End Select

            Dim gVariable = TryCast(System.Windows.Application.Current.Properties("variable"), Global_Variable)
            If gVariable IsNot Nothing Then
                Dim tmp_ImageSource As ImageSource
                ' For these program kinds the resource image is skipped, and the icon saved above
                ' is used instead.
                Select Case (gVariable.Program_Kubu)
                    Case 3, 6, 7, 9, 10, 15, 18
                        tmp_ImageSource = Nothing
                    Case Else
                        Dim gResourceManager As New H2Classes.WPF.Design.ResourceManager
                        ' A failure to build the named image is not logged; it only leads to the
                        ' fallback icon.
                        Try
                            tmp_ImageSource = gResourceManager.CreateBitmapSource(gVariable.ApplicationIconImageResourceName)
                        Catch ex As Exception
                            tmp_ImageSource = Nothing
                        End Try
                End Select
                If tmp_ImageSource Is Nothing = False Then
                    Return tmp_ImageSource
                End If
            End If
        Catch ex As Exception
            If Me.App_Properties.myEventlog IsNot Nothing Then Me.App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1)
            If Me.App_Properties.myFileLog IsNot Nothing Then Me.App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)

            Return Nothing
        End Try

        ' Reached when no global image was returned; it decodes the icon that was saved into the
        ' stream.
        bi = BitmapFrame.Create(strm)
        Return bi
    End Function

    ''' <summary>コントロールのプロパティ保存</summary>
    ''' <remarks></remarks>
    Private Sub ControlConfigSave()
        Try

            ' An unnamed window falls back to its type name, so the settings key stays the same
            ' from one run to the next.
            Dim NoName As String
            If String.IsNullOrEmpty(Me.Name) Then
                NoName = Me.GetType.Name
            Else
                NoName = Me.Name
            End If

            Dim configManager As New ControlConfigManager

            ' The window and the list grid are added after initialisation and before saving, so
            ' both are written under the same name, mode and folder.
            configManager.Initialize(NoName, _Mode, _GakusyuSaveDirectoryPath)

            configManager.ConfigAdd(NoName, _Mode, Me)
            configManager.ConfigAdd(NoName, _Mode, ItiranDataGrid)

            configManager.Save(NoName, _Mode, _GakusyuSaveDirectoryPath)

        Catch ex As Exception
            If Me.App_Properties.myEventlog IsNot Nothing Then Me.App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1)
            If Me.App_Properties.myFileLog IsNot Nothing Then Me.App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
        End Try
    End Sub

    ''' <summary>コントロールのプロパティよみこみ</summary>
    ''' <remarks></remarks>
    Private Sub ControlConfigLoad()
        Try

            Dim PathManager As New ViewModel_Path

            ' The settings folder is the per-prokubu base folder with ConfigData\H2Sentaku
            ' appended.
            Me._GakusyuSaveDirectoryPath = System.IO.Path.Combine(
                PathManager.getOEM_Registry_Name_Folder(_Prokubu),
                "ConfigData",
                "H2Sentaku"
                )

            Dim configManager As New ControlConfigManager

            Dim NoName As String
            If String.IsNullOrEmpty(Me.Name) Then
                NoName = Me.GetType.Name
            Else
                NoName = Me.Name
            End If

            Dim eControlConfig As IEnumerable(Of ControlPropertyConfig)
            ' Defaults come from a stored default configuration when there is one. If there is
            ' none, the current properties of the window and grid are captured instead, before
            ' Load and PropertySet overwrite them, so they reflect the designed layout.
            eControlConfig = configManager.GetDefaultConfig(NoName, _Mode, _GakusyuSaveDirectoryPath, "")
            If eControlConfig.Count = 0 Then
                eControlConfig = configManager.GetEnumControlPropertyConfig(NoName, _Mode, Me)
                ' Union drops entries that compare equal, so a property reported by both calls
                ' appears once.
                eControlConfig = eControlConfig.Union(configManager.GetEnumControlPropertyConfig(NoName, _Mode, ItiranDataGrid))
            End If
            Me._defultConfigSource = eControlConfig.ToArray
            configManager.Load(NoName, _Mode, _GakusyuSaveDirectoryPath, "")
            ' The window's own properties are applied first, then those of every control under
            ' LayoutRoot.
            configManager.WindowPropertySet(NoName, _Mode, Me)
            'コントロールのプロパティ値セット
            configManager.PropertySet(NoName, _Mode, Me.LayoutRoot)

        Catch ex As Exception
            If Me.App_Properties.myEventlog IsNot Nothing Then Me.App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1)
            If Me.App_Properties.myFileLog IsNot Nothing Then Me.App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the grid a context menu item belongs to. It climbs the logical tree from the clicked
    ''' item to its ContextMenu, then the visual tree from the menu's placement target to a
    ''' DataGrid. That grid is passed to the column-width handler with the captured defaults. If
    ''' either search fails, nothing happens.
    ''' </summary>
    Private Sub DataGridhyojiHabaMenu_Click(sender As Object, e As RoutedEventArgs)
        Dim NoName As String
        If String.IsNullOrEmpty(Me.Name) Then
            NoName = Me.GetType.Name
        Else
            NoName = Me.Name
        End If

        Dim source = CType(e.OriginalSource, DependencyObject)
        While source IsNot Nothing AndAlso Not TypeOf source Is ContextMenu
            source = LogicalTreeHelper.GetParent(source)
        End While
        If source IsNot Nothing Then
            Dim ContextMenu = CType(source, ContextMenu)
            Dim DataGridElement = ContextMenu.PlacementTarget
            While DataGridElement IsNot Nothing AndAlso Not TypeOf DataGridElement Is DataGrid
                DataGridElement = Media.VisualTreeHelper.GetParent(DataGridElement)
            End While
            If DataGridElement IsNot Nothing Then
                If TypeOf DataGridElement Is DataGrid Then
                    Dim dgrd = CType(DataGridElement, DataGrid)
                    Dim KanriClass As New DataGridHyojiHabaKanri

                    KanriClass.DataGridHyojiHabaSettei(NoName, _Mode, dgrd, Me._defultConfigSource)

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs however the window closes, whether by OK, Stop or the title bar, so layout changes are
    ''' kept in every case.
    ''' </summary>
    Private Sub TankaTyoseiView_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ControlConfigSave()
    End Sub

    ''' <summary>
    ''' The grid is bound first, then the summary list is given to the view model before the price
    ''' update and the difference calculation that depend on it. The summary grid binds straight to
    ''' the view model, and saved layout is applied last.
    ''' </summary>
    Private Sub TankaTyoseiView_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded

        Dim nItiranhyoListViewModel As ItiranhyoListViewModel = CType(Me.DataContext, ItiranhyoListViewModel)
        Me.ItiranDataGrid.ItemsSource = nItiranhyoListViewModel._collectionView
        Dim ViewModel As TankaTyoseiViewModel = CType(Me.Resources("TankaTyoseiViewModel1"), TankaTyoseiViewModel)


        ViewModel.SekkeisyoSyukeiDataList = SyukeiDataList
        ViewModel.SekkeisyoKakakuUpdate()
        ViewModel.SagakuCal()

        Me.dgrdSyukei.DataContext = ViewModel

        ControlConfigLoad()

        RemoveHandler ItiranDataGrid.Sorting, AddressOf DataGrid_SortingTreeState
        AddHandler ItiranDataGrid.Sorting, AddressOf DataGrid_SortingTreeState
    End Sub

    ''' <summary>
    ''' Numbers the row headers so that rows whose L000, L001 and L002 are all -1 are not counted.
    ''' Only the previous 100 rows are checked. For example, row index 5 with marked rows at indexes
    ''' 1 and 3 gets header 6 - 2 = 4. An item of another type throws, the exception is swallowed,
    ''' and the count made so far is used.
    ''' </summary>
    Private Sub ItiranDataGrid_LoadingRow(sender As Object, e As DataGridRowEventArgs) Handles ItiranDataGrid.LoadingRow
        Dim idx As Integer = e.Row.GetIndex() + 1
        Try
            If Not CType(sender, DataGrid).Items Is Nothing Then
                Dim tmpV As ItemCollection = CType(sender, DataGrid).Items

                Dim n As Integer
                n = e.Row.GetIndex() - 100
                If n < 0 Then
                    n = 0
                End If
                For i As Integer = n To e.Row.GetIndex - 1

                    Dim data As T_MeisaiForTankaTyousei = CType(tmpV(i), T_MeisaiForTankaTyousei)
                    If data.L000 = -1 AndAlso
                        data.L001 = -1 AndAlso data.L002 = -1 Then
                        idx = idx - 1
                    End If
                Next
            End If
        Catch ex As Exception

        End Try

        '表題行偶数行非表示だったので
        e.Row.Header = (idx).ToString
    End Sub

    ''' <summary>
    ''' Makes a click on a column sorted descending remove the sort instead of returning to
    ''' ascending. Shift removes only that column's sort description, while a plain click clears
    ''' every sort. Marking the event handled stops the grid from applying its own next direction.
    ''' </summary>
    Private Sub DataGrid_SortingTreeState(sender As Object, e As DataGridSortingEventArgs)
        Dim propertyName = e.Column.SortMemberPath
        If propertyName Is Nothing OrElse Not e.Column.CanUserSort Then
            Return
        End If

        Dim direction = e.Column.SortDirection

        If direction IsNot Nothing AndAlso direction.HasValue Then
            ' ListSortDirection Ascending is 0 and Descending is 1, so this is True only when the
            ' column is currently descending.
            Dim Dlg = CBool(CInt(direction))

            If Dlg Then
                Dim dgrd = CType(sender, DataGrid)
                Dim n = -1

                ' When the property appears more than once, the last match is the one removed.
                For i = 0 To dgrd.Items.SortDescriptions.Count - 1
                    If dgrd.Items.SortDescriptions(i).PropertyName = propertyName Then
                        n = i
                    End If
                Next

                If n >= 0 Then
                    e.Column.SortDirection = Nothing

                    If ((Keyboard.Modifiers And ModifierKeys.Shift) = ModifierKeys.Shift) Then
                        dgrd.Items.SortDescriptions.RemoveAt(n)
                    Else
                        dgrd.Items.SortDescriptions.Clear()
                    End If

                    dgrd.Items.Refresh()

                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles both OK and recalculate. The button's Tag becomes ResultMessage before rows are
    ''' checked, so ResultMessage keeps that value even when closing is refused. A button without a
    ''' Tag leaves the earlier value.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As RoutedEventArgs) Handles btnOK.Click,
                                                                            btnSaiKeisan.Click

        Dim nButton As Button = CType(e.Source, Button)
        If nButton.Tag Is Nothing = False Then
            Me.ResultMessage = nButton.Tag.ToString
        End If

        Dim nItiranhyoListViewModel As ItiranhyoListViewModel = TryCast(Me.DataContext, ItiranhyoListViewModel)
        If nItiranhyoListViewModel Is Nothing = False Then
            Dim wErrs As IEnumerable(Of T_MeisaiForTankaTyousei) = nItiranhyoListViewModel._viewSource.Cast(Of T_MeisaiForTankaTyousei)()
            ' Only the first row with an error is reported; the user must correct it and press the
            ' button again.
            Dim nT_MeisaiForTankaTyousei As T_MeisaiForTankaTyousei = wErrs.Where(Function(a) a.HasError()).FirstOrDefault
            If nT_MeisaiForTankaTyousei Is Nothing = False Then
                System.Windows.MessageBox.Show(nT_MeisaiForTankaTyousei.Error + "確認してください。", "確認")
                Exit Sub
            End If
        End If

        ' A True DialogResult makes ShowDialog return True to the caller, which then reads
        ' ResultMessage to see which button was pressed.
        Me.DialogResult = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' No DialogResult is set, so ShowDialog returns False.
    ''' </summary>
    Private Sub btnStop_Click(sender As Object, e As RoutedEventArgs) Handles btnStop.Click
        Me.ResultMessage = ""
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the calculator for the adjusted unit price, but only on a left-button double-click in
    ''' 調整単価Column. The path taken depends on the nearest ancestor that is a cell, an editing
    ''' TextBox or a TextBlock. In each path a confirmed 0 is written only if the price already had
    ''' a value. For example, an empty price confirmed as 0 stays empty, while 1200 is stored as
    ''' 1200.
    ''' </summary>
    Private Sub ItiranDataGrid_MouseDoubleClick(sender As Object, e As MouseButtonEventArgs) Handles ItiranDataGrid.MouseDoubleClick
        If e.LeftButton = False Then
            Exit Sub
        End If

        Dim Dgrid As DataGrid = CType(sender, DataGrid)
        If Dgrid.CurrentColumn Is 調整単価Column = False Then
            Exit Sub
        End If

        Dim elemt As DependencyObject = CType(e.OriginalSource, DependencyObject)
        ' Climbs from the clicked visual element until it reaches one of the three element types;
        ' reaching the root ends the handler.
        While elemt IsNot Nothing AndAlso
                TypeOf elemt Is TextBox = False AndAlso
                TypeOf elemt Is TextBlock = False AndAlso
                TypeOf elemt Is DataGridCell = False
            elemt = System.Windows.Media.VisualTreeHelper.GetParent(elemt)
        End While
        If elemt Is Nothing Then
            Exit Sub
        End If

        If TypeOf (elemt) Is DataGridCell Then

            Dim Cell As DataGridCell = CType(elemt, DataGridCell)

            If TypeOf (Cell.DataContext) Is T_MeisaiForTankaTyousei Then
                Dim nT_MeisaiForTankaTyousei As T_MeisaiForTankaTyousei = CType(Cell.DataContext, T_MeisaiForTankaTyousei)
                Dim CalVal As String
                Dim tmp_Chosei_udax As Decimal
                If nT_MeisaiForTankaTyousei.調整単価.HasValue Then
                    CalVal = nT_MeisaiForTankaTyousei.調整単価.Value
                Else
                    CalVal = "0"
                End If
                ' CalVal is replaced with the calculator's result only when the dialog is
                ' confirmed, and text that does not parse as a number is ignored.
                If CalculaterShow(CalVal, nT_MeisaiForTankaTyousei) Then
                    If Decimal.TryParse(CalVal, tmp_Chosei_udax) Then
                        If tmp_Chosei_udax = 0 Then
                            If nT_MeisaiForTankaTyousei.調整単価.HasValue Then
                                nT_MeisaiForTankaTyousei.調整単価 = tmp_Chosei_udax
                            End If
                        Else
                            nT_MeisaiForTankaTyousei.調整単価 = tmp_Chosei_udax
                        End If
                    End If
                End If
            End If
            Exit Sub
        End If

        If TypeOf (elemt) Is TextBox Then

            Dim txb As TextBox = CType(elemt, TextBox)

            If txb.IsReadOnly Then
                Exit Sub
            End If

            Dim wTankaMeisai As T_MeisaiForTankaTyousei

            ' If the DataContext is not a row, wTankaMeisai stays Nothing, CalculaterShow returns
            ' False, and nothing is written.
            If TypeOf (txb.DataContext) Is T_MeisaiForTankaTyousei Then
                wTankaMeisai = CType(txb.DataContext, T_MeisaiForTankaTyousei)
            End If

            Dim CalVal As String
            If String.IsNullOrEmpty(txb.Text) Then
                CalVal = "0"
            Else
                CalVal = txb.Text
            End If


            Dim tmp_Chosei_udax As Decimal
            If CalculaterShow(CalVal, wTankaMeisai) Then
                If Decimal.TryParse(CalVal, tmp_Chosei_udax) Then
                    If tmp_Chosei_udax = 0 Then
                        If wTankaMeisai.調整単価.HasValue Then
                            txb.Text = tmp_Chosei_udax
                        End If
                    Else
                        ' The number is written as text into the editing box, and CommitEdit then
                        ' pushes it through the cell's binding into the row.
                        txb.Text = tmp_Chosei_udax
                    End If
                    Me.ItiranDataGrid.CommitEdit()
                End If
            End If

            Exit Sub
        End If

        If TypeOf (elemt) Is TextBlock Then

            Dim txb As TextBlock = CType(elemt, TextBlock)

            ' Only a TextBlock without a logical parent goes on; in that case the row is taken
            ' from the grid's current item.
            If Not txb.Parent Is Nothing Then
                Exit Sub
            End If

            If TypeOf (Dgrid.CurrentItem) Is T_MeisaiForTankaTyousei = False Then
                Exit Sub
            End If

            Dim wTankaMeisai As T_MeisaiForTankaTyousei = CType(Dgrid.CurrentItem, T_MeisaiForTankaTyousei)

            Dim CalVal As String
            If wTankaMeisai.調整単価.HasValue Then
                CalVal = wTankaMeisai.調整単価.Value
            Else
                CalVal = "0"
            End If

            If CalculaterShow(CalVal, wTankaMeisai) Then
                Dim tmp_Chosei_udax As Decimal
                If Decimal.TryParse(CalVal, tmp_Chosei_udax) Then
                    If tmp_Chosei_udax = 0 Then
                        If wTankaMeisai.調整単価.HasValue Then
                            wTankaMeisai.調整単価 = tmp_Chosei_udax
                        End If
                    Else
                        wTankaMeisai.調整単価 = tmp_Chosei_udax
                    End If
                End If
                Me.ItiranDataGrid.CommitEdit()
            End If

            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Shows the calculator for one row and returns True only when the user confirms, with strValue
    ''' then set to the calculator's last value. Cancelling, or closing the calculator any other
    ''' way, sets strValue to an empty string and returns False. A Nothing row returns False without
    ''' opening the calculator.
    ''' </summary>
    Private Function CalculaterShow(ByRef strValue As String, ByVal wTankaMeisai As T_MeisaiForTankaTyousei) As Boolean

        Dim sb As New System.Text.StringBuilder

        ' The settings go to the calculator as one string of key=value pairs separated by
        ' semicolons: value limits and their comparisons, out-of-range messages, four decimal
        ' places and the window title.
        sb.Append("最小値=-99999999999.9999;最大値=99999999999.9999;")
        sb.Append("最小値条件=>;最大値条件=<;")
        sb.Append("最小値条件メッセージ=最小値[-99,999,999,999.9998]より小さい値です。;")
        sb.Append("最大値条件メッセージ=最大値[99,999,999,999.9998]より大きい値です。;")

        sb.Append("小数点桁数=4;")

        sb.Append("フォームタイトル=入札単価入力;")

        If wTankaMeisai Is Nothing Then
            Return False
        Else
            ' The description shows the row's name, specification, unit, adopted price name and
            ' standard price, one per line inside brackets.
            sb.Append("説明=入札単価入力 [")
            sb.Append(vbCrLf + " 名称：" + wTankaMeisai.名称)
            sb.Append(vbCrLf + " 規格：" + wTankaMeisai.規格)
            sb.Append(vbCrLf + " 単位：" + wTankaMeisai.単位)
            sb.Append(vbCrLf + " 採用単価名：" + wTankaMeisai.採用単価名)
            sb.Append(vbCrLf & " 標準単価：" & wTankaMeisai.標準単価)

            sb.Append("];")
        End If

        Dim win As New CalculatorWindow(strValue, sb.ToString)
        win.ShowDialog()
        If win.DialogResult.HasValue Then
            If win.DialogResult.Value Then
                strValue = win.LastValue
                win = Nothing
                Return True
            End If
        End If

        strValue = ""
        win = Nothing
        Return False
    End Function
    ''' <summary>
    ''' Focus arriving anywhere in the window turns Topmost off, so the window stays above others
    ''' only until it receives focus.
    ''' </summary>
    Private Sub Window_GotFocus(sender As Object, e As RoutedEventArgs)
        Me.Topmost = False
    End Sub

    ''' <summary>
    ''' Shows the row's error text in a message box owned by this window. Nothing is shown when the
    ''' item is not a row or the row has no error.
    ''' </summary>
    Private Sub TankaTyoseiViewModel_MeisaiTankaErrorOccurred(sender As Object, e As ItemPropertyChangedEventArgs)
        If e.Item Is Nothing Then Exit Sub

        Dim row As T_MeisaiForTankaTyousei = TryCast(e.Item, T_MeisaiForTankaTyousei)
        If row Is Nothing Then Exit Sub
        If row.HasError = False Then Exit Sub

        MessageBox.Show(Me, row.Error, "確認")
    End Sub
End Class
