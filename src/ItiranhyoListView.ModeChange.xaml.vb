' Sets up the list window for the mode held in _Mode. It first collapses a fixed set of buttons,
' numbered images and help texts, then shows or hides the filter check boxes according to which
' detail types and categories occur in the full row source, and then applies the layout for that
' mode. Next it splits the parameter string into sections. A design section restores the title,
' the check states and the fonts, while explanation and button sections are passed item by item to
' helper methods. A final per-mode pass settles the select-all link state, and the detail-mode
' handler runs last so it sees the final check box value.
Imports System.Windows
Imports System.Windows.Controls

Imports DORVEVIA.Sekisan.SekisanViewModel
Imports SkClasses.Common
Imports SkClasses.WPF.Common
Imports SkClasses.WPF.Search
Imports H2Classes.Model
Imports H2Classes.ViewModel
Imports H2Classes.Model.Common
Imports SkClasses.WPF.Event
Imports System.ComponentModel.DataAnnotations
Imports FX
Imports H2Classes
Imports SkClasses.WPF.Calculator

Imports System.Windows.Controls.Primitives
Imports System.Windows.Media
Imports SkClasses.WPF.Design

Partial Public Class ItiranhyoListView
    Inherits System.Windows.Window
    Implements IDisposable

    ''' <summary>
    ''' The steps run in a fixed order: baseline reset, data-driven visibility, mode layout,
    ''' parameter sections, final overrides, then syosaiModeChange. When two steps touch the same
    ''' control, the later step wins.
    ''' </summary>
    Private Sub ModeChange(strParams As String, sentakuKeyword As String)
        ' Every mode starts from this collapsed baseline. A control collapsed here stays hidden
        ' unless a mode case or a helper called below shows it again, as the link list modes do
        ' for imgNumber1 and imgNumber2.
        btnCopy.Visibility = Visibility.Collapsed
        btnLink.Visibility = Visibility.Collapsed
        btnJump.Visibility = Visibility.Collapsed

        btnOK.Visibility = Visibility.Collapsed
        btnStop.Visibility = Visibility.Collapsed
        btnHelp.Visibility = Visibility.Collapsed
        btnOutPut.Visibility = Visibility.Collapsed

        imgNumber1.Visibility = Visibility.Collapsed
        imgNumber2.Visibility = Visibility.Collapsed
        imgNumber3.Visibility = Visibility.Collapsed
        imgNumber3_2.Visibility = Visibility.Collapsed

        imgHelp1.Visibility = Visibility.Collapsed
        imgHelp2.Visibility = Visibility.Collapsed
        imgHelp3.Visibility = Visibility.Collapsed

        TextBlock_Setumei00.Visibility = Visibility.Collapsed
        chkSetumei.Visibility = Visibility.Collapsed

        ' skString is used only to read named values out of a section through PrmGet. The three
        ' flags record which optional categories exist in the data. They are set only in the
        ' link-setting modes and read only by the matching branch of the design section, so in
        ' other modes they stay False.
        Dim skString As New SkClasses.Common.SkStringMath.SkStringData
        Dim i As Integer = 0
        Dim blnKiso As Boolean = False
        Dim blnKikaiUnten As Boolean = False
        Dim blnSonryou As Boolean = False

        '工事有り
        If _DataViewSourceALL.Where(Function(c) c.明細種類 = "工事").Count > 0 Or i = 1 Then
            ' Each detail-type check box appears only if at least one row of the full source
            ' carries that type. For example, a source with no 種目 rows hides the 種目 filter. The
            ' same test repeats for every detail type below.
            CheckBox_明細種類_工事.Visibility = Visibility.Visible
        Else
            CheckBox_明細種類_工事.Visibility = Visibility.Collapsed
        End If
        '種目有り
        If _DataViewSourceALL.Where(Function(c) c.明細種類 = "種目").Count > 0 Or i = 1 Then
            CheckBox_明細種類_種目.Visibility = Visibility.Visible
        Else
            CheckBox_明細種類_種目.Visibility = Visibility.Collapsed
        End If
        '科目有り
        If _DataViewSourceALL.Where(Function(c) c.明細種類 = "科目").Count > 0 Or i = 1 Then
            CheckBox_明細種類_科目.Visibility = Visibility.Visible
        Else
            CheckBox_明細種類_科目.Visibility = Visibility.Collapsed
        End If
        '中科目有り
        If _DataViewSourceALL.Where(Function(c) c.明細種類 = "中科目").Count > 0 Or i = 1 Then
            CheckBox_明細種類_中科目.Visibility = Visibility.Visible
        Else
            CheckBox_明細種類_中科目.Visibility = Visibility.Collapsed
        End If
        '細目有り
        If _DataViewSourceALL.Where(Function(c) c.明細種類 = "細目").Count > 0 Or i = 1 Then
            CheckBox_明細種類_細目.Visibility = Visibility.Visible
        Else
            CheckBox_明細種類_細目.Visibility = Visibility.Collapsed
        End If
        '別紙明細有り
        If _DataViewSourceALL.Where(Function(c) c.明細種類 = "別紙明細").Count > 0 Or i = 1 Then
            CheckBox_明細種類_別紙明細.Visibility = Visibility.Visible
        Else
            CheckBox_明細種類_別紙明細.Visibility = Visibility.Collapsed
        End If
        '代価表有り
        If _DataViewSourceALL.Where(Function(c) c.明細種類 = "代価表").Count > 0 Or i = 1 Then
            CheckBox_明細種類_代価表.Visibility = Visibility.Visible
        Else
            CheckBox_明細種類_代価表.Visibility = Visibility.Collapsed
        End If

        ' TryCast yields Nothing when DataContext is missing or holds another type, which is why
        ' every view model write below is guarded by a null check.
        Dim viewModel As ItiranhyoListViewModel = TryCast(Me.DataContext, ItiranhyoListViewModel)

        ' There is no Case Else, so a mode not listed keeps only the baseline and the data-driven
        ' visibility set above.
        Select Case _Mode

            Case "一覧表表示"
                ' Link and jump stay usable only when _SelectedIndex is 0. Otherwise both buttons
                ' are disabled and their images are dimmed to half opacity.
                If _SelectedIndex = 0 Then
                    btnLink.IsEnabled = True
                    imgLink.Opacity = 1
                    btnJump.IsEnabled = True
                    imgJump.Opacity = 1
                Else
                    btnLink.IsEnabled = False
                    imgLink.Opacity = 0.5
                    btnJump.IsEnabled = False
                    imgJump.Opacity = 0.5
                End If
                btnSaiKeisan.Visibility = Visibility.Collapsed

                chkCopyALL.Visibility = Visibility.Collapsed
                chkLinkALL.Visibility = Visibility.Collapsed
                ' The first two grid columns are hidden by position, not by name, so reordering
                ' the columns in the grid changes which ones this hides.
                ItiranDataGrid.Columns(0).Visibility = Visibility.Collapsed
                ItiranDataGrid.Columns(1).Visibility = Visibility.Collapsed

                ' Checked here, and later applied by syosaiModeChange unless a design section
                ' changes it in between.
                chksyosai.IsChecked = True

                If viewModel IsNot Nothing Then
                    viewModel.明細一覧階層ツリー連動 = True
                End If

            Case "リンク先設定", "PDF読込後リンク設定", "リンク設定一覧表"
                btnSaiKeisan.Visibility = Visibility.Collapsed


                '直接仮設施設のタイプ有り
                If _DataViewSourceALL.Where(Function(c) c.階層文字列.Contains("直-") OrElse c.階層文字列 = "直").Count > 0 Or i = 1 Then
                    ' A row counts as the direct type when its hierarchy string is exactly 直 or
                    ' contains 直-. The next test is the exact complement, so with any non-empty
                    ' source at least one of these two check boxes is shown.
                    chkChokkou.Visibility = Visibility.Visible
                Else
                    chkChokkou.Visibility = Visibility.Collapsed
                End If
                '共通仮設費のタイプ有り
                If _DataViewSourceALL.Where(Function(c) c.階層文字列.Contains("直-") = False AndAlso c.階層文字列 <> "直").Count > 0 Or i = 1 Then
                    chkKyoutuukasetuhi.Visibility = Visibility.Visible
                Else
                    chkKyoutuukasetuhi.Visibility = Visibility.Collapsed
                End If
                '内訳表有り
                If _DataViewSourceALL.Where(Function(c) c.区分名 = "内訳表").Count > 0 Or i = 1 Then
                    ' The level combo and its label follow the 内訳表 check box's visibility, so all
                    ' three are hidden together when no row has that category.
                    chkUtiwake.Visibility = Visibility.Visible
                    cmbLevel.Visibility = Visibility.Visible
                    lblUtiwake.Visibility = Visibility.Visible
                Else
                    chkUtiwake.Visibility = Visibility.Collapsed
                    cmbLevel.Visibility = Visibility.Collapsed
                    lblUtiwake.Visibility = Visibility.Collapsed
                End If
                '単価表有り
                If _DataViewSourceALL.Where(Function(c) c.区分名 = "単価表").Count > 0 Or i = 1 Then
                    chkTankahyou.Visibility = Visibility.Visible
                Else
                    chkTankahyou.Visibility = Visibility.Collapsed
                End If
                '施工ﾊﾟｯｹｰｼﾞ有り
                If _DataViewSourceALL.Where(Function(c) c.区分名 = "施工ﾊﾟｯｹｰｼﾞ").Count > 0 Or i = 1 Then
                    chkSekoP.Visibility = Visibility.Visible
                Else
                    chkSekoP.Visibility = Visibility.Collapsed
                End If
                '特別単価表有り
                If _DataViewSourceALL.Where(Function(c) c.区分名 = "特別単価表").Count > 0 Or i = 1 Then
                    chkTokutan.Visibility = Visibility.Visible
                Else
                    chkTokutan.Visibility = Visibility.Collapsed
                End If

                '機械運転有り
                If _DataViewSourceALL.Where(Function(c) c.区分名 = "機械運転").Count > 0 Or i = 1 Then
                    chkKikaiUnten.Visibility = Visibility.Visible
                    ' The flag is kept so the design section below can force this filter on when
                    ' the category exists.
                    blnKikaiUnten = True
                Else
                    chkKikaiUnten.Visibility = Visibility.Collapsed
                    blnKikaiUnten = False
                End If
                '基礎単価有り
                If _DataViewSourceALL.Where(Function(c) c.区分名 = "基礎単価" OrElse c.区分名 = "特殊基礎").Count > 0 OrElse i = 1 Then
                    chkKiso.Visibility = Visibility.Visible
                    blnKiso = True
                Else
                    chkKiso.Visibility = Visibility.Collapsed
                    ' Besides being hidden, the 基礎単価 filter is also unchecked when absent. The
                    ' other absent categories keep whatever check state they had.
                    chkKiso.IsChecked = False
                End If
                '損料単価有り
                If _DataViewSourceALL.Where(Function(c) c.区分名 = "損料単価" OrElse c.区分名 = "特殊損料").Count > 0 OrElse i = 1 Then
                    chkSonryou.Visibility = Visibility.Visible
                    blnSonryou = True
                Else
                    chkSonryou.Visibility = Visibility.Collapsed
                End If
                ' The group row is collapsed to zero height and the detail check box is hidden.
                ' chksyosai is still forced checked later for these modes when a design section is
                ' present.
                RowDefinition_Group.Height = New GridLength(0)
                chksyosai.Visibility = Visibility.Collapsed
                No2.Visibility = Visibility.Collapsed
                Run_全リンクCheckラベル.Text = "2"
                chkLinkGroup.Visibility = Visibility.Collapsed
                If viewModel IsNot Nothing Then
                    viewModel.明細一覧階層ツリー連動 = True
                End If

                ' Calls the select-all link handler directly with placeholder sender and event
                ' arguments. Its logic therefore runs now, before any design section restores
                ' chkLinkALL's saved state.
                chkLinkALL_Click(New Object, New Windows.RoutedEventArgs)

            Case "歩掛調整"
                btnKouji.Visibility = Visibility.Collapsed
                chkUtiwake.Visibility = Visibility.Collapsed
                chkKikaiUnten.Visibility = Visibility.Collapsed
                chkKiso.Visibility = Visibility.Collapsed
                chkSonryou.Visibility = Visibility.Collapsed
                chkLinkGroup.Visibility = Visibility.Collapsed

                No0.Visibility = Visibility.Collapsed
                No3.Visibility = Visibility.Collapsed

                ItiranDataGrid.Columns(0).Visibility = Visibility.Collapsed
                ItiranDataGrid.Columns(1).Visibility = Visibility.Collapsed

                ' OK and stop are relabelled to open the unit-price table and to close. A smaller
                ' font size is set together with the longer OK label.
                btnOK_Text.Text = "単価表開く"
                btnOK_Text.FontSize = 10

                btnStop_Text.Text = "閉じる"

            Case "リンク一覧設定", "リンク一覧選択"
                btnSaiKeisan.Visibility = Visibility.Collapsed
                btnKouji.Visibility = Visibility.Collapsed
                chkUtiwake.Visibility = Visibility.Collapsed
                chkKikaiUnten.Visibility = Visibility.Collapsed
                chkKiso.Visibility = Visibility.Collapsed
                chkSonryou.Visibility = Visibility.Collapsed
                chkLinkGroup.Visibility = Visibility.Collapsed

                No0.Visibility = Visibility.Collapsed
                No3.Visibility = Visibility.Collapsed
                選択1.Visibility = Visibility.Collapsed
                選択2.Visibility = Visibility.Visible
                リンクIDComboBoxColumn.Visibility = Visibility.Visible
                リンクIDComboBoxColumn.DisplayIndex = 1
                リンクグループ.Visibility = Visibility.Collapsed

                If viewModel IsNot Nothing Then
                    viewModel.明細一覧階層ツリー連動 = True
                End If
                ' The numbered guide images and explanation texts collapsed in the baseline are
                ' shown again here with fixed text and a fixed tooltip for the link list modes.
                imgNumber1.Visibility = Visibility.Visible
                imgNumber2.Visibility = Visibility.Visible
                TextBlock_Setumei1.Visibility = Visibility.Visible
                TextBlock_Setumei1.Text = "明細種別を選択⇒"
                TextBlock_Setumei1.ToolTip = "直工明細、共通仮設費積上げ明細を選択します。"
                TextBlock_Setumei2.Visibility = Visibility.Visible
                TextBlock_Setumei2.Text = "区分の選択⇒"

                ' The handler runs before TextBlock_Setumei3 is shown. The final pass near the end
                ' of the method then sets chkLinkALL according to whether the full source has
                ' rows.
                chkLinkALL_Click(New Object, New Windows.RoutedEventArgs)
                TextBlock_Setumei3.Visibility = Visibility.Visible

            Case "リンク一覧表示"
                btnSaiKeisan.Visibility = Visibility.Collapsed
                btnKouji.Visibility = Visibility.Collapsed
                ' In this display mode the category check boxes are shown whatever the data holds,
                ' unlike the link-setting modes, which test for matching rows.
                chkUtiwake.Visibility = Visibility.Visible
                chkKikaiUnten.Visibility = Visibility.Visible
                chkKiso.Visibility = Visibility.Visible
                chkSonryou.Visibility = Visibility.Visible
                chkLinkGroup.Visibility = Visibility.Collapsed

                No0.Visibility = Visibility.Collapsed
                No3.Visibility = Visibility.Collapsed

                選択1.Visibility = Visibility.Collapsed
                選択2.Visibility = Visibility.Visible
                選択2.Header = "解除"

                リンクIDComboBoxColumn.Visibility = Visibility.Visible
                リンクグループ.Visibility = Visibility.Visible

                If viewModel IsNot Nothing Then
                    viewModel.明細一覧階層ツリー連動 = True
                End If
                imgNumber1.Visibility = Visibility.Visible
                imgNumber2.Visibility = Visibility.Visible
                TextBlock_Setumei1.Visibility = Visibility.Visible
                TextBlock_Setumei1.Text = "明細種別を選択⇒"
                TextBlock_Setumei1.ToolTip = "直工明細、共通仮設費積上げ明細を選択します。"
                TextBlock_Setumei2.Visibility = Visibility.Visible
                TextBlock_Setumei2.Text = "区分の選択⇒"

                ' Both select-all boxes are relabelled to clear all, matching the 解除 column
                ' header. The final pass leaves chkLinkALL unchecked in this mode.
                chkLinkALL.Content = "全て解除"
                chkLinkALL2.Content = "全て解除"

            Case MODE_単価契約リンク一覧
                btnKouji.Visibility = Visibility.Collapsed
                chkUtiwake.Visibility = Visibility.Collapsed
                chkKikaiUnten.Visibility = Visibility.Collapsed
                chkKiso.Visibility = Visibility.Collapsed
                chkSonryou.Visibility = Visibility.Collapsed
                chkChokkou.Visibility = Visibility.Collapsed
                chkKyoutuukasetuhi.Visibility = Visibility.Collapsed
                ' The unit-price table filter is pre-checked before the parameter sections are
                ' read.
                chkTankahyou.IsChecked = True
                chkLinkGroup.Visibility = Visibility.Collapsed

                chksyosai.IsChecked = False
                ' Setting the first column of grdSyosai to zero width, together with unchecking
                ' chksyosai above, collapses the detail area for this mode.
                grdSyosai.ColumnDefinitions(0).Width = New GridLength(0)
                No1.Visibility = Visibility.Collapsed
                No0.Visibility = Visibility.Collapsed
                No3.Visibility = Visibility.Collapsed
                No2.Visibility = Visibility.Collapsed

                ItiranDataGrid.Columns(0).Visibility = Visibility.Collapsed
                ItiranDataGrid.Columns(1).Visibility = Visibility.Collapsed

                btnOK_Text.Text = "単価表開く"
                btnOK_Text.FontSize = 10
                btnStop_Text.Text = "閉じる"

                親コードDataGridColumn.Visibility = Visibility.Collapsed
                付替コードColumn.Visibility = Visibility.Collapsed
                階層文字列Column.Visibility = Visibility.Collapsed
                条件DataGridColumn.Visibility = Visibility.Collapsed

                If viewModel IsNot Nothing Then
                    ' Tree linking is switched off, the hierarchy panel's column is set to zero
                    ' width and its splitter is disabled, so the panel cannot be dragged back
                    ' open.
                    viewModel.明細一覧階層ツリー連動 = False
                End If
                ColumnDefinition_MeisaiKaiso.Width = New GridLength(0)
                GridSplitter_MeisaiKaiso.IsEnabled = False

        End Select

        ' Sections are separated by a marker, a CRLF and the marker again. Parsing happens only
        ' when this yields more than two pieces. A string with two separators gives three pieces
        ' and is read; a string with one separator gives two pieces and is ignored entirely, as is
        ' an empty string.
        Dim strKiso() As String = Split(strParams, "[セクション改行]" + vbCrLf + "[セクション改行]")
        If strKiso.Length > 2 Then
            For Each s As String In strKiso
                ' A section is classified by the first keyword it contains, checked in the order
                ' 基本デザイン, 説明, ボタン. A design section that also mentions ボタン is therefore treated
                ' only as design.
                If s.IndexOf("基本デザイン") > -1 Then
                    Me.Title = skString.PrmGet(s, "title")
                    ' Each ModeChange_Cbx call receives the whole section plus one check box.
                    ' chkSetumei is handled before chksyosai, and chksyosai's caption is replaced
                    ' only when chksyosaiText is non-empty.
                    ModeChange_Cbx(s, chkSetumei)
                    If LCase(skString.PrmGet(s, "chkSetumei")) = LCase("False") Then
                    End If
                    If LCase(skString.PrmGet(s, "chksyosaiText")) <> "" Then
                        chksyosai.Content = skString.PrmGet(s, "chksyosaiText")
                    End If
                    ModeChange_Cbx(s, chksyosai)
                    ModeChange_Cbx(s, chkChokkou)
                    ModeChange_Cbx(s, chkKyoutuukasetuhi)
                    ModeChange_Cbx(s, chkUtiwake)
                    ModeChange_Cbx(s, chkTankahyou)
                    ModeChange_Cbx(s, chkTokutan)
                    ModeChange_Cbx(s, chkKikaiUnten)
                    ModeChange_Cbx(s, chkKiso)
                    ModeChange_Cbx(s, chkSonryou)
                    ModeChange_Cbx(s, chkCopyALL)
                    ModeChange_Cbx(s, chkLinkALL)

                    ' In the link-setting modes these overrides run after the saved states have
                    ' been restored.
                    If _Mode = "リンク先設定" OrElse _Mode = "PDF読込後リンク設定" OrElse _Mode = "リンク設定一覧表" Then
                        '機械運転のタイプ有り
                        If blnKikaiUnten = True Then
                            ' A category found in the data is forced checked, so a saved unchecked
                            ' state never survives for it. The test compares with False, so an
                            ' indeterminate state fails the test and is left as it is.
                            If chkKikaiUnten.IsChecked = Not True Then
                                chkKikaiUnten.IsChecked = True
                            End If
                        End If
                        '基礎単価のタイプ有り
                        If blnKiso = True Then
                            If chkKiso.IsChecked = Not True Then
                                chkKiso.IsChecked = True
                            End If
                        End If
                        '損料単価のタイプ有り
                        If blnSonryou = True Then
                            If chkSonryou.IsChecked = Not True Then
                                chkSonryou.IsChecked = True
                            End If
                        End If

                        ' The detail check box is forced on in these modes, whatever value the
                        ' design section restored.
                        chksyosai.IsChecked = True
                    End If

                    ' A non-empty font name is applied to both explanation texts and to the grid
                    ' together.
                    If LCase(skString.PrmGet(s, "FontName")) <> "" Then
                        TextBlock_Setumei00.FontFamily = New FontFamily(skString.PrmGet(s, "FontName"))
                        TextBlock_Setumei01.FontFamily = New FontFamily(skString.PrmGet(s, "FontName"))
                        ItiranDataGrid.FontFamily = New FontFamily(skString.PrmGet(s, "FontName"))
                    End If
                    Dim fsc As FontSizeConverter = New FontSizeConverter
                    If LCase(skString.PrmGet(s, "FontSize")) <> "" Then
                        ' The size is read as points. For example, a value of 9 becomes 9pt, which
                        ' FontSizeConverter turns into 12 device-independent units (9 × 96 / 72).
                        TextBlock_Setumei00.FontSize = CDbl(fsc.ConvertFromString(skString.PrmGet(s, "FontSize") & "pt"))
                        TextBlock_Setumei01.FontSize = CDbl(fsc.ConvertFromString(skString.PrmGet(s, "FontSize") & "pt"))
                        ItiranDataGrid.FontSize = CDbl(fsc.ConvertFromString(skString.PrmGet(s, "FontSize") & "pt"))
                    End If

                ElseIf s.IndexOf("説明") > -1 Then
                    ' Explanation and button sections hold items separated by [項目]. Each piece is
                    ' handed on separately, including any text before the first marker.
                    Dim strArr() As String = Split(s, "[項目]")
                    For Each ss As String In strArr
                        ModeChange_Setumei(ss)
                    Next
                ElseIf s.IndexOf("ボタン") > -1 Then
                    Dim strArr() As String = Split(s, "[項目]")
                    For Each ss As String In strArr
                        ModeChange_Button(ss)
                    Next
                End If

            Next
        End If

        ' This pass runs after the parameter sections, so it overrides any saved chkLinkALL state.
        ' In the display mode chkLinkALL is cleared; in the setting and select modes it is checked
        ' only when the full source exists and has at least one row.
        Select Case _Mode
            Case "リンク一覧表示"
                chkLinkALL.IsChecked = False

            Case "リンク一覧設定", "リンク一覧選択"
                If _DataViewSourceALL IsNot Nothing AndAlso _DataViewSourceALL.Count > 0 Then
                    chkLinkALL.IsChecked = True
                Else
                    chkLinkALL.IsChecked = False
                End If
        End Select

        ' Runs last so it receives the settled nullable value of chksyosai after the mode cases,
        ' the design section and the forced overrides have all been applied.
        syosaiModeChange(chksyosai.IsChecked)

    End Sub

End Class
