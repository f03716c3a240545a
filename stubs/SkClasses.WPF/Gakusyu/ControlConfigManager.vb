' Stand-in for the maker's SkClasses.WPF.Gakusyu.ControlConfigManager (not to be had): remembers the
' layout of a window (position, size, state) and of its DataGrids' columns (width, order, visibility)
' per view and mode, as an XML file "<view>_<mode>.xml" in the given folder, and puts it back.
' A default layout, when someone places one, is the file "<view>_<mode>.default.xml" there.
Imports System.IO
Imports System.Globalization
Imports System.Windows
Imports System.Windows.Controls
Imports System.Xml.Serialization
Imports SkClasses.WPF.Design

Namespace SkClasses.WPF.Gakusyu
    Public Class ControlConfigManager
        Private Shared ReadOnly Serializer As New XmlSerializer(GetType(List(Of ControlPropertyConfig)))
        Private Shared ReadOnly LengthConverter As New DataGridLengthConverter
        Private _configs As New List(Of ControlPropertyConfig)

        ''' <summary>Starts from the layout saved for the view and mode in folder (if any).</summary>
        Public Sub Initialize(viewName As String, mode As String, folder As String)
            _configs = Read(FilePath(folder, viewName, mode, ""))
        End Sub

        ''' <summary>Takes in the current layout of element (a Window or a DataGrid), replacing its old one.</summary>
        Public Sub ConfigAdd(viewName As String, mode As String, element As DependencyObject)
            Dim taken = GetEnumControlPropertyConfig(viewName, mode, element).ToList()
            Dim name = ControlName(element)
            _configs.RemoveAll(Function(c) c.ViewName = viewName AndAlso c.Mode = mode AndAlso c.ControlName = name)
            _configs.AddRange(taken)
        End Sub

        ''' <summary>Writes the layout taken in to the view's file in folder.</summary>
        Public Sub Save(viewName As String, mode As String, folder As String)
            Directory.CreateDirectory(folder)
            Using stream As New FileStream(FilePath(folder, viewName, mode, ""), FileMode.Create)
                Serializer.Serialize(stream, _configs)
            End Using
        End Sub

        ''' <summary>Reads the saved layout (fileName: another file in folder; "" for the view's own).</summary>
        Public Sub Load(viewName As String, mode As String, folder As String, fileName As String)
            _configs = Read(FilePath(folder, viewName, mode, fileName))
        End Sub

        ''' <summary>The default layout of the view and mode; empty when there is none.</summary>
        Public Function GetDefaultConfig(viewName As String, mode As String, folder As String, fileName As String) As IEnumerable(Of ControlPropertyConfig)
            If fileName = "" Then fileName = viewName & "_" & mode & ".default.xml"
            Return Read(FilePath(folder, viewName, mode, fileName))
        End Function

        ''' <summary>The current layout of element (a Window or a DataGrid; nothing for others).</summary>
        Public Function GetEnumControlPropertyConfig(viewName As String, mode As String, element As DependencyObject) As IEnumerable(Of ControlPropertyConfig)
            Dim result As New List(Of ControlPropertyConfig)
            Dim name = ControlName(element)
            Dim add = Sub(column As String, propertyName As String, value As String)
                          result.Add(New ControlPropertyConfig With {.ViewName = viewName, .Mode = mode, .ControlName = name, .ColumnName = column, .PropertyName = propertyName, .Value = value})
                      End Sub
            If TypeOf element Is Window Then
                Dim window = DirectCast(element, Window)
                Dim bounds = If(window.WindowState = WindowState.Normal OrElse window.RestoreBounds.IsEmpty, New Rect(window.Left, window.Top, window.Width, window.Height), window.RestoreBounds)
                add("", "Left", bounds.Left.ToString("R", CultureInfo.InvariantCulture))
                add("", "Top", bounds.Top.ToString("R", CultureInfo.InvariantCulture))
                add("", "Width", bounds.Width.ToString("R", CultureInfo.InvariantCulture))
                add("", "Height", bounds.Height.ToString("R", CultureInfo.InvariantCulture))
                add("", "WindowState", window.WindowState.ToString())
            ElseIf TypeOf element Is DataGrid Then
                Dim grid = DirectCast(element, DataGrid)
                For i = 0 To grid.Columns.Count - 1
                    Dim column = grid.Columns(i)
                    add(ColumnKey(grid, i), "Width", LengthConverter.ConvertToInvariantString(column.Width))
                    add(ColumnKey(grid, i), "DisplayIndex", column.DisplayIndex.ToString(CultureInfo.InvariantCulture))
                    add(ColumnKey(grid, i), "Visibility", column.Visibility.ToString())
                Next
            End If
            Return result
        End Function

        ''' <summary>Puts back the loaded position, size and state of window.</summary>
        Public Sub WindowPropertySet(viewName As String, mode As String, window As Window)
            Dim state = WindowState.Normal
            For Each config In Configs(viewName, mode, ControlName(window))
                Select Case config.PropertyName
                    Case "Left" : window.Left = Double.Parse(config.Value, CultureInfo.InvariantCulture)
                    Case "Top" : window.Top = Double.Parse(config.Value, CultureInfo.InvariantCulture)
                    Case "Width" : window.Width = Double.Parse(config.Value, CultureInfo.InvariantCulture)
                    Case "Height" : window.Height = Double.Parse(config.Value, CultureInfo.InvariantCulture)
                    Case "WindowState" : state = CType([Enum].Parse(GetType(WindowState), config.Value), WindowState)
                End Select
            Next
            window.WindowState = state
        End Sub

        ''' <summary>Puts back the loaded column layout of every DataGrid under root (root included).</summary>
        Public Sub PropertySet(viewName As String, mode As String, root As FrameworkElement)
            For Each name In _configs.Where(Function(c) c.ViewName = viewName AndAlso c.Mode = mode).Select(Function(c) c.ControlName).Distinct().ToList()
                Dim grid = TryCast(If(root.Name = name, root, LogicalTreeHelper.FindLogicalNode(root, name)), DataGrid)
                If grid IsNot Nothing Then ApplyColumns(grid, Configs(viewName, mode, name))
            Next
        End Sub

        ''' <summary>Sets the grid's columns to the Width, DisplayIndex and Visibility entries given.</summary>
        Friend Shared Sub ApplyColumns(grid As DataGrid, configs As IEnumerable(Of ControlPropertyConfig))
            For i = 0 To grid.Columns.Count - 1
                Dim column = grid.Columns(i)
                Dim key = ColumnKey(grid, i)
                For Each config In configs.Where(Function(c) c.ColumnName = key)
                    Select Case config.PropertyName
                        Case "Width" : column.Width = CType(LengthConverter.ConvertFromInvariantString(config.Value), DataGridLength)
                        Case "Visibility" : column.Visibility = CType([Enum].Parse(GetType(Visibility), config.Value), Visibility)
                        Case "DisplayIndex"
                            Dim index = Integer.Parse(config.Value, CultureInfo.InvariantCulture)
                            If index >= 0 AndAlso index < grid.Columns.Count Then column.DisplayIndex = index
                    End Select
                Next
            Next
        End Sub

        ''' <summary>
        ''' The key of the grid's column at index: its DataGridColumnUI.ColumnName, else its x:Name (found in the
        ''' name scope of the XAML that holds the grid; a column has no Name of its own), else "#" and its index.
        ''' </summary>
        Friend Shared Function ColumnKey(grid As DataGrid, index As Integer) As String
            Dim column = grid.Columns(index)
            Dim name = DataGridColumnUI.GetColumnName(column)
            Dim scope As DependencyObject = grid
            Do Until scope Is Nothing OrElse NameScope.GetNameScope(scope) IsNot Nothing
                scope = LogicalTreeHelper.GetParent(scope)
            Loop
            If String.IsNullOrEmpty(name) AndAlso scope IsNot Nothing Then name = TryCast(NameScope.GetNameScope(scope), NameScope)?.FirstOrDefault(Function(entry) entry.Value Is column).Key
            Return If(String.IsNullOrEmpty(name), "#" & index, name)
        End Function

        Friend Shared Function ControlName(element As DependencyObject) As String
            Dim name = TryCast(element, FrameworkElement)?.Name
            Return If(String.IsNullOrEmpty(name), element.GetType().Name, name)
        End Function

        Private Function Configs(viewName As String, mode As String, name As String) As IEnumerable(Of ControlPropertyConfig)
            Return _configs.Where(Function(c) c.ViewName = viewName AndAlso c.Mode = mode AndAlso c.ControlName = name).ToList()
        End Function

        Private Shared Function FilePath(folder As String, viewName As String, mode As String, fileName As String) As String
            Return Path.Combine(folder, If(fileName = "", viewName & "_" & mode & ".xml", fileName))
        End Function

        Private Shared Function Read(file As String) As List(Of ControlPropertyConfig)
            If Not System.IO.File.Exists(file) Then Return New List(Of ControlPropertyConfig)
            Using stream As New FileStream(file, FileMode.Open, FileAccess.Read)
                Return CType(Serializer.Deserialize(stream), List(Of ControlPropertyConfig))
            End Using
        End Function
    End Class
End Namespace
