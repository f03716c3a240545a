' Stand-in for the maker's SkClasses.WPF.Gakusyu.DataGridHyojiHabaKanri (not to be had): the 表示幅設定
' (display width) dialog of a DataGrid. It lists the grid's columns: a check box shows or hides each one
' and a box sets its width (a number, "Auto" or "*"); 初期値 fills in the default layout given by the
' caller; OK applies the values to the grid.
Imports System.Windows
Imports System.Windows.Controls

Namespace SkClasses.WPF.Gakusyu
    Public Class DataGridHyojiHabaKanri
        ''' <summary>defaults: the default layout (entries of other views, modes and controls are ignored); may be Nothing.</summary>
        Public Sub DataGridHyojiHabaSettei(viewName As String, mode As String, grid As DataGrid, defaults As IEnumerable(Of ControlPropertyConfig))
            Dim converter As New DataGridLengthConverter
            Dim gridName = ControlConfigManager.ControlName(grid)
            Dim rows As New List(Of (Key As String, Column As DataGridColumn, Shown As CheckBox, Width As TextBox))
            Dim list As New StackPanel
            For i = 0 To grid.Columns.Count - 1
                Dim column = grid.Columns(i)
                Dim row = (ControlConfigManager.ColumnKey(grid, i), column,
                           New CheckBox With {.Content = If(column.Header, ControlConfigManager.ColumnKey(grid, i)), .Width = 180, .IsChecked = column.Visibility = Visibility.Visible},
                           New TextBox With {.Width = 70, .Text = converter.ConvertToInvariantString(column.Width)})
                rows.Add(row)
                Dim line As New StackPanel With {.Orientation = Orientation.Horizontal, .Margin = New Thickness(2)}
                line.Children.Add(row.Item3)
                line.Children.Add(row.Item4)
                list.Children.Add(line)
            Next

            Dim dialog As New Window With {.Title = "表示幅設定", .SizeToContent = SizeToContent.WidthAndHeight, .ResizeMode = ResizeMode.NoResize,
                                           .Owner = Window.GetWindow(grid), .WindowStartupLocation = WindowStartupLocation.CenterOwner}
            Dim initial As New Button With {.Content = "初期値", .Width = 80, .Margin = New Thickness(4), .IsEnabled = defaults IsNot Nothing}
            AddHandler initial.Click,
                Sub()
                    For Each row In rows
                        For Each config In defaults.Where(Function(c) c.ViewName = viewName AndAlso c.Mode = mode AndAlso c.ControlName = gridName AndAlso c.ColumnName = row.Key)
                            If config.PropertyName = "Width" Then row.Width.Text = config.Value
                            If config.PropertyName = "Visibility" Then row.Shown.IsChecked = config.Value = Visibility.Visible.ToString()
                        Next
                    Next
                End Sub
            Dim ok As New Button With {.Content = "OK", .Width = 80, .Margin = New Thickness(4), .IsDefault = True}
            AddHandler ok.Click,
                Sub()
                    Dim widths As New List(Of DataGridLength)
                    For Each row In rows
                        Try
                            widths.Add(CType(converter.ConvertFromInvariantString(row.Width.Text), DataGridLength))
                        Catch ex As Exception
                            MessageBox.Show(dialog, row.Key & ": " & row.Width.Text, dialog.Title)
                            Return
                        End Try
                    Next
                    For i = 0 To rows.Count - 1
                        rows(i).Column.Width = widths(i)
                        rows(i).Column.Visibility = If(rows(i).Shown.IsChecked = True, Visibility.Visible, Visibility.Collapsed)
                    Next
                    dialog.DialogResult = True
                End Sub
            Dim cancel As New Button With {.Content = "キャンセル", .Width = 80, .Margin = New Thickness(4), .IsCancel = True}
            Dim buttons As New StackPanel With {.Orientation = Orientation.Horizontal, .HorizontalAlignment = HorizontalAlignment.Right}
            buttons.Children.Add(initial)
            buttons.Children.Add(ok)
            buttons.Children.Add(cancel)
            Dim panel As New DockPanel
            DockPanel.SetDock(buttons, Dock.Bottom)
            panel.Children.Add(buttons)
            panel.Children.Add(New ScrollViewer With {.Content = list, .MaxHeight = 480})
            dialog.Content = panel
            dialog.ShowDialog()
        End Sub
    End Class
End Namespace
