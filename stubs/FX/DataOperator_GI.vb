' Stand-in for the host's FX.DataOperator_GI (not to be had): lets the user choose another estimate. A file
' dialog picks the estimate file; the estimates in it are the (工事No = L000, 積算No = L001) pairs of its
' T031 table (U031 in a work file); with more than one, a list picks one.
' Where the program's OleDb stand-in is built in (non-Windows, SQLITE), the estimate files are SQLite files,
' read through Mono.Data.Sqlite; on Windows they are Access files, read through the framework's OleDb.
Imports System.Data.Common
Imports System.IO
Imports System.Windows
Imports System.Windows.Controls
#If SQLITE Then
Imports Mono.Data.Sqlite
#Else
Imports System.Data.OleDb
#End If

Namespace FX
    Public Class DataOperator_GI
        ''' <summary>
        ''' Asks for an estimate, starting in the folder of prm("データベースパス"). When one is chosen,
        ''' puts its file, 工事No and 積算No into prm ("データベースパス", "工事No", "積算No") and returns True.
        ''' </summary>
        Public Function DataGetID(prm As Dictionary(Of String, Object)) As Boolean
            Dim dialog As New Microsoft.Win32.OpenFileDialog With {.Filter = "見積データ (*.mdc;*.mdb)|*.mdc;*.mdb|すべてのファイル (*.*)|*.*"}
            Dim current As Object = Nothing
            If prm.TryGetValue("データベースパス", current) AndAlso Not String.IsNullOrEmpty(CStr(current)) Then
                dialog.InitialDirectory = Path.GetDirectoryName(CStr(current))
            End If
            If Not dialog.ShowDialog().GetValueOrDefault() Then Return False

            Dim estimates = ReadEstimates(dialog.FileName)
            Dim chosen As Integer() = Nothing
            Select Case estimates.Count
                Case 0
                    MessageBox.Show("このファイルには工事がありません。" & vbCrLf & dialog.FileName, "工事の選択")
                Case 1
                    chosen = estimates(0)
                Case Else
                    chosen = ChooseEstimate(estimates)
            End Select
            If chosen Is Nothing Then Return False
            prm("データベースパス") = dialog.FileName
            prm("工事No") = chosen(0)
            prm("積算No") = chosen(1)
            Return True
        End Function

        Private Shared Function ReadEstimates(file As String) As List(Of Integer())
            Dim result As New List(Of Integer())
            Dim builder As New DbConnectionStringBuilder
            builder("Data Source") = file
#If SQLITE Then
            builder("Read Only") = True
            Using conn As New SqliteConnection(builder.ConnectionString)
#Else
            builder("Provider") = "Microsoft.Jet.OLEDB.4.0"
            builder("Mode") = "Read"
            Using conn As New OleDbConnection(builder.ConnectionString)
#End If
                conn.Open()
                Using cmd = conn.CreateCommand()
#If SQLITE Then
                    cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table' AND name IN ('T031', 'U031') ORDER BY name"
                    Dim table = CStr(cmd.ExecuteScalar())
#Else
                    Dim table = {"T031", "U031"}.FirstOrDefault(Function(name) conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, {Nothing, Nothing, name, "TABLE"}).Rows.Count > 0)
#End If
                    If String.IsNullOrEmpty(table) Then Return result
                    cmd.CommandText = "SELECT DISTINCT L000, L001 FROM " & table & " ORDER BY L000, L001"
                    Using reader = cmd.ExecuteReader()
                        Do While reader.Read()
                            result.Add({Convert.ToInt32(reader(0)), Convert.ToInt32(reader(1))})
                        Loop
                    End Using
                End Using
            End Using
            Return result
        End Function

        ''' <summary>A list of the estimates; the chosen (工事No, 積算No), or Nothing when cancelled.</summary>
        Private Shared Function ChooseEstimate(estimates As List(Of Integer())) As Integer()
            Dim list As New ListBox With {.Height = 240, .Margin = New Thickness(4)}
            For Each estimate In estimates
                list.Items.Add(New ListBoxItem With {.Content = String.Format("工事No {0}  積算No {1}", estimate(0), estimate(1)), .Tag = estimate})
            Next
            list.SelectedIndex = 0
            Dim window As New Window With {.Title = "工事の選択", .Width = 280, .SizeToContent = SizeToContent.Height,
                                           .WindowStartupLocation = WindowStartupLocation.CenterScreen, .ResizeMode = ResizeMode.NoResize}
            Dim ok As New Button With {.Content = "OK", .Width = 80, .Margin = New Thickness(4), .IsDefault = True}
            AddHandler ok.Click, Sub() window.DialogResult = True
            AddHandler list.MouseDoubleClick, Sub() window.DialogResult = True
            Dim cancel As New Button With {.Content = "キャンセル", .Width = 80, .Margin = New Thickness(4), .IsCancel = True}
            Dim buttons As New StackPanel With {.Orientation = Orientation.Horizontal, .HorizontalAlignment = HorizontalAlignment.Right}
            buttons.Children.Add(ok)
            buttons.Children.Add(cancel)
            Dim panel As New StackPanel
            panel.Children.Add(list)
            panel.Children.Add(buttons)
            window.Content = panel
            If Not window.ShowDialog().GetValueOrDefault() OrElse list.SelectedItem Is Nothing Then Return Nothing
            Return CType(DirectCast(list.SelectedItem, ListBoxItem).Tag, Integer())
        End Function
    End Class
End Namespace
