' A view model for adjusting unit prices on detail rows. It keeps a notifying collection of rows,
' gives the grid a filtered sequence of them, and raises PropertyChanged for the adjusted total,
' the direct-cost total and their difference. Setting ViewSource swaps the collection, and
' WithEvents rewires the handlers to it. Row additions, removals and adjusted-amount edits
' re-raise the totals and rewrite the adjustment row in SekkeisyoSyukeiDataList. Row input errors
' are passed on through MeisaiTankaErrorOccurred.
Imports SkClasses
Imports SkClasses.WPF
Imports System.ComponentModel
Public Class TankaTyoseiViewModel
    Implements INotifyPropertyChanged

    Public Property enumViewSource As IEnumerable(Of T_MeisaiForTankaTyousei)
    ''' <summary>
    ''' Besides storing the collection, the setter points enumViewSource at it, so the grid filter
    ''' reads the same rows. It then notifies every property derived from the rows.
    ''' </summary>
    Public Property ViewSource() As NotifiableObservableCollection(Of T_MeisaiForTankaTyousei)
        Set(ByVal value As NotifiableObservableCollection(Of T_MeisaiForTankaTyousei))
            _view = value
            enumViewSource = value
            OnPropertyChanged("ViewSource")
            OnPropertyChanged("TotalKingaku")
            OnPropertyChanged("Sagaku")
            OnPropertyChanged("DataGridViewSource")
            OnPropertyChanged("TotalTyoseiKingaku")
        End Set
        Get
            Return _view
        End Get
    End Property

    ''' <summary>
    ''' Setting this wraps the value in a new collection through ViewSourceSet. Reading it builds a
    ''' fresh filtered sequence each time.
    ''' </summary>
    Public Property DataGridViewSource() As IEnumerable(Of T_MeisaiForTankaTyousei)
        Set(ByVal value As IEnumerable(Of T_MeisaiForTankaTyousei))
            ViewSourceSet(value)
        End Set
        Get

            Dim result As IEnumerable(Of T_MeisaiForTankaTyousei)
            ' Rows flagged IsSyozapi are dropped unless SyozappiVisible is True.
            If (SyozappiVisible = True) Then
                result = enumViewSource
            Else
                result = enumViewSource.Where(Function(a) a.IsSyozapi = False)
            End If

            ' Unchecked categories are collected as ";"-delimited keys. For example, with only
            ' KeihiChecked False the string becomes ";経費;", so rows whose 集計区分 is 経費 are hidden.
            Dim strNotShowKeys As String = ";"

            If Not KeihiChecked Then
                strNotShowKeys = strNotShowKeys & "経費;"
            End If

            If Not ZairyohiChecked Then
                strNotShowKeys = strNotShowKeys & "材料費;"
            End If

            If Not RoumuhiChecked Then
                strNotShowKeys = strNotShowKeys & "労務費;"
            End If

            If Not SonryoChecked Then
                strNotShowKeys = strNotShowKeys & "損料;"
            End If

            If Not ShijoTankaChecked Then
                strNotShowKeys = strNotShowKeys & "市場単価;"
            End If

            ' Rows with an empty 集計区分 are always kept. The test is a substring match against the
            ' key string.
            result = result.Where(Function(a) a.集計区分 = "" OrElse Not strNotShowKeys.Contains(a.集計区分)).Distinct()

            Dim lst As New List(Of T_MeisaiForTankaTyousei)
            ' A placeholder row with L000, L001 and L002 set to -1 is appended by Union, which
            ' also drops any duplicate of it.
            Dim dummy As New T_MeisaiForTankaTyousei With {.L000 = -1, .L001 = -1, .L002 = -1}
            lst.Add(dummy)
            result = result.Union(lst)

            Return result
        End Get
    End Property


    Public Property SekkeisyoSyukeiDataList As List(Of KeihiTyosei.KeihiSyukeiData)

    Public ReadOnly Property SekkeisyoSyukeiDataView() As List(Of KeihiTyosei.KeihiSyukeiData)
        Get
            ' Only the data types registered in lstSekkeisyoSyukeiVisibleDataType are shown.
            Return Me.SekkeisyoSyukeiDataList.Where(Function(a) lstSekkeisyoSyukeiVisibleDataType.Contains(a.DataType)).ToList
        End Get
    End Property


    '調整金額合計
    Public ReadOnly Property TotalTyoseiKingaku() As Decimal
        Get
            If ViewSource Is Nothing Then
                Return 0
            Else
                ' Sums over every row in ViewSource, including rows hidden by the grid filter.
                Return ViewSource.Sum(Function(a) a.調整総括金額)
            End If
        End Get
    End Property

    '金額（直接工事費）
    Private _TotalKingaku As Decimal
    ''' <summary>
    ''' Changes only through SetTotalKingaku.
    ''' </summary>
    Public ReadOnly Property TotalKingaku() As Decimal
        Get
            Return _TotalKingaku
        End Get
    End Property

    '差額（直接工事費）
    Public ReadOnly Property Sagaku() As Decimal
        Get
            ' For example, a TotalKingaku of 1000 and an adjusted total of 950 give 50.
            Return TotalKingaku - TotalTyoseiKingaku
        End Get
    End Property


    ''' <summary>
    ''' Changing any of these flags raises no notification by itself. DataGridViewSource picks up
    ''' the new values the next time it is read.
    ''' </summary>
    Public Property ShijoTankaChecked As Boolean = True

    Public Property KeihiChecked As Boolean = True
    Public Property ZairyohiChecked As Boolean = True
    Public Property RoumuhiChecked As Boolean = True
    Public Property SonryoChecked As Boolean = True


    Public Property SyozappiVisible As Boolean = False

    ''' <summary>
    ''' Sagaku depends on both totals, so it is notified alongside them.
    ''' </summary>
    Public Sub SetTotalKingaku(ByVal decKingaku As Decimal)
        _TotalKingaku = decKingaku
        OnPropertyChanged("TotalKingaku")
        OnPropertyChanged("TotalTyoseiKingaku")
        OnPropertyChanged("Sagaku")
    End Sub

    ''' <summary>
    ''' Does nothing when SekkeisyoSyukeiDataList is Nothing. Otherwise the base total comes from
    ''' the upper-limit row with 工事費ID 0, or, if there is no such row, from the unadjusted 総括金額 sum
    ''' of all rows.
    ''' </summary>
    Public Sub SekkeisyoKakakuUpdate()

        Dim decTotalKingaku As Decimal = 0
        If SekkeisyoSyukeiDataList IsNot Nothing Then
            Dim SekkeisyoKeihiSyukeiGokeiData = SekkeisyoSyukeiDataList.Where(Function(a) a.工事費ID = 0).Where(Function(a) a.DataType = KeihiTyosei.KingakuDataType.上限金額).FirstOrDefault
            If SekkeisyoKeihiSyukeiGokeiData Is Nothing Then
                If ViewSource Is Nothing Then
                    decTotalKingaku = 0
                Else
                    decTotalKingaku = ViewSource.Sum(Function(a) a.総括金額)
                End If
            Else
                decTotalKingaku = SekkeisyoKeihiSyukeiGokeiData.直接工事費
            End If


            SetTotalKingaku(decTotalKingaku)
        End If
        Return
    End Sub

    ''' <summary>
    ''' Expects SekkeisyoSyukeiDataList to be set. It refreshes only the difference row with 工事費ID
    ''' 0.
    ''' </summary>
    Public Sub SagakuCal()
        Dim SekkeisyoKeihiSyukeiSagakuData = SekkeisyoSyukeiDataList.Where(Function(a) a.工事費ID = 0).Where(Function(a) a.DataType = KeihiTyosei.KingakuDataType.差額).FirstOrDefault
        If SekkeisyoKeihiSyukeiSagakuData IsNot Nothing Then
            SekkeisyoKeihiSyukeiSagakuData.TyokukoSagakuRefresh()
        End If
    End Sub

    Public Sub SekkeisyoSyukeiCal()
        If SekkeisyoSyukeiDataList Is Nothing Then

        Else
            ' Takes the first adjusted-amount row whatever its 工事費ID. Its amounts are recomputed
            ' before TyokoKingakuRefresh runs.
            Dim SekkeisyoKeihiSyukeiGokeiData = SekkeisyoSyukeiDataList.Where(Function(a) a.DataType = KeihiTyosei.KingakuDataType.調整金額).FirstOrDefault
            If SekkeisyoKeihiSyukeiGokeiData Is Nothing Then
            Else
                SekkeisyoSyukeiGokeiCal(SekkeisyoKeihiSyukeiGokeiData)
                SekkeisyoKeihiSyukeiGokeiData.TyokoKingakuRefresh()
            End If
        End If
    End Sub

    Private Sub SekkeisyoSyukeiGokeiCal(SekkeisyoKeihiSyukeiGokeiData As KeihiTyosei.KeihiSyukeiData)
        ' Rows with Tyokukou 0 go into 直接工事費 and rows with Tyokukou 1 into 共通仮設費積上合計; any other
        ' value counts in neither. For example, rows (0, 100), (0, 200) and (1, 50) give 300 and
        ' 50.
        Dim TyokukouGoukei As Double = ViewSource.Where(Function(a) a.Tyokukou = 0).Sum(Function(a) a.調整総括金額)
        Dim KyoutuuKaisetsuhiGoukei As Double = ViewSource.Where(Function(a) a.Tyokukou = 1).Sum(Function(a) a.調整総括金額)
        SekkeisyoKeihiSyukeiGokeiData.直接工事費 = TyokukouGoukei
        SekkeisyoKeihiSyukeiGokeiData.共通仮設費積上合計 = KyoutuuKaisetsuhiGoukei
    End Sub

    ''' <summary>
    ''' Reassigning this field detaches the handlers below from the old collection and attaches them
    ''' to the new one.
    ''' </summary>
    Private WithEvents _view As NotifiableObservableCollection(Of T_MeisaiForTankaTyousei)

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Protected Sub OnPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Adding or removing rows changes every total, so the summary row is recomputed too.
    ''' </summary>
    Private Sub _view_CollectionChanged(sender As Object, e As Specialized.NotifyCollectionChangedEventArgs) Handles _view.CollectionChanged
        OnPropertyChanged("TotalTyoseiKingaku")
        OnPropertyChanged("TotalKingaku")
        OnPropertyChanged("Sagaku")
        SekkeisyoSyukeiCal()
    End Sub
    Private Sub _view_ItemPropertyChanged(sender As Object, e As ItemPropertyChangedEventArgs) Handles _view.ItemPropertyChanged

        If e Is Nothing Then
            Exit Sub
        End If

        Select Case e.PropertyName
            Case "調整総括金額"
                OnPropertyChanged("TotalTyoseiKingaku")
                OnPropertyChanged("TotalKingaku")
                OnPropertyChanged("Sagaku")

                If e.Item IsNot Nothing Then
                    Dim Item As T_MeisaiForTankaTyousei = CType(e.Item, T_MeisaiForTankaTyousei)
                    ' A change spreads only when the changing row is the one recorded in its
                    ' SenyoTanka.ChangedItem. In that case every other row with the same A001 gets
                    ' TankaRefresh.
                    If Item.SenyoTanka.ChangedItem IsNot Nothing Then
                        If Item.SenyoTanka.ChangedItem.Equals(Item) Then
                            For Each Work As T_MeisaiForTankaTyousei In ViewSource.Where(Function(a) a.Equals(Item) = False AndAlso a.A001 = Item.A001)
                                Work.TankaRefresh()
                            Next
                        End If
                    End If

                End If
                SekkeisyoSyukeiCal()

            ' Forwarded with the original sender and args only when the row reports HasError.
            Case "調整単価入力エラー"
                If e.Item IsNot Nothing Then
                    Dim result As T_MeisaiForTankaTyousei = TryCast(e.Item, T_MeisaiForTankaTyousei)
                    If result IsNot Nothing Then
                        If result.HasError Then
                            RaiseEvent MeisaiTankaErrorOccurred(sender, e)
                        End If
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Goes through the ViewSource setter, so handlers and enumViewSource are set up even for an
    ''' empty collection.
    ''' </summary>
    Public Sub New()
        Me.ViewSource = New NotifiableObservableCollection(Of T_MeisaiForTankaTyousei)()
        Me.lstSekkeisyoSyukeiVisibleDataTypeInitialize()
    End Sub

    Public Sub New(source As IEnumerable(Of T_MeisaiForTankaTyousei))
        Me.ViewSource = New NotifiableObservableCollection(Of T_MeisaiForTankaTyousei)(source)
        ' With this constructor the grid filters the new collection, so it reads the live items.
        Me.enumViewSource = Me.ViewSource
        Me.lstSekkeisyoSyukeiVisibleDataTypeInitialize()
    End Sub

    Public Event MeisaiTankaErrorOccurred(sender As Object, e As ItemPropertyChangedEventArgs)

    ''' <summary>
    ''' The Catch rethrows unchanged, so a failure while building the collection reaches the caller
    ''' and ViewSource keeps its old value.
    ''' </summary>
    Public Sub ViewSourceSet(source As IEnumerable(Of T_MeisaiForTankaTyousei))
        Try
            Me.ViewSource = New NotifiableObservableCollection(Of T_MeisaiForTankaTyousei)(source)
        Catch
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Both constructors fill this with the upper-limit, adjusted-amount and difference types
    ''' before SekkeisyoSyukeiDataView can be read.
    ''' </summary>
    Private lstSekkeisyoSyukeiVisibleDataType As List(Of KeihiTyosei.KingakuDataType)
    Private Sub lstSekkeisyoSyukeiVisibleDataTypeInitialize()
        lstSekkeisyoSyukeiVisibleDataType = New List(Of KeihiTyosei.KingakuDataType)
        lstSekkeisyoSyukeiVisibleDataType.Add(KeihiTyosei.KingakuDataType.上限金額)
        lstSekkeisyoSyukeiVisibleDataType.Add(KeihiTyosei.KingakuDataType.調整金額)
        lstSekkeisyoSyukeiVisibleDataType.Add(KeihiTyosei.KingakuDataType.差額)
    End Sub

End Class
