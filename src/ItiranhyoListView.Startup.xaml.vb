' Startup half of a WPF window that lists T_ItiranhyoList rows in a data grid. Either constructor
' builds an ItiranhyoListViewModel as the DataContext, keeps its _viewSource in
' _DataViewSourceALL, hands an option string to ModeChange, sets the 区分 column's sort path and
' binds PrintOutCommand to btnOutPut. The parameterless constructor asks for a mode and uses fixed
' values, while the other reads mode, numbers and paths from a parameter dictionary. The
' パラメータセンター設定 setter renames rows in _DataViewSourceALL, so it needs a constructor to have run
' first. Window_Initialized reads the protection object from application properties and greys the
' buttons.
Imports SkClasses.WPF.Search

Imports System.Windows.Input.KeyEventArgs
Imports System.Windows.Media

Imports System.Windows.Threading
Imports System.Windows.Input
Imports System.Windows.Controls
Imports System.Windows

Partial Public Class ItiranhyoListView
    Inherits System.Windows.Window

    Private skStringD As New SkClasses.Common.SkStringMath.SkStringData

    ''' <summary>
    ''' TryCast yields Nothing when the "protect" entry is missing or of another type;
    ''' Window_Initialized checks for that Nothing.
    ''' </summary>
    Private Global_Protect As SkProtection.SkProtection.SkProtection_GI = TryCast(System.Windows.Application.Current.Properties("protect"), SkProtection.SkProtection.SkProtection_GI) 'プロテクトのクラス定義

    Private Global_Variable As H2Classes.Model.Global_Variable = TryCast(System.Windows.Application.Current.Properties("variable"), H2Classes.Model.Global_Variable) 'グローバル変数


    ''' <summary>
    ''' The catch block in the パラメータセンター設定 setter logs through this, using ?. so a missing log
    ''' object is skipped.
    ''' </summary>
    Private App_Properties As Application =
              CType(System.Windows.Application.Current, Application) 'グローバル変数

    ''' <summary>
    ''' Holds the view model's _viewSource, not the constructor argument. The settings setter
    ''' rewrites 明細種類 on these rows, and the link modes subscribe to each row's PropertyChanged.
    ''' </summary>
    Private _DataViewSourceALL As IEnumerable(Of T_ItiranhyoList)
    Private _Program_Mode As Integer
    Public _Mode As String
    Public _Prokubu As Integer
    Public _SekkeisyoNo As Integer
    Public _SekisanNo As Integer
    Public _MeisaiNo As Integer
    Public _mdbpath As String
    Public _SekkeisyoMei As String
    Private _パラメータセンター設定 As String
    ''' <summary>
    ''' Only ever set to True, by the settings setter; a later value that is not one of the accepted
    ''' ones leaves it as it was.
    ''' </summary>
    Private _blnSekoPTukekaeCodeOnly As Boolean
    Private _wT_ItiranhyoList_LinkMoto As T_ItiranhyoList = Nothing
    ''' <summary>
    ''' One of the two modes that get plain rows with every grid line shown.
    ''' </summary>
    Private Const MODE_単価契約リンク一覧 As String = "単価契約リンク一覧"
    Public _SekkeisyoMdbPath As String
    Public _TanoSekkeisyoNo As Integer
    Public _TanoSekisanNo As Integer
    Public _Tanomdbpath As String
    Public _TanoSekkeisyoMei As String
    Public _SelectedIndex As Integer
    Public _FukusuuSelectedIndex As Integer
    Private _GakusyuSaveDirectoryPath As String
    Private _SentakuKeyWord As String
    Private _blnIntializedForm As Boolean = False
    ''' <summary>
    ''' Set once the link-list modes have attached T_ItiranhyoList_PropertyChanged to every row.
    ''' </summary>
    Private _blnPropertychangedhandle As Boolean
    Private rowContainer As New Dictionary(Of Integer, System.Windows.Controls.DataGridRow)

    Friend WithEvents jump As System.Windows.Controls.Grid

    'パラメータセンター設定
    Public Property パラメータセンター設定 As String
        Get
            Return _パラメータセンター設定
        End Get
        Set(value As String)
            ' Stored before parsing, so the getter returns the raw string even when parsing below
            ' fails.
            _パラメータセンター設定 = value
            ' Any exception from here on is logged. Whatever was applied before it stays, and the
            ' later steps, including the grouping flag, are skipped.
            Try
                Dim skStringD As New SkClasses.Common.SkStringMath.SkStringData
                ' Reads key 明細種類機能 from section 直工機能設定 of the serialized settings; only "有効にする" or
                ' "有効" turn the feature on.
                Dim 明細種類を表示する As String = skStringD.Get_dicserializeValue(_パラメータセンター設定, "直工機能設定", "明細種類機能")
                If 明細種類を表示する = "有効にする" OrElse 明細種類を表示する = "有効" Then
                    ' Sorting 区分 by the 明細種類 symbol replaces the "区分アイコン記号" path the constructors
                    ' set.
                    CheckBoxMeisaiSyuriEnable.IsChecked = True
                    区分ImageColumn.SortMemberPath = "明細種類区分アイコン記号"

                    Dim sekkeiMeisaiKubunStocks As String = skStringD.Get_dicserializeValue(_パラメータセンター設定, "直工機能設定", "明細種類リスト")
                    If Not String.IsNullOrWhiteSpace(sekkeiMeisaiKubunStocks) Then
                        ' Entries are separated by the literal token "[カンマ]", not a comma
                        ' character. Each entry is "n:label" with n from 1 to 7, and any other
                        ' prefix is ignored. Example: "1:本工事[カンマ]3:費目" maps 工事→本工事 and 科目→費目 and
                        ' relabels those two check boxes.
                        Dim strArray As String() = Split(sekkeiMeisaiKubunStocks, "[カンマ]")
                        Dim 明細種類Dic As New Dictionary(Of String, String)
                        For Each Str As String In strArray
                            Select Case True
                                ' Replace removes every "1:" in the entry, not only the prefix. A
                                ' repeated prefix makes Dictionary.Add throw, which the catch
                                ' logs, skipping the grouping flag.
                                Case Str.StartsWith("1:")
                                    明細種類Dic.Add("工事", Str.Replace("1:", ""))
                                    Me.CheckBox_明細種類_工事.Content = Str.Replace("1:", "")
                                Case Str.StartsWith("2:")
                                    明細種類Dic.Add("種目", Str.Replace("2:", ""))
                                    Me.CheckBox_明細種類_種目.Content = Str.Replace("2:", "")
                                Case Str.StartsWith("3:")
                                    明細種類Dic.Add("科目", Str.Replace("3:", ""))
                                    Me.CheckBox_明細種類_科目.Content = Str.Replace("3:", "")
                                Case Str.StartsWith("4:")
                                    明細種類Dic.Add("中科目", Str.Replace("4:", ""))
                                    Me.CheckBox_明細種類_中科目.Content = Str.Replace("4:", "")
                                Case Str.StartsWith("5:")
                                    明細種類Dic.Add("細目", Str.Replace("5:", ""))
                                    Me.CheckBox_明細種類_細目.Content = Str.Replace("5:", "")
                                Case Str.StartsWith("6:")
                                    明細種類Dic.Add("別紙明細", Str.Replace("6:", ""))
                                    Me.CheckBox_明細種類_別紙明細.Content = Str.Replace("6:", "")
                                Case Str.StartsWith("7:")
                                    明細種類Dic.Add("代価表", Str.Replace("7:", ""))
                                    Me.CheckBox_明細種類_代価表.Content = Str.Replace("7:", "")
                            End Select
                        Next
                        If 明細種類Dic.Count > 0 Then
                            For Each dr In _DataViewSourceALL
                                ' Rows whose 明細種類 equals one of the fixed kind names take the
                                ' configured label. Once renamed, a row is not matched again
                                ' unless its label is itself a kind name.
                                If 明細種類Dic.ContainsKey(dr.明細種類) Then
                                    dr.明細種類 = 明細種類Dic(dr.明細種類)
                                End If
                            Next
                        End If
                    End If
                Else
                    ' Turning the feature off only unchecks the box; the sort path and any row
                    ' labels already renamed stay as they are.
                    CheckBoxMeisaiSyuriEnable.IsChecked = False
                End If
                Dim 明細のグループ化 As String = skStringD.Get_dicserializeValue(_パラメータセンター設定, "直工機能設定", "明細のグループ化条件")
                ' Three values turn on grouping by 付替 code only.
                If 明細のグループ化 = "有効にする" OrElse 明細のグループ化 = "有効" OrElse 明細のグループ化 = "付替コードの一致のみ" Then
                    _blnSekoPTukekaeCodeOnly = True
                End If

            Catch ex As Exception
                ' Both sinks get the full exception text as a warning with event id 1.
                App_Properties.myEventlog?.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
                App_Properties.myFileLog?.Append(ex.ToString, EventLogEntryType.Warning, 1)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Used when the window is started without a host: the mode comes from a Yes/No prompt, and
    ''' paths and numbers are fixed.
    ''' </summary>
    Public Sub New()


        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        _GakusyuSaveDirectoryPath = ""

        _wT_ItiranhyoList_LinkMoto = Nothing

        Dim vm As New DORVEVIA.Sentaku.ItiranhyoListViewModel
        Me.DataContext = vm 'データグリッドのバインド有りForm

        _DataViewSourceALL = vm._viewSource

        Dim istr As String = ""
        ' Yes, the default button, gives 一覧表表示. No or closing the box gives リンク先設定.
        Select Case System.Windows.MessageBox.Show("一覧表表示 ですか　リンク先設定ですか", "Mode", MessageBoxButton.YesNo,
                           MessageBoxImage.Question, MessageBoxResult.Yes)
            Case MessageBoxResult.Yes
                _Mode = "一覧表表示"
                _SekkeisyoMdbPath = "c:\ctwork\ct設計書.mdb"
                _mdbpath = "c:\ct\作業\ct作業.mdb"
                _SekkeisyoNo = 1
                _SekisanNo = 0
                _MeisaiNo = 0
                _SekkeisyoMei = "設計書名称無し"

                ' Option string for ModeChange, built from panel, section and line-break markers,
                ' "[項目]" item separators and ";key=value" settings for the title, check boxes and
                ' buttons.
                istr = "[パネルタブ]" & vbTab & "[パネルタブ]基本デザイン[セクションタブ]" & vbTab & _
                 "[セクションタブ];FontName=ＭＳ Ｐゴシック;FontSize= 11;title=一覧表;chkSetumei=False" & _
                 ";chkSyosai=true;SyosaiText=詳細設定(細かく検索・選択したいときはチェックしてください。);chkChokkou=true;chkKyoutuukasetuhi=true" & _
                 ";chkUtiwake=true;chkTankahyou=true;chkTokutan=true;chkKikaiUnten=true;chkKiso=true;chkSonryou=true" & _
                 ";chkCopyALL=true;chkLinkALL=true;" & _
                 "[セクション改行]" & vbCrLf & _
                 "[セクション改行]説明[セクションタブ]" & vbTab & _
                 "[セクションタブ];index=00;text=■説明を記述[項目]index=01;text=説明の詳細[項目]index=1;text=明細種別を選択⇒;ToolTip=直工明細、共通仮設費積上げ明細を選択します。[項目]index=2;text=区分の選択⇒;ToolTip=[項目]" &
                 ";index=3;text=操作を選択　⇒;ToolTip=説明を記述3" & _
                 "[セクション改行]" & vbCrLf & _
                 "[セクション改行]ボタン[セクションタブ]" & vbTab & _
                 "[セクションタブ];text=OK;width=100;value=jump;ToolTip=OK[項目];text=キャンセル;value=中止;ToolTip=中止して元の画面に戻ります。" & _
                    "[項目]text=出力"
            Case Else
                ' This branch leaves _SekkeisyoMdbPath and _SekkeisyoMei unset.
                _Mode = "リンク先設定"
                _mdbpath = "c:\ct\作業\ct作業.mdb"
                _SekkeisyoNo = 1
                _SekisanNo = 0
                _MeisaiNo = 0

                istr = "[パネルタブ]" & vbTab & "[パネルタブ]基本デザイン[セクションタブ]" & vbTab & _
                 "[セクションタブ];FontName=ＭＳ Ｐゴシック;FontSize= 11;title=検索・ジャンプ;chkSetumei=False" & _
                 ";chkSyosai=true;chkSyosaiText=詳細設定(細かく検索・選択したいときはチェックしてください。);chkChokkou=true;chkKyoutuukasetuhi=true" & _
                 ";chkUtiwake=true;chkTankahyou=true;chkTokutan=true;chkKikaiUnten=true;chkKiso=true;chkSonryou=true" & _
                 ";chkCopyALL=true;chkLinkALL=true;" & _
                "[セクション改行]" & vbCrLf & _
                "[セクション改行]説明[セクションタブ]" & vbTab & _
                "[セクションタブ];index=00;text=■現在編集中の明細に、「リンク」または「コピー」する明細を選択します。[項目]index=01;text=【リンク】今後この明細の発注者コードと同じ明細は、1つの単価表として管理され、どの明細で変更された場合も、\n　　　　　リンクされた明細に反映されます。\n【コピー】明細の内容が、他の同じ発注者コードの明細に複写されますが、これらは別々の明細として管理されます。\n　　　　　コピーされた1つの明細を変更しても、その結果が他のコピー先の明細に反映されることはありません。;ToolTip=[項目]index=1;text=明細種別を選択⇒;ToolTip=直工明細、共通仮設費積上げ明細を選択します。[項目]index=2;text=区分の選択⇒;ToolTip=[項目]" & _
                ";index=3;text=操作を選択　⇒;ToolTip=説明を記述3" & _
                "[セクション改行]" & vbCrLf & _
                "[セクション改行]ボタン[セクションタブ]" & vbTab & _
                "[セクションタブ];text=OK;width=100;value=OK;ToolTip=OK[項目]" & _
                "text=中止;value=キャンセル;ToolTip=中止[項目]" & _
                  "text=リンク;value=link;ToolTip=今後この明細の発注者コードと同じ明細は、1つの単価表として管理され、\nどの明細で変更された場合も、リンクされた明細に反映されます。[項目]" & _
                "text=コピー;width=100;value=copy;ToolTip=明細の内容が、他の同じ発注者コードの明細に複写されますが、これらは別々の明細として管理されます。\nコピーされた1つの明細を変更しても、その結果が他のコピー先の明細に反映されることはありません。[項目];text=ヘルプ;value=http://msdn.microsoft.com/ja-jp/library/system.windows.controls.textblock.fontsize(v=vs.95).aspx"
        End Select

        Me.Icon = system_ico()

        ' No keyword is passed in this path.
        ModeChange(istr, "") 'Mode読み込み

        区分ImageColumn.CanUserSort = True
        Me.区分ImageColumn.SortMemberPath = "区分アイコン記号"

        ' CanPrintOutExecute decides when printing is allowed. Because the button's Command is the
        ' same command, its enabled state follows that check.
        Dim prcom As New CommandBinding(PrintOutCommand, AddressOf PrintOutCommandExecute, AddressOf CanPrintOutExecute)
        Me.CommandBindings.Add(prcom)
        btnOutPut.Command = PrintOutCommand '[ctrl] + [P] キーによるコマンド実行（印刷プレビューの起動）

    End Sub

    ''' <summary>
    ''' Host-driven constructor. Each setting comes from gdicPrm through skDic.ValueGet, whose third
    ''' argument is the default used for that key.
    ''' </summary>
    Sub New(ByVal ViewSource As IEnumerable(Of T_ItiranhyoList), gdicPrm As Dictionary(Of String, Object))

        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()
            '' InitializeComponent() 呼び出しの後で初期化を追加します。

            _GakusyuSaveDirectoryPath = ""

            _wT_ItiranhyoList_LinkMoto = Nothing

            _Mode = skDic.ValueGet(gdicPrm, "mode", "")

            ' These two modes drop alternating row colours and show all grid lines.
            Select Case _Mode
                Case "歩掛調整", MODE_単価契約リンク一覧
                    Me.ItiranDataGrid.AlternatingRowBackground = Nothing '1行おきに背景色を設定
                    Me.ItiranDataGrid.GridLinesVisibility = DataGridGridLinesVisibility.All
            End Select
        ' TryParse turns a non-numeric prokubu into 0. The CInt and CStr conversions below throw
        ' on values they cannot convert.
        If Not Integer.TryParse(CStr(skDic.ValueGet(gdicPrm, "prokubu", 0)), _Prokubu) Then
            _Prokubu = 0
        End If
        ' ProMode falls back to 2, not 0.
        _Program_Mode = CInt(skDic.ValueGet(gdicPrm, "ProMode", 2))
        _SekkeisyoNo = CInt(skDic.ValueGet(gdicPrm, "sekkeisyono", 0))
        _SekisanNo = CInt(skDic.ValueGet(gdicPrm, "sekisanno", 0))
        _MeisaiNo = CInt(skDic.ValueGet(gdicPrm, "meisaino", 0))
        _mdbpath = CStr(skDic.ValueGet(gdicPrm, "data", ""))
        _SekkeisyoMei = CStr(skDic.ValueGet(gdicPrm, "sekkeisyomei", "設計書名称無し"))

        _SekkeisyoMdbPath = CStr(skDic.ValueGet(gdicPrm, "sekkeisyodata", ""))
        _TanoSekkeisyoNo = CInt(skDic.ValueGet(gdicPrm, "tanosekkeisyono", 0))
        _TanoSekisanNo = CInt(skDic.ValueGet(gdicPrm, "tanosekisanno", 0))
        _Tanomdbpath = CStr(skDic.ValueGet(gdicPrm, "tanodata", ""))
        _TanoSekkeisyoMei = CStr(skDic.ValueGet(gdicPrm, "tanosekkeisyomei", "設計書名称無し"))
        _SelectedIndex = CInt(skDic.ValueGet(gdicPrm, "selectedindex", 0))
        _FukusuuSelectedIndex = CInt(skDic.ValueGet(gdicPrm, "fukusuuselectedindex", 0))
        skDic.ValueGet(gdicPrm, "fukusuuselectedindex", 0)

        ' The 付替 code grouping check box is hidden whenever the window is built this way.
        chkGroupTukekaeCode.Visibility = Visibility.Collapsed
        Dim vm As New ItiranhyoListViewModel(_Mode, ViewSource) 'データグリッドのバインド有りForm
        Me.DataContext = vm
        _DataViewSourceALL = vm._viewSource

        Me.Icon = system_ico()

        Dim sentakukeyword As String = CStr(skDic.ValueGet(gdicPrm, "sentakukeyword", ""))
        Dim チェック入り时字句 As String = CStr(skDic.ValueGet(gdicPrm, "strparams", ""))
        ' Kept in a field and passed with the strparams option string to ModeChange.
        _SentakuKeyWord = sentakukeyword
        ModeChange(チェック入り时字句, sentakukeyword) 'Mode読み込み

        区分ImageColumn.CanUserSort = True
        Me.区分ImageColumn.SortMemberPath = "区分アイコン記号"

        ' Fixed heights for the option area and the detail grid in this layout.
        No2.Height = 30.0
        ' Row 0 of No2 holds the 区分 and 明細種類 check boxes; collapsing row 1 makes No2's height of
        ' 30 match row 0 alone.
        No2.RowDefinitions(1).Height = New GridLength(0)
        grdSyosai.Height = 100.0

        Dim prcom As New CommandBinding(PrintOutCommand, AddressOf PrintOutCommandExecute, AddressOf CanPrintOutExecute)
        Me.CommandBindings.Add(prcom)
        btnOutPut.Command = PrintOutCommand '[ctrl] + [P] キーによるコマンド実行（印刷プレビューの起動）


        Select Case _Mode
            Case "リンク一覧設定", "リンク一覧選択"
                ' OK starts enabled only when chkLinkALL is checked and there is at least one row.
                If chkLinkALL.IsChecked = True AndAlso Not _DataViewSourceALL Is Nothing AndAlso _DataViewSourceALL.Count > 0 Then
                    btnOK.IsEnabled = True
                Else
                    btnOK.IsEnabled = False
                End If
                For Each rb As T_ItiranhyoList In _DataViewSourceALL
                    ' Removing before adding leaves exactly one subscription per row even if one
                    ' already existed. RemoveHandler without a prior subscription does nothing.
                    RemoveHandler rb.PropertyChanged, AddressOf T_ItiranhyoList_PropertyChanged
                    AddHandler rb.PropertyChanged, AddressOf T_ItiranhyoList_PropertyChanged
                Next
                _blnPropertychangedhandle = True
        End Select

        ' Int32.MinValue marks a missing linkcolor; any other value is read as a Win32 colour
        ' integer.
        Dim intcolor As Integer = CInt(skDic.ValueGet(gdicPrm, "linkcolor", Int32.MinValue))
        Try
            If intcolor <> Int32.MinValue Then
                Dim brush = TryCast(TryFindResource("NormalLinkBrush"), System.Windows.Media.SolidColorBrush)
                If brush Is Nothing = False Then
                    ' FromWin32 reads the low byte as red and returns alpha 255, so 255 gives
                    ' opaque red.
                    Dim color As System.Drawing.Color = System.Drawing.ColorTranslator.FromWin32(intcolor)
                    ' Changing the NormalLinkBrush resource in place recolours everything that
                    ' uses it. A frozen brush throws here, and the empty catch ignores that.
                    brush.Color = System.Windows.Media.Color.FromArgb(color.A, color.R, color.G, color.B)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' This is raised from inside InitializeComponent, after the field initializers but before the
    ''' rest of the constructor body. Without an SkProtection_GI in Application.Current.Properties("protect")
    ''' (the program started on its own) the buttons are greyed as for ProKihon other than 1.
    ''' </summary>
    Private Sub Window_Initialized(sender As Object, e As EventArgs)
     
        ' Applies when no protection object was found or ProKihon is anything but 1.
        If Global_Protect Is Nothing OrElse Global_Protect.ProKihon <> 1 Then

            ' Only the background changes to the same light grey on seven buttons; this handler
            ' does not touch IsEnabled.
            Me.btnLink.Background = DirectCast((New BrushConverter().ConvertFromString("#FFDDDDDD")), Brush)
            Me.btnCopy.Background = DirectCast((New BrushConverter().ConvertFromString("#FFDDDDDD")), Brush)
            Me.btnJump.Background = DirectCast((New BrushConverter().ConvertFromString("#FFDDDDDD")), Brush)
            Me.btnOK.Background = DirectCast((New BrushConverter().ConvertFromString("#FFDDDDDD")), Brush)
            Me.btnStop.Background = DirectCast((New BrushConverter().ConvertFromString("#FFDDDDDD")), Brush)
            Me.btnOutPut.Background = DirectCast((New BrushConverter().ConvertFromString("#FFDDDDDD")), Brush)
            Me.btnHelp.Background = DirectCast((New BrushConverter().ConvertFromString("#FFDDDDDD")), Brush)

        End If

    End Sub
    Private Sub StartUp()

    End Sub

End Class
