Imports System.ComponentModel

''' <summary>
''' 単価調整（低入札）の明細：一覧表の明細に調整単価、調整前単価、標準単価とその金額を加える。
''' 基礎単価(D)・損料単価(H)の調整単価は設計書の指定単価（SenyoTanka：T010/T020、A001ごと）に、
''' 特殊基礎(E)・特殊損料(I)と見積単価の調整単価は明細の A053（調整前単価は C034）に持つ。
''' </summary>
Public Class T_MeisaiForTankaTyousei
    Inherits T_ItiranhyoList
    Implements IDataErrorInfo

    ''' <summary>
    ''' Cached adjusted price. The getter loads it on first use; the SenyoTanka setter and
    ''' TankaRefresh clear the loaded flag so the next read reloads it.
    ''' </summary>
    Private _調整単価 As Decimal?
    Private _IsTankaLoaded As Boolean
    Private _SenyoTanka As TankaTyosei.T_ShiteiTankas

    ''' <summary>基準単価（単価テーブルの単価）のキャッシュ</summary>
    Public Property KijunTankaData As TankaTyosei.T_kijunTankas

    ''' <summary>設計書の指定単価。変えると調整単価を読み直す</summary>
    Public Property SenyoTanka As TankaTyosei.T_ShiteiTankas
        Get
            Return _SenyoTanka
        End Get
        Set(value As TankaTyosei.T_ShiteiTankas)
            _SenyoTanka = value
            _IsTankaLoaded = False
        End Set
    End Property

    ''' <summary>調整単価を入力した（TyoseiTankaUpdate の対象）</summary>
    Public Property TyoseiTankaChanged As Boolean

    Public ReadOnly Property C034 As Decimal
        Get
            Return GetValue(Of Decimal)(OriginalDataRow, "C034", 0D)
        End Get
    End Property

    Private ReadOnly Property IsSenyoTankaMeisai As Boolean
        Get
            ' Like "[DH]" matches exactly one character, D or H. Rows priced as 見積単価 keep their
            ' adjusted price in A053 even when they are D or H.
            Return SenyoTanka IsNot Nothing AndAlso 区分 Like "[DH]" AndAlso 採用単価名 <> "見積単価"
        End Get
    End Property

    Public Property 調整単価 As Decimal?
        Get
            If Not _IsTankaLoaded Then
                If IsSenyoTankaMeisai Then
                    ' 損料の供用日は日と同じ C015 に書かれるので、日として読む
                    _調整単価 = If(区分 = "D", SenyoTanka.GetTankaT010単価(A001), SenyoTanka.GetSonryoTankaT020指定単価(A001, If(単位 = "供用日", "日", 単位)))
                Else
                    Dim decA053 As Decimal
                    ' A053 is read as text. An empty or unparsable value gives Nothing, and 調整後単価
                    ' then falls back to 調整前単価.
                    _調整単価 = If(Decimal.TryParse(GetValue(Of String)(OriginalDataRow, "A053", ""), decA053), decA053, CType(Nothing, Decimal?))
                End If
                _IsTankaLoaded = True
            End If
            Return _調整単価
        End Get
        Set(value As Decimal?)
            Dim Er As Boolean = False
            ' The key is added with Nothing first, so the indexer and HasError see it; Nothing
            ' means no error.
            If Not _errors.ContainsKey("調整単価") Then _errors.Add("調整単価", Nothing)
            ' The value is stored even when out of range. The message is only recorded and exposed
            ' through IDataErrorInfo.
            If value.HasValue AndAlso value.Value > 99999999999.9998D Then
                _errors("調整単価") = "入力の最大値99,999,999,999.9998を超えています。"
                Er = True
            ElseIf value.HasValue AndAlso value.Value < -99999999999.9998D Then
                _errors("調整単価") = "入力の最小値-99,999,999,999.9998を超えています。"
                Er = True
            Else
                _errors("調整単価") = Nothing
            End If

            ' This is read before the shared T010/T020 data is written below, so the Set call
            ' receives the price from before this change.
            Dim Mae As Decimal = 調整前単価
            _調整単価 = value
            _IsTankaLoaded = True
            TyoseiTankaChanged = True
            ' グループ化した明細は、まとめた明細すべての調整単価
            If LinkState AndAlso GroupDetailLinkMeisai IsNot Nothing Then
                For Each Meisai In GroupDetailLinkMeisai
                    ' Group members are updated through their fields, not the setter. They get no
                    ' range check, no T010/T020 write and no change notice of their own.
                    Meisai._調整単価 = value
                    Meisai._IsTankaLoaded = True
                    Meisai.TyoseiTankaChanged = True
                Next
            End If
            ' Only the edited row writes to SenyoTanka and passes itself as the source. Other rows
            ' sharing the A001 are expected to be reloaded through TankaRefresh.
            If IsSenyoTankaMeisai Then
                If 区分 = "D" Then
                    SenyoTanka.SetTankaT010単価(A001, value, Mae, Me)
                Else
                    SenyoTanka.SetSonryoTankaT020指定単価(A001, value, Mae, 単位, Me)
                End If
            End If
            ' 調整金額 and 調整総括金額 are computed from 調整単価, so their change notices must be raised here.
            OnPropertyChanged("調整単価")
            OnPropertyChanged("調整金額")
            OnPropertyChanged("調整総括金額")
            If Er Then OnPropertyChanged("調整単価入力エラー")
        End Set
    End Property

    ''' <summary>調整する前の単価：記録（T010/T020 の調整前単価、または C034）があればそれ、なければ単価</summary>
    Public ReadOnly Property 調整前単価 As Decimal
        Get
            Dim Mae As Decimal? = Nothing
            If IsSenyoTankaMeisai Then
                Mae = If(区分 = "D", SenyoTanka.GetTankaT010調整前単価(A001), SenyoTanka.GetSonryoTankaT020調整前単価(A001, If(単位 = "供用日", "日", 単位)))
            ElseIf C034 <> 0 Then
                Mae = C034
            End If
            ' A C034 of 0 counts as no record. For example, a non-D/H row with C034 = 0 and 単価 =
            ' 1200 returns 1200.
            Return If(Mae, CDec(単価))
        End Get
    End Property

    ''' <summary>調整後の単価：調整単価がなければ調整前単価</summary>
    Private ReadOnly Property 調整後単価 As Decimal
        Get
            Return If(調整単価, 調整前単価)
        End Get
    End Property

    Public ReadOnly Property 調整金額 As Decimal
        Get
            ' Fix truncates toward zero. For example, 数量 2.5 × 101 = 252.5 gives 252, and −252.5
            ' gives −252.
            Return Fix(CDec(数量) * 調整後単価)
        End Get
    End Property

    Public ReadOnly Property 調整総括金額 As Decimal
        Get
            Return Fix(CDec(総括数量) * 調整後単価)
        End Get
    End Property

    ''' <summary>採用単価名の単価テーブルにある単価（損料は明細の単位の単価）。ないときは Nothing</summary>
    Public ReadOnly Property 標準単価 As Decimal?
        Get
            If KijunTankaData Is Nothing Then Return Nothing
            If 区分 Like "[HI]" Then
                Dim Sonryo = KijunTankaData.GetSonryoTanka(採用単価名, A001, 歩掛年月)
                Return If(Sonryo.Get単価(単位), If(Sonryo.Has単価Value, Sonryo.単価, CType(Nothing, Decimal?)))
            End If
            Dim Kiso = KijunTankaData.GetKisoTanka(採用単価名, A001, 歩掛年月)
            Return If(Kiso.Has単価Value, Kiso.単価, CType(Nothing, Decimal?))
        End Get
    End Property

    Public ReadOnly Property IsSyozapi As Boolean
        Get
            Return Is諸雑費()
        End Get
    End Property

    Public Shadows ReadOnly Property GroupDetailLinkMeisai As IEnumerable(Of T_MeisaiForTankaTyousei)
        Get
            If MyBase.GroupDetailLinkMeisai Is Nothing Then Return Nothing
            ' Cast throws InvalidCastException if any grouped row is not a
            ' T_MeisaiForTankaTyousei. Through a base-typed reference, the base property is used
            ' instead of this Shadows one.
            Return MyBase.GroupDetailLinkMeisai.Cast(Of T_MeisaiForTankaTyousei)()
        End Get
    End Property

    Public Shadows Function GetLinkMeisaiClone(ByVal intNewLinkID As Integer, ByVal GroupMeisais As IEnumerable(Of T_MeisaiForTankaTyousei)) As T_MeisaiForTankaTyousei
        Return CType(MyBase.GetLinkMeisaiClone(intNewLinkID, GroupMeisais), T_MeisaiForTankaTyousei)
    End Function

    ''' <summary>指定単価が他の明細で変わったとき：T010/T020 に単価を持つ明細は調整単価を読み直し、知らせる</summary>
    Public Sub TankaRefresh()
        ' Only rows held in T010/T020 reload. Other rows keep their cached value but still raise
        ' the notices.
        If IsSenyoTankaMeisai Then _IsTankaLoaded = False
        OnPropertyChanged("調整単価")
        OnPropertyChanged("調整金額")
        OnPropertyChanged("調整総括金額")
    End Sub

#Region "プロパティエラーチェック処理"
    Private ReadOnly _errors As New Dictionary(Of String, String)
    Default ReadOnly Property Item(ByVal columnName As String) As String Implements IDataErrorInfo.Item
        Get
            If _errors.ContainsKey(columnName) Then Return _errors(columnName)
            Return Nothing
        End Get
    End Property
    ReadOnly Property [Error] As String Implements IDataErrorInfo.Error
        Get
            Dim ars As String = String.Empty
            For Each errorMessage As KeyValuePair(Of String, String) In _errors
                ' Non-empty messages are joined, each followed by a newline. The result is an
                ' empty string when no error is set.
                If Not String.IsNullOrEmpty(errorMessage.Value) Then ars = ars & errorMessage.Value & Environment.NewLine
            Next
            Return ars
        End Get
    End Property
    Function HasError() As Boolean
        ' Any non-Nothing value counts, so an empty-string message makes HasError True even though
        ' Error skips it.
        Return _errors.Any(Function(a) a.Value IsNot Nothing)
    End Function
#End Region
End Class
