' Holds one column of cost-summary amounts (direct cost, stacked and rate-based common temporary
' costs, site and general overhead, tax, construction price) for one cost ID and amount type, and
' raises PropertyChanged so a bound screen redraws. Amounts go in by item name through
' SetKingakuValue and come out through GetKingakuValue or the typed properties. A difference
' instance holds a design instance and an adjustment instance. Once both are set, it listens to
' the adjustment's events and recomputes each changed item as the adjustment value minus the
' rounded design value.
Imports System.ComponentModel

Namespace KeihiTyosei
	Public Class KeihiSyukeiData
		Implements INotifyPropertyChanged

		Public Event PropertyChanged As PropertyChangedEventHandler _
			Implements INotifyPropertyChanged.PropertyChanged
		''' <summary>
		''' Setters and refresh methods pass the Japanese item name, so listeners receive the same
		''' strings that appear in the item list.
		''' </summary>
		Protected Sub OnPropertyChanged(ByVal propertyName As String) 'データが変わったり、プロパティ変更イベントを発生させる
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End Sub

		''' <summary>
		''' SetKingakuValue(dictionary) applies items in this order. "工事合計" has no field of its own
		''' and maps onto the construction price.
		''' </summary>
		Private _KomokuList() As String = New String() {"共通仮設費率額", "現場管理費", "一般管理費", "直接工事費", "共通仮設費積上合計", "工事価格",
		 "消費税", "工事合計"} '表示項目の一覧

		Private _KeihiSyukeiDataKomokuList_A011() As String		'表示項目の一覧A011
		Private _KeihiSyukeiDataKomokuList_A020() As String		'表示項目の一覧A020
		''' <summary>
		''' Filled in the parameterless constructor, which the typed constructor also runs, so every
		''' instance gets the four short labels.
		''' </summary>
		Private _KeihiSyukeiDataKomokuMeiHenka As Dictionary(Of String, String) = New Dictionary(Of String, String)	'項目名_変換表

		Private _工事費ID As Integer		'この集計データの工事費１～５（工事費IDと呼ぶ）
		Private _工事価格 As Decimal
		Private _共通仮設費積上合計 As Decimal
		Private _共通仮設費率額 As Decimal
		Private _現場管理費 As Decimal
		Private _一般管理費 As Decimal
		Private _直接工事費 As Decimal
		Private _消費税 As Decimal
		Private _DataType As KingakuDataType
		Private _IsKojiKakakuAutoCal As Boolean		'工事価格が直工、現管、一管の和として自動計算されるならば、True

		Public Sub New()
			'項目名変換表を設定
			With _KeihiSyukeiDataKomokuMeiHenka
				.Add("共通仮設費率額", "共通率額")
				.Add("現場管理費", "現場合計")
				.Add("一般管理費", "一般合計")
				.Add("直接工事費", "直工合計")
			End With


		End Sub

		Public Sub New(ByVal intKeihiDataType As KingakuDataType)
			' Runs first so the label map is filled before DataType is assigned.
			Me.New()
			Me.DataType = intKeihiDataType
		End Sub

		''' <summary>
		''' 集計データ1つ分の金額を設定
		''' </summary>
		''' <param name="dicKingakuData">集計データ1つ分の全項目の金額</param>
		Public Sub SetKingakuValue(ByVal dicKingakuData As Dictionary(Of String, Decimal))
			' Keys missing from the dictionary are skipped, so those items keep their previous
			' amounts. Keys not in the item list are ignored.
			For Each KOmokuMei In _KomokuList
				If Not dicKingakuData.ContainsKey(KOmokuMei) Then Continue For
				SetKingakuValue(KOmokuMei, dicKingakuData(KOmokuMei))
			Next
		End Sub

		''' <summary>
		''' 項目の金額を主画面の表示が発生するように設定
		''' </summary>
		''' <param name="strKomokuMei"></param>
		''' <param name="InputKingaku"></param>
		Public Sub SetKingakuValue(ByVal strKomokuMei As String, ByVal InputKingaku As Decimal)
			' Unknown names return before the event, so no notification is raised for them.
			' Setters that already notify cause the same name to be raised twice. The 直接工事費 and
			' 消費税 setters raise nothing, so the event at the end is their only notification here.
			Select Case strKomokuMei
				Case "工事価格"
					Me.工事価格 = InputKingaku
				Case "直接工事費"
					Me.直接工事費 = InputKingaku
				Case "共通仮設費率額"
					Me.共通仮設費率額 = InputKingaku
				Case "現場管理費"
					Me.現場管理費 = InputKingaku
				Case "一般管理費"
					Me.一般管理費 = InputKingaku
				Case "消費税"
					Me.消費税 = InputKingaku
				Case "共通仮設費積上合計"
					Me.共通仮設費積上合計 = InputKingaku
				' Overwrites the stored construction price. The setter raises "工事価格", and the
				' final event then raises "工事合計".
				Case "工事合計"
					工事価格 = InputKingaku
				Case Else
					Return
			End Select

			Me.OnPropertyChanged(strKomokuMei)
		End Sub

		''' <summary>
		''' 項目の金額を取得
		''' </summary>
		''' <param name="strKomokuMei"></param>
		Public Function GetKingakuValue(ByVal strKomokuMei As String) As Decimal
			' Any name that is not matched reads as 0, so a mistyped name gives zero instead of
			' failing.
			Select Case strKomokuMei
				Case "工事価格"
					Return Me.工事価格
				Case "直接工事費"
					Return Me.直接工事費
				Case "共通仮設費率額"
					Return Me.共通仮設費率額
				Case "現場管理費"
					Return Me.現場管理費
				Case "一般管理費"
					Return Me.一般管理費
				Case "消費税"
					Return Me.消費税
				Case "共通仮設費積上合計"
					Return Me.共通仮設費積上合計
				Case "工事合計"
					Return Me.工事価格
			End Select
			Return 0
		End Function

		''' <summary>
		''' Re-notifies listeners for the price and three cost items without changing any value.
		''' TyokoKingakuRefresh does the same for the two direct items.
		''' </summary>
		Public Sub KingakuRefresh()
			Me.OnPropertyChanged("工事価格")
			Me.OnPropertyChanged("共通仮設費率額")
			Me.OnPropertyChanged("現場管理費")
			Me.OnPropertyChanged("一般管理費")
		End Sub

		Public Sub TyokoKingakuRefresh()
			Me.OnPropertyChanged("直接工事費")
			Me.OnPropertyChanged("共通仮設費積上合計")
		End Sub

		Public ReadOnly Property 集計項目名() As String()
			Get
				Return _KomokuList
			End Get
		End Property

		''' <summary>
		''' 変換表
		''' </summary>
		''' <value></value>
		''' <returns></returns>
		''' <remarks></remarks>
		Public ReadOnly Property KeihiSyukeiDataKomokuMeiHenkan() As Dictionary(Of String, String)
			Get
				' The field is initialised where it is declared. Callers get the live dictionary,
				' so changing it changes this instance's label map.
				If _KeihiSyukeiDataKomokuMeiHenka Is Nothing Then
					Return New Dictionary(Of String, String)
				End If
				Return _KeihiSyukeiDataKomokuMeiHenka
			End Get
		End Property

		Public Property 工事費ID() As Integer
			Get
				Return _工事費ID
			End Get
			Set(ByVal Value As Integer)
				_工事費ID = Value
			End Set
		End Property

		Public Property 工事価格() As Decimal
			Get
				' Example: direct 1000, stacked 200, rate-based 100, site 300 and general 150 give
				' 1750, whatever _工事価格 holds. The setter still stores the field, which is read
				' again once the flag is False.
				If IsKojiKakakuAutoCal Then
					Return _直接工事費 + _共通仮設費積上合計 + _共通仮設費率額 + _現場管理費 + _一般管理費
				Else
					Return Me._工事価格
				End If
			End Get
			Set(ByVal Value As Decimal)
				Me._工事価格 = Value
				OnPropertyChanged("工事価格")
			End Set
		End Property

		Public Property 共通仮設費積上合計() As Decimal
			Get
				Return _共通仮設費積上合計
			End Get
			Set(ByVal Value As Decimal)
				_共通仮設費積上合計 = Value
				OnPropertyChanged("共通仮設費積上合計")
			End Set
		End Property
		''' <summary>
		''' Read-only sum of the two common temporary parts. It raises no event of its own.
		''' </summary>
		Public ReadOnly Property 共通仮設費() As Decimal
			Get
				Return Me._共通仮設費積上合計 + Me._共通仮設費率額
			End Get
		End Property
		Public Property 共通仮設費率額() As Decimal
			Get
				Return _共通仮設費率額
			End Get
			Set(ByVal Value As Decimal)
				_共通仮設費率額 = Value
				OnPropertyChanged("共通仮設費率額")
				' The price is also notified because an auto-calculated price depends on this
				' amount. The site and general overhead setters do the same.
				OnPropertyChanged("工事価格")
			End Set
		End Property

		Public Property 現場管理費() As Decimal
			Get
				Return Me._現場管理費
			End Get
			Set(ByVal Value As Decimal)
				Me._現場管理費 = Value
				OnPropertyChanged("現場管理費")
				OnPropertyChanged("工事価格")
			End Set
		End Property
		Public Property 一般管理費() As Decimal
			Get
				Return _一般管理費
			End Get
			Set(ByVal Value As Decimal)
				_一般管理費 = Value
				OnPropertyChanged("一般管理費")
				OnPropertyChanged("工事価格")
			End Set
		End Property
		Public Property 直接工事費() As Decimal
			Get
				Return _直接工事費
			End Get
			Set(ByVal Value As Decimal)
				' This setter raises no event, so callers such as SetKingakuValue and
				' TyokukoSagakuRefresh raise it themselves.
				_直接工事費 = Value
			End Set
		End Property
		Public Property 消費税() As Decimal
			Get
				Return _消費税
			End Get
			Set(ByVal Value As Decimal)
				_消費税 = Value
			End Set
		End Property


		Public Property DataType() As KingakuDataType
			Get
				Return _DataType
			End Get
			Set(ByVal Value As KingakuDataType)
				_DataType = Value
			End Set
		End Property

		Public ReadOnly Property 種別() As String		 '画面上で表示される呼び名
			Get
				' Any type not listed here, including an unset one, returns an empty string.
				Select Case DataType
					Case KingakuDataType.設計金額
						Return "設計価格"
					Case KingakuDataType.調整金額
						Return "入札価格"
					Case KingakuDataType.差額
						Return "差額"
					Case KingakuDataType.下限金額
						Return "入札下限価格"
					Case KingakuDataType.上限金額
						Return "調査基準価格"
				End Select
				Return ""
			End Get
		End Property


		Public Property IsKojiKakakuAutoCal() As Boolean
			Get
				Return _IsKojiKakakuAutoCal
			End Get
			Set(ByVal Value As Boolean)
				_IsKojiKakakuAutoCal = Value
			End Set
		End Property

		''' <summary>
		''' Example: a design column with sekisanNo 3 and cost ID 2 gives 3 when KojiGassanState is
		''' True and 100023 when it is False. An adjustment column with 3 gives 80003 when True. The
		''' difference type and any unlisted type give -1.
		''' </summary>
		Public Function GetL001(ByVal KojiGassanState As Boolean, ByVal sekisanNo As Integer) As Integer 'L001を返す
			If KojiGassanState Then
				Select Case DataType
					Case KingakuDataType.設計金額
						Return sekisanNo
					Case KingakuDataType.調整金額
						Return 80000 + sekisanNo
					Case KingakuDataType.上限金額
						Return 60000 + sekisanNo
					Case KingakuDataType.下限金額
						Return 70000 + sekisanNo
				End Select
			Else
				Select Case DataType
					Case KingakuDataType.設計金額
						Return 100000 + sekisanNo + 工事費ID * 10
					Case KingakuDataType.調整金額
						Return 210000 + sekisanNo + 工事費ID * 10
					Case KingakuDataType.上限金額
						Return 190000 + sekisanNo + 工事費ID * 10
					Case KingakuDataType.下限金額
						Return 200000 + sekisanNo + 工事費ID * 10
				End Select
			End If

			Return -1
		End Function

		Private _SekkeiData As KeihiSyukeiData            ''設計データから入札データを作るための元になるデータ
		Private _TyoseiData As KeihiSyukeiData
		Public Property SekkeiData() As KeihiSyukeiData
			Get
				Return _SekkeiData
			End Get
			Set(ByVal Value As KeihiSyukeiData)
				_SekkeiData = Value
			End Set
		End Property
		''' <summary>
		''' 変更データ
		''' </summary>
		''' <value></value>
		''' <returns></returns>
		''' <remarks></remarks>
		Public Property TyoseiData() As KeihiSyukeiData
			Get
				Return _TyoseiData
			End Get
			Set(ByVal Value As KeihiSyukeiData)
				' The handler is detached from the previous adjustment before it is attached to
				' the new one, so a replaced instance stops driving this one and no handler is
				' added twice.
				If _TyoseiData IsNot Nothing Then
					RemoveHandler _TyoseiData.PropertyChanged, AddressOf TyoseiDataPropertyChange
				End If
				_TyoseiData = Value
				If _TyoseiData IsNot Nothing Then
					AddHandler _TyoseiData.PropertyChanged, AddressOf TyoseiDataPropertyChange
				End If
				' The SekkeiData setter only stores its value, so SekkeiData must be assigned
				' before TyoseiData for this full recomputation to run.
				If Not SekkeiData Is Nothing AndAlso Not _TyoseiData Is Nothing Then     '設計データなしで直接入力すると、
					KingakuAllRefresh()
				End If

			End Set
		End Property
		''' <summary>
		''' 集計データの全項目を更新する。
		''' </summary>
		''' <remarks></remarks>
		Public Sub KingakuAllRefresh()
			' Both sources must be non-null here. Example: design site overhead 1234.5 rounds to
			' 1234 (Decimal rounding is to even), and an adjustment of 1300 gives 66. The price is
			' assigned after its components, so its own setter's event comes last.
			Me.現場管理費 = -Math.Round(SekkeiData.現場管理費) + TyoseiData.現場管理費
			Me.一般管理費 = -Math.Round(SekkeiData.一般管理費) + TyoseiData.一般管理費
			Me.共通仮設費率額 = -Math.Round(SekkeiData.共通仮設費率額) + TyoseiData.共通仮設費率額
			Me.工事価格 = -Math.Round(SekkeiData.工事価格) + TyoseiData.工事価格
		End Sub

		''' <summary>
		''' 直工、共通仮設を更新
		''' </summary>
		''' <remarks></remarks>
		Public Sub TyokukoSagakuRefresh() 
			' Only the 共通仮設費積上合計 setter raises an event, so that name is notified twice and direct
			' cost once.
			Me.直接工事費 = -Math.Round(SekkeiData.直接工事費) + TyoseiData.直接工事費
			Me.共通仮設費積上合計 = -Math.Round(SekkeiData.共通仮設費積上合計) + TyoseiData.共通仮設費積上合計

			Me.OnPropertyChanged("直接工事費")
			Me.OnPropertyChanged("共通仮設費積上合計")
		End Sub
		''' <summary>
		''' 集計データの一覧に成っているデータ
		''' 差額のときに、その差額となる設計データと変更データがどちらか変わったときに、
		''' その項目の差額を更新する。
		''' </summary>
		''' <param name="sender"></param>
		''' <param name="e"></param>
		''' <remarks></remarks>
		Private Sub TyoseiDataPropertyChange(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs)
			' Only notifications from an adjustment-type sender are used. Any other sender type is
			' cast but ignored.
			Dim TyoseiPropertyChangeData As KeihiSyukeiData = CType(sender, KeihiSyukeiData)

			If IsEnableSagakuKeisan() Then
				If TyoseiPropertyChangeData.DataType = KingakuDataType.調整金額 Then
					Select Case e.PropertyName
						Case "現場管理費"
							' Same difference as in KingakuAllRefresh, limited to the item whose
							' name came with the event.
							Me.現場管理費 = -(Math.Round(SekkeiData.現場管理費) - TyoseiData.現場管理費)
						Case "一般管理費"
							Me.一般管理費 = -(Math.Round(SekkeiData.一般管理費) - TyoseiData.一般管理費)
						Case "共通仮設費率額"
							Me.共通仮設費率額 = -(Math.Round(SekkeiData.共通仮設費率額) - TyoseiData.共通仮設費率額)
						Case "工事価格"
							Me.工事価格 = -(Math.Round(SekkeiData.工事価格) - TyoseiData.工事価格)

						Case "直接工事費"
							' The explicit event is needed because the direct-cost setter raises
							' none.
							Me.直接工事費 = -(Math.Round(SekkeiData.直接工事費) - TyoseiData.直接工事費)
							Me.OnPropertyChanged("直接工事費")

						Case "共通仮設費積上合計"
							Me.共通仮設費積上合計 = -(Math.Round(SekkeiData.共通仮設費積上合計) - TyoseiData.共通仮設費積上合計)
					End Select
				End If
			End If
		End Sub

		''' <summary>
		''' 差額の計算が有効ならば、True
		''' 設計データと調整の両方が存在して、かつ、自分が差額を表すデータならば、差額の計算が有効。
		''' </summary>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Function IsEnableSagakuKeisan() As Boolean
			' Both sources must be present and this instance must be the difference type. Every
			' other case is False, so design or adjustment columns never recompute themselves from
			' events.
			If _SekkeiData Is Nothing OrElse _TyoseiData Is Nothing Then
				Return False     '差額の計算が無効。
			Else
				If Me.DataType = KingakuDataType.差額 Then
					Return True     '差額の計算が有効。
				End If
			End If
			Return False     '差額の計算が無効。
		End Function

	End Class	 '集計データは画面の行、当初、更正、調査などの定型化された期毎の列からなる。

End Namespace
