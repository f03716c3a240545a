' Stand-in for the maker's SkClasses.WPF.Windows.Controls.ExTreeView (not to be had): a TreeView of
' SkClasses.Model.Collections.TreeView_Model nodes. Each node shows its Text after a check box bound to
' IsCheckBoxSelected (shown when Treeview_CheckBox_Visibility is Visible); the items follow the nodes'
' IsExpanded and IsSelected. ExSelectedItems holds the selected node (binds two-way by default).
Imports System.Collections
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Markup

Namespace SkClasses.WPF.Windows.Controls
    Public Class ExTreeView
        Inherits TreeView

        Public Shared ReadOnly Treeview_CheckBox_VisibilityProperty As DependencyProperty =
            DependencyProperty.Register("Treeview_CheckBox_Visibility", GetType(Visibility), GetType(ExTreeView), New PropertyMetadata(Visibility.Collapsed))
        Public Shared ReadOnly ExSelectedItemsProperty As DependencyProperty =
            DependencyProperty.Register("ExSelectedItems", GetType(IList), GetType(ExTreeView), New FrameworkPropertyMetadata(Nothing, FrameworkPropertyMetadataOptions.BindsTwoWayByDefault))

        Private Const Presentation As String = "xmlns='http://schemas.microsoft.com/winfx/2006/xaml/presentation' "

        Public Sub New()
            ItemTemplate = CType(XamlReader.Parse(
                "<HierarchicalDataTemplate " & Presentation & "ItemsSource='{Binding Children}'>" &
                "<StackPanel Orientation='Horizontal'>" &
                "<CheckBox IsChecked='{Binding IsCheckBoxSelected}' VerticalAlignment='Center' Visibility='{Binding Treeview_CheckBox_Visibility, RelativeSource={RelativeSource AncestorType=TreeView}}'/>" &
                "<TextBlock Text='{Binding Text}' Margin='2,0,0,0'/>" &
                "</StackPanel></HierarchicalDataTemplate>"), DataTemplate)
            ItemContainerStyle = CType(XamlReader.Parse(
                "<Style " & Presentation & "TargetType='TreeViewItem'>" &
                "<Setter Property='IsExpanded' Value='{Binding IsExpanded, Mode=TwoWay}'/>" &
                "<Setter Property='IsSelected' Value='{Binding IsSelected, Mode=TwoWay}'/>" &
                "</Style>"), Style)
        End Sub

        ''' <summary>The selected nodes (the one selected node, or none).</summary>
        Public Property ExSelectedItems As IList
            Get
                Return CType(GetValue(ExSelectedItemsProperty), IList)
            End Get
            Set(value As IList)
                SetValue(ExSelectedItemsProperty, value)
            End Set
        End Property

        Protected Overrides Sub OnSelectedItemChanged(e As RoutedPropertyChangedEventArgs(Of Object))
            MyBase.OnSelectedItemChanged(e)
            ExSelectedItems = If(e.NewValue Is Nothing, New List(Of Object), New List(Of Object) From {e.NewValue})
        End Sub

        ''' <summary>Whether the nodes' check boxes are shown.</summary>
        Public Property Treeview_CheckBox_Visibility As Visibility
            Get
                Return CType(GetValue(Treeview_CheckBox_VisibilityProperty), Visibility)
            End Get
            Set(value As Visibility)
                SetValue(Treeview_CheckBox_VisibilityProperty, value)
            End Set
        End Property
    End Class
End Namespace
