' Stand-in for the maker's SkClasses.WPF.Calculator.CalculatorWindow (not to be had): a calculator
' dialog. The user types or clicks a formula (+ - × ÷ and parentheses); "=" works it out, OK works it
' out, rounds it to the settings' decimals, checks it against the settings' range and closes with
' DialogResult True and the result in LastValue.
' Settings, as "key=value;" entries: 最小値 / 最大値 with 最小値条件 (">" or ">=") / 最大値条件 ("<" or
' "<=") and their messages 最小値条件メッセージ / 最大値条件メッセージ, 小数点桁数, フォームタイトル, 説明.
Imports System.Globalization
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports SkClasses.Common.SkStringMath

Namespace SkClasses.WPF.Calculator
    Public Class CalculatorWindow
        Inherits Window

        Private ReadOnly _settings As String
        Private ReadOnly _formula As New TextBox With {.FontSize = 18, .Margin = New Thickness(4), .HorizontalContentAlignment = HorizontalAlignment.Right}

        ''' <summary>The value confirmed with OK, as text.</summary>
        Public Property LastValue As String = ""

        ''' <summary>value: the starting value; settings: the "key=value;" settings above.</summary>
        Public Sub New(value As String, settings As String)
            _settings = settings
            Title = Setting("フォームタイトル")
            Width = 280
            SizeToContent = SizeToContent.Height
            WindowStartupLocation = WindowStartupLocation.CenterOwner
            _formula.Text = value

            Dim keys As New Primitives.UniformGrid With {.Columns = 4}
            For Each key In {"7", "8", "9", "÷", "4", "5", "6", "×", "1", "2", "3", "-", "0", ".", "=", "+", "(", ")", "BS", "C"}
                Dim button As New Button With {.Content = key, .Margin = New Thickness(2), .Height = 32}
                AddHandler button.Click, Sub() Press(CStr(button.Content))
                keys.Children.Add(button)
            Next
            Dim ok As New Button With {.Content = "OK", .IsDefault = True, .Width = 80, .Margin = New Thickness(4)}
            AddHandler ok.Click, Sub() Confirm()
            Dim cancel As New Button With {.Content = "キャンセル", .IsCancel = True, .Width = 80, .Margin = New Thickness(4)}
            Dim buttons As New StackPanel With {.Orientation = Orientation.Horizontal, .HorizontalAlignment = HorizontalAlignment.Right}
            buttons.Children.Add(ok)
            buttons.Children.Add(cancel)

            Dim panel As New StackPanel
            panel.Children.Add(New TextBlock With {.Text = Setting("説明"), .TextWrapping = TextWrapping.Wrap, .Margin = New Thickness(4)})
            panel.Children.Add(_formula)
            panel.Children.Add(keys)
            panel.Children.Add(buttons)
            Content = panel
            AddHandler Loaded, Sub()
                                   _formula.Focus()
                                   _formula.SelectAll()
                               End Sub
        End Sub

        Private Function Setting(key As String) As String
            Return New SkStringData().PrmGet(_settings, key)
        End Function

        Private Sub Press(key As String)
            Select Case key
                Case "C"
                    _formula.Clear()
                Case "BS"
                    If _formula.Text.Length > 0 Then _formula.Text = _formula.Text.Substring(0, _formula.Text.Length - 1)
                Case "="
                    Dim result As Decimal
                    If Evaluate(result) Then _formula.Text = result.ToString(CultureInfo.CurrentCulture)
                Case Else
                    _formula.Text &= key
            End Select
            _formula.Focus()
            _formula.CaretIndex = _formula.Text.Length
        End Sub

        Private Sub Confirm()
            Dim result As Decimal
            If Not Evaluate(result) Then Return
            Dim digits As Integer
            If Integer.TryParse(Setting("小数点桁数"), digits) Then result = Math.Round(result, digits, MidpointRounding.AwayFromZero)

            Dim limit As Decimal
            If Decimal.TryParse(Setting("最小値"), NumberStyles.Float, CultureInfo.InvariantCulture, limit) AndAlso
               Not If(Setting("最小値条件") = ">", result > limit, result >= limit) Then
                MessageBox.Show(Me, Setting("最小値条件メッセージ"), Title)
                Return
            End If
            If Decimal.TryParse(Setting("最大値"), NumberStyles.Float, CultureInfo.InvariantCulture, limit) AndAlso
               Not If(Setting("最大値条件") = "<", result < limit, result <= limit) Then
                MessageBox.Show(Me, Setting("最大値条件メッセージ"), Title)
                Return
            End If
            LastValue = result.ToString(CultureInfo.CurrentCulture)
            DialogResult = True
        End Sub

        ''' <summary>Works out the formula; shows a message and returns False when it can't.</summary>
        Private Function Evaluate(ByRef result As Decimal) As Boolean
            Try
                Dim parser As New FormulaParser(_formula.Text)
                result = parser.Parse()
                Return True
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArithmeticException
                MessageBox.Show(Me, "計算式が正しくありません。" & vbCrLf & ex.Message, Title)
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Reads a formula of decimal numbers, + - × ÷ (also * /), unary minus and parentheses;
        ''' full-width characters and thousands separators are accepted.
        ''' </summary>
        Private Class FormulaParser
            Private ReadOnly _text As String
            Private _position As Integer

            Public Sub New(text As String)
                _text = StrConv(If(text, ""), VbStrConv.Narrow, 1041).Replace(",", "").Replace(" ", "").Replace("×", "*").Replace("÷", "/")
            End Sub

            Public Function Parse() As Decimal
                Dim value = Sum()
                If _position < _text.Length Then Throw New FormatException("'" & _text(_position) & "'")
                Return value
            End Function

            Private Function Sum() As Decimal
                Dim value = Product()
                Do While Peek() = "+"c OrElse Peek() = "-"c
                    _position += 1
                    value = If(_text(_position - 1) = "+"c, value + Product(), value - Product())
                Loop
                Return value
            End Function

            Private Function Product() As Decimal
                Dim value = Factor()
                Do While Peek() = "*"c OrElse Peek() = "/"c
                    _position += 1
                    value = If(_text(_position - 1) = "*"c, value * Factor(), value / Factor())
                Loop
                Return value
            End Function

            Private Function Factor() As Decimal
                If Peek() = "-"c Then
                    _position += 1
                    Return -Factor()
                End If
                If Peek() = "("c Then
                    _position += 1
                    Dim value = Sum()
                    If Peek() <> ")"c Then Throw New FormatException("')'")
                    _position += 1
                    Return value
                End If
                Dim start = _position
                Do While _position < _text.Length AndAlso (Char.IsDigit(_text(_position)) OrElse _text(_position) = "."c)
                    _position += 1
                Loop
                Return Decimal.Parse(_text.Substring(start, _position - start), NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture)
            End Function

            Private Function Peek() As Char
                Return If(_position < _text.Length, _text(_position), ChrW(0))
            End Function
        End Class
    End Class
End Namespace
