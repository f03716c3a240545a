' Holds the working state for an expense adjustment calculation: source DataTables, the cost names
' and count, the expense item list and the per-cost summary data. Assigning T_KeihiList rebuilds a
' private observable copy. That copy's change handler gives each added item a new row from the
' U163 or T163 table, chosen by DataKubun, and deletes the row of each removed item.
' KeihiSyukeiKeisan then walks the top-level items for each cost index. It pushes each item's
' adjustment amount into the matching summary and reads design and upper-limit amounts back.
' T_KeihiList, KeihiSyukeiDataList and KojihiCount must be set before that call.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Linq

Namespace KeihiTyosei
Public Class KeihiTyoseiData
#Region "プロパティ"

    ''' <summary>
    ''' 経費項目一覧
    ''' </summary>
    '''
    Public Property DataTable_T163 As DataTable
    ''' <summary>
    ''' 工事費リスト
    ''' </summary>
    ''' <returns></returns>
    Public Property KojihiMei As List(Of String)
    ''' <summary>
    ''' 工事費数
    ''' </summary>
    ''' <returns></returns>
    Public Property KojihiCount As Integer

    ''' <summary>
    ''' 経費項目一覧
    ''' </summary>
    '''
    Public Property DataTable_U163 As DataTable

    ''' <summary>
    ''' 経費項目一覧（ビュー）
    ''' </summary>
    Private WithEvents _KeihiCollection As ObservableCollection(Of T_Keihi) = New ObservableCollection(Of T_Keihi)

    Private _T_KeihiList As List(Of T_Keihi)
    Public Property T_KeihiList As List(Of T_Keihi)
        Get
            Return _T_KeihiList
        End Get
        Set(value As List(Of T_Keihi))
            ' When both the old and new values are Nothing, nothing changes.
            If _T_KeihiList IsNot Nothing OrElse value IsNot Nothing Then
                ' List does not override Equals, so this compares references. Re-assigning the
                ' same instance does nothing, while a different list holding the same items still
                ' rebuilds the collection.
                If _T_KeihiList Is Nothing OrElse _T_KeihiList.Equals(value) = False Then
                    ' Building through the copy constructor raises no CollectionChanged, so items
                    ' of a newly assigned list get no new rows here. Assigning Nothing leaves an
                    ' empty collection.
                    _KeihiCollection = If(value Is Nothing, New ObservableCollection(Of T_Keihi), New ObservableCollection(Of T_Keihi)(value))
                    _T_KeihiList = value
                End If
            End If
        End Set
    End Property

    Public Property DataKubun As String

    ''' <summary>
    ''' 最大ID
    ''' </summary>
    ''' <returns></returns>
    Public Property MaxID As Integer

    ''' <summary>
    ''' 最大L002
    ''' </summary>
    ''' <returns></returns>
    Public Property MaxL002 As Integer

    ''' <summary>
    ''' 設計書新規作成時True
    ''' </summary>
    Public Property IsNewSekkeisyo As Boolean

    ''' <summary>
    ''' 設計書データテーブル
    ''' </summary>
    Public Property SekkeisyoDataTable_T040 As DataTable

    ''' <summary>
    ''' 設計書データテーブル
    ''' </summary>
    Public Property SekkeisyoDataTable_T000 As DataTable

    ''' <summary>
    ''' 経費区分ID
    ''' </summary>
    Public Property KeihiKubunID As String

    ''' <summary>
    ''' 設計書番号
    ''' </summary>
    Public Property WorkSekkeisyoNo As Integer = 0

    ''' <summary>
    ''' 設計書データ
    ''' </summary>
    Public Property dicSekkeisyoData As Dictionary(Of String, Decimal)
    ''' <summary>
    ''' 設計書調整データ
    ''' </summary>
    Public Property dicSekkeisyoTyoseiData As Dictionary(Of String, Decimal)
    ''' <summary>
    ''' 経費集計データリスト
    ''' </summary>
    Public Property KeihiSyukeiDataList As List(Of KeihiSyukeiData)

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' Default value only; callers may overwrite it.
        MaxL002 = 80001
    End Sub

#End Region

#Region "イベント・デリゲート"

    ''' <summary>
    ''' 経費項目変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub _KeihiCollection_CollectionChanged(sender As Object, e As Specialized.NotifyCollectionChangedEventArgs) Handles _KeihiCollection.CollectionChanged
        If e.NewItems IsNot Nothing Then
            For Each item As T_Keihi In e.NewItems
                ' "U040" selects the U163 table, and any other value, including Nothing, selects
                ' T163. If the chosen table is Nothing, the item keeps whatever row it already
                ' had.
                Select Case DataKubun
                    Case "U040"
                        If DataTable_U163 IsNot Nothing Then
                            ' NewRow returns a row shaped by the table's schema but does not add
                            ' it to the table.
                            item.OriginalT163DataRow = DataTable_U163.NewRow
                        End If
                    Case Else
                        If DataTable_T163 IsNot Nothing Then
                            item.OriginalT163DataRow = DataTable_T163.NewRow
                        End If

                End Select
            Next
        End If

        If e.OldItems IsNot Nothing Then
            For Each item As T_Keihi In e.OldItems
                If item.OriginalT163DataRow IsNot Nothing Then
                    item.OriginalT163DataRow.Delete()
                End If
            Next
        End If
    End Sub


    ''' <summary>
    ''' Copies adjustment amounts from top-level items into the summaries and fills each item's
    ''' design and target amounts from the summaries of its cost index.
    ''' </summary>
    Public Sub KeihiSyukeiKeisan()

        Dim methodNameArray() As String = {"共通仮設費率額", "現場管理費", "一般管理費"}
        Dim keihiKomoku As String
        Dim tyoseiKingaku As Decimal

        For i As Integer = 0 To Me.KojihiCount - 1
            ' ToArray takes the matching items up front, so the loop body works on a fixed
            ' snapshot.
            For Each keihiData In Me.T_KeihiList.Where(Function(a) a.工事費ID = i AndAlso a.Level = 0).ToArray
                keihiKomoku = keihiData.調整項目名
                tyoseiKingaku = keihiData.調整総括金額

                ' Only the first adjustment-type summary for the cost is used. If there is none,
                ' the write is skipped.
                Dim sData = KeihiSyukeiDataList.Where(Function(a) a.工事費ID = i AndAlso a.DataType = KingakuDataType.調整金額).FirstOrDefault
                If sData IsNot Nothing Then
                    ' A zero adjustment leaves the summary's stored value untouched, so zero never
                    ' overwrites an earlier nonzero amount.
                    If tyoseiKingaku <> 0 Then
                        sData.SetKingakuValue(keihiKomoku, tyoseiKingaku)
                    End If
                End If

                Dim lstSyukeiData = Me.KeihiSyukeiDataList.Where(Function(a) a.工事費ID = i)
                For Each itemData As KeihiSyukeiData In lstSyukeiData
                    Select Case itemData.DataType
                        Case KingakuDataType.設計金額
                            keihiData.設計金額 = itemData.GetKingakuValue(keihiKomoku)
                        Case KingakuDataType.上限金額
                            keihiData.目標金額 = itemData.GetKingakuValue(keihiKomoku)
                        ' Lower-limit and any other data types are read but not applied.
                        Case KingakuDataType.下限金額
                    End Select

                Next

                ' With KojihiCount = 2, items of cost 0 get KojihiMei(0) and those of cost 1 get
                ' KojihiMei(1). With a count of 1, no name is set. KojihiMei needs at least
                ' KojihiCount entries.
                If KojihiCount > 1 AndAlso KojihiMei IsNot Nothing Then
                    keihiData.工事費名 = KojihiMei(i)
                End If
            Next
        Next

    End Sub

#End Region
End Class
End Namespace
