' A WPF attached behavior that turns a TextBox into a numeric-only field. Setting
' AllowInputOnlyNumeric to True hooks three handlers onto the box. The focus handlers switch the
' input method off while the box has focus and restore it afterwards. The key handler lets digits
' through only if the resulting text stays within MinValue, MaxValue and the SyosuKeta limit on
' characters after a period. It also allows one period, a leading minus, editing keys and arrows,
' makes Enter push the binding to its source, and swallows every other key.
Imports System.Windows.Controls
Imports System.Windows
Imports System.Windows.Data
Imports System.Windows.Input

Public Class NumericOnlyInputTextBoxBehavior

    ''' <summary>
    ''' Holds the input method state saved on GotFocus and restored on LostFocus; it is one shared
    ''' field for every attached TextBox, so it only ever holds the state from the most recent
    ''' focus.
    ''' </summary>
    Private Shared _imemode As Windows.Input.InputMethodState

    ''' <summary>
    ''' When MaxValue and MinValue are unset, they default to the Decimal extremes, so the range
    ''' checks in the key handler accept any value.
    ''' </summary>
    Public Shared ReadOnly MaxValueProperty As DependencyProperty =
        DependencyProperty.RegisterAttached("MaxValue",
                                            GetType(Decimal), GetType(NumericOnlyInputTextBoxBehavior),
                                            New PropertyMetadata(Decimal.MaxValue))

    Public Shared ReadOnly MinValueProperty As DependencyProperty =
        DependencyProperty.RegisterAttached("MinValue",
                                            GetType(Decimal), GetType(NumericOnlyInputTextBoxBehavior),
                                            New PropertyMetadata(Decimal.MinValue))
    ''' <summary>
    ''' Registered without metadata, so its unset value is 0, and then any digit typed after a
    ''' period is refused.
    ''' </summary>
    Public Shared ReadOnly SyosuKetaProperty As DependencyProperty =
        DependencyProperty.RegisterAttached("SyosuKeta",
                                            GetType(UInt16), GetType(NumericOnlyInputTextBoxBehavior))

    ''' <summary>
    ''' Only a change of this value wires or unwires the handlers; there is no other entry point
    ''' into the behavior.
    ''' </summary>
    Public Shared ReadOnly AllowInputOnlyNumericProperty As DependencyProperty =
        DependencyProperty.RegisterAttached("AllowInputOnlyNumeric",
                                            GetType(Boolean), GetType(NumericOnlyInputTextBoxBehavior),
                                            New UIPropertyMetadata(
                                                False, AddressOf OnAllowInputOnlyNumericPropertyChanged))

    Public Shared Sub SetAllowInputOnlyNumeric(ByVal element As UIElement, ByVal value As Boolean)
        element.SetValue(AllowInputOnlyNumericProperty, value)
    End Sub

    Public Shared Function GetAllowInputOnlyNumeric(ByVal element As UIElement) As Boolean
        Return CType(element.GetValue(AllowInputOnlyNumericProperty), Boolean)
    End Function

    ''' <summary>
    ''' Handlers are removed before being added so that setting True twice does not subscribe twice;
    ''' setting False leaves them removed, and elements that are not TextBoxes are ignored.
    ''' </summary>
    Private Shared Sub OnAllowInputOnlyNumericPropertyChanged(
        ByVal dpObj As DependencyObject, ByVal e As DependencyPropertyChangedEventArgs)

        Dim txt = TryCast(dpObj, TextBox)
        If txt Is Nothing Then Return

        RemoveHandler txt.PreviewKeyDown, AddressOf TextBox_PreviewKeyDown
        RemoveHandler txt.GotFocus, AddressOf TextBox_GotFocus
        RemoveHandler txt.LostFocus, AddressOf TextBox_LostFocus

        If CType(e.NewValue, Boolean) Then

            AddHandler txt.PreviewKeyDown, AddressOf TextBox_PreviewKeyDown
            AddHandler txt.GotFocus, AddressOf TextBox_GotFocus
            AddHandler txt.LostFocus, AddressOf TextBox_LostFocus
        End If
    End Sub

    ''' <summary>
    ''' Records the current state before forcing the input method Off, so the matching LostFocus can
    ''' put it back.
    ''' </summary>
    Private Shared Sub TextBox_GotFocus(ByVal sender As Object, ByVal e As RoutedEventArgs)
        '↑日本語入力を無効化
        _imemode = InputMethod.Current.ImeState
        If InputMethod.Current.ImeState <> InputMethodState.Off Then
            InputMethod.Current.ImeState = InputMethodState.Off
        End If
    End Sub

    ''' <summary>
    ''' Restores whatever GotFocus saved, whether or not GotFocus actually changed it.
    ''' </summary>
    Private Shared Sub TextBox_LostFocus(ByVal sender As Object, ByVal e As RoutedEventArgs)
        '↑日本語入力を復活
        InputMethod.Current.ImeState = _imemode
    End Sub

    Public Shared Sub SetMaxValue(ByVal element As UIElement, ByVal value As Decimal)
        element.SetValue(MaxValueProperty, value)
    End Sub

    Public Shared Function GetMaxValue(ByVal element As UIElement) As Decimal
        Return CType(element.GetValue(MaxValueProperty), Decimal)
    End Function

    Public Shared Sub SetMinValue(ByVal element As UIElement, ByVal value As Decimal)
        element.SetValue(MinValueProperty, value)
    End Sub

    Public Shared Function GetMinValue(ByVal element As UIElement) As Decimal
        Return CType(element.GetValue(MinValueProperty), Decimal)
    End Function

    Public Shared Sub SetSyosuKeta(ByVal element As UIElement, ByVal value As UInt16)
        element.SetValue(SyosuKetaProperty, value)
    End Sub

    Public Shared Function GetSyosuKeta(ByVal element As UIElement) As UInt16
        Return CType(element.GetValue(SyosuKetaProperty), UShort)
    End Function

    ''' <summary>
    ''' Runs before the TextBox inserts the character, so setting Handled to True is what rejects a
    ''' key; leaving it False lets the TextBox's own input do the insertion.
    ''' </summary>
    Private Shared Sub TextBox_PreviewKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim textbox = TryCast(sender, TextBox)
        If textbox Is Nothing Then Return

        '数字キーの場合
        If (Key.D0 <= e.Key AndAlso e.Key <= Key.D9) OrElse
                (Key.NumPad0 <= e.Key AndAlso e.Key <= Key.NumPad9) Then 'テンキーが使えるように変更
            ' A digit with Shift, Ctrl or Alt held is rejected outright and never reaches the
            ' range checks.
            If e.KeyboardDevice.Modifiers = ModifierKeys.None Then
                e.Handled = False
            Else
                e.Handled = True
            End If

            '以降のキー入力は行わせない
            If e.Handled Then Return

            ' Maps both the top-row and numpad keys to the same character, so the prospective text
            ' can be built the same way for either.
            Dim newChar As String
            Select Case e.Key
                Case Key.D0, Key.NumPad0 : newChar = "0"
                Case Key.D1, Key.NumPad1 : newChar = "1"
                Case Key.D2, Key.NumPad2 : newChar = "2"
                Case Key.D3, Key.NumPad3 : newChar = "3"
                Case Key.D4, Key.NumPad4 : newChar = "4"
                Case Key.D5, Key.NumPad5 : newChar = "5"
                Case Key.D6, Key.NumPad6 : newChar = "6"
                Case Key.D7, Key.NumPad7 : newChar = "7"
                Case Key.D8, Key.NumPad8 : newChar = "8"
                Case Key.D9, Key.NumPad9 : newChar = "9"
                Case Else : newChar = ""
            End Select
            '現在のカーソル挿入位置を取得
            Dim pos As Integer = textbox.SelectionStart
            '今回入る文字を挿入して
            Dim lastText As String
            Dim newText As String
            ' Builds the text as it would read after the keystroke: any selection is removed at
            ' SelectionStart and the digit is inserted there. For example, with "123" and "2"
            ' selected, pressing 9 gives "13" and then "193".
            If String.IsNullOrEmpty(textbox.SelectedText) Then
                lastText = textbox.Text
            Else
                lastText = textbox.Text.Remove(pos, textbox.SelectedText.Length)
            End If
            newText = lastText.Insert(pos, newChar)
            '∴テキストが入った後のテキストボックスのテキストが取得できる
            '後は今回挿入後の文字列をいつも通り検証するのみ
            Dim newValue As Decimal = CDec(newText)

            '20191216 入力可能な範囲を制限する ここから
            Dim max As Decimal? = GetMaxValue(CType(sender, UIElement))
            ' Either bound being crossed sets Handled, which blocks the digit; if no check fails,
            ' Handled stays False and the key goes through.
            If max IsNot Nothing Then
                If newValue > max Then
                    e.Handled = True
                End If
            End If

            Dim min As Decimal? = GetMinValue(CType(sender, UIElement))
            If min IsNot Nothing Then
                If newValue < min Then
                    e.Handled = True
                End If
            End If

            Dim SyosuKeta As UInt16 = GetSyosuKeta(CType(sender, UIElement))
            If newText.Contains(".") Then
                ' Counts the characters after the first period. For example, with "12.3", the
                ' caret at the end and SyosuKeta 1, pressing 4 gives "12.34", and 5 - (2 + 1) = 2
                ' > 1, so the key is blocked.
                If (newText.Length - (newText.IndexOf(".") + 1) > SyosuKeta) Then
                    e.Handled = True
                    Exit Sub
                End If
            End If
            '20191216 ここまで
        ElseIf e.Key = Key.Delete OrElse e.Key = Key.Back Then
            'Back Delete Deleteキーの場合
            e.Handled = False
            ' Deletion is never checked against the range or digit limits.
            Exit Sub
        ElseIf e.Key = Key.OemPeriod OrElse e.Key = Key.Decimal Then
            'ピリオドの場合(テンキー使用できるように対応)
            If textbox.Text.Contains(".") Then
                ' A second period is allowed only when the whole text is selected, because typing
                ' then replaces the existing one.
                If textbox.SelectedText = textbox.Text Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
                Exit Sub
            End If

            e.Handled = False
            Exit Sub
        ElseIf e.Key = Key.OemMinus OrElse e.Key = Key.Subtract Then
            'マイナスの場合(テンキー使用できるように対応)
            If String.IsNullOrEmpty(textbox.Text) Then
                e.Handled = False
                Exit Sub
            End If

            ' A minus is accepted only into an empty box or over a full selection, so it can only
            ' end up as the first character.
            If textbox.SelectedText = textbox.Text Then
                e.Handled = False
            Else
                e.Handled = True
            End If
            Exit Sub
        ElseIf e.Key = Key.Enter OrElse e.Key = Key.Return Then
            '20191215ここから
            'Enterキーを押したらバインディング解決するようにする
            e.Handled = False
            Dim exp As BindingExpression = textbox.GetBindingExpression(TextBox.TextProperty)
            If exp IsNot Nothing Then
                ' The source is updated only when the binding's validation rules pass; otherwise
                ' the text stays unsent until the binding's normal update trigger fires.
                If exp.ValidateWithoutUpdate Then
                    exp.UpdateSource()
                End If
            End If
            '20191215ここまで
        ElseIf Key.Left <= e.Key AndAlso e.Key <= Key.Down Then
            '矢印キーの場合
            e.Handled = False
        ElseIf e.Key = Key.ImeProcessed Then
            '全角入力に切り替わろうとした場合
            e.Handled = True
        ElseIf e.Key = Key.Apps Then
            '2023/1/12追加。データグリッドのコンテキストメニュー表示対応
            '無処理
        Else
            '上記以外のキーは無効化している
            e.Handled = True
        End If
    End Sub

End Class
