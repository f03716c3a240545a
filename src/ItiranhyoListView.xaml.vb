' WPF window that holds list-selection state and exposes a print command. CanPrintOutExecute
' enables the command from the output button's visibility and the grid's rows.
' PrintOutCommandExecute runs the same click handler as the output button, and LinkMotoSet stores
' a record passed in by the caller.
Imports System.Data.OleDb
Imports System.Windows
Imports System.Windows.Controls.Primitives
Imports DORVEVIA.Sentaku.設定クラス
Imports SkClasses
Imports SkClasses.Common
Imports SkClasses.WPF
Imports SkClasses.WPF.Search
Imports SkClasses.WPF.Search.Classes
Imports SkClasses.WPF.Search.ViewModels
Imports SkClasses.WPF.Windows

Imports System.Windows.Controls
Imports System.Windows.Shapes


Partial Public Class ItiranhyoListView
    Inherits System.Windows.Window

    Public _selected_T_ItiranhyoList As List(Of T_ItiranhyoList)
    '外部連携 パラメータ
    '起動モード
    '=1:部分・継手 
    '府庁情報バージョン=0：H22, バージョン=1：H25
    '設計書№
    '数量№
    '明細№ 代価表№
    '設計書格納フォルダ===================================

#Region "パラメータ Mode"

#End Region

    Private _Loaded As Boolean
    Private _defultConfigSource() As skClasses.WPF.Gakusyu.ControlPropertyConfig
    Private _SelectIDs() As Integer
    'コピーモード——————————————————————————————————————————————————————
    Private _CopyMode As String
    'コントロール変更のイベントを実装する。
    Private _dtStart As DateTime
    Private _DataViewSourceALL_Orignal As IEnumerable(Of T_ItiranhyoList)

#Region "コマンド 印刷処理 ====================================================================="

    ''' <summary>
    ''' Shared, so every instance of this window uses one command object; the two handlers below
    ''' decide when it is enabled and what it does.
    ''' </summary>
    Public Shared PrintOutCommand As New RoutedCommand
#End Region

    ''' <summary>
    ''' Replaces any record stored earlier; the argument is stored without a Nothing check.
    ''' </summary>
    Public Sub LinkMotoSet(ByVal LinkMoto As T_ItiranhyoList)
        _wT_ItiranhyoList_LinkMoto = LinkMoto
    End Sub

    ''' <summary>
    ''' Enables printing only when the output button is visible and the grid has rows. For example,
    ''' one row with L001 = -1 disables it, while two rows enable it without their contents being
    ''' checked.
    ''' </summary>
    Private Sub CanPrintOutExecute(ByVal sender As Object, ByVal e As System.Windows.Input.CanExecuteRoutedEventArgs)

        Try

            If btnOutPut.IsVisible = True Then

                If ItiranDataGrid.Items Is Nothing Then
                    e.CanExecute = False
                ElseIf ItiranDataGrid.Items.Count > 0 Then

                    '１件のみの場合
                    If ItiranDataGrid.Items.Count = 1 Then

                        ' TryCast yields Nothing instead of throwing when the only item is not a
                        ' T_ItiranhyoList, and that case disables the command.
                        Dim wT_ItiranhyoList As T_ItiranhyoList =
                            TryCast(ItiranDataGrid.Items(0), T_ItiranhyoList)

                        If wT_ItiranhyoList Is Nothing Then
                            e.CanExecute = False
                        ElseIf wT_ItiranhyoList.L001 < 0 Then
                            e.CanExecute = False
                        Else
                            e.CanExecute = True
                        End If
                    Else

                        e.CanExecute = True
                    End If
                Else
                    e.CanExecute = False
                End If

            Else
                e.CanExecute = False
            End If

        Catch ex As Exception
            ' Any error while reading the grid disables the command instead of letting the
            ' exception escape from the can-execute check.
            e.CanExecute = False
        End Try

    End Sub

    Private Sub PrintOutCommandExecute(ByVal sender As Object, ByVal e As System.Windows.Input.ExecutedRoutedEventArgs)
        ' Builds new event args from the command's routed event and source, so the command and the
        ' button share one output path.
        btnOutPut_Click(btnOutPut, New RoutedEventArgs(e.RoutedEvent, e.Source))
    End Sub

    Private disposedValue As Boolean

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls with Handles clauses.
    ''' </summary>
    Friend WithEvents Border7 As Border
    Friend WithEvents EllipseOK As Ellipse
    Friend WithEvents [stop] As Grid
    Friend WithEvents txbStop As TextBlock
    Friend WithEvents imgPrint As Image
    Friend WithEvents btnPrint_ToolTip As TextBlock
    Friend WithEvents help As Grid
    Friend WithEvents Border9 As Border
    Friend WithEvents Border4 As Border
    Friend WithEvents Border5 As Border
    Friend WithEvents Border6 As Border
    Friend WithEvents Border8 As Border
    Friend WithEvents stpCopyLink As StackPanel
    Friend WithEvents Border1 As Border
    Friend WithEvents Border2 As Border
    Friend WithEvents TextBlock2 As TextBlock
    Friend WithEvents TextBlock_Setumei4 As TextBlock
    Friend WithEvents chkCopyALL2 As CheckBox

End Class
