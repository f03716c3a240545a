Imports System.ComponentModel
Imports SkClasses.Common.SkStringMath
Imports DORVEVIA.Sentaku.DataSet_Sekkeisyo
Imports H2.Sekisan


''' <summary>
''' Change notification is raised only for 選択状態, 選択状態2, リンクID and LinkExist, plus any name passed to
''' PropertyChangeReview; every other setter updates its field silently, so views bound to other
''' members must be refreshed by the caller.
''' </summary>
Public Class T_ItiranhyoList
    Implements INotifyPropertyChanged
    ''' <summary>
    ''' Parameter-string helper used when M900 is parsed and by the display properties;
    ''' MemberwiseClone in GetLinkMeisaiClone copies this reference, so a grouped clone and its
    ''' source share the same helper instance.
    ''' </summary>
    Protected skStringD As New SkClasses.Common.SkStringMath.SkStringData
    ''' <summary>
    ''' Conversion helper behind the normalised text properties (名称, 規格, 単位, 備考, 明細備考, 明細ﾒﾓ, コード)
    ''' and the Zenkaku comparison used for exact name matches in FilterResult.
    ''' </summary>
    Protected skstringHenkan As New SkClasses.Common.SkStringMath.StringConvert
    Delegate Function Hikaku(ByVal TaisyoData As String,
                             ByVal KensakuData As String) As Boolean

    ''' <summary>
    ''' Field-name keys accepted by GetFiledValue and the FilterResult overloads; they are matched
    ''' by exact string equality after the 管理費区分 and 夜間賃料 suffixes are stripped, so callers must
    ''' pass them verbatim. The two _NOTROUMUKIKAKUNULLJOGAI constants hold the same text and
    ''' therefore select the same branch. Every key here contains 名称, which also routes exact-match
    ''' comparisons on them through placeholder decoding and Zenkaku conversion.
    ''' </summary>
    Public Const LINK_KEYWORD_CODEMEISYOKIKAKU As String = "コード名称規格"
    Public Const LINK_KEYWORD_KIKAKUNULLJOGAI As String = "コード名称規格(NULL除外)労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAI As String = "付替コード名称規格(NULL除外)労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_KIKAKUNULLJOGAIWITHOUTTANI As String = "コード名称規格(NULL除外)労務補正明細一覧条件登録単価情報"
    Public Const LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAIWITHOUTTANI As String = "付替コード名称規格(NULL除外)労務補正明細一覧条件登録単価情報"
    Public Const LINK_KEYWORD_KIKAKUNULLJOGAITANKA As String = "コード名称規格(NULL除外)労務補正明細一覧条件登録単価情報単位単価"
    Public Const LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAITANKA As String = "付替コード名称規格(NULL除外)労務補正明細一覧条件登録単価情報単位単価"
    Public Const LINK_KEYWORD_TANNITANKA As String = "コード名称規格労務補正明細一覧条件登録単価情報単位単価"
    Public Const LINK_KEYWORD_TUKEKAECODETANNITANKA As String = "付替コード名称規格労務補正明細一覧条件登録単価情報単位単価"
    Public Const LINK_KEYWORD_CODEMEISYOKIKAKUTANNI As String = "コード名称規格労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_TUKEKAECODEMEISYOKIKAKUTANNI As String = "付替コード名称規格労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_TUKEKAECODEMEISYOKIKAKUMEISAIBIKOTANNI As String = "付替コード名称規格明細備考労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_TUKEKAECODEBIKOTANNI_NOTROUMUKIKAKUNULLJOGAI As String = "コード名称規格(労務費以外NULL除外)備考労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_TUKEKAECODEMEISYOKIKAKUBIKOTANNI As String = "付替コード名称規格備考労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_MEISAIBIKOTANNI As String = "コード名称規格明細備考労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_BIKOTANNI As String = "コード名称規格備考労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_BIKOTANNI_NOTROUMUKIKAKUNULLJOGAI As String = "コード名称規格(労務費以外NULL除外)備考労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_MEISAIBIKOTANNITANKA As String = "コード名称規格明細備考労務補正明細一覧条件登録単価情報単位単価"
    Public Const LINK_KEYWORD_BIKOTANNITANKA As String = "コード名称規格備考労務補正明細一覧条件登録単価情報単位単価"
    Public Const LINK_KEYWORD_TUKEKAECODENULLJOGAIMEISYOKIKAKUTANNI As String = "付替コード(NULL除外)名称規格労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_TUKEKAECODENULLOYACODEMEISYOKIKAKUTANNI As String = "付替コード(NULLは親付替コード)名称規格労務補正明細一覧条件登録単価情報単位"
    Public Const LINK_KEYWORD_OYATUKEKAEMEISYOKIKAKUTANNI As String = "親付替コード名称規格労務補正明細一覧条件登録単価情報単位"

    ''' <summary>
    ''' Slash-separated ancestor path; the Sekkeisyo constructors seed it from M032 only when L002
    ''' is 40 or more, and each level walked by GetLevel prepends one ancestor name followed by "/".
    ''' </summary>
    Private _階層文字列 As String
    Private _A004 As String


    Private _pdfコード As String
    Private _pdf明細一覧 As String
    Private _pdf条件_空白削除 As String
    Private _pdf登録単価情報 As String
    Private _pdf登録単価情報_空白削除 As String
    Private _pdf単位 As String

    Private _付替コード As String
    ''' <summary>
    ''' Wherever both codes are consulted, a non-empty edited code takes precedence over _付替コード in
    ''' the display, key and filter paths; several callers test its Length directly, so it is
    ''' expected to be non-null, which the M900 setter maintains.
    ''' </summary>
    Private _付替コード_編集 As String

    ''' <summary>
    ''' Raw name as stored; 名称 converts it on every read, and LinkHanteiData keys use this raw value
    ''' rather than the converted one.
    ''' </summary>
    Protected A011 As String    '名称
    Private _A012 As String
    Private _選択状態 As Boolean
    Private _選択状態2 As Boolean
    Private _A003 As String
    Private _A013 As String '備考
    Private _C010 As Decimal
    Protected O010 As Decimal
    Private _親総括数量 As Decimal

    ''' <summary>
    ''' Kept as Decimal while 総括数量 exposes it as Double; GetLinkMeisaiClone fills it with the sum
    ''' over the grouped members.
    ''' </summary>
    Protected _親算定数量 As Decimal
    Protected _総括数量 As Decimal
    Private _C011 As Decimal
    Private _C012 As Decimal
    Private _A016 As String
    Protected _M900 As String
    Protected _条件表示 As String

    Private _L000 As Integer
    Private _L001 As Integer
    Private _L002 As Integer
    Private _L004 As Integer?
    Private _L003 As Integer
    Private _A006 As String
    Private _Oya_A006 As String
    Private _A052 As String
    Private _L005 As Integer
    ''' <summary>
    ''' When _NewL005 has a value it overrides L005 in the リンクID getter; _OldL005 records L005 as it
    ''' stood before the last リンクID assignment, and OldL005 reports 0 while it is empty.
    ''' </summary>
    Protected _NewL005 As Integer?
    Protected _OldL005 As Integer?
    Private _Level As Integer
    ''' <summary>
    ''' Direct-work band derived from L002 by the Tyokukou setter and by GetLevel; it only takes the
    ''' assigned value when L002 lies outside 0 to 39.
    ''' </summary>
    Protected _Tyokukou As Integer
    Private _HyoujiJun As Integer
    Private _採用単価名 As String
    Private _プロパティ As Byte()
    Private _C013 As Decimal
    ''' <summary>
    ''' Created lazily by AddChildID, so GetChildID returns Nothing until the first child is added;
    ''' a MemberwiseClone shares this same list instance with its source.
    ''' </summary>
    Protected _ChildMeisaiID As List(Of Integer) = Nothing
    ''' <summary>
    ''' Parent in the in-memory tree; it is set by callers, not by the constructors, and drives
    ''' every ancestor walk (inheritance of settings, IrekoCheck, 労務費 lookups, 管理費区分).
    ''' </summary>
    Private _ParentMeisai As T_ItiranhyoList
    ''' <summary>
    ''' Correction rows consulted by 機械賃貸長期割引, GetT041Value and the night-rental correction; each
    ''' lookup filters them by this item's L002.
    ''' </summary>
    Private _T_T041() As T_T041
    ''' <summary>
    ''' Backing row for all read-only column properties, which return their defaults while it is
    ''' Nothing; the リンクID setter also writes L005 back into it.
    ''' </summary>
    Private _OriginalDataRow As DataRow


    ''' <summary>
    ''' Set by GetLinkMeisaiClone; while true, the group-aware properties compare their value across
    ''' GroupDetailLinkMeisai and 資料 always reports "(グループ化)".
    ''' </summary>
    Private _LinkState As Boolean
    Private _TeinyusatuBukakariMode As Boolean

    ''' <summary>
    ''' Lazily filled cache for Is未確定明細; Nothing means not yet computed, and nothing resets it once
    ''' set.
    ''' </summary>
    Private _Is未確定明細 As Boolean?
    ''' <summary>
    ''' Becomes True only as a side effect of reading Is未確定明細 when I015 mod 10 is 5.
    ''' </summary>
    Private _Is自動計上置き換え明細 As Boolean = False

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Members of a grouped clone; Nothing on ordinary items. An empty sequence makes
    ''' Distinct.Count equal 0, which the group-aware properties treat the same as disagreeing
    ''' members.
    ''' </summary>
    Public GroupDetailLinkMeisai As IEnumerable(Of T_ItiranhyoList)

    ''' <summary>
    ''' Top-level row number for this item; SekkeisyoKojiSubID takes its last decimal digit.
    ''' </summary>
    Private _RootL002 As Integer
    Private _RootMeisyo As String

    Public Property 階層文字列 As String
        Get
            Return _階層文字列
        End Get
        Set(value As String)
            _階層文字列 = value
        End Set
    End Property


    Public Property A004 As String
        Get
            Return _A004
        End Get
        Set(value As String)
            _A004 = value
        End Set
    End Property

    ''' <summary>
    ''' The getter converts A004 with EisuHankakuHenkan on every read while the setter stores the
    ''' raw text into A004, so A004 keeps whatever was assigned and LinkHanteiData keys (which use
    ''' A004.ToUpper) may differ from what コード displays.
    ''' </summary>
    Public Property コード As String
        Get
            Return skstringHenkan.EisuHankakuHenkan(A004)
        End Get
        Set(value As String)
            A004 = value
        End Set
    End Property

    Public Property pdfコード As String
        Get
            Return _pdfコード
        End Get
        Set(value As String)
            _pdfコード = value
        End Set
    End Property

    Public Property pdf明細一覧 As String
        Get
            Return _pdf明細一覧
        End Get
        Set(value As String)
            _pdf明細一覧 = value
        End Set
    End Property

    Public Property pdf条件_空白削除 As String
        Get
            Return _pdf条件_空白削除
        End Get
        Set(value As String)
            _pdf条件_空白削除 = value
        End Set
    End Property


    Public Property pdf登録単価情報 As String
        Get
            Return _pdf登録単価情報
        End Get
        Set(value As String)
            _pdf登録単価情報 = value
        End Set
    End Property

    Public Property pdf登録単価情報_空白削除 As String
        Get
            Return _pdf登録単価情報_空白削除
        End Get
        Set(value As String)
            _pdf登録単価情報_空白削除 = value
        End Set
    End Property

    Public Property pdf単位 As String
        Get
            Return _pdf単位
        End Get
        Set(value As String)
            _pdf単位 = value
        End Set
    End Property


    Public Property 付替コード As String
        Get
            Return _付替コード
        End Get
        Set(value As String)
            _付替コード = value
        End Set
    End Property

    Public Property 付替コード_編集 As String
        Get
            Return _付替コード_編集
        End Get
        Set(value As String)
            _付替コード_編集 = value
        End Set
    End Property


    ''' <summary>
    ''' For a grouped item the result becomes "(グループ化)" only when the members' own 付替コード表示 values
    ''' differ, so nested groups resolve recursively; a grouped item whose GroupDetailLinkMeisai is
    ''' Nothing falls through to its own code, unlike the cost-setting properties further down.
    ''' Otherwise the edited code wins over the plain one.
    ''' </summary>
    Public ReadOnly Property 付替コード表示 As String
        Get
            If Me.LinkState = True Then
                'グループ化MeisaiならばNullではない。
                If Me.GroupDetailLinkMeisai IsNot Nothing Then
                    '付替先のコードが異なる場合は「(グループ化)」
                    If Me.GroupDetailLinkMeisai.Select(Function(a) a.付替コード表示).Distinct.Count <> 1 Then
                        Return "(グループ化)"
                    End If
                End If
            End If

            If Me.付替コード_編集.Length > 0 Then
                Return Me.付替コード_編集
            End If
            Return Me.付替コード
        End Get
    End Property


    ''' <summary>
    ''' Each read passes A011 through KanaZenkakuHenkan and then KanaIgaiHankakuHenkan and finally
    ''' replaces the ASCII percent sign with the full-width one, so code comparing 名称 sees converted
    ''' text while A011 keeps the raw value; Nothing reads as an empty string.
    ''' </summary>
    Public Property 名称 As String
        Get
            If A011 Is Nothing Then
                Return ""
            Else
                Dim Henkan As String = skstringHenkan.KanaZenkakuHenkan(A011)
                Henkan = skstringHenkan.KanaIgaiHankakuHenkan(Henkan)

                Return Henkan.Replace("%", "％")
            End If
        End Get
        Set(value As String)
            A011 = value
        End Set

    End Property

    ''' <summary>
    ''' Uses the 名称_編集 entry of M900 when it is non-empty, converted the same way as 名称, and
    ''' otherwise falls back to 名称. Get親階層名称 relies on the length of this value to cut the parent
    ''' segment off 階層文字列.
    ''' </summary>
    Public ReadOnly Property 名称_編集 As String
        Get
            Dim Retスト As String
            Dim 名称編集 As String

            If String.IsNullOrEmpty(M900) = True Then
                名称編集 = ""
            Else
                名称編集 = skStringD.PrmGet(M900, "名称_編集")
            End If

            If 名称編集.Length = 0 Then
                Return 名称
            Else
                Retスト = skstringHenkan.KanaZenkakuHenkan(名称編集)
                Retスト = skstringHenkan.KanaIgaiHankakuHenkan(Retスト)

                Return Retスト.Replace("%", "％")
            End If
        End Get
    End Property


    Public Property A012 As String
        Get
            Return _A012
        End Get
        Set(value As String)
            _A012 = value
        End Set
    End Property

    ''' <summary>
    ''' Blank A012 yields an empty string, which 名称規格 uses to decide whether to add a second line;
    ''' the setter stores the raw text.
    ''' </summary>
    Public Property 規格 As String
        Get
            If String.IsNullOrEmpty(A012) Then
                Return ""
            Else
                Dim Henkan As String = skstringHenkan.KanaZenkakuHenkan(A012)
                Henkan = skstringHenkan.KanaIgaiHankakuHenkan(Henkan)

                Return Henkan.Replace("%", "％")
            End If
        End Get
        Set(value As String)
            A012 = value
        End Set

    End Property

    ''' <summary>
    ''' Two-line name and spec: with 名称 "N" and 規格 "S" the result is "N" CRLF "S"; a blank spec
    ''' gives just "N".
    ''' </summary>
    Public ReadOnly Property 名称規格 As String
        Get
            If Me.規格.Length > 0 Then
                Return Me.名称 & vbCrLf & Me.規格
            End If
            Return Me.名称
        End Get
    End Property

    ''' <summary>
    ''' Prefixes the PDF code on its own line when present; it relies on pdfコード being non-null,
    ''' which holds because every constructor here assigns M900 and the M900 setter always sets
    ''' pdfコード.
    ''' </summary>
    Public ReadOnly Property コード名称規格 As String
        Get
            If Me.pdfコード.Length > 0 Then
                Return Me.pdfコード & vbCrLf & Me.名称規格
            End If
            Return Me.名称規格
        End Get
    End Property

    ''' <summary>
    ''' The edited code is concatenated without a separator: edited code "K1" and pdfコード "P2" give
    ''' "K1P2" CRLF 名称規格, while without a PDF code it gives "K1" directly followed by 名称規格 on the
    ''' same line.
    ''' </summary>
    Public ReadOnly Property 付替コードコード名称規格 As String
        Get
            If Me.付替コード_編集.Length > 0 Then
                If Me.pdfコード.Length > 0 Then
                    Return Me.付替コード_編集 & Me.pdfコード & vbCrLf & Me.名称規格
                Else
                    Return Me.付替コード_編集 & Me.名称規格
                End If
            End If
            If Me.pdfコード.Length > 0 Then
                Return Me.pdfコード & vbCrLf & Me.名称規格
            End If
            Return Me.名称規格
        End Get
    End Property


    ''' <summary>
    ''' Raises PropertyChanged on every assignment, even when the value is unchanged.
    ''' </summary>
    Public Property 選択状態 As Boolean
        Get
            Return _選択状態
        End Get
        Set(value As Boolean)
            _選択状態 = value
            OnPropertyChanged("選択状態")
        End Set
    End Property

    Public Property 選択状態2 As Boolean
        Get
            Return _選択状態2
        End Get
        Set(value As Boolean)
            _選択状態2 = value
            OnPropertyChanged("選択状態2")
        End Set
    End Property

    Public Property A003 As String
        Get
            Return _A003
        End Get
        Set(value As String)
            _A003 = value
        End Set
    End Property

    ''' <summary>
    ''' Read from the row each time, defaulting to an empty string when the row or value is missing
    ''' or is not a String.
    ''' </summary>
    Public ReadOnly Property A014 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "A014", "")
        End Get
    End Property

    ''' <summary>
    ''' Because A014 defaults to an empty string, the Nothing branch is only taken if the row stores
    ''' an actual Nothing; an absent unit still runs through the conversions as empty text.
    ''' </summary>
    Public ReadOnly Property 単位 As String
        Get
            If A014 Is Nothing Then
                Return ""
            Else
                Dim Henkan As String = skstringHenkan.KanaZenkakuHenkan(A014)
                Henkan = skstringHenkan.KanaIgaiHankakuHenkan(Henkan)

                Return Henkan.Replace("%", "％")
            End If
        End Get
    End Property


    Public Property A013 As String
        Get
            Return _A013
        End Get
        Set(value As String)
            _A013 = value
        End Set
    End Property

    Public Property 備考 As String
        Get
            If A013 Is Nothing Then
                Return ""
            Else
                Dim Henkan As String = skstringHenkan.KanaZenkakuHenkan(A013)
                Henkan = skstringHenkan.KanaIgaiHankakuHenkan(Henkan)

                Return Henkan.Replace("%", "％")
            End If
        End Get
        Set(value As String)
            A013 = value
        End Set

    End Property

    Public Property C010 As Decimal
        Get
            Return _C010
        End Get
        Set(value As Decimal)
            _C010 = value
        End Set
    End Property


    ''' <summary>
    ''' The getter prefers the 数量率後 entry of M900 when it parses as a Double; for example a 数量率後 of
    ''' "12.5" is returned even if C010 holds 10, while a missing or unparsable entry falls back to
    ''' C010. Double.TryParse follows the current culture.
    ''' </summary>
    Public Property 数量 As Double
        Get
            '表示値を計算式で取得
            Dim 計算式 As String = ""
            計算式 = New SkClasses.Common.SkStringMath.SkStringData().PrmGet(Me.M900, "数量率後")

            If String.IsNullOrEmpty(計算式) Then
                Return CDbl(Me.C010)
            Else
                Dim 数量率後 As Double
                If Double.TryParse(計算式, 数量率後) Then
                    Return 数量率後
                Else
                    Return CDbl(Me.C010)
                End If

            End If

        End Get
        Set(value As Double)
            ' Writing stores only into C010, so a 数量率後 entry in M900 still overrides what the
            ' getter returns afterwards.
            Me.C010 = CDec(value)
        End Set
    End Property

    ''' <summary>
    ''' Returns the 数量率 entry of M900 parsed as Decimal, or Nothing when it is absent or not
    ''' numeric.
    ''' </summary>
    Public Property 数量率 As Decimal?
        Get
            Dim 计算式 As String = ""
            计算式 = New SkClasses.Common.SkStringMath.SkStringData().PrmGet(Me.M900, "数量率")
            Dim Ret率 As Decimal
            If String.IsNullOrEmpty(计算式) = False Then
                If Decimal.TryParse(计算式, Ret率) Then
                    Return Ret率
                End If
            End If
            '計算式でなければ、異常値
            Return Nothing
        End Get
        Set(value As Decimal?)
        End Set
    End Property

    ''' <summary>
    ''' Parsed 単価率 from M900 or Nothing; GetFiledValue appends its text (for example "0.95") to
    ''' every key except the plain code and name fields.
    ''' </summary>
    Public Property 単価率 As Decimal?
        Get
            Dim 计算式 As String = ""
            计算式 = New SkClasses.Common.SkStringMath.SkStringData().PrmGet(Me.M900, "単価率")
            Dim 数量率 As Decimal
            If String.IsNullOrEmpty(计算式) = False Then
                If Decimal.TryParse(计算式, 数量率) Then
                    Return 数量率
                End If
            End If
            '計算式でなければ、異常値
            Return Nothing
        End Get
        Set(value As Decimal?)
        End Set
    End Property

    ''' <summary>
    ''' Parsed 単価率後 from M900, or Nothing when absent or not a Decimal.
    ''' </summary>
    Public Property 単価率後 As Decimal?
        Get
            Dim 计算式 As String = ""
            计算式 = New SkClasses.Common.SkStringMath.SkStringData().PrmGet(Me.M900, "単価率後")
            Dim 数量率 As Decimal
            If String.IsNullOrEmpty(计算式) = False Then
                If Decimal.TryParse(计算式, 数量率) Then
                    Return 数量率
                End If
            End If
            '計算式でなければ、異常値
            Return Nothing
        End Get
        Set(value As Decimal?)
        End Set
    End Property

    Public Property 親総括数量 As Decimal
        Get
            Return _親総括数量
        End Get
        Set(value As Decimal)
            _親総括数量 = value
        End Set
    End Property

    Public Property 親算定数量 As Decimal
        Get
            Return Me._親算定数量
        End Get
        Set(value As Decimal)
            Me._親算定数量 = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as Decimal and exposed as Double, converting in both directions.
    ''' </summary>
    Public Property 総括数量 As Double
        Get
            Return CDbl(Me._総括数量)
        End Get
        Set(value As Double)
            Me._総括数量 = CDec(value)
        End Set
    End Property


    ''' <summary>
    ''' Fix truncates toward zero: 総括数量 2.5 at 単価 1001 gives 2502.5 and returns 2502, and the
    ''' negative product -2502.5 returns -2502.
    ''' </summary>
    Public ReadOnly Property 総括金額 As Double
        Get
            Return Fix(Me.総括数量 * Me.単価)
        End Get
    End Property

    Public Property C011 As Decimal
        Get
            Return _C011
        End Get
        Set(value As Decimal)
            _C011 = value
        End Set
    End Property

    ''' <summary>
    ''' Double view of C011; the LinkHanteiData keys and the 単価 suffix of GetFiledValue format C011
    ''' itself rather than this converted value.
    ''' </summary>
    Public Property 単価 As Double
        Get
            Return CDbl(C011)
        End Get
        Set(value As Double)
            C011 = CDec(value)
        End Set
    End Property


    Public Property C012 As Decimal
        Get
            Return _C012
        End Get
        Set(value As Decimal)
            _C012 = value
        End Set
    End Property
    Public Property 金額 As Double
        Get
            Return CDbl(C012)
        End Get
        Set(value As Double)
            C012 = CDec(value)
        End Set
    End Property


    Public Property A016 As String
        Get
            Return _A016
        End Get
        Set(value As String)
            _A016 = value
        End Set
    End Property
    Public Property 明細備考 As String
        Get
            If A016 Is Nothing Then
                Return ""
            Else
                Dim Henkan As String = skstringHenkan.KanaZenkakuHenkan(A016)
                Henkan = skstringHenkan.KanaIgaiHankakuHenkan(Henkan)
                Return Henkan.Replace("%", "％")
            End If
        End Get
        Set(value As String)
            A016 = value
        End Set
    End Property


    ''' <summary>
    ''' The getter never returns Nothing, so PrmGet and Contains callers can use it directly; _M900
    ''' itself may still be Nothing.
    ''' </summary>
    Public Property M900 As String
        Get
            If _M900 Is Nothing Then
                Return ""
            Else
                Return _M900
            End If
        End Get
        Set(value As String)
            ' Every assignment drops the cached 条件表示 so it is rebuilt from the new string on the
            ' next read.
            _M900 = value
            _条件表示 = Nothing
            ' A blank string clears the codes, unit, unit-price info and both contract flags, but
            ' pdf明細一覧, 明細種類 and pdf条件_空白削除 keep whatever they held before.
            If String.IsNullOrWhiteSpace(value) Then
                付替コード = ""
                付替コード_編集 = ""
                採用単価名 = ""
                pdfコード = ""
                pdf登録単価情報 = ""
                pdf登録単価情報_空白削除 = ""
                Me._単価契約リンク = False
                Me._単価契約処分費単価表 = False
                pdf単位 = ""
                Return
            End If
            付替コード = skStringD.PrmGet(_M900, "ｺｰﾄﾞ")
            付替コード_編集 = skStringD.PrmGet(_M900, "ｺｰﾄﾞ_編集")
            採用単価名 = skStringD.PrmGet(_M900, "採用単価名")
            pdfコード = skStringD.PrmGet(_M900, "pdfｺｰﾄﾞ")


            ' 明細種類 is taken from M900 here, so IsCheck明細種類 and 明細種類区分アイコン記号 depend on this
            ' assignment having run.
            pdf明細一覧 = skStringD.PrmGet(_M900, "pdf明細一覧")
            明細種類 = skStringD.PrmGet(_M900, "明細種類")
            ' Stored with all spaces removed so it can be appended directly into link and filter
            ' keys.
            Me.pdf条件_空白削除 = Me.GetPDF条件(_M900)
            pdf登録単価情報 = skStringD.PrmGet(_M900, "pdf参照単価")
            ' Half-width and full-width spaces are both removed, so unit-price info differing only
            ' in spacing yields the same key text.
            Me.pdf登録単価情報_空白削除 = pdf登録単価情報.Replace(" ", "").Replace("　", "")
            pdf単位 = skStringD.PrmGet(_M900, "pdf単位")

            ' Both contract flags are recomputed by substring tests on every assignment;
            ' ";リンク=する;" must be bounded by semicolons on both sides, while for 単契条件設定 only the
            ' leading semicolon, key and equals sign are required, so any value turns 単価契約処分費単価表
            ' on.
            If _M900.Contains(";リンク=する;") Then
                Me._単価契約リンク = True
            Else
                Me._単価契約リンク = False
            End If


            'M900に「単契=一覧表示」という値が設定してある場合も同じ値として扱う。
            If (_M900.Contains(";単契=一覧表示;")) Or (_M900.Contains(";単契条件設定=")) Then
                Me._単価契約処分費単価表 = True
            Else
                Me._単価契約処分費単価表 = False
            End If


        End Set
    End Property

    ''' <summary>
    ''' Returns the pdf条件 entry with half-width and full-width spaces removed; a blank M900 or any
    ''' exception yields an empty string.
    ''' </summary>
    Private Function GetPDF条件(strM900 As String) As String
        Try
            If String.IsNullOrWhiteSpace(strM900) Then
                Return ""
            End If
            Dim strPDF条件 As String
            strPDF条件 = Me.skStringD.PrmGet(strM900, "pdf条件")
            strPDF条件 = strPDF条件.Replace(" ", "")
            strPDF条件 = strPDF条件.Replace("　", "")

            Return strPDF条件

        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Unlike pdf条件_空白削除, this keeps the spacing and applies KeywordHenkanToKey; it is recomputed
    ''' on every read and feeds the LinkHanteiData keys, which afterwards strip half-width spaces
    ''' only.
    ''' </summary>
    Public ReadOnly Property 条件 As String
        Get
            Try
                If String.IsNullOrWhiteSpace(Me._M900) Then
                    Return ""
                End If
                Dim strPDF条件 As String
                strPDF条件 = Me.skStringD.PrmGet(Me._M900, "pdf条件")
                strPDF条件 = Me.skStringD.KeywordHenkanToKey(strPDF条件)
                Return strPDF条件

            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Built once and cached in _条件表示 until M900 is reassigned; the text is the converted pdf条件
    ''' with runs of spaces collapsed, followed by a "登録単価" heading and one line per registered unit
    ''' price when pdf参照単価 is present. Any exception returns an empty string without caching.
    ''' </summary>
    Public ReadOnly Property 条件表示 As String
        Get
            Try
                Dim retスト_登録単価情報 As String = ""

                If Me._条件表示 Is Nothing Then
                    If String.IsNullOrWhiteSpace(Me._M900) Then
                        Return ""
                    End If
                    Dim strPDF条件 As String
                    strPDF条件 = Me.skStringD.PrmGet(Me._M900, "pdf条件")

                    strPDF条件 = Me.skStringD.KeywordHenkanToKey(strPDF条件)
                    If String.IsNullOrWhiteSpace(strPDF条件) = False Then
                        '複数の半角スペース、全角スペースは半角スペース2つに変換する。
                        strPDF条件 = System.Text.RegularExpressions.Regex.Replace(strPDF条件, "[ 　]+", "  ")
                    End If

                    ' With no condition text the block starts with "登録単価" CRLF; with a condition
                    ' it is appended after a CRLF so the heading sits on its own line.
                    retスト_登録単価情報 = skStringD.PrmGet(Me._M900, "pdf参照単価")
                    If (String.IsNullOrWhiteSpace(retスト_登録単価情報) = False) Then
                        If String.IsNullOrWhiteSpace(strPDF条件) Then
                            strPDF条件 = "登録単価" & vbCrLf
                        Else
                            strPDF条件 = strPDF条件 & vbCrLf & "登録単価" & vbCrLf
                        End If
                        strPDF条件 = strPDF条件 & Get登録単価情報(retスト_登録単価情報)
                    End If


                    Me._条件表示 = strPDF条件
                    Return strPDF条件
                Else
                    Return Me._条件表示
                End If

            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Splits the pdf参照単価 value on "|" and renders each entry as code, name and spec separated by
    ''' two spaces, then two spaces, a backslash and the price when one is present; for example
    ''' "[コード]X1[名称]N1[規格]S1[単位]m[単価]100[備考]" becomes "X1  N1  S1  \100". Any entry missing a marker
    ''' makes Substring throw, and the catch then returns an empty string for the whole list.
    ''' </summary>
    Private Function Get登録単価情報(ByVal str登録単価情報 As String) As String
        Dim Retスト As String
        Try
            If String.IsNullOrWhiteSpace(str登録単価情報) Then Return ""

            Dim Ary_Retスト() As String = str登録単価情報.Split("|"c)
            Dim strコード As String
            Dim str名称 As String
            Dim str規格 As String
            Dim str単位 As String
            Dim str単価 As String
            Dim SearchStr1, SearchStr2 As String
            Dim SearchPos, Lenth As Integer
            Dim sb As New System.Text.StringBuilder
            sb.Clear()

            For Each strSource As String In Ary_Retスト
                SearchStr1 = "[コード]"
                SearchStr2 = "[名称]"
                ' Each field is the text between the end of its own marker and the start of the
                ' next one, so the markers must appear in the order shown within every entry.
                SearchPos = strSource.IndexOf(SearchStr1) + SearchStr1.Length
                Lenth = strSource.IndexOf(SearchStr2) - SearchPos
                strコード = strSource.Substring(SearchPos, Lenth)

                SearchStr1 = "[名称]"
                SearchStr2 = "[規格]"
                SearchPos = strSource.IndexOf(SearchStr1) + SearchStr1.Length
                Lenth = strSource.IndexOf(SearchStr2) - SearchPos
                str名称 = strSource.Substring(SearchPos, Lenth)

                SearchStr1 = "[規格]"
                SearchStr2 = "[単位]"
                SearchPos = strSource.IndexOf(SearchStr1) + SearchStr1.Length
                Lenth = strSource.IndexOf(SearchStr2) - SearchPos
                str規格 = strSource.Substring(SearchPos, Lenth)

                ' The text between [単位] and [単価] is skipped; the unit does not appear in the
                ' rendered line.
                SearchStr1 = "[単価]"
                SearchStr2 = "[備考]"
                SearchPos = strSource.IndexOf(SearchStr1) + SearchStr1.Length
                Lenth = strSource.IndexOf(SearchStr2) - SearchPos
                str単価 = strSource.Substring(SearchPos, Lenth)

                sb.Append(strコード)
                sb.Append("  ")
                sb.Append(str名称)
                sb.Append("  ")
                sb.Append(str規格)
                ' An entry with a blank price ends with just a line break, so the price column is
                ' omitted rather than shown empty.
                If String.IsNullOrWhiteSpace(str単価) Then
                    sb.AppendLine()
                Else
                    sb.Append("  \")
                    sb.AppendLine(str単価)
                End If

            Next
            Retスト = sb.ToString.TrimEnd(vbCr(0))
        Catch ex As Exception
            Return ""
        End Try
        Return Retスト
    End Function

    ''' <summary>
    ''' Document-level identifier copied from the row by the constructors; -1 on a
    ''' default-constructed item.
    ''' </summary>
    Public Property L000 As Integer
        Get
            Return _L000
        End Get
        Set(value As Integer)
            _L000 = value
        End Set
    End Property

    Public Property L001 As Integer
        Get
            Return _L001
        End Get
        Set(value As Integer)
            _L001 = value
        End Set
    End Property

    ''' <summary>
    ''' Row number of this detail; it is the value children store in L004, the value LinkExist and
    ''' リンクID use to build self-links, and the value every T041/T043 lookup filters on.
    ''' </summary>
    Public Property L002 As Integer
        Get
            Return _L002
        End Get
        Set(value As Integer)
            _L002 = value
        End Set
    End Property

    ''' <summary>
    ''' Parent row number (null in the source row becomes 0 in the Sekkeisyo constructors);
    ''' GetLevel, GetChildMeisai and HasChildMeisai follow it to relate rows.
    ''' </summary>
    Public Property L004 As Integer?
        Get
            Return _L004
        End Get
        Set(value As Integer?)
            _L004 = value
        End Set
    End Property

    Public Property L003 As Integer
        Get
            Return _L003
        End Get
        Set(value As Integer)
            _L003 = value
        End Set
    End Property

    Public Property A006 As String
        Get
            Return _A006
        End Get
        Set(value As String)
            _A006 = value
        End Set
    End Property


    Public Property Oya_A006 As String
        Get
            Return _Oya_A006
        End Get
        Set(value As String)
            _Oya_A006 = value
        End Set
    End Property


    Public Property A052 As String
        Get
            Return _A052
        End Get
        Set(value As String)
            _A052 = value
        End Set
    End Property

    ''' <summary>
    ''' Empty when there is no parent; otherwise the parent's best available code, as chosen by
    ''' 付替コードORコード表示.
    ''' </summary>
    Public ReadOnly Property 親付替コード As String
        Get
            If ParentMeisai Is Nothing Then
                Return ""
            Else
                Return ParentMeisai.付替コードORコード表示
            End If
        End Get
    End Property


    ''' <summary>
    ''' Precedence is edited code, then plain code, then PDF code, then the converted A004;
    ''' whitespace-only values are skipped at each step.
    ''' </summary>
    Public ReadOnly Property 付替コードORコード表示 As String
        Get
            If String.IsNullOrWhiteSpace(付替コード_編集) = False Then
                Return 付替コード_編集
            ElseIf String.IsNullOrWhiteSpace(付替コード) = False Then
                Return 付替コード
            ElseIf String.IsNullOrWhiteSpace(pdfコード) = False Then
                Return pdfコード
            Else
                Return コード
            End If
        End Get
    End Property

    Public ReadOnly Property 親区分 As String
        Get
            Return Oya_A006
        End Get
    End Property

    ''' <summary>
    ''' False only when the parent category is "B" or "J"; any other value, including an empty or
    ''' Nothing one, gives True.
    ''' </summary>
    Public ReadOnly Property 親区分Chk As Boolean
        Get
            Select Case Oya_A006
                Case "B", "J"

                    Return False
                Case Else

                    Return True
            End Select

        End Get
    End Property

    ''' <summary>
    ''' Maps the category letter to a label; "B" is relabelled when IsSekoPackage holds, and unknown
    ''' letters give a single space rather than an empty string.
    ''' </summary>
    Public ReadOnly Property 区分名 As String
        Get
            Select Case A006
                Case "W"
                    Return "メモ"
                Case "A"
                    Return "内訳表"
                Case "B"
                    If IsSekoPackage = True Then
                        Return "施工ﾊﾟｯｹｰｼﾞ"
                    End If
                    Return "単価表"
                Case "C"
                    Return "特別単価表"
                Case "D"
                    Return "基礎単価"
                Case "E"
                    Return "特殊基礎"
                Case "H"
                    Return "損料単価"
                Case "I"
                    Return "特殊損料"
                Case "J"
                    Return "機械運転"
                Case "K"
                    Return "特殊機械運転"
                Case Else
                    Return " "
            End Select
        End Get
    End Property

    Public Property 区分 As String
        Get
            Return A006
        End Get
        Set(value As String)
            A006 = value
        End Set
    End Property

    ''' <summary>
    ''' For "D" or "E" the I020 digit is appended only within 0 to 5, so "D" with I020 = 1 gives
    ''' "D1" and a missing I020 (-1) gives plain "D"; a package "B" gives "BS".
    ''' </summary>
    Public ReadOnly Property 区分アイコン記号() As String
        Get
            Select Case A006
                Case "D", "E"
                    If I020 < 0 OrElse I020 > 5 Then Return A006
                    Return A006 & I020
                Case "B"
                    If IsSekoPackage = True Then
                        Return "BS"
                    End If

                    Return A006
                Case Else
                    Return A006
            End Select
        End Get
    End Property

    ''' <summary>
    ''' A 明細種類 taken from M900 replaces the computed icon code entirely.
    ''' </summary>
    Public ReadOnly Property 明細種類区分アイコン記号() As String
        Get
            If String.IsNullOrEmpty(Me.明細種類) = True Then
                Return Me.区分アイコン記号
            Else
                Return Me.明細種類
            End If
        End Get
    End Property

    Public Property L005 As Integer
        Get
            Return _L005
        End Get
        Set(value As Integer)
            _L005 = value
        End Set
    End Property

    ''' <summary>
    ''' Plain alias of L005: unlike the リンクID setter it neither writes back to OriginalDataRow nor
    ''' raises any change notification.
    ''' </summary>
    Public Property Link元ID As Integer
        Get
            Return Me.L005
        End Get
        Set(value As Integer)
            Me.L005 = value
        End Set
    End Property

    ''' <summary>
    ''' Lets outside code raise PropertyChanged for any member name, for example after changing a
    ''' field that has no notifying setter.
    ''' </summary>
    Public Sub PropertyChangeReview(ByVal PropertyName As String)
        OnPropertyChanged(PropertyName)
    End Sub

    Public ReadOnly Property OldL005 As Integer
        Get
            If Me._OldL005.HasValue Then
                Return Me._OldL005.Value
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' The getter returns _NewL005 when it has a value and otherwise L005.
    ''' </summary>
    Public Property リンクID As Integer
        Get
            If Me._NewL005.HasValue Then
                Return Me._NewL005.Value
            Else
                Return Me.L005
            End If
        End Get
        Set(value As Integer)

            ' The previous L005 is recorded before any branch runs, so OldL005 reflects the value
            ' before this assignment.
            Me._OldL005 = Me.L005

            ' Assigning 0 does not clear the link: it either makes the row its own link source or,
            ' when others still share the link, detaches it to a negative id.
            If value = 0 Then
                Dim ReviewL005 As Integer = Me.L005
                ' Case where the row is already its own source (L005 = L002) or already detached;
                ' with L002 = 150 and other rows still holding 150, L005 becomes -150 in both the
                ' field and the DataRow.
                If Me.L005 = Me.L002 OrElse Me.L005 < 0 Then
                    '親リンクが設定されておらず、子明細のリンク元参照ならば、リンクはないことになり、リンク元IDにはMinus-L002を設定

                    If Me.LinkExist = True Then
                        Me.L005 = 0 - Me.L002
                        If Me.OriginalDataRow IsNot Nothing Then
                            Me.OriginalDataRow.Item("L005") = 0 - Me.L002
                        End If
                    Else

                        ' _OldL005 was copied from L005 at the start of the setter and L005 is
                        ' unchanged on this path, so the comparison holds and the recorded old
                        ' value is reset to 0.
                        If Me._OldL005 = Me.L005 Then
                            '⇒再度リンクしようとして、現在リンクが存在しないならば、リンクを解除する。
                            Me._OldL005 = 0


                        End If
                    End If
                Else
                    ' Row linked elsewhere: with L002 = 150 and L005 = 120, assigning 0 makes L005
                    ' = 150 so the row becomes its own link source.
                    Me.L005 = Me.L002
                    If Me.OriginalDataRow IsNot Nothing Then
                        Me.OriginalDataRow.Item("L005") = Me.L002
                    End If
                End If
                OnPropertyChanged("LinkExist")
            Else
                ' A non-zero value is written to the field and the DataRow only when it differs
                ' from L005, and LinkExist is announced only then; リンクID is announced on every
                ' assignment.
                If Me.L005 <> value Then
                    Dim ReviewL005 As Integer = Me.L005
                    Me.L005 = value
                    If Me.OriginalDataRow IsNot Nothing Then
                        Me.OriginalDataRow.Item("L005") = value
                    End If
                    OnPropertyChanged("LinkExist")
                End If

            End If

            OnPropertyChanged("リンクID")
        End Set
    End Property


    Public Property Level As Integer
        Get
            Return _Level
        End Get
        Set(value As Integer)
            _Level = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the direct-work band; the setter decides from L002, so L002 must be assigned before
    ''' Tyokukou.
    ''' </summary>
    Public Property Tyokukou As Integer
        Get
            Return _Tyokukou
        End Get
        Set(value As Integer)

            ' L002 0 to 9 keeps L002 itself, 10 to 19 gives 0, 20 to 29 gives 1, 30 to 39 gives 2,
            ' and only other L002 values (such as 45 or -1) store the assigned value; for example
            ' L002 = 25 stores 1 whatever is assigned.
            Select Case L002
                Case 0 To 9
                    Me._Tyokukou = Me.L002
                    Return
                Case 10 To 19
                    Me._Tyokukou = 0
                    Return
                Case 20 To 29
                    Me._Tyokukou = 1
                    Return
                Case 30 To 39
                    Me._Tyokukou = 2
                    Return
                Case Else
                    Me._Tyokukou = value
                    Return
            End Select
        End Set
    End Property

    Public Property HyoujiJun As Integer
        Get
            Return _HyoujiJun
        End Get
        Set(value As Integer)
            _HyoujiJun = value
        End Set
    End Property

    Public Property 採用単価名 As String
        Get
            Return _採用単価名
        End Get
        Set(value As String)
            _採用単価名 = value
        End Set
    End Property

    Public Property プロパティ As Byte()
        Get
            Return _プロパティ
        End Get
        Set(value As Byte())
            _プロパティ = value
        End Set
    End Property

    ''' <summary>
    ''' A missing D000 is replaced by a fixed sentinel date built with DateSerial so callers always
    ''' get a Date.
    ''' </summary>
    Public ReadOnly Property 歩掛年月 As Date
        Get
            If (Me.D000.HasValue = False) Then
                Return DateSerial(1900, 1, 1)
            Else
                Return Me.D000.Value
            End If
        End Get
    End Property

    Public Property C013 As Decimal
        Get
            Return _C013
        End Get
        Set(value As Decimal)
            _C013 = value
        End Set
    End Property


    ''' <summary>
    ''' Read-only view of C013; the LinkHanteiData keys format it with up to four decimals.
    ''' </summary>
    Public ReadOnly Property 算定数量 As Decimal
        Get
            Return Me.C013
        End Get
    End Property

    ''' <summary>
    ''' A grouped item always reports "(グループ化)" without comparing members; otherwise the 資料 entry of
    ''' M900 is shown with the percent sign made full-width.
    ''' </summary>
    Public ReadOnly Property 資料 As String
        Get
            If Me.LinkState = True Then
                Return "(グループ化)"
            Else
                Dim Henkan As String = Me.skStringD.PrmGet(Me._M900, "資料")
                Henkan = Henkan.Replace("%", "％")
                Return Henkan
            End If

        End Get
    End Property


    ''' <summary>
    ''' 1 and 2 map to the two setting labels; 0, the -1 default returned for a missing column, and
    ''' any other value map to an empty string.
    ''' </summary>
    Protected Function SetteiValue(ByVal intSettei As Short) As String
        Select Case intSettei
            Case 0
                Return ""
            Case 1
                Return "対象にする"
            Case 2
                Return "対象にしない"
            Case Else
                Return ""
        End Select
    End Function


    ''' <summary>
    ''' On a grouped item the label is shown only when every member reports the same text; a Nothing
    ''' member list, an empty one (Distinct.Count 0) or differing members all yield "(グループ化)".
    ''' 現場管理費, 一般管理費 and 諸経費 follow the same rule with I034, I035 and I054.
    ''' </summary>
    Public ReadOnly Property 共通仮設費 As String
        Get

            If Me.LinkState = True Then
                'グループ化MeisaiならばNullではない。
                If Me.GroupDetailLinkMeisai Is Nothing Then
                    Return "(グループ化)"
                End If
                '値のある設定が異なる場合は「(グループ化)」
                If Me.GroupDetailLinkMeisai.Select(Function(a) a.共通仮設費).Distinct.Count = 1 Then
                    ' MemberwiseClone copies the OriginalDataRow reference, so for a grouped clone
                    ' this is the I033 of the row it was cloned from, which equals every member's
                    ' value once they agree.
                    Return Me.SetteiValue(Me.I033)

                End If
                Return "(グループ化)"
            Else
                Return Me.SetteiValue(Me.I033)
            End If
        End Get
    End Property


    Public ReadOnly Property 現場管理費 As String
        Get

            If Me.LinkState = True Then
                'グループ化MeisaiならばNullではない。
                If Me.GroupDetailLinkMeisai Is Nothing Then
                    Return "(グループ化)"
                End If
                '値のある設定が異なる場合は「(グループ化)」
                If Me.GroupDetailLinkMeisai.Select(Function(a) a.現場管理費).Distinct.Count = 1 Then
                    Return Me.SetteiValue(Me.I034)

                End If
                Return "(グループ化)"
            Else
                Return Me.SetteiValue(Me.I034)
            End If
        End Get
    End Property

    Public ReadOnly Property 一般管理費 As String
        Get

            If Me.LinkState = True Then
                'グループ化MeisaiならばNullではない。
                If Me.GroupDetailLinkMeisai Is Nothing Then
                    Return "(グループ化)"
                End If
                '値のある設定が異なる場合は「(グループ化)」
                If Me.GroupDetailLinkMeisai.Select(Function(a) a.一般管理費).Distinct.Count = 1 Then
                    Return Me.SetteiValue(Me.I035)

                End If
                Return "(グループ化)"
            Else
                Return Me.SetteiValue(Me.I035)
            End If

        End Get
    End Property

    Public ReadOnly Property 諸経費 As String
        Get

            If Me.LinkState = True Then
                'グループ化MeisaiならばNullではない。
                If Me.GroupDetailLinkMeisai Is Nothing Then
                    Return "(グループ化)"
                End If
                '値のある設定が異なる場合は「(グループ化)」
                If Me.GroupDetailLinkMeisai.Select(Function(a) a.諸経費).Distinct.Count = 1 Then
                    Return Me.SetteiValue(Me.I054)
                End If
                Return "(グループ化)"
            Else
                Return Me.SetteiValue(Me.I054)
            End If

        End Get
    End Property


    ''' <summary>
    ''' Uses a different mapping from SetteiValue: here 0 means 対象にする and 1 means 対象にしない, while the
    ''' -1 default and other values give an empty string.
    ''' </summary>
    Protected Function TaisyoSetteiValue(ByVal intSettei As Short) As String
        Select Case intSettei
            Case 0
                Return "対象にする"
            Case 1
                Return "対象にしない"
            Case Else
                Return ""
        End Select
    End Function

    Public ReadOnly Property 共通仮設費対象 As String
        Get
            Select Case Me.A006
                Case "D", "E", "H", "I"
                    Return Me.TaisyoSetteiValue(Me.I024)
                Case Else
                    Return ""
            End Select

        End Get
    End Property


    Public ReadOnly Property 現場管理費対象 As String
        Get
            Select Case Me.A006
                Case "D", "E", "H", "I"
                    Return Me.TaisyoSetteiValue(Me.I025)
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public ReadOnly Property 一般管理費対象 As String
        Get
            Select Case Me.A006
                Case "D", "E", "H", "I"
                    Return Me.TaisyoSetteiValue(Me.I026)
                Case Else
                    Return ""
            End Select

        End Get
    End Property

    Public ReadOnly Property 諸経費対象 As String
        Get
            Select Case Me.A006
                Case "D", "E", "H", "I"
                    Return Me.TaisyoSetteiValue(Me.I053)
                Case Else
                    Return ""
            End Select

        End Get
    End Property


    ''' <summary>
    ''' -1 when the row or column is missing; because GetValue uses DirectCast, a column stored as
    ''' any type other than Short also yields -1.
    ''' </summary>
    Public ReadOnly Property I020 As Short
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I020", -1)
        End Get
    End Property


    ''' <summary>
    ''' For D, E, H and I, I020 0 to 5 selects the aggregation label; the -1 default or any other
    ''' value gives an empty string, and other categories are always empty.
    ''' </summary>
    Public ReadOnly Property 集計区分 As String
        Get
            Select Case Me.A006
                Case "D", "E", "H", "I"
                    Select Case Me.I020
                        Case 0
                            Return "材料費"
                        Case 1
                            Return "労務費"
                        Case 2
                            Return "経費"
                        Case 3
                            Return "損料"
                        Case 4
                            Return "市場単価"
                        Case 5
                            Return "実行単価"
                        Case Else
                            Return ""
                    End Select
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public ReadOnly Property A051 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "A051", "")
        End Get
    End Property

    ''' <summary>
    ''' A051 defaults to an empty string, so no null check is needed before the conversions.
    ''' </summary>
    Public ReadOnly Property 明細ﾒﾓ As String
        Get
            Dim Retスト As String
            Retスト = skstringHenkan.KanaZenkakuHenkan(Me.A051)

            Retスト = skstringHenkan.KanaIgaiHankakuHenkan(Retスト)
            Return Retスト.Replace("%", "％")
        End Get
    End Property

    ''' <summary>
    ''' Nothing when the row or value is missing, which 歩掛年月 and GetKikaiTintaiTyokiWaribiki check
    ''' before using it.
    ''' </summary>
    Public ReadOnly Property D000 As Date?
        Get
            Return Me.GetValue(Of Date?)(Me.OriginalDataRow, "D000", Nothing)
        End Get
    End Property

    Public ReadOnly Property I045 As Short
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I045", -1)
        End Get
    End Property


    ''' <summary>
    ''' Grouped items compare members as the management-cost labels do; otherwise the raw A040 text
    ''' is returned. Get管理費区分キー uses this text as the first part of its key.
    ''' </summary>
    Public ReadOnly Property 処分費他 As String
        Get
            If Me.LinkState = True Then
                'グループ化MeisaiならばNullではない。
                If Me.GroupDetailLinkMeisai Is Nothing Then
                    Return "(グループ化)"
                End If
                '値のある設定が異なる場合は「(グループ化)」
                If Me.GroupDetailLinkMeisai.Select(Function(a) a.処分費他).Distinct.Count = 1 Then
                    Return Me.GetValue(Of String)(Me.OriginalDataRow, "A040", "")
                End If
                Return "(グループ化)"
            Else
                Return Me.GetValue(Of String)(Me.OriginalDataRow, "A040", "")
            End If
        End Get
    End Property

    ''' <summary>
    ''' These management settings default to -1 when missing, which matters in Get管理費区分キー where the
    ''' defaults still add up to a non-zero code.
    ''' </summary>
    Public ReadOnly Property I033 As Short
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I033", -1)
        End Get
    End Property

    Public ReadOnly Property I034 As Short
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I034", -1)
        End Get
    End Property

    Public ReadOnly Property I035 As Short
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I035", -1)
        End Get
    End Property

    Public ReadOnly Property I053 As Short
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I053", -1)
        End Get
    End Property


    Public ReadOnly Property I024 As Short
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I024", -1)
        End Get
    End Property

    Public ReadOnly Property I025 As Short
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I025", -1)
        End Get
    End Property

    Public ReadOnly Property I026 As Short
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I026", -1)
        End Get
    End Property

    Public ReadOnly Property I054 As Short
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I054", -1)
        End Get
    End Property

    Public ReadOnly Property M033 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "M033", "")
        End Get
    End Property

    Public ReadOnly Property A000 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "A000", "")
        End Get
    End Property

    Public ReadOnly Property A001 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "A001", "")
        End Get
    End Property

    Public ReadOnly Property A010 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "A010", "")
        End Get
    End Property

    Public ReadOnly Property A015 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "A015", "")

        End Get
    End Property
    Public ReadOnly Property C014 As Decimal
        Get
            Return Me.GetValue(Of Decimal)(Me.OriginalDataRow, "C014", 0)

        End Get
    End Property


    Public ReadOnly Property M010 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "M010", "")
        End Get
    End Property

    Public ReadOnly Property M011 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "M011", "")
        End Get
    End Property

    Public ReadOnly Property M013 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "M013", "")
        End Get
    End Property

    Public ReadOnly Property M014 As String
        Get
            Return Me.GetValue(Of String)(Me.OriginalDataRow, "M014", "")
        End Get
    End Property

    ''' <summary>
    ''' Returns the live list, not a copy, so callers' changes affect this item; Nothing until
    ''' AddChildID has been called once.
    ''' </summary>
    Public Function GetChildID() As List(Of Integer)
        Return Me._ChildMeisaiID
    End Function

    ''' <summary>
    ''' Creates the list on first use and ignores duplicates, so adding the same L002 twice keeps a
    ''' single entry.
    ''' </summary>
    Public Sub AddChildID(ByVal AddedL002 As Integer)
        If Me._ChildMeisaiID Is Nothing Then
            Me._ChildMeisaiID = New List(Of Integer)
            Me._ChildMeisaiID.Clear()
        End If
        If Me._ChildMeisaiID.Contains(AddedL002) = False Then
            Me._ChildMeisaiID.Add(AddedL002)
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when no list exists yet or the id is absent.
    ''' </summary>
    Public Sub RemoveChildID(ByVal RemoveL002 As Integer)
        If Me._ChildMeisaiID Is Nothing = False Then
            If Me._ChildMeisaiID.Contains(RemoveL002) Then
                Me._ChildMeisaiID.Remove(RemoveL002)
            End If
        End If
    End Sub

    Public Property ParentMeisai As T_ItiranhyoList
        Get
            Return _ParentMeisai
        End Get
        Set(value As T_ItiranhyoList)
            _ParentMeisai = value
        End Set
    End Property
    ''' <summary>
    ''' Grouped items show the surcharge text only when all members agree; otherwise the M033 value
    ''' with its percent sign made full-width, or an empty string when blank.
    ''' </summary>
    Public ReadOnly Property 労務費一括割増 As String
        Get
            If Me.LinkState = True Then
                'グループ化MeisaiならばNullではない。
                If Me.GroupDetailLinkMeisai Is Nothing Then
                    Return "(グループ化)"
                End If
                '設定が異なる場合は「(グループ化)」
                If Me.GroupDetailLinkMeisai.Select(Function(a) a.労務費一括割増).Distinct.Count = 1 Then
                    Return Me.M033.Replace("%", "％")
                End If
                Return "(グループ化)"
            Else

                If String.IsNullOrWhiteSpace(Me.M033) Then
                    Return ""
                End If
                Return Me.M033.Replace("%", "％")
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns an empty string whenever T_T041 is Nothing, even for a grouped item; otherwise the
    ''' first T041 row with this L002 supplies the text, regardless of its I000 or L004.
    ''' </summary>
    Public ReadOnly Property 機械賃貸長期割引 As String
        Get
            Dim T041 As IEnumerable(Of T_T041)
            If Me.T_T041 Is Nothing Then
                Return ""
            End If

            If Me.LinkState = True Then
                'グループ化MeisaiならばNullではない。
                If Me.GroupDetailLinkMeisai Is Nothing Then
                    Return "(グループ化)"
                End If
                '設定が異なる場合は「(グループ化)」
                If Me.GroupDetailLinkMeisai.Select(Function(a) a.機械賃貸長期割引).Distinct.Count = 1 Then
                    ' All members agree, so the first member's text represents the group.
                    Return Me.GroupDetailLinkMeisai.FirstOrDefault.機械賃貸長期割引
                End If
                Return "(グループ化)"
            Else


                T041 = From a In Me.T_T041
                       Where a.L002 = Me.L002
                If T041.Count = 0 Then Return ""
                Return T041(0).M010.Replace("%", "％")

            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns M010 of the first T041 row matching the given I000 and L004 for this item's own
    ''' L002, or an empty string when none match or T_T041 is Nothing.
    ''' </summary>
    Protected Function GetT041Value(ByVal intL002 As Integer, ByVal intI000 As Integer, ByVal intL004 As Integer) As String
        Dim T041 As IEnumerable(Of T_T041)
        If Me.T_T041 Is Nothing Then
            Return ""
        End If

        T041 = From a In Me.T_T041
               Where a.I000 = intI000 AndAlso a.L004 = intL004
               Where a.L002 = Me.L002

        If T041.Count = 0 Then Return ""
        Return T041(0).M010

    End Function



    Public Property T_T041() As T_T041()
        Get
            Return _T_T041
        End Get
        Set(value As T_T041())
            _T_T041 = value
        End Set
    End Property

    ''' <summary>
    ''' Currently yields the same key as LinkHanteiDataSekoP.
    ''' </summary>
    Public ReadOnly Property LinkHanteiData() As String
        Get
            Return Me.LinkHanteiDataSekoP
        End Get
    End Property

    ''' <summary>
    ''' Builds a semicolon-delimited key from code, names, unit, prices and settings; two items with
    ''' equal keys have matching contents. Package items use a layout without A010 and insert the
    ''' edited code when one exists.
    ''' </summary>
    Public ReadOnly Property LinkHanteiDataSekoP() As String
        Get
            Dim Retスト As New System.Text.StringBuilder
            Retスト.Clear()

            If Me.IsSekoPackage = True Then
                If String.IsNullOrWhiteSpace(付替コード_編集) Then
                    Retスト.Append(Me.A004.ToUpper & ";" & Me.A011 & ";" & Me.A012 & ";;" & Me.A014 & ";" & Me.A015 & ";")
                Else
                    Retスト.Append(Me.A004.ToUpper & ";" & Me.付替コード_編集 & ";" & Me.A011 & ";;" & Me.A012 & ";;" & Me.A014 & ";" & Me.A015 & ";")
                End If
                ' The "0.####" format drops trailing zeros and rounds beyond four decimals, so
                ' 1.5000 gives "1.5" and 10.12345 gives "10.1235"; two values that round alike
                ' produce the same key.
                Retスト.AppendFormat("{0:0.####};", Me.C011)
                Retスト.AppendFormat("{0:0.####};", 算定数量)
                Retスト.AppendFormat("{0:0.####};", Me.C014)
                Retスト.Append(Me.M010 & ";" & Me.M011 & ";" & Me.M013 & ";" & Me.M014 & ";")
                Retスト.Append(Me.条件)
                Retスト.Append(";")
                Retスト.Append(Me.pdf登録単価情報_空白削除)
                Retスト.Append(";")
                Retスト.Append(Me.pdf明細一覧)
                Retスト.Append(";")
                ' Only half-width spaces are stripped here; full-width spaces inside names or
                ' conditions remain in the key.
                Retスト.Replace(" ", "")    '空白をすべて削除
                Return Retスト.ToString
            Else


                Retスト.Append(Me.A004.ToUpper & ";" & Me.A010 & ";" & Me.付替コード_編集 & ";" & Me.A011 & ";" & Me.A012 & ";;" & Me.A014 & ";" & Me.A015 & ";")
                Retスト.AppendFormat("{0:0.####};", Me.C011)
                Retスト.AppendFormat("{0:0.####};", 算定数量)
                Retスト.AppendFormat("{0:0.####};", Me.C014)
                Retスト.Append(Me.M010 & ";" & Me.M011 & ";" & Me.M013 & ";" & Me.M014 & ";")
                Retスト.Append(Me.条件)
                Retスト.Append(";")
                Retスト.Append(Me.pdf登録単価情報_空白削除)
                Retスト.Append(";")

                Retスト.Append(Me.pdf明細一覧)
                Retスト.Append(";")
                Retスト.Replace(" ", "")    '空白をすべて削除
                Return Retスト.ToString
            End If
        End Get
    End Property

    ''' <summary>
    ''' Variant where an edited code dominates: when one is present the key is reduced to the code,
    ''' the edited code and 算定数量 followed by empty name, spec and unit fields, so items sharing
    ''' those values match regardless of their other contents. Category "A" items always use the
    ''' full layout.
    ''' </summary>
    Public ReadOnly Property LinkHanteiDataSekoPWithTukekaeCodeOnly() As String
        Get
            Dim Retスト As New System.Text.StringBuilder
            Retスト.Clear()

            If Me.IsSekoPackage = True Then
                'PackageのLink設計書か否か判定
                If String.IsNullOrWhiteSpace(付替コード_編集) Then
                    Retスト.Append(Me.A004.ToUpper & ";" & Me.A011 & ";" & Me.A012 & ";;" & Me.A014 & ";" & Me.A015 & ";")
                    Retスト.AppendFormat("{0:0.####};", Me.C011)
                    Retスト.AppendFormat("{0:0.####};", 算定数量)
                    Retスト.AppendFormat("{0:0.####};", Me.C014)
                    Retスト.Append(Me.M010 & ";" & Me.M011 & ";" & Me.M013 & ";" & Me.M014 & ";")
                    Retスト.Append(Me.条件)
                    Retスト.Append(";")
                    Retスト.Append(Me.pdf登録単価情報_空白削除)
                    Retスト.Append(";")
                    Retスト.Append(Me.pdf明細一覧)
                    Retスト.Append(";")
                Else
                    ' Package item with edited code "X", A004 "ab1" and 算定数量 3 gives
                    ' "AB1;X;3;;;;".
                    Retスト.Append(Me.A004.ToUpper & ";" & Me.付替コード_編集 & ";")
                    Retスト.AppendFormat("{0:0.####};", 算定数量)
                    Retスト.Append(";")   '名称
                    Retスト.Append(";")  '規格
                    Retスト.Append(";")  '単位
                End If
                Retスト.Replace(" ", "")    '空白をすべて削除
                Return Retスト.ToString
            Else
                If Me.A006 = "A" Then
                    Retスト.Append(Me.A004.ToUpper & ";" & Me.A010 & ";" & Me.付替コード_編集 & ";" & Me.A011 & ";" & Me.A012 & ";;" & Me.A014 & ";" & Me.A015 & ";")
                    Retスト.AppendFormat("{0:0.####};", Me.C011)
                    Retスト.AppendFormat("{0:0.####};", 算定数量)
                    Retスト.AppendFormat("{0:0.####};", Me.C014)
                    Retスト.Append(Me.M010 & ";" & Me.M011 & ";" & Me.M013 & ";" & Me.M014 & ";")
                    Retスト.Append(Me.条件)
                    Retスト.Append(";")
                    Retスト.Append(Me.pdf登録単価情報_空白削除)
                    Retスト.Append(";")
                    Retスト.Append(Me.pdf明細一覧)
                    Retスト.Append(";")

                    Retスト.Replace(" ", "")    '空白をすべて削除
                    Return Retスト.ToString
                Else
                    If String.IsNullOrWhiteSpace(付替コード_編集) Then

                        Retスト.Append(Me.A004.ToUpper & ";" & Me.A011 & ";" & Me.A012 & ";;" & Me.A014 & ";" & Me.A015 & ";")
                        Retスト.AppendFormat("{0:0.####};", Me.C011)
                        Retスト.AppendFormat("{0:0.####};", 算定数量)
                        Retスト.AppendFormat("{0:0.####};", Me.C014)
                        Retスト.Append(Me.M010 & ";" & Me.M011 & ";" & Me.M013 & ";" & Me.M014 & ";")
                        Retスト.Append(Me.条件)
                        Retスト.Append(";")
                        Retスト.Append(Me.pdf登録単価情報_空白削除)
                        Retスト.Append(";")
                        Retスト.Append(Me.pdf明細一覧)
                        Retスト.Append(";")
                    Else

                        ' Non-package item with an edited code omits A004 entirely: edited code
                        ' "X" and 算定数量 3 give ";X;3;;;;", so items with different codes but the
                        ' same edited code and quantity share a key.
                        Retスト.Append(";" & Me.付替コード_編集 & ";")
                        Retスト.AppendFormat("{0:0.####};", 算定数量)
                        Retスト.Append(";")   '名称
                        Retスト.Append(";")  '規格
                        Retスト.Append(";")  '単位

                    End If
                    Retスト.Replace(" ", "")    '空白をすべて削除

                    Return Retスト.ToString
                End If
            End If
        End Get
    End Property


    Public Property OriginalDataRow As DataRow
        Get
            Return _OriginalDataRow
        End Get
        Set(value As DataRow)
            _OriginalDataRow = value
        End Set
    End Property

    ''' <summary>
    ''' Plain flag; setting it does not populate GroupDetailLinkMeisai, which GetLinkMeisaiClone
    ''' assigns together with it.
    ''' </summary>
    Public Property LinkState As Boolean
        Get
            Return _LinkState
        End Get
        Set(value As Boolean)
            Me._LinkState = value
        End Set
    End Property

    ''' <summary>
    ''' A link exists only when at least two rows in the same table share this L005; a row whose
    ''' L005 is 0, or which has no row or table, never counts as linked.
    ''' </summary>
    Public ReadOnly Property LinkExist As Boolean
        Get
            If Me.L005 = 0 Then Return False
            If Me.OriginalDataRow Is Nothing Then
                Return False
            End If
            If Me.OriginalDataRow.Table Is Nothing Then
                Return False
            End If

            ' Scans every row of the table on each call, so the cost grows with the table size;
            ' rows with a null L005 are skipped.
            Dim LinkRows = From a As DataRow In Me.OriginalDataRow.Table.Select
                           Where a.IsNull("L005") = False AndAlso a("L005") = Me.L005

            If LinkRows.Count > 1 Then
                Return True
            End If

            Return False
        End Get
    End Property

    ''' <summary>
    ''' Read as Short and widened to Integer; -1 when missing.
    ''' </summary>
    Public ReadOnly Property I023 As Integer
        Get
            Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I023", -1)
        End Get
    End Property

    Public Property TeinyusatuBukakariMode As Boolean
        Get
            Return Me._TeinyusatuBukakariMode
        End Get
        Set(value As Boolean)
            Me._TeinyusatuBukakariMode = value
        End Set
    End Property

    ''' <summary>
    ''' True when A001 starts with "B3", or starts with "B0K" and contains "CB" anywhere, as in
    ''' "B0K12CB"; a blank A001 is never a package.
    ''' </summary>
    Public ReadOnly Property IsSekoPackage As Boolean
        Get
            If String.IsNullOrWhiteSpace(Me.A001) Then Return False
            If Me.A001.StartsWith("B3") Then Return True
            If Me.A001.StartsWith("B0K") AndAlso Me.A001.Contains("CB") Then Return True
            Return False

        End Get
    End Property

    ''' <summary>
    ''' Computed on first read from I015 and cached; later changes to OriginalDataRow or I015 are
    ''' not reflected.
    ''' </summary>
    Public ReadOnly Property Is未確定明細 As Boolean
        Get
            If Me._Is未確定明細 Is Nothing = True Then
                If Me.OriginalDataRow Is Nothing Then

                    Me._Is未確定明細 = False
                Else
                    If Me.OriginalDataRow.IsNull("I015") Then
                        Me._Is未確定明細 = False
                    Else

                        ' Only the last decimal digit matters: 25 mod 10 is 5 and marks the row as
                        ' undetermined and auto-replaced, while a negative value such as -15 gives
                        ' -5 in VB and falls to the final False case.
                        Select Case CInt(Me.OriginalDataRow.Item("I015")) Mod 10
                            Case 0
                                Me._Is未確定明細 = False

                            Case 1, 2, 3

                                '実行階層のデータです。
                                Me._Is未確定明細 = True
                            Case 5
                                '以下は、リンクによるデータ

                                Me._Is未確定明細 = True
                                Me._Is自動計上置き換え明細 = True
                            Case 6
                                '廃止
                                Me._Is未確定明細 = False

                            Case Else

                                Me._Is未確定明細 = False


                        End Select
                    End If

                End If
            End If

            Return Me._Is未確定明細.Value
        End Get
    End Property

    ''' <summary>
    ''' Only categories D and E are tested; 名称 never returns Nothing, so the check reduces to
    ''' whether the converted name contains 諸雑費.
    ''' </summary>
    Public Function Is諸雑費() As Boolean
        Select Case Me.A006
            Case "D", "E"
                Return Me.名称 IsNot Nothing AndAlso Me.名称.Contains("諸雑費")
            Case Else
        End Select
        Return False
    End Function

    ''' <summary>
    ''' Builds an empty item with sentinel -1 identifiers and blank texts.
    ''' </summary>
    Public Sub New()
        Me.L000 = -1
        Me.L001 = -1
        Me.L002 = -1
        ' L004 is nullable, but the default item holds -1 rather than Nothing.
        Me.L004 = -1
        Me.L005 = -1
        Me.A003 = ""
        Me.名称 = ""
        Me.規格 = ""
        Me.区分 = ""
        Me.数量 = 0.0
        Me.単価 = 0.0
        Me.金額 = 0.0
        Me.OriginalDataRow = Nothing
        Me.備考 = ""
        Me.明細備考 = ""

        Me.付替コード = ""
        Me.付替コード_編集 = ""
        ' Assigning an empty M900 runs the blank branch of its setter, which initialises the
        ' derived code and PDF fields to empty strings so later Length checks are safe.
        Me.M900 = ""
        Me.コード = ""
        Me.Oya_A006 = ""
        Me.A052 = ""
        ' With L002 still -1 the Tyokukou setter falls to its default branch and stores 4.
        Me.Tyokukou = 4
        階層文字列 = ""
        Me.RootL002 = -1
        Me.RootMeisyo = ""
    End Sub
    ''' <summary>
    ''' Builds the item from a T040 row; L004 is not on that row and comes from the T000 row of the
    ''' same DataSet with matching L000 and L002, so such a row must exist or the FirstOrDefault
    ''' result is Nothing and the member access fails.
    ''' </summary>
    Public Sub New(drT040 As DataSet_Sekkeisyo.T040Row)

        L000 = drT040.L000
        L001 = drT040.L001
        L002 = drT040.L002

        Dim FindT000Row = From drT000 As DataSet_Sekkeisyo.T000Row In CType(drT040.Table.DataSet.Tables("T000"), DataSet_Sekkeisyo.T000DataTable)
                          Where drT000.L000 = drT040.L000 AndAlso
                                drT000.L002 = drT040.L002

        Me.L004 = FindT000Row.FirstOrDefault.L004

        Dim strHenkan As String

        ' A non-empty A011 entry in M032 overrides the row's A011 and has its placeholders decoded
        ' by GetHenkan名称規格; the same applies to A012 for 規格 below.
        If drT040.IsM032Null Then
            strHenkan = Nothing
        Else
            strHenkan = Me.skStringD.PrmGet(drT040.M032, "A011", ";")
        End If

        If String.IsNullOrEmpty(strHenkan) Then
            If drT040.IsA011Null Then
                Me.名称 = Nothing
            Else
                Me.名称 = drT040.A011
            End If
        Else
            Me.名称 = GetHenkan名称規格(strHenkan)
        End If

        If drT040.IsM032Null Then
            strHenkan = Nothing
        Else
            strHenkan = Me.skStringD.PrmGet(drT040.M032, "A012", ";")
        End If

        If String.IsNullOrEmpty(strHenkan) Then
            If drT040.IsA012Null Then
                Me.規格 = Nothing
            Else
                Me.規格 = drT040.A012
            End If
        Else
            Me.規格 = GetHenkan名称規格(strHenkan)
        End If


        ' This overload reads these columns without IsXxxNull checks, so it expects A006, C010 to
        ' C012, A013, A016, M900, A004 and A052 to be filled.
        Me.区分 = drT040.A006
        Me.数量 = CDbl(drT040.C010)
        Me.単価 = CDbl(drT040.C011)
        Me.金額 = CDbl(drT040.C012)
        Me.OriginalDataRow = drT040
        Me.備考 = drT040.A013
        Me.明細備考 = drT040.A016

        Me.M900 = drT040.M900
        Me.コード = drT040.A004
        Me.A052 = drT040.A052

        ' Through the Tyokukou setter this 4 only sticks when L002 is outside 0 to 39; L002 = 15,
        ' for example, stores 0.
        Me.Tyokukou = 4
        _条件表示 = Nothing
    End Sub

    ''' <summary>
    ''' Returns the default for a missing row, a DBNull value, or a value that DirectCast cannot
    ''' unbox to exactly T; DirectCast does not convert between numeric types, so an Int32 column
    ''' read as Short yields the default.
    ''' </summary>
    Protected Function GetValue(Of T)(ByVal drOrigin As DataRow,
                            ByVal strFieldName As String,
                            ByVal DefalutValue As T) As T

        Try
            If drOrigin Is Nothing = True Then
                Return DefalutValue
            Else
                If drOrigin.IsNull(strFieldName) Then
                    Return DefalutValue
                Else
                    Try
                        Return DirectCast(drOrigin.Item(strFieldName), T)
                    Catch ex As Exception
                        Return DefalutValue
                    End Try

                End If
            End If
        Catch ex As Exception
            ' Errors outside the cast, such as an unknown column name passed to IsNull, are
            ' rethrown to the caller.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Builds the item from a Sekkeisyo row, mapping null columns to empty strings or zero.
    ''' </summary>
    Public Sub New(drT040 As DataSet_Sekkeisyo.SekkeisyoRow)
        L000 = drT040.L000
        L001 = drT040.L001
        L002 = drT040.L002
        ' Assigning Nothing to an Integer stores 0, so a null L003 becomes 0.
        If drT040.IsL003Null Then
            Me.L003 = Nothing
        Else
            Me.L003 = drT040.L003
        End If
        If drT040.IsL004Null Then
            Me.L004 = Nothing
        Else
            Me.L004 = drT040.L004
        End If

        ' Whatever the block above assigned, a null L004 ends as 0 here.
        If drT040.IsL004Null Then
            Me.L004 = 0
        Else
            Me.L004 = drT040.L004
        End If

        ' A null L005 becomes 0, which LinkExist treats as not linked.
        If drT040.IsL005Null Then
            Me.L005 = Nothing
        Else
            Me.L005 = drT040.L005
        End If

        If drT040.IsA003Null Then
            Me.A003 = ""
        Else
            Me.A003 = drT040.A003
        End If

        Dim strHenkan As String

        If drT040.IsM032Null Then
            strHenkan = Nothing
        Else
            strHenkan = Me.skStringD.PrmGet(drT040.M032, "A011", ";")
        End If

        If String.IsNullOrEmpty(strHenkan) Then
            If drT040.IsA011Null Then
                Me.名称 = Nothing
            Else
                Me.名称 = drT040.A011
            End If
        Else
            Me.名称 = GetHenkan名称規格(strHenkan)
        End If

        If drT040.IsM032Null Then
            strHenkan = Nothing
        Else
            strHenkan = Me.skStringD.PrmGet(drT040.M032, "A012", ";")
        End If

        If String.IsNullOrEmpty(strHenkan) Then
            If drT040.IsA012Null Then
                Me.規格 = Nothing
            Else
                Me.規格 = drT040.A012
            End If
        Else
            Me.規格 = GetHenkan名称規格(strHenkan)
        End If


        If drT040.IsA006Null Then
            Me.区分 = ""
        Else
            Me.区分 = drT040.A006
        End If
        If drT040.IsC010Null Then
            Me.数量 = 0
        Else
            Me.数量 = CDbl(drT040.C010)
        End If
        If drT040.IsC011Null Then
            Me.単価 = 0
        Else
            Me.単価 = CDbl(drT040.C011)
        End If
        If drT040.IsC012Null Then
            Me.金額 = 0
        Else
            Me.金額 = CDbl(drT040.C012)
        End If

        If drT040.IsA013Null Then
            Me.備考 = ""
        Else
            Me.備考 = drT040.A013
        End If
        If drT040.IsA016Null Then
            Me.明細備考 = ""
        Else
            Me.明細備考 = drT040.A016
        End If


        If drT040.IsM900Null Then
            Me.M900 = ""
        Else
            Me.M900 = drT040.M900
        End If
        If drT040.IsA004Null Then
            Me.コード = ""
        Else
            Me.コード = drT040.A004
        End If

        ' The row's M032 is kept as the starting path only for L002 of 40 or more; lower row
        ' numbers start with an empty path.
        If drT040.IsM032Null Then
            'リンク明細に階層文字列をコピー
            Me.階層文字列 = ""
        Else
            If Me.L002 < 40 Then
                Me.階層文字列 = ""
            Else
                Me.階層文字列 = drT040.M032
            End If
        End If

        ' Rows without M032 text default to band 2 and others to 4, both still subject to the L002
        ' banding inside the Tyokukou setter.
        If drT040.IsM032Null = True OrElse drT040.M032.Length = 0 Then
            Me.Tyokukou = 2
        Else
            Me.Tyokukou = 4
        End If


        If drT040.IsA052Null Then
            Me.A052 = ""
        Else
            Me.A052 = drT040.A052
        End If


        ' Assigned after M900 because the M900 setter does not read the row; the read-only column
        ' properties only work from here on.
        OriginalDataRow = drT040
        If drT040.IsC013Null Then
            Me.C013 = 0
        Else
            Me.C013 = drT040.C013
        End If
        Me._条件表示 = Nothing

    End Sub

    ''' <summary>
    ''' When LevelSyori is set, GetLevel also rewrites 階層文字列 and Tyokukou from the ancestor chain,
    ''' so those values differ from the single-argument constructor.
    ''' </summary>
    Public Sub New(ByVal drT040 As DataSet_Sekkeisyo.SekkeisyoRow, ByVal LevelSyori As Boolean)
        Me.New(drT040)
        If LevelSyori Then
            Me.Level = GetLevel(drT040)
        End If
    End Sub


    ''' <summary>
    ''' Same field mapping as the DataSet_Sekkeisyo overload but for DataSet_Sagyo rows; here L004
    ''' is read once, with null becoming 0.
    ''' </summary>
    Public Sub New(drU_Sekkeisyo As DataSet_Sagyo.SekkeisyoRow)
        L000 = drU_Sekkeisyo.L000
        L001 = drU_Sekkeisyo.L001
        L002 = drU_Sekkeisyo.L002
        If drU_Sekkeisyo.IsL003Null Then
            Me.L003 = Nothing
        Else
            Me.L003 = drU_Sekkeisyo.L003
        End If
        If drU_Sekkeisyo.IsL004Null Then
            Me.L004 = 0
        Else
            Me.L004 = drU_Sekkeisyo.L004
        End If

        If drU_Sekkeisyo.IsL005Null Then
            Me.L005 = Nothing
        Else
            Me.L005 = drU_Sekkeisyo.L005
        End If
        If drU_Sekkeisyo.IsA003Null Then
            Me.A003 = ""
        Else
            Me.A003 = drU_Sekkeisyo.A003
        End If

        Dim strHenkan As String

        If drU_Sekkeisyo.IsM032Null Then
            strHenkan = Nothing
        Else
            strHenkan = Me.skStringD.PrmGet(drU_Sekkeisyo.M032, "A011", ";")
        End If

        If String.IsNullOrEmpty(strHenkan) Then
            If drU_Sekkeisyo.IsA011Null Then
                Me.名称 = Nothing
            Else
                Me.名称 = drU_Sekkeisyo.A011
            End If
        Else
            Me.名称 = GetHenkan名称規格(strHenkan)
        End If

        If drU_Sekkeisyo.IsM032Null Then
            strHenkan = Nothing
        Else
            strHenkan = Me.skStringD.PrmGet(drU_Sekkeisyo.M032, "A012", ";")
        End If

        If String.IsNullOrEmpty(strHenkan) Then
            If drU_Sekkeisyo.IsA012Null Then
                Me.規格 = Nothing
            Else
                Me.規格 = drU_Sekkeisyo.A012
            End If
        Else
            Me.規格 = GetHenkan名称規格(strHenkan)
        End If

        If drU_Sekkeisyo.IsA006Null Then
            Me.区分 = ""
        Else
            Me.区分 = drU_Sekkeisyo.A006
        End If
        If drU_Sekkeisyo.IsC010Null Then
            Me.数量 = 0
        Else
            Me.数量 = CDbl(drU_Sekkeisyo.C010)
        End If
        If drU_Sekkeisyo.IsC011Null Then
            Me.単価 = 0
        Else
            Me.単価 = CDbl(drU_Sekkeisyo.C011)
        End If
        If drU_Sekkeisyo.IsC012Null Then
            Me.金額 = 0
        Else
            Me.金額 = CDbl(drU_Sekkeisyo.C012)
        End If

        If drU_Sekkeisyo.IsA013Null Then
            Me.備考 = ""
        Else
            Me.備考 = drU_Sekkeisyo.A013
        End If
        If drU_Sekkeisyo.IsA016Null Then
            Me.明細備考 = ""
        Else
            Me.明細備考 = drU_Sekkeisyo.A016
        End If


        If drU_Sekkeisyo.IsM900Null Then
            Me.M900 = ""
        Else
            Me.M900 = drU_Sekkeisyo.M900
        End If
        If drU_Sekkeisyo.IsA004Null Then
            Me.コード = ""
        Else
            Me.コード = drU_Sekkeisyo.A004
        End If

        If drU_Sekkeisyo.IsM032Null Then
            'リンク明細に階層文字列をコピー
            Me.階層文字列 = ""
        Else
            If Me.L002 < 40 Then
                Me.階層文字列 = ""
            Else
                Me.階層文字列 = drU_Sekkeisyo.M032
            End If
        End If

        If drU_Sekkeisyo.IsM032Null OrElse drU_Sekkeisyo.M032.Length = 0 Then
            Me.Tyokukou = 2
        Else
            Me.Tyokukou = 4
        End If

        If drU_Sekkeisyo.IsA052Null Then
            Me.A052 = ""
        Else
            Me.A052 = drU_Sekkeisyo.A052
        End If


        OriginalDataRow = drU_Sekkeisyo
        If drU_Sekkeisyo.IsC013Null Then
            Me.C013 = 0
        Else
            Me.C013 = drU_Sekkeisyo.C013
        End If
        Me._条件表示 = Nothing


    End Sub
    ''' <summary>
    ''' When LevelSyori is set, GetLevel walks the ancestor rows, adding their names to 階層文字列 and
    ''' taking Tyokukou from the top ancestor.
    ''' </summary>
    Public Sub New(ByVal drU_Sekkeisyo As DataSet_Sagyo.SekkeisyoRow, ByVal LevelSyori As Boolean)
        Me.New(drU_Sekkeisyo)
        If LevelSyori Then
            Me.Level = GetLevel(drU_Sekkeisyo)
        End If
    End Sub

    ''' <summary>
    ''' Decodes the bracketed placeholders back into comma, semicolon, equals sign and CRLF, for
    ''' example "A[カンマ]B" becomes "A,B"; empty or Nothing input gives an empty string.
    ''' </summary>
    Private Function GetHenkan名称規格(ByVal strOrg As String) As String
        If String.IsNullOrEmpty(strOrg) Then
            Return ""
        Else
            Return strOrg.Replace("[カンマ]", ",").Replace("[セミコロン]", ";").Replace("[イコール]", "=").Replace("[改行]", vbCrLf)
        End If
    End Function

    ''' <summary>
    ''' Depth of the row below its top-level ancestor, computed recursively through L004. Example:
    ''' row 500 with L004 300, row 300 with L004 12: row 12 (between 1 and 99) returns 0 and sets
    ''' band 0, row 300 returns 1 and row 500 returns 2, and 階層文字列 becomes name12 &amp; "/" &amp;
    ''' name300 &amp; "/" &amp; the original path.
    ''' </summary>
    Private Function GetLevel(drSekkeisyo As DataSet_Sagyo.SekkeisyoRow) As Integer

        If drSekkeisyo Is Nothing OrElse drSekkeisyo.IsL004Null Then
            Return -1

        End If

        'L002が0～99の明細は最上位とし、直接工の区分を設定する。
        If drSekkeisyo.L002 > 0 AndAlso drSekkeisyo.L002 < 100 Then
            ' The band is set through the Tyokukou setter on this item, so when this item's own
            ' L002 is 40 or more the top ancestor's band is stored as given.
            Select Case drSekkeisyo.L002
                Case 10 To 19
                    Me.Tyokukou = 0
                Case 20 To 29
                    Me.Tyokukou = 1
                Case 30 To 39
                    Me.Tyokukou = 2
                Case Else
                    Me.Tyokukou = 4

            End Select

            Return 0
        End If


        ' The parent is the row of the same table whose L002 equals this row's L004.
        Dim ParentDataRow As DataSet_Sagyo.SekkeisyoRow = (From a In CType(drSekkeisyo.Table, DataSet_Sagyo.SekkeisyoDataTable)
                                                           Where a.L002 = drSekkeisyo.L004).FirstOrDefault


        If ParentDataRow IsNot Nothing Then
            Me.階層文字列 = GetT040名称(ParentDataRow) & "/" & Me.階層文字列
        End If
        ' A missing parent makes the recursive call return -1, so an orphaned row still ends at
        ' level 0.
        Return GetLevel(ParentDataRow) + 1

    End Function


    ''' <summary>
    ''' Returns the row name as GetHenkan名称規格 would, preferring the A011 entry in M032 over the A011
    ''' column; a null name gives an empty string.
    ''' </summary>
    Protected Function GetT040名称(drU040 As DataSet_Sagyo.SekkeisyoRow) As String
        Dim Ret As String
        Dim strHenkan As String
        Dim skstring As New SkClasses.Common.SkStringMath.SkStringData
        If drU040.IsM032Null Then
            strHenkan = ""
        Else
            strHenkan = skstring.PrmGet(drU040.M032, "A011", ";")
        End If

        If String.IsNullOrEmpty(strHenkan) Then
            If drU040.IsA011Null Then
                Ret = ""
            Else
                Ret = drU040.A011
            End If
        Else
            strHenkan = strHenkan.Replace("[カンマ]", ",")
            strHenkan = strHenkan.Replace("[セミコロン]", ";")
            strHenkan = strHenkan.Replace("[イコール]", "=")
            strHenkan = strHenkan.Replace("[改行]", vbCrLf)
            Ret = strHenkan
        End If
        Return Ret
    End Function

    Protected Function GetT040名称(drT040 As DataSet_Sekkeisyo.SekkeisyoRow) As String
        Dim Ret As String
        Dim strHenkan As String
        Dim skstring As New SkClasses.Common.SkStringMath.SkStringData

        If drT040.IsM032Null Then
            strHenkan = ""
        Else
            strHenkan = skstring.PrmGet(drT040.M032, "A011", ";")
        End If

        If String.IsNullOrEmpty(strHenkan) Then
            If drT040.IsA011Null Then
                Ret = ""
            Else
                Ret = drT040.A011
            End If
        Else
            strHenkan = strHenkan.Replace("[カンマ]", ",")
            strHenkan = strHenkan.Replace("[セミコロン]", ";")
            strHenkan = strHenkan.Replace("[イコール]", "=")
            strHenkan = strHenkan.Replace("[改行]", vbCrLf)
            Ret = strHenkan
        End If
        Return Ret
    End Function

    ''' <summary>
    ''' DataSet_Sekkeisyo counterpart of the GetLevel overload above, with identical rules.
    ''' </summary>
    Private Function GetLevel(drSekkeisyo As DataSet_Sekkeisyo.SekkeisyoRow) As Integer
        If drSekkeisyo Is Nothing OrElse drSekkeisyo.IsL004Null Then
            Return -1
        End If

        'L002が0～99の明細は最上位とし、直接工の区分を設定する。
        If drSekkeisyo.L002 > 0 AndAlso drSekkeisyo.L002 < 100 Then
            Select Case drSekkeisyo.L002
                Case 10 To 19
                    Me.Tyokukou = 0
                Case 20 To 29
                    Me.Tyokukou = 1
                Case 30 To 39
                    Me.Tyokukou = 2
                Case Else
                    Me.Tyokukou = 4

            End Select

            Return 0
        End If

        Dim ParentDataRow As DataSet_Sekkeisyo.SekkeisyoRow = (From a In CType(drSekkeisyo.Table, DataSet_Sekkeisyo.SekkeisyoDataTable)
                                                               Where a.L002 = drSekkeisyo.L004).FirstOrDefault

        If ParentDataRow IsNot Nothing Then
            Me.階層文字列 = GetT040名称(ParentDataRow) & "/" & Me.階層文字列
        End If
        Return GetLevel(ParentDataRow) + 1

    End Function

    ''' <summary>
    ''' Only paths containing a "直-" or "共-" segment are trimmed; the parent's 名称_編集 plus one
    ''' separator is cut from the end, so "直-A/B" with parent name "B" gives "直-A". Any other path,
    ''' or no parent, gives an empty string.
    ''' </summary>
    Public Function Get親階層名称() As String
        Dim 親階層名 As String = ""
        If Me.階層文字列 IsNot Nothing Then

            If Me.階層文字列.StartsWith("直-") OrElse
               Me.階層文字列.StartsWith("共-") OrElse Me.階層文字列.Contains("-直-") OrElse Me.階層文字列.Contains("-共-") Then
                If Me.ParentMeisai IsNot Nothing Then
                    親階層名 = Me.階層文字列.Substring(0, Me.階層文字列.Length - Me.ParentMeisai.名称_編集.Length - 1)
                End If
            End If
        End If

        Return 親階層名
    End Function

    ''' <summary>
    ''' Evaluates a full search-condition string: データ種別 must equal 区分 exactly, 区分 must appear within
    ''' the listed categories, and a field/keyword pair, when present, is delegated to the
    ''' three-argument overload.
    ''' </summary>
    Public Function FilterResult(ByVal KensakuJoken As String) As Boolean

        Dim skstring As New SkClasses.Common.SkStringMath.SkStringData
        Dim TaisyoKey, HikakuMode, KensakuKey As String
        Dim TaisyoKbn As String
        TaisyoKey = skstring.PrmGet(KensakuJoken, "データ種別")
        TaisyoKbn = skstring.PrmGet(KensakuJoken, "区分")

        If (TaisyoKey.Length > 0) Then
            If Me.区分 <> TaisyoKey Then
                Return False

            End If
        End If

        'A,B,C等複数の区分を条件とする場合へ対応

        If (TaisyoKbn.Length > 0) Then
            ' Substring test, so a list such as "A,B,C" admits "B"; an item whose 区分 is empty
            ' passes any list because every string contains the empty string.
            If Not TaisyoKbn.Contains(Me.区分) Then
                Return False
            End If
        End If

        ' Both フィールド名= and キーワード= must occur in the condition, otherwise the field test is skipped
        ' and the item passes; a missing 比較モード defaults to exact match.
        If (KensakuJoken.Contains("フィールド名=")) AndAlso (KensakuJoken.Contains("キーワード=")) Then

            TaisyoKey = skstring.PrmGet(KensakuJoken, "フィールド名")
            KensakuKey = skstring.PrmGet(KensakuJoken, "キーワード")
            HikakuMode = skstring.PrmGet(KensakuJoken, "比較モード")
            If (HikakuMode.Length = 0) Then
                HikakuMode = "完全一致"
            End If


            Return FilterResult(TaisyoKey, KensakuKey, HikakuMode)

        End If
        Return True

    End Function

    ''' <summary>
    ''' Builds the comparison text for a field name; a field name containing 管理費区分 or 夜間賃料 has that
    ''' suffix removed before matching and its value appended afterwards, followed by the 単価率 text.
    ''' </summary>
    Public Function GetFiledValue(ByVal KensakuFieldName As String) As String
        Dim RetValue As String = ""
        Dim str登録単価情報 As String
        Dim bln管理費対象 As Boolean = False
        Dim n率 As Decimal?


        Dim str率 As String  '文字列
        Dim b夜割補正 As Boolean = False

        Try
            ' The suffix may appear anywhere in the name because Replace removes it wherever it
            ' occurs.
            If String.IsNullOrWhiteSpace(KensakuFieldName) = False _
                AndAlso KensakuFieldName.Contains("管理費区分") Then
                bln管理費対象 = True
                KensakuFieldName = KensakuFieldName.Replace("管理費区分", "")
            End If

            If (String.IsNullOrWhiteSpace(KensakuFieldName) = False) AndAlso (KensakuFieldName.Contains("夜間賃料")) Then
                b夜割補正 = True
                KensakuFieldName = KensakuFieldName.Replace("夜間賃料", "")
            End If

            ' The 単価率 text is captured here and appended at the end unless a code or name branch
            ' clears it.
            n率 = Me.単価率
            If n率.HasValue Then
                Dim dec率 As Decimal
                dec率 = n率.Value
                str率 = dec率.ToString
            Else
                str率 = String.Empty
            End If

            Select Case KensakuFieldName
                ' Removes both half-width and full-width spaces from the code/name/spec text; the
                ' 登録単価情報 variants append the already space-stripped unit-price info.
                Case "コード名称規格空白なし", "コード名称規格空白削除"
                    RetValue = Me.付替コードコード名称規格
                    If RetValue IsNot Nothing Then
                        RetValue = RetValue.Replace(" ", "").Replace("　", "")
                    End If

                Case "コード名称規格登録単価情報空白なし", "コード名称規格登録単価情報空白削除"
                    RetValue = Me.付替コードコード名称規格
                    If RetValue IsNot Nothing Then
                        RetValue = RetValue.Replace(" ", "").Replace("　", "")
                    End If
                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                Case "コード名称規格登録単価情報労務一括割増補正空白なし", "コード名称規格登録単価情報労務一括割増補正空白削除"

                    RetValue = Me.付替コードコード名称規格
                    If RetValue IsNot Nothing Then
                        RetValue = RetValue.Replace(" ", "").Replace("　", "")
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If
                    str登録単価情報 = Me.労務費一括割増
                    If String.IsNullOrWhiteSpace(str登録単価情報) = False Then
                        RetValue = RetValue & vbCrLf & str登録単価情報
                    End If

                ' Plain code fields clear the rate suffix so codes compare without the 単価率 text.
                Case "付替コード", "付替ｺｰﾄﾞ"
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集
                    Else
                        RetValue = Me.付替コード
                    End If
                    str率 = String.Empty

                Case "付替コード_編集", "付替ｺｰﾄﾞ_編集"
                    RetValue = Me.付替コード_編集
                    str率 = String.Empty

                Case "設計コード"
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集
                    Else
                        RetValue = Me.付替コード
                    End If
                    str率 = String.Empty

                Case "コード", "A004"
                    RetValue = Me.コード
                    str率 = String.Empty

                Case "名称", "A011"
                    RetValue = Me.名称
                    str率 = String.Empty

                Case "名称規格"
                    RetValue = Me.名称規格

                ' From here most keys add the labour-surcharge reference resolved through
                ' ancestors (労務費一括割増親明細参照) on its own line, then the space-free condition and
                ' unit-price info.
                Case LINK_KEYWORD_CODEMEISYOKIKAKU
                    RetValue = Me.付替コードコード名称規格
                Case "コード名称規格労務補正"
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格
                    Else
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & str登録単価情報

                    End If
                Case "コード名称規格労務補正条件"
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格
                    Else
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & str登録単価情報

                    End If
                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                        '条件
                    End If
                Case "コード名称規格労務補正条件登録単価情報"
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格
                    Else
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & str登録単価情報

                    End If
                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                        '条件
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                Case "コード名称規格労務補正明細一覧条件登録単価情報"
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If
                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                Case "コード名称規格労務補正明細一覧"
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報
                    End If

                ' Unit text prefers pdf単位 and falls back to 単位, then the price is appended in
                ' brackets: with C011 12345.6 the tail is "[\12,345.6000]" (separators follow the
                ' current culture).
                Case LINK_KEYWORD_TANNITANKA
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                    If Not String.IsNullOrEmpty(Me.pdf単位) Then
                        RetValue = RetValue & Me.pdf単位
                    ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                        RetValue = RetValue & Me.単位
                    End If

                    RetValue = RetValue & "[\" & Me.C011.ToString("#,##0.0000") & "]"

                ' Same as the unit-price key above but without the trailing price; this branch
                ' tests pdf単位 with IsNullOrWhiteSpace, so a whitespace-only pdf単位 falls back to
                ' 単位.
                Case LINK_KEYWORD_CODEMEISYOKIKAKUTANNI
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If


                    If Not String.IsNullOrWhiteSpace(Me.pdf単位) Then
                        RetValue = RetValue & Me.pdf単位
                    ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                        RetValue = RetValue & Me.単位
                    End If

                ' These keys start from the transfer code instead of the PDF code: edited code
                ' first, then the plain code, and with neither only 名称規格; the WITHOUTTANI key
                ' leaves out the unit and the TANKA key adds the bracketed price.
                Case LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAI, LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAITANKA, LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAIWITHOUTTANI, LINK_KEYWORD_TUKEKAECODEMEISYOKIKAKUTANNI
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集 & vbCrLf & Me.名称規格
                    ElseIf String.IsNullOrWhiteSpace(Me.付替コード) Then
                        RetValue = Me.名称規格
                    Else
                        RetValue = Me.付替コード & vbCrLf & Me.名称規格
                    End If
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                    If KensakuFieldName <> LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAIWITHOUTTANI Then
                        If Not String.IsNullOrWhiteSpace(Me.pdf単位) Then
                            RetValue = RetValue & Me.pdf単位
                        ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                            RetValue = RetValue & Me.単位
                        End If
                    End If
                    If KensakuFieldName = LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAITANKA Then
                        RetValue = RetValue & "[\" & Me.C011.ToString("#,##0.0000") & "]"
                    End If


                ' A blank spec inserts the "[規格NULL]" marker, which FilterResult uses to reject
                ' the item for these keys so that items without a spec never match.
                Case LINK_KEYWORD_KIKAKUNULLJOGAI, LINK_KEYWORD_KIKAKUNULLJOGAITANKA, LINK_KEYWORD_KIKAKUNULLJOGAIWITHOUTTANI
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        If String.IsNullOrWhiteSpace(Me.規格) Then
                            RetValue = Me.付替コードコード名称規格 & "[規格NULL]" & vbCrLf & Me.pdf明細一覧
                        Else
                            RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧
                        End If
                    Else
                        If String.IsNullOrWhiteSpace(Me.規格) Then
                            RetValue = Me.付替コードコード名称規格 & "[規格NULL]" & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報
                        Else
                            RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報
                        End If
                    End If


                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                    If KensakuFieldName <> LINK_KEYWORD_KIKAKUNULLJOGAIWITHOUTTANI Then
                        If Not String.IsNullOrWhiteSpace(Me.pdf単位) Then
                            RetValue = RetValue & Me.pdf単位
                        ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                            RetValue = RetValue & Me.単位
                        End If
                    End If
                    If KensakuFieldName = LINK_KEYWORD_KIKAKUNULLJOGAITANKA Then
                        RetValue = RetValue & "[\" & Me.C011.ToString("#,##0.0000") & "]"
                    End If


                ' Returns an empty code/name text when neither an edited nor a plain code exists,
                ' although the rate text is still appended afterwards.
                Case "付替コード名称"
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集 & vbCrLf & Me.名称 & vbCrLf & Me.pdf明細一覧
                    Else
                        If String.IsNullOrWhiteSpace(Me.付替コード) = False Then
                            RetValue = Me.付替コード & vbCrLf & Me.名称 & vbCrLf & Me.pdf明細一覧

                        Else
                            RetValue = ""
                        End If

                    End If
                Case "コード名称規格労務補正明細一覧条件"
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If


                Case "コード名称規格労務補正条件明細一覧"
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = Me.付替コードコード名称規格 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If


                Case "付替コード名称規格労務補正条件"
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集 & vbCrLf & Me.名称規格
                    Else
                        If String.IsNullOrWhiteSpace(Me.付替コード) = False Then
                            RetValue = Me.付替コード & vbCrLf & Me.名称規格

                        Else
                            RetValue = Me.名称規格
                        End If


                    End If
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then

                    Else
                        RetValue = RetValue & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                Case "付替コード名称規格労務補正条件登録単価情報"
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集 & vbCrLf & Me.名称規格
                    Else
                        If String.IsNullOrWhiteSpace(Me.付替コード) = False Then
                            RetValue = Me.付替コード & vbCrLf & Me.名称規格

                        Else
                            RetValue = Me.名称規格
                        End If


                    End If
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then

                    Else
                        RetValue = RetValue & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                Case "付替コード名称規格労務補正条件明細一覧"
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集 & vbCrLf & Me.名称規格
                    Else
                        If String.IsNullOrWhiteSpace(Me.付替コード) = False Then
                            RetValue = Me.付替コード & vbCrLf & Me.名称規格

                        Else
                            RetValue = Me.名称規格
                        End If


                    End If
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If


                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                Case "付替コード名称規格労務補正条件登録単価情報明細一覧"
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集 & vbCrLf & Me.名称規格
                    Else
                        If String.IsNullOrWhiteSpace(Me.付替コード) = False Then
                            RetValue = Me.付替コード & vbCrLf & Me.名称規格

                        Else
                            RetValue = Me.名称規格
                        End If


                    End If
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If


                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If



                ' Appends 備考 directly after 名称規格 without a separator, so name and note run
                ' together in the key.
                Case LINK_KEYWORD_TUKEKAECODEMEISYOKIKAKUBIKOTANNI
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集 & vbCrLf & Me.名称規格 & Me.備考
                    Else
                        If String.IsNullOrWhiteSpace(Me.付替コード) = False Then
                            RetValue = Me.付替コード & vbCrLf & Me.名称規格 & Me.備考

                        Else
                            RetValue = Me.名称規格 & Me.備考
                        End If


                    End If
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If


                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                    If Not String.IsNullOrEmpty(Me.pdf単位) Then
                        RetValue = RetValue & Me.pdf単位
                    ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                        RetValue = RetValue & Me.単位
                    End If


                Case LINK_KEYWORD_TUKEKAECODEMEISYOKIKAKUMEISAIBIKOTANNI
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集 & vbCrLf & Me.名称規格 & Me.明細備考
                    Else
                        If String.IsNullOrWhiteSpace(Me.付替コード) = False Then
                            RetValue = Me.付替コード & vbCrLf & Me.名称規格 & Me.明細備考

                        Else
                            RetValue = Me.名称規格 & Me.明細備考
                        End If


                    End If
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If


                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                    If Not String.IsNullOrEmpty(Me.pdf単位) Then
                        RetValue = RetValue & Me.pdf単位
                    ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                        RetValue = RetValue & Me.単位
                    End If



                Case LINK_KEYWORD_BIKOTANNI, LINK_KEYWORD_BIKOTANNITANKA
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格 & Me.備考 & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = Me.付替コードコード名称規格 & Me.備考 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                    If Not String.IsNullOrEmpty(Me.pdf単位) Then
                        RetValue = RetValue & Me.pdf単位
                    ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                        RetValue = RetValue & Me.単位
                    End If

                    If KensakuFieldName = LINK_KEYWORD_BIKOTANNITANKA Then
                        RetValue = RetValue & "[\" & Me.C011.ToString("#,##0.0000") & "]"
                    End If

                Case LINK_KEYWORD_MEISAIBIKOTANNI, LINK_KEYWORD_MEISAIBIKOTANNITANKA
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = Me.付替コードコード名称規格 & Me.明細備考 & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = Me.付替コードコード名称規格 & Me.明細備考 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If


                    If Not String.IsNullOrEmpty(Me.pdf単位) Then
                        RetValue = RetValue & Me.pdf単位
                    ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                        RetValue = RetValue & Me.単位
                    End If

                    If KensakuFieldName = LINK_KEYWORD_MEISAIBIKOTANNITANKA Then
                        RetValue = RetValue & "[\" & Me.C011.ToString("#,##0.0000") & "]"
                    End If

                ' The "[規格NULL]" marker is added only when the spec is blank and the item is not a
                ' category D labour row, so blank-spec labour rows keep a normal key.
                Case LINK_KEYWORD_TUKEKAECODEBIKOTANNI_NOTROUMUKIKAKUNULLJOGAI
                    str登録単価情報 = Me.労務費一括割増親明細参照

                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        If String.IsNullOrWhiteSpace(Me.規格) AndAlso Not (Me.A006 = "D" AndAlso Me.集計区分 = "労務費") Then
                            RetValue = Me.付替コードコード名称規格 & "[規格NULL]" & Me.備考 & vbCrLf & Me.pdf明細一覧
                        Else
                            RetValue = Me.付替コードコード名称規格 & Me.備考 & vbCrLf & Me.pdf明細一覧
                        End If

                    Else
                        If String.IsNullOrWhiteSpace(Me.規格) AndAlso Not (Me.A006 = "D" AndAlso Me.集計区分 = "労務費") Then
                            RetValue = Me.付替コードコード名称規格 & "[規格NULL]" & Me.備考 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                        Else
                            RetValue = Me.付替コードコード名称規格 & Me.備考 & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報
                        End If

                    End If


                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                    If Not String.IsNullOrEmpty(Me.pdf単位) Then
                        RetValue = RetValue & Me.pdf単位
                    ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                        RetValue = RetValue & Me.単位
                    End If


                ' Items without an edited code get "付替コードなし" followed by their own L002, which
                ' keeps their keys distinct from each other.
                Case LINK_KEYWORD_TUKEKAECODENULLJOGAIMEISYOKIKAKUTANNI
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集 & vbCrLf & Me.名称規格
                    Else
                        RetValue = "付替コードなし" & Me.L002.ToString & vbCrLf & Me.名称規格
                    End If

                    str登録単価情報 = Me.労務費一括割増親明細参照
                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                    If Not String.IsNullOrEmpty(Me.pdf単位) Then
                        RetValue = RetValue & Me.pdf単位
                    ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                        RetValue = RetValue & Me.単位
                    End If

                ' Falls back to the parent's edited code prefixed with "親コード", so children of one
                ' coded parent share a code part; with neither, the L002-based placeholder keeps
                ' the key unique.
                Case LINK_KEYWORD_TUKEKAECODENULLOYACODEMEISYOKIKAKUTANNI, LINK_KEYWORD_OYATUKEKAEMEISYOKIKAKUTANNI
                    If Me.付替コード_編集.Length > 0 Then
                        RetValue = Me.付替コード_編集 & vbCrLf & Me.名称規格
                    ElseIf (Me.ParentMeisai IsNot Nothing) AndAlso
                           Me.ParentMeisai.付替コード_編集.Length > 0 Then
                        RetValue = "親コード" & Me.ParentMeisai.付替コード_編集 & vbCrLf & Me.名称規格
                    Else
                        RetValue = "付替コードなし" & Me.L002.ToString & vbCrLf & Me.名称規格
                    End If

                    str登録単価情報 = Me.労務費一括割増親明細参照
                    If String.IsNullOrWhiteSpace(str登録単価情報) Then
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧
                    Else
                        RetValue = RetValue & vbCrLf & Me.pdf明細一覧 & vbCrLf & str登録単価情報

                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf条件_空白削除) = False Then
                        RetValue = RetValue & Me.pdf条件_空白削除
                    End If

                    If String.IsNullOrWhiteSpace(Me.pdf登録単価情報_空白削除) = False Then
                        RetValue = RetValue & Me.pdf登録単価情報_空白削除
                    End If

                    If Not String.IsNullOrEmpty(Me.pdf単位) Then
                        RetValue = RetValue & Me.pdf単位
                    ElseIf Not String.IsNullOrEmpty(Me.単位) Then
                        RetValue = RetValue & Me.単位
                    End If



                ' An empty name or an unknown one throws ArgumentException; the stripped name is
                ' what gets reported, so a name made only of a suffix reports as missing.
                Case ""
                    Throw New ArgumentException("検索条件のフィールドが未設定です。")
                Case Else
                    Throw New ArgumentException(KensakuFieldName & "は未対応のフィールドです。")
            End Select
            ' Order of the tail is fixed: 管理費区分 key, then the night-rental correction, then the
            ' 単価率 text; callers building keys by hand must follow the same order.
            If bln管理費対象 Then
                RetValue = RetValue & Me.管理費区分
            End If
            If b夜割補正 Then
                RetValue = RetValue & Me.GetYakanTinryoHosei
            End If

            RetValue = RetValue & str率

        Catch ex As Exception
            Throw
        End Try
        Return RetValue
    End Function

    ''' <summary>
    ''' Compares one field of this item with a keyword in the given mode; an empty keyword always
    ''' matches.
    ''' </summary>
    Public Function FilterResult(ByVal KensakuFieldName As String,
                                 ByVal KensakuKeyword As String,
                                 ByVal HikakuMode As String) As Boolean

        Dim TaisyoData As String = ""
        Dim Result As Boolean = False
        Dim bln管理費対象 As Boolean = False
        Dim b夜割補正 As Boolean = False
        Dim KensakuFieldName_wk As String = KensakuFieldName

        If String.IsNullOrEmpty(KensakuKeyword) Then
            Return True
        End If

        ' Works on a copy of the field name so the original, with its suffixes, can still be
        ' passed to GetFiledValue and tested for 名称 and 明細一覧 below.
        If String.IsNullOrWhiteSpace(KensakuFieldName) = False _
                AndAlso KensakuFieldName.Contains("管理費区分") Then
            bln管理費対象 = True
            KensakuFieldName_wk = KensakuFieldName.Replace("管理費区分", "")
        End If


        If (String.IsNullOrWhiteSpace(KensakuFieldName_wk) = False) AndAlso (KensakuFieldName_wk.Contains("夜間賃料")) Then
            b夜割補正 = True
            KensakuFieldName_wk = KensakuFieldName_wk.Replace("夜間賃料", "")
        End If

        Select Case KensakuFieldName_wk
            Case "付替コード", "付替ｺｰﾄﾞ"
                If Me.付替コード_編集.Length > 0 Then
                    TaisyoData = Me.付替コード_編集
                Else
                    TaisyoData = Me.付替コード
                End If

            Case "付替コード_編集", "付替ｺｰﾄﾞ_編集"
                TaisyoData = Me.付替コード_編集

            Case "設計コード"

                If Me.付替コード_編集.Length > 0 Then
                    TaisyoData = Me.付替コード_編集
                Else
                    TaisyoData = Me.付替コード
                End If

                Result = TaisyoData.Trim = KensakuKeyword.Trim

                Dim bln明細一致 As Boolean = False
                If Me.コード = KensakuKeyword.Trim AndAlso
                   Me.区分 Like "[ACEIK]" Then
                    bln明細一致 = True

                End If
                Return Result OrElse bln明細一致

            Case "コード", "A004"

                TaisyoData = Me.コード

            Case "名称", "A011"
                TaisyoData = Me.名称

            Case "名称規格"
                TaisyoData = Me.名称規格

            Case LINK_KEYWORD_CODEMEISYOKIKAKU
                TaisyoData = Me.付替コードコード名称規格

            Case "コード名称規格労務補正"
                If String.IsNullOrWhiteSpace(Me.労務費一括割増親明細参照) Then
                    TaisyoData = Me.付替コードコード名称規格
                Else
                    TaisyoData = Me.付替コードコード名称規格 & vbCrLf & 労務費一括割増親明細参照
                End If

            ' GetFiledValue receives the unstripped name and appends the suffixes itself, so the
            ' local flags are cleared to avoid appending them twice.
            Case LINK_KEYWORD_TANNITANKA
                bln管理費対象 = False
                b夜割補正 = False
                TaisyoData = Me.GetFiledValue(KensakuFieldName)

                TaisyoData = TaisyoData.Replace(" ", "").Replace("　", "")
                KensakuKeyword = KensakuKeyword.Replace(" ", "").Replace("　", "")

            Case LINK_KEYWORD_KIKAKUNULLJOGAI, LINK_KEYWORD_KIKAKUNULLJOGAITANKA, LINK_KEYWORD_KIKAKUNULLJOGAIWITHOUTTANI, LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAI, LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAITANKA, LINK_KEYWORD_TUKEKAECODEKIKAKUNULLJOGAIWITHOUTTANI
                bln管理費対象 = False
                b夜割補正 = False
                TaisyoData = Me.GetFiledValue(KensakuFieldName)
                ' An item whose spec is blank never matches under these keys, whatever the
                ' keyword.
                If (TaisyoData.Contains("[規格NULL]")) Then
                    Return False
                End If
                TaisyoData = TaisyoData.Replace(" ", "").Replace("　", "")
                KensakuKeyword = KensakuKeyword.Replace(" ", "").Replace("　", "")


            Case LINK_KEYWORD_TUKEKAECODEMEISYOKIKAKUTANNI, LINK_KEYWORD_TUKEKAECODETANNITANKA, LINK_KEYWORD_TUKEKAECODENULLJOGAIMEISYOKIKAKUTANNI, LINK_KEYWORD_TUKEKAECODENULLOYACODEMEISYOKIKAKUTANNI, LINK_KEYWORD_OYATUKEKAEMEISYOKIKAKUTANNI
                bln管理費対象 = False
                b夜割補正 = False
                TaisyoData = Me.GetFiledValue(KensakuFieldName)
                TaisyoData = TaisyoData.Replace(" ", "").Replace("　", "")
                KensakuKeyword = KensakuKeyword.Replace(" ", "").Replace("　", "")

            Case ""
                Throw New ArgumentException("検索条件のフィールドが未設定です。")

            ' Any other field goes through GetFiledValue, which throws for unknown names; spaces
            ' are removed from both sides only when the field name contains 明細一覧.
            Case Else
                TaisyoData = Me.GetFiledValue(KensakuFieldName)
                bln管理費対象 = False
                b夜割補正 = False
                If KensakuFieldName.Contains("明細一覧") Then
                    TaisyoData = TaisyoData.Replace(" ", "").Replace("　", "")
                    KensakuKeyword = KensakuKeyword.Replace(" ", "").Replace("　", "")
                End If
        End Select

        If bln管理費対象 Then
            TaisyoData = TaisyoData & Me.管理費区分
        End If
        If b夜割補正 Then
            TaisyoData = TaisyoData & Me.GetYakanTinryoHosei

        End If

        ' 先頭一致 and 最後一致 trim both sides, 含む trims only the keyword, and an unknown mode throws
        ' ArgumentException.
        Select Case HikakuMode
            Case "完全一致"
                ' Name fields, and all LINK_KEYWORD keys since each contains 名称, are compared
                ' after decoding placeholders and converting both trimmed sides with Zenkaku, so
                ' width differences do not prevent a match.
                If (KensakuFieldName.Contains("名称")) OrElse (KensakuFieldName = "コード名称規格労務補正") Then
                    TaisyoData = Me.GetHenkan名称規格(TaisyoData)
                    KensakuKeyword = Me.GetHenkan名称規格(KensakuKeyword)
                    Dim TaisyoZenkaku As String
                    Dim KeywordZenakaku As String
                    TaisyoZenkaku = Me.skstringHenkan.Zenkaku(TaisyoData.Trim)
                    KeywordZenakaku = Me.skstringHenkan.Zenkaku(KensakuKeyword.Trim)

                    Result = (TaisyoZenkaku = KeywordZenakaku)

                Else
                    Result = TaisyoData.Trim = KensakuKeyword.Trim

                End If

            Case "先頭一致"
                Result = TaisyoData.Trim.StartsWith(KensakuKeyword.Trim)
            Case "最後一致"
                Result = TaisyoData.Trim.EndsWith(KensakuKeyword.Trim)
            Case "含む"
                Result = TaisyoData.Contains(KensakuKeyword.Trim)
            Case Else
                Throw New ArgumentException(HikakuMode & "は未対応の比較条件です。")
        End Select
        Return Result

    End Function
    ''' <summary>
    ''' Variant for keywords already converted by the caller: on exact name matches only the item's
    ''' text is decoded and converted with Zenkaku, and the keyword is compared as given, untrimmed;
    ''' the 夜間賃料 suffix is not recognised here.
    ''' </summary>
    Public Function FilterResult_KensakuKey全角(ByVal KensakuFieldName As String,
                                         ByVal KensakuKeyword As String,
                                         ByVal HikakuMode As String) As Boolean

        Dim TaisyoData As String = ""
        Dim Result As Boolean = False
        Dim bln管理費対象 As Boolean = False

        If String.IsNullOrEmpty(KensakuKeyword) Then
            Return True
        End If


        ' KensakuFieldName is used without a null check, so callers must pass a non-null field
        ' name.
        If KensakuFieldName.Contains("管理費区分") Then
            bln管理費対象 = True
            KensakuFieldName = KensakuFieldName.Replace("管理費区分", "")
        End If

        Select Case KensakuFieldName
            Case "付替コード", "付替ｺｰﾄﾞ"
                If Me.付替コード_編集.Length > 0 Then
                    TaisyoData = Me.付替コード_編集
                Else
                    TaisyoData = Me.付替コード
                End If
            Case "付替コード_編集", "付替ｺｰﾄﾞ_編集"
                TaisyoData = Me.付替コード_編集

            Case "設計コード"

                If Me.付替コード_編集.Length > 0 Then
                    TaisyoData = Me.付替コード_編集
                Else
                    TaisyoData = Me.付替コード
                End If

                Result = TaisyoData.Trim = KensakuKeyword.Trim

                Dim bln明細一致 As Boolean = False
                If Me.コード = KensakuKeyword.Trim AndAlso
                   Me.区分 Like "[ACEIK]" Then
                    bln明細一致 = True

                End If
                Return Result OrElse bln明細一致

            Case "コード", "A004"

                TaisyoData = Me.コード

            Case "名称", "A011"
                TaisyoData = Me.名称

            Case "名称規格"
                TaisyoData = Me.名称規格
            Case LINK_KEYWORD_CODEMEISYOKIKAKU
                TaisyoData = Me.付替コードコード名称規格
            Case "コード名称規格労務補正"
                If String.IsNullOrWhiteSpace(Me.労務費一括割増親明細参照) Then
                    TaisyoData = Me.付替コードコード名称規格
                Else
                    TaisyoData = Me.付替コードコード名称規格 & vbCrLf & 労務費一括割増親明細参照

                End If

            Case ""
                Throw New ArgumentException("検索条件のフィールドが未設定です。")

            Case Else
                TaisyoData = Me.GetFiledValue(KensakuFieldName)
        End Select

        If bln管理費対象 Then
            TaisyoData = TaisyoData & Me.管理費区分
        End If

        Select Case HikakuMode
            Case "完全一致"
                If (KensakuFieldName.Contains("名称")) OrElse (KensakuFieldName = "コード名称規格労務補正") Then
                    TaisyoData = Me.GetHenkan名称規格(TaisyoData)
                    Result = Me.skstringHenkan.Zenkaku(TaisyoData.Trim) = KensakuKeyword

                Else

                    Result = TaisyoData.Trim = KensakuKeyword.Trim
                End If

            Case "先頭一致"
                Result = TaisyoData.Trim.StartsWith(KensakuKeyword.Trim)
            Case "最後一致"
                Result = TaisyoData.Trim.EndsWith(KensakuKeyword.Trim)
            Case "含む"
                Result = TaisyoData.Contains(KensakuKeyword.Trim)
            Case Else
                Throw New ArgumentException(HikakuMode & "は未対応の比較条件です。")
        End Select
        Return Result

    End Function


    ''' <summary>
    ''' Checks whether this item's 明細種類 (or "未設定" when blank) appears as a comma-delimited token in
    ''' the list; the list needs commas at both ends, so ",B,S," accepts "S" while "B,S" does not. A
    ''' blank list accepts every item.
    ''' </summary>
    Public Function IsCheck明細種類(ByVal str対象明細種類 As String) As Boolean
        Try
            Dim Taisyou明細種別 As String

            '対象明細種類を前後に「,」を付加する。
            Taisyou明細種別 = ","
            If String.IsNullOrWhiteSpace(str対象明細種類) = True Then
                Return True
            End If


            If String.IsNullOrWhiteSpace(Me.明細種類) Then
                Taisyou明細種別 = Taisyou明細種別 & "未設定" & Taisyou明細種別
            Else
                Taisyou明細種別 = Taisyou明細種別 & Me.明細種類 & Taisyou明細種別
            End If

            Return str対象明細種類.Contains(Taisyou明細種別)



        Catch ex As Exception

        End Try


        Return True
    End Function

    Public Function IsChecked明細区分(ByVal bln特単 As Boolean, ByVal bln特殊基礎単価 As Boolean) As Boolean


        Dim blnRetChecked As Boolean = True

        Select Case A006
            Case "A"
            Case "B"
                If bln特単 = False Then
                    blnRetChecked = False
                End If
            Case "C"
                If bln特単 = False Then
                    blnRetChecked = False
                End If
            Case "D"
                If bln特殊基礎単価 = False Then
                    blnRetChecked = False
                End If
            Case "E"
                If bln特殊基礎単価 = False Then
                    blnRetChecked = False
                End If
            Case "H"
                If bln特殊基礎単価 = False Then
                    blnRetChecked = False
                End If
            Case "I"
                If bln特殊基礎単価 = False Then
                    blnRetChecked = False
                End If
            Case "J"
            Case "W"
                blnRetChecked = False
            Case Else
        End Select

        Return blnRetChecked
    End Function

    ''' <summary>
    ''' Walks the ancestors only, not this item, returning True when one has the given L002; it lets
    ''' callers refuse to nest an item under one of its own descendants.
    ''' </summary>
    Public Function IrekoCheck(ByVal CheckL002 As Integer) As Boolean
        Dim Target = Me.ParentMeisai
        Do While Target IsNot Nothing
            If Target.L002 = CheckL002 Then Return True

            Target = Target.ParentMeisai
        Loop
        Return False
    End Function


    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' MemberwiseClone is shallow, so the clone shares OriginalDataRow, T_T041, T_T043, the
    ''' child-id list and the helpers with this item; only the grouped fields below are set on the
    ''' clone.
    ''' </summary>
    Public Function GetLinkMeisaiClone(ByVal intNewLinkID As Integer, ByVal GroupMeisais As IEnumerable(Of T_ItiranhyoList)) As T_ItiranhyoList

        Dim ret As T_ItiranhyoList = CType(Me.MemberwiseClone, T_ItiranhyoList)
        ret.階層文字列 = "（グループ化）"

        With ret
            ' The clone's 総括数量 is the sum over the grouped members, while 数量 (C010) and 金額 are
            ' zeroed; the 数量 getter can still report a 数量率後 value from the copied M900.
            .総括数量 = GroupMeisais.Sum(Function(a) a.総括数量)
            .数量 = 0
            .金額 = 0
            ' Link元ID sets only the clone's L005; the shared DataRow is left untouched.
            .Link元ID = intNewLinkID
            .LinkState = True
            .GroupDetailLinkMeisai = GroupMeisais
        End With

        Return ret
    End Function

    Public Property RootL002 As Integer
        Get
            Return Me._RootL002
        End Get
        Set(value As Integer)
            Me._RootL002 = value
        End Set
    End Property

    Public Property RootMeisyo As String
        Get
            Return Me._RootMeisyo
        End Get
        Set(value As String)
            Me._RootMeisyo = value
        End Set
    End Property
    ''' <summary>
    ''' Last decimal digit of RootL002: 23 gives 3, and the -1 default gives -1 because VB Mod keeps
    ''' the sign of the dividend.
    ''' </summary>
    Public ReadOnly Property SekkeisyoKojiSubID As Integer
        Get
            Return Me.RootL002 Mod 10
        End Get
    End Property


    ''' <summary>
    ''' Adjustment rows consulted by GetBukakariTyoseiSumiCheck; Nothing means no adjustment is
    ''' recorded.
    ''' </summary>
    Public Property T_T043 As T_T043()

    ''' <summary>
    ''' Only evaluated in TeinyusatuBukakariMode for categories B and C: B counts as adjusted when a
    ''' T_T043 row has its L002, C when any child row has a non-blank A052; everything else reports
    ''' False.
    ''' </summary>
    Public ReadOnly Property BukakariTyoseiSumi As Boolean
        Get
            If Me.TeinyusatuBukakariMode AndAlso
               (Me.区分 = "B" OrElse Me.区分 = "C") Then
                If Me.区分 = "B" Then
                    Return Me.GetBukakariTyoseiSumiCheck()
                Else
                    ' GetChildMeisai builds fresh items from the table each call, so the check
                    ' costs one table scan.
                    Dim ChildMeisai As T_ItiranhyoList() = Me.GetChildMeisai()
                    If ChildMeisai IsNot Nothing Then
                        For Each CheckMeisai In ChildMeisai
                            '片方でも、補正済み
                            If String.IsNullOrWhiteSpace(CheckMeisai.A052) = False Then
                                Return True
                            End If

                        Next
                    End If
                End If
            End If
            '上記以外チェック不要のため、False
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Inherits the ancestor's value when it is positive, otherwise uses this row's I011 (0 when
    ''' missing); with a parent holding 3 and this row holding 1, the result is 3. I000, I001, I048
    ''' and S038 below follow the same rule through the whole ancestor chain.
    ''' </summary>
    Public ReadOnly Property I011 As Short
        Get
            If Me.ParentMeisai Is Nothing Then
                Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I011", 0)
            Else
                Dim intRet As Short = Me.ParentMeisai.I011
                If intRet > 0 Then
                    Return intRet
                End If
                Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I011", 0)
            End If
        End Get
    End Property

    Public ReadOnly Property I000 As Short
        Get
            If Me.ParentMeisai Is Nothing Then
                Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I000", 0)
            Else
                Dim intRet As Short = Me.ParentMeisai.I000
                If intRet > 0 Then
                    Return intRet
                End If
                Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I000", 0)
            End If
        End Get
    End Property

    Public ReadOnly Property I001 As Short
        Get
            If Me.ParentMeisai Is Nothing Then
                Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I001", 0)
            Else
                Dim intRet As Short = Me.ParentMeisai.I001
                If intRet > 0 Then
                    Return intRet
                End If
                Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I001", 0)
            End If
        End Get
    End Property

    Public ReadOnly Property I048 As Short
        Get
            If Me.ParentMeisai Is Nothing Then
                Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I048", 0)
            Else
                Dim intRet As Short = Me.ParentMeisai.I048
                If intRet > 0 Then
                    Return intRet
                End If
                Return Me.GetValue(Of Short)(Me.OriginalDataRow, "I048", 0)
            End If
        End Get
    End Property

    Public ReadOnly Property S038 As Single
        Get
            If Me.ParentMeisai Is Nothing Then
                Return Me.GetValue(Of Single)(Me.OriginalDataRow, "S038", 0)
            Else
                Dim intRet As Single = Me.ParentMeisai.S038
                If intRet > 0 Then
                    Return intRet
                End If
                Return Me.GetValue(Of Single)(Me.OriginalDataRow, "S038", 0)
            End If
        End Get
    End Property

    ''' <summary>
    ''' True when at least one T_T043 row has this item's L002; a Nothing array gives False.
    ''' </summary>
    Private Function GetBukakariTyoseiSumiCheck() As Boolean
        If Me.T_T043 Is Nothing Then Return False

        Dim BukakariInfo = From a As T_T043 In Me.T_T043
                           Where a.L002 = Me.L002

        If BukakariInfo Is Nothing OrElse BukakariInfo.Count = 0 Then Return False

        Return True


    End Function

    ''' <summary>
    ''' Returns new items for the rows whose L004 equals this L002, built with the single-argument
    ''' constructors, so they have no ParentMeisai, T_T041 or Level; Nothing when there is no row,
    ''' no table, or the table is of another type.
    ''' </summary>
    Public Function GetChildMeisai() As T_ItiranhyoList()
        If Me.OriginalDataRow Is Nothing Then Return Nothing
        Dim dt = Me.OriginalDataRow.Table
        If dt Is Nothing Then Return Nothing


        If TypeOf dt Is DataSet_Sagyo.SekkeisyoDataTable Then
            Dim Retlist = From a As DataSet_Sagyo.SekkeisyoRow In CType(dt, DataSet_Sagyo.SekkeisyoDataTable)
                          Where a.IsL004Null = False AndAlso
                          a.L004 = Me.L002 Select New T_ItiranhyoList(a)

            Return Retlist.ToArray

        ElseIf TypeOf dt Is DataSet_Sekkeisyo.SekkeisyoDataTable Then
            Dim Retlist = From a As DataSet_Sekkeisyo.SekkeisyoRow In CType(dt, DataSet_Sekkeisyo.SekkeisyoDataTable)
                          Where a.IsL004Null = False AndAlso
                          a.L004 = Me.L002 Select New T_ItiranhyoList(a)

            Return Retlist.ToArray
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Same row test as GetChildMeisai without constructing items; False for a missing row or an
    ''' unsupported table type.
    ''' </summary>
    Public Function HasChildMeisai() As Boolean
        If Me.OriginalDataRow Is Nothing Then Return False
        Dim dt = Me.OriginalDataRow.Table
        If dt Is Nothing Then Return False

        If TypeOf dt Is DataSet_Sagyo.SekkeisyoDataTable Then
            Return (From a As DataSet_Sagyo.SekkeisyoRow In CType(dt, DataSet_Sagyo.SekkeisyoDataTable)
                    Where a.IsL004Null = False AndAlso a.L004 = Me.L002
                   ).ToArray.Count > 0

        ElseIf TypeOf dt Is DataSet_Sekkeisyo.SekkeisyoDataTable Then
            Return (From a As DataSet_Sekkeisyo.SekkeisyoRow In CType(dt, DataSet_Sekkeisyo.SekkeisyoDataTable)
                    Where a.IsL004Null = False AndAlso a.L004 = Me.L002
                   ).ToArray.Count > 0
        End If

        Return False

    End Function
    ''' <summary>
    ''' Returns the labour surcharge converted by GetKikakuPropertyHenkan index 0, falling back to
    ''' the parent's surcharge when this item has none; D and E rows take part only when I020 is 1,
    ''' and other categories give an empty string.
    ''' </summary>
    Public Function GetRoumuHosei() As String
        Dim Hosei As String
        Hosei = ""
        Select Case Me.A006
            Case "A", "B", "C", "J"
                Hosei = Me.労務費一括割増
                If Me.ParentMeisai IsNot Nothing AndAlso Hosei.Length = 0 Then
                    Hosei = Me.GetKikakuPropertyHenkan(Me.ParentMeisai.労務費一括割増, 0)
                End If
            Case "D", "E"
                If Me.I020 = 1 Then
                    Hosei = Me.労務費一括割増
                    If Me.ParentMeisai IsNot Nothing AndAlso Hosei.Length = 0 Then
                        Hosei = Me.GetKikakuPropertyHenkan(Me.ParentMeisai.労務費一括割増, 0)
                    End If
                End If

        End Select


        Return Hosei
    End Function

    ''' <summary>
    ''' Converts 処分費他 with GetKikakuPropertyHenkan index 1 for categories A, B, C, J, D, E, H and I;
    ''' any other category gives an empty string.
    ''' </summary>
    Public Function GetSyobunhiHosei() As String
        Dim Hosei As String
        Hosei = ""

        Select Case Me.A006
            Case "A", "C", "B", "J"
                Hosei = Me.GetKikakuPropertyHenkan(Me.処分費他, 1)

            Case "D", "E", "H", "I"
                Hosei = Me.GetKikakuPropertyHenkan(Me.処分費他, 1)
        End Select

        Return Hosei
    End Function

    ''' <summary>
    ''' The nearest ancestor with a result wins because the parent is asked first; only when the
    ''' chain yields nothing is this row's T041 value (I000 6, L004 1) converted with index 2.
    ''' </summary>
    Public Function GetGosetuHosei() As String
        Dim Hosei As String
        Hosei = ""
        Select Case Me.A006
            Case "A", "C", "B", "J", "H", "I"
                If Me.ParentMeisai IsNot Nothing Then
                    Hosei = Me.ParentMeisai.GetGosetuHosei
                End If
                If Hosei.Length = 0 Then
                    Hosei = Me.GetKikakuPropertyHenkan(Me.GetT041Value(Me.L002, 6, 1), 2)
                End If
        End Select
        Return Hosei
    End Function

    ''' <summary>
    ''' Same parent-first rule with the T041 value for I000 5, L004 5 and index 3; D and E rows take
    ''' part only when I020 is 1.
    ''' </summary>
    Public Function GetToukiHosei() As String
        Dim Hosei As String
        Hosei = ""
        Select Case Me.A006
            Case "A", "C", "B", "J"
                If Me.ParentMeisai IsNot Nothing Then
                    Hosei = Me.ParentMeisai.GetToukiHosei
                End If
                If Hosei.Length = 0 Then
                    Hosei = Me.GetKikakuPropertyHenkan(Me.GetT041Value(Me.L002, 5, 5), 3)
                End If
            Case "D", "E"
                If Me.I020 = 1 Then
                    If Me.ParentMeisai IsNot Nothing Then
                        Hosei = Me.ParentMeisai.GetToukiHosei
                    End If
                    If Hosei.Length = 0 Then
                        Hosei = Me.GetKikakuPropertyHenkan(Me.GetT041Value(Me.L002, 5, 5), 3)
                    End If

                End If
        End Select

        Return Hosei
    End Function
    ''' <summary>
    ''' Applies only to category D rows whose A001 starts with "DOMZ", whose D000 is on or after a
    ''' fixed cutoff date and whose I020 is one of the listed codes; the item's own discount text is
    ''' converted first and the parent's is used when that gives nothing.
    ''' </summary>
    Public Function GetKikaiTintaiTyokiWaribiki() As String
        Dim Hosei As String
        Hosei = ""

        If Me.A006 = "D" AndAlso Me.A001.StartsWith("DOMZ") Then
            If Me.D000.HasValue _
                AndAlso Me.D000.Value >= DateSerial(2009, 3, 13) Then
                '歩掛年月が2009/3/13以降の場合に、経費で、機械等賃料長期逓減割引補正が可能
                '機械、器具などの経費を対象とする。

                Select Case Me.I020
                    Case 1201, 1202, 1207, 1209, 1210, 1211, 1214, 1215, 1216, 1217, 1223, 1225, 1227, 1228, 1233, 1234, 1259, 1261, 1262, 1263
                        Hosei = Me.GetKikakuPropertyHenkan(Me.機械賃貸長期割引, 4)
                        If Me.ParentMeisai IsNot Nothing AndAlso Hosei.Length = 0 Then
                            Hosei = Me.GetKikakuPropertyHenkan(Me.ParentMeisai.機械賃貸長期割引, 4)

                        End If

                    Case Else

                End Select
            End If
        End If
        Return Hosei

    End Function
#Region "夜割率を手入力可能にする対応"
    ''' <summary>
    ''' Set by SetYakanTinryo; once True, GetYakanTinryoHosei returns the stored text without
    ''' reading T041 again.
    ''' </summary>
    Public Property YakanTinryoComplete As Boolean = False

    ''' <summary>
    ''' Stores a night-rental correction text (Nothing becomes empty) and marks it final, so an
    ''' entered value replaces the T041 lookup from then on.
    ''' </summary>
    Public Sub SetYakanTinryo(ByVal Value As String)
        If Value Is Nothing Then
            _YakanTinryo = String.Empty
        Else
            _YakanTinryo = Value
        End If
        YakanTinryoComplete = True
    End Sub

    Protected _YakanTinryo As String
    ''' <summary>
    ''' Category D and E rows read the T041 value for I000 5, L004 3 and turn the "補正なし" text into
    ''' an empty string; other categories give an empty string.
    ''' </summary>
    Public Function GetYakanTinryoHosei() As String
        If Me.YakanTinryoComplete Then
            Return _YakanTinryo
        End If

        Dim Hosei_YakanTinryo As String = ""
        Select Case Me.A006
            Case "A", "B", "J"
                Hosei_YakanTinryo = ""
            Case "D", "E"
                Hosei_YakanTinryo = Me.GetT041Value(Me.L002, 5, 3)
                If Hosei_YakanTinryo = "賃料夜間割増率補正なし" Then
                    Hosei_YakanTinryo = ""

                End If
                ' The result is cached only when T_T041 is present, so a call made before the
                ' correction rows are assigned returns empty without preventing a later real
                ' lookup.
                If Me.T_T041 IsNot Nothing Then
                    Me.SetYakanTinryo(Hosei_YakanTinryo)
                End If

        End Select

        Return Hosei_YakanTinryo

    End Function
#End Region


    ''' <summary>
    ''' Lookup table for GetKikakuPropertyHenkan, keyed by index, underscore and source text.
    ''' </summary>
    Private dicPro As Dictionary(Of String, String) = New Dictionary(Of String, String)
    ''' <summary>
    ''' Looks up the key built from index and text, for example index 0 with text "10%" gives
    ''' "0_10%", and returns an empty string when the key is absent.
    ''' </summary>
    Private Function GetKikakuPropertyHenkan(ByVal strM010 As String,
                                             ByVal intInd As Integer) As String
        Dim Value As String

        Value = ""
        If Me.dicPro.ContainsKey(intInd & "_" & strM010) Then
            Value = dicPro(intInd & "_" & strM010)
        End If

        Return Value
    End Function

    ''' <summary>
    ''' Resolves from the top down while excluding the parentless root: with root R, child C and
    ''' grandchild G, G gets C's surcharge when set and otherwise its own; an item with no parent
    ''' gets an empty string even when it has its own value, and "(グループ化)" is never returned.
    ''' </summary>
    Public ReadOnly Property 親明細労務費一括割増 As String
        Get
            If Me.ParentMeisai Is Nothing Then
                Return ""
            Else

                If Me.ParentMeisai.親明細労務費一括割増.Length > 0 Then
                    Return Me.ParentMeisai.親明細労務費一括割増

                Else
                    If Me.労務費一括割増 = "(グループ化)" Then
                        Return ""
                    End If
                    Return Me.労務費一括割増
                End If
            End If
        End Get
    End Property

    Public ReadOnly Property 労務費一括割増親明細参照 As String
        Get
            Select Case Me.A006
                Case "D"
                    If Me.I020 <> 1 Then Return String.Empty
                Case "E"
                    If Me.I020 <> 1 AndAlso
                       Me.I020 <> 0 Then Return String.Empty
                Case "H", "I"
                    Return String.Empty
            End Select

            ' An own value is returned unwrapped unless it is "(グループ化)" or "一括割増しない", which both
            ' give an empty string.
            Dim Hosei As String = Me.労務費一括割増

            If String.IsNullOrWhiteSpace(Hosei) Then
                Dim TargetMeisai As T_ItiranhyoList = Me.ParentMeisai

                ' Climbs the ancestors until one has a non-empty surcharge; a whitespace-only
                ' value stops the loop and is then returned without parentheses.
                Do
                    If TargetMeisai Is Nothing Then
                        Hosei = String.Empty
                        Exit Do
                    End If
                    Hosei = TargetMeisai.労務費一括割増
                    TargetMeisai = TargetMeisai.ParentMeisai
                Loop While String.IsNullOrEmpty(Hosei)

                '一括処理しない⇒空文字変更。
                If Hosei = "一括処理しない" Then
                    Return String.Empty
                End If

                If String.IsNullOrWhiteSpace(Hosei) = False Then
                    ' An inherited value is wrapped so keys show it came from an ancestor: a
                    ' parent value "X" becomes "(X)".
                    Hosei = "(" & Hosei & ")"
                End If
            Else
                If Me.労務費一括割増 = "(グループ化)" Then
                    Return String.Empty
                End If
                If Me.労務費一括割増 = "一括割増しない" Then
                    Return String.Empty

                End If

            End If

            Return Hosei

        End Get
    End Property

    ''' <summary>
    ''' Same resolution as 労務費一括割増親明細参照, but an inherited value is wrapped with spaces inside the
    ''' parentheses, "( X )", so the two texts are not interchangeable in keys.
    ''' </summary>
    Public ReadOnly Property 労務費一括割増親明細参照反映 As String
        Get
            Select Case Me.A006
                Case "D"
                    If Me.I020 <> 1 Then Return String.Empty
                Case "E"
                    If Me.I020 <> 1 AndAlso
                       Me.I020 <> 0 Then Return String.Empty
                Case "H", "I"
                    Return String.Empty

            End Select


            Dim Hosei As String
            Hosei = Me.労務費一括割増

            If String.IsNullOrWhiteSpace(Hosei) Then
                Dim TargetMeisai As T_ItiranhyoList = Me.ParentMeisai

                Do
                    If TargetMeisai Is Nothing Then
                        Hosei = String.Empty
                        Exit Do
                    End If
                    Hosei = TargetMeisai.労務費一括割増
                    TargetMeisai = TargetMeisai.ParentMeisai
                Loop While String.IsNullOrEmpty(Hosei)

                '一括処理しない⇒空文字変更。
                If Hosei = "一括処理しない" Then
                    Return String.Empty
                End If

                If String.IsNullOrWhiteSpace(Hosei) = False Then
                    Hosei = "( " & Hosei & " )"
                End If
            Else
                If Me.労務費一括割増 = "(グループ化)" Then
                    Return String.Empty
                End If
                If Me.労務費一括割増 = "一括割増しない" Then
                    Return String.Empty
                End If
            End If

            Return Hosei

        End Get
    End Property

    Public ReadOnly Property 労務補正係数 As Decimal
        Get
            If Me.集計区分 = "労務費" Then
                If Me.労務費一括割増.Length = 0 Then
                    Return 1
                ElseIf Me.労務費一括割増 = "(グループ化)" Then
                    Return 1

                Else
                    Return 1
                End If
            Else
                Return 1
            End If
        End Get
    End Property

    Private _明細種類 As String

    ''' <summary>
    ''' Filled from the 明細種類 entry when M900 is assigned; IsCheck明細種類 and 明細種類区分アイコン記号 read it.
    ''' </summary>
    Public Property 明細種類 As String
        Get
            Return _明細種類
        End Get
        Set(value As String)
            _明細種類 = value
        End Set
    End Property


    ''' <summary>
    ''' Set by the M900 setter when the link marker is present and cleared when M900 is blank.
    ''' </summary>
    Protected _単価契約リンク As Boolean
    Public ReadOnly Property 単価契約リンク As Boolean
        Get
            Return _単価契約リンク
        End Get
    End Property

    ''' <summary>
    ''' Set by the M900 setter when either contract-list marker is present.
    ''' </summary>
    Protected _単価契約処分費単価表 As Boolean
    Public ReadOnly Property 単価契約処分費単価表 As Boolean
        Get
            Return _単価契約処分費単価表
        End Get
    End Property

    ''' <summary>
    ''' Key is the 処分費他 text followed by I033 * 100 + I034 * 10 + I035 when that is non-zero: "X"
    ''' with settings 1, 2 and 0 gives "X120". Missing settings default to -1 each and give -111, so
    ''' "X-111" is appended rather than nothing.
    ''' </summary>
    Public Function Get管理費区分キー() As String

        Dim RetKey As String = ""
        Dim ManageCode As Integer = 0

        RetKey = Me.処分費他

        ManageCode = Me.I033 * 100 + Me.I034 * 10 + Me.I035

        If ManageCode <> 0 Then
            RetKey = RetKey & ManageCode.ToString
        End If
        Return RetKey

    End Function


    ''' <summary>
    ''' Last-resort value for items without a parent; starts empty and nothing shown here changes
    ''' it.
    ''' </summary>
    Private _親管理費区分 As String = ""
    ''' <summary>
    ''' A blank key is inherited from the nearest ancestor with a non-blank key, recursively; the
    ''' root falls back to _親管理費区分. GetFiledValue and FilterResult append this value when the field
    ''' name carries 管理費区分.
    ''' </summary>
    Public ReadOnly Property 管理費区分 As String
        Get

            Dim RetKey As String = ""
            RetKey = Me.Get管理費区分キー

            If String.IsNullOrWhiteSpace(RetKey) Then
                If (Me.ParentMeisai Is Nothing) = False Then
                    RetKey = Me.ParentMeisai.管理費区分
                Else

                    RetKey = Me._親管理費区分

                End If
            End If
            Return RetKey

        End Get
    End Property

End Class
