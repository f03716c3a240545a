' Wraps rows from several typed DataSets as bindable nodes of a tree of amounts. The constructors
' copy keys, the name and the specification text, and keep references to the source rows. Nodes
' link through ParentKeihiMeisai and ChildrenKeihiMeisai. A node's 調整総括金額 becomes the sum of its
' children's whenever any child is nonzero, and child collection and item events re-raise
' PropertyChanged for the derived columns so bound views refresh. Level, 工事費 assignment and Copy
' all recurse down the children, and input checks on 調整総括金額 store messages in a dictionary exposed
' through IDataErrorInfo.
Imports Microsoft.VisualBasic.Strings
Imports System.ComponentModel
Imports SkClasses.Common.SkStringMath
Namespace KeihiTyosei
    Public Class T_Keihi
        Implements INotifyPropertyChanged
        Implements IDataErrorInfo
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        Protected Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

        ''' <summary>
        ''' Backing field for 親ID, kept separate so that its setter can raise PropertyChanged.
        ''' </summary>
        Private _親ID As Integer
        ''' <summary>
        ''' Caches the last value read or written through M010; the getter refreshes it from the
        ''' attached row on every call.
        ''' </summary>
        Private _M010 As String
        Private _調整項目名 As String
        ''' <summary>
        ''' Holds 規格 when DataKubun is "T040" or "U040"; every other kind keeps 規格 inside M900
        ''' instead.
        ''' </summary>
        Public _規格A012 As String
        ''' <summary>
        ''' Stored values behind 設計金額 and 目標金額; those properties expose them only when Level is 0 or
        ''' below.
        ''' </summary>
        Private _SekkeiKingaku As Decimal
        Private _TargetKingaku As Decimal
        Private _Level As Integer

        Sub New()
            ' A node built without a source row starts with Int32.MinValue in L000 instead of 0;
            ' Copy uses this constructor, so copies carry that value too.
            Me.L000 = Int32.MinValue
        End Sub
        ''' <summary>
        ''' ID mirrors L011 and 親ID mirrors L010, so the tree links use the row's own key columns.
        ''' </summary>
        Sub New(ByVal drT163 As DataSet_Keihi.T163Row) '主に経費内訳での使用。
            Me.DataKubun = "T163"
            Me.L000 = drT163.L000
            Me.L003 = drT163.L003
            Me.L011 = drT163.L011
            Me.L010 = drT163.L010
            Me.ID = drT163.L011
            Me.親ID = drT163.L010

            ' 調整項目名 is set while OriginalT163DataRow is still Nothing, so its chain into M010 only
            ' caches the value and writes nothing back; the row is attached at the end of the
            ' constructor.
            If drT163.IsM010Null Then
                調整項目名 = Nothing
            Else
                調整項目名 = drT163.M010
            End If
            ' M900 is the parameter string from which 規格 is later read by key for this kind of
            ' node.
            If drT163.IsM900Null Then
                M900 = Nothing
            Else
                M900 = drT163.M900
            End If

            Me.OriginalT163DataRow = drT163
        End Sub
        ''' <summary>
        ''' Same mapping as the T163 constructor; the T263 row is kept in OriginalT163DataRow, so
        ''' M010 reads and writes this row's M010 column.
        ''' </summary>
        Sub New(ByVal drT263 As DataSet_Keihi.T263Row) '主に経費内訳での使用。
            Me.DataKubun = "T263"
            Me.L000 = drT263.L000
            Me.L003 = drT263.L003
            Me.L011 = drT263.L011
            Me.L010 = drT263.L010
            Me.ID = drT263.L011
            Me.親ID = drT263.L010

            If drT263.IsM010Null Then
                調整項目名 = Nothing
            Else
                調整項目名 = drT263.M010
            End If
            If drT263.IsM900Null Then
                M900 = Nothing
            Else
                M900 = drT263.M900
            End If

            Me.OriginalT163DataRow = drT263
        End Sub
        ''' <summary>
        ''' Also keeps the T160 row, which is the only source 名称 reads from; the single-row
        ''' constructors leave 名称 returning Nothing.
        ''' </summary>
        Sub New(ByVal drT163 As DataSet_Keihi.T163Row, drT160 As DataSet_Keihi.T160Row) '主に経費内訳での使用。
            Me.DataKubun = "T163"
            Me.L000 = drT163.L000
            Me.L003 = drT163.L003
            Me.L011 = drT163.L011
            Me.L010 = drT163.L010
            Me.ID = drT163.L011
            Me.親ID = drT163.L010

            If drT163.IsM010Null Then
                調整項目名 = Nothing
            Else
                調整項目名 = drT163.M010
            End If
            If drT163.IsM900Null Then
                M900 = Nothing
            Else
                M900 = drT163.M900
            End If

            Me.OriginalT163DataRow = drT163
            Me.OriginalT160DataRow = drT160
        End Sub
        ''' <summary>
        ''' This kind takes ID from L002 and 親ID from L004 of the T000 row, using -1 when L004 is
        ''' null, and takes 金額 from C012, whereas the T163-style constructors leave 金額 at 0.
        ''' </summary>
        Public Sub New(ByVal drT040 As DataSet_Sekkeisyo.T040Row, drT000 As DataSet_Sekkeisyo.T000Row) '主に手入力項目の場合に使用。

            Me.DataKubun = "T040"
            Me.L000 = drT000.L000
            Me.L003 = drT000.L003
            Me.ID = drT000.L002
            If drT000.IsL004Null Then
                Me.親ID = -1
            Else
                Me.親ID = drT000.L004
            End If


            Dim sksdA011 As String
            ' An A011 entry that PrmGet finds in M032 (with ";" as separator) wins over the A011
            ' column; only a null or empty result falls back to the column. For example, an entry
            ' "x[カンマ]y" yields 調整項目名 "x,y".
            Dim cSks As New SkStringData
            If drT040.IsM032Null Then
                sksdA011 = ""
            Else
                sksdA011 = cSks.PrmGet(drT040.M032, "A011", ";")
            End If
            If String.IsNullOrEmpty(sksdA011) Then
                If drT040.IsA011Null Then
                    調整項目名 = Nothing
                Else
                    調整項目名 = drT040.A011
                End If
            Else
                調整項目名 = GetHenkan名称規格(sksdA011)
            End If

            If drT040.IsA012Null Then
                _規格A012 = Nothing
            Else
                _規格A012 = drT040.A012
            End If

            ' The A012 entry in M032 likewise overrides the A012 column for the value that 規格
            ' returns for this kind.
            Dim sksdA012 As String
            If drT040.IsM032Null Then
                sksdA012 = ""
            Else
                sksdA012 = cSks.PrmGet(drT040.M032, "A012", ";")
            End If
            If String.IsNullOrEmpty(sksdA012) Then
                If drT040.IsA012Null Then
                    _規格A012 = Nothing
                Else
                    _規格A012 = drT040.A012
                End If
            Else
                _規格A012 = GetHenkan名称規格(sksdA012)
            End If

            ' A null C012 leaves 金額 at 0.
            If drT040.IsC012Null Then
                Me.金額 = 0
            Else
                Me.金額 = drT040.C012
            End If

            ' These two references are the only link back to the source rows for this kind;
            ' OriginalT163DataRow stays Nothing, so a later change to 調整項目名 updates only the
            ' field.
            Me.OriginalSekkeisyoMeisaiDataRow = drT040
            Me.OriginalSekkeisyoKaisoDataRow = drT000

        End Sub
        ''' <summary>
        ''' Same steps as the T040 constructor, applied to U040 and U000 rows.
        ''' </summary>
        Public Sub New(ByVal drU040 As DataSet_Sagyo.U040Row, drU000 As DataSet_Sagyo.U000Row) '主に手入力項目の場合に使用。

            Me.DataKubun = "U040"
            Me.L000 = drU000.L000
            Me.L003 = drU000.L003
            Me.ID = drU000.L002
            If drU000.IsL004Null Then
                Me.親ID = -1
            Else
                Me.親ID = drU000.L004
            End If

            Dim sksdA011 As String
            Dim cSks As New SkStringData
            If drU040.IsM032Null Then
                sksdA011 = ""
            Else
                sksdA011 = cSks.PrmGet(drU040.M032, "A011", ";")
            End If
            If String.IsNullOrEmpty(sksdA011) Then
                If drU040.IsA011Null Then
                    調整項目名 = Nothing
                Else
                    調整項目名 = drU040.A011
                End If
            Else
                調整項目名 = GetHenkan名称規格(sksdA011)
            End If

            Dim sksdA012 As String
            If drU040.IsM032Null Then
                sksdA012 = ""
            Else
                sksdA012 = cSks.PrmGet(drU040.M032, "A012", ";")
            End If
            If String.IsNullOrEmpty(sksdA012) Then
                If drU040.IsA012Null Then
                    _規格A012 = Nothing
                Else
                    _規格A012 = drU040.A012
                End If
            Else
                _規格A012 = GetHenkan名称規格(sksdA012)
            End If

            If drU040.IsC012Null Then
                Me.金額 = 0
            Else
                Me.金額 = drU040.C012
            End If

            Me.OriginalSekkeisyoMeisaiDataRow = drU040
            Me.OriginalSekkeisyoKaisoDataRow = drU000

        End Sub
        ''' <summary>
        ''' Same mapping as the T163 constructor with DataKubun "U163"; the row is kept in
        ''' OriginalT163DataRow, where M010 reads and writes it.
        ''' </summary>
        Sub New(ByVal drU163 As DataSet_Keihi.U163Row) '主に手入力項目の場合に使用。
            Me.DataKubun = "U163"
            Me.L000 = drU163.L000
            Me.L003 = drU163.L003
            Me.L010 = drU163.L010
            Me.L011 = drU163.L011
            Me.ID = drU163.L011
            Me.親ID = drU163.L010

            If drU163.IsM010Null Then
                調整項目名 = Nothing
            Else
                調整項目名 = drU163.M010
            End If
            If drU163.IsM900Null Then
                M900 = Nothing
            Else
                M900 = drU163.M900
            End If

            Me.OriginalT163DataRow = drU163
        End Sub
        ''' <summary>
        ''' Same mapping with DataKubun "U263"; this row also goes into OriginalT163DataRow.
        ''' </summary>
        Sub New(ByVal drU263 As DataSet_Keihi.U263Row) '主に手入力項目の場合に使用。
            Me.DataKubun = "U263"
            Me.L000 = drU263.L000
            Me.L003 = drU263.L003
            Me.L010 = drU263.L010
            Me.L011 = drU263.L011
            Me.ID = drU263.L011
            Me.親ID = drU263.L010

            If drU263.IsM010Null Then
                調整項目名 = Nothing
            Else
                調整項目名 = drU263.M010
            End If
            If drU263.IsM900Null Then
                M900 = Nothing
            Else
                M900 = drU263.M900
            End If

            Me.OriginalT163DataRow = drU263
        End Sub

        ''' <summary>
        ''' Keeps the U160 row in OriginalT160DataRow, where 名称 reads A011.
        ''' </summary>
        Sub New(ByVal drU163 As DataSet_Keihi.U163Row, drU160 As DataSet_Keihi.U160Row) '主に手入力項目の場合に使用。
            Me.DataKubun = "U163"
            Me.L000 = drU163.L000
            Me.L003 = drU163.L003
            Me.L010 = drU163.L010
            Me.L011 = drU163.L011
            Me.ID = drU163.L011
            Me.親ID = drU163.L010

            If drU163.IsM010Null Then
                調整項目名 = Nothing
            Else
                調整項目名 = drU163.M010
            End If
            If drU163.IsM900Null Then
                M900 = Nothing
            Else
                M900 = drU163.M900
            End If

            Me.OriginalT163DataRow = drU163
            Me.OriginalT160DataRow = drU160

        End Sub

        ''' <summary>
        ''' Turns the bracketed tokens back into characters: "A[セミコロン]B[改行]C" becomes "A;B", a
        ''' newline, then "C". Null or empty input yields "" rather than Nothing.
        ''' </summary>
        Private Function GetHenkan名称規格(ByVal strOrg As String) As String
            If String.IsNullOrEmpty(strOrg) Then
                Return ""
            End If

            '表示変換は最小の処理として置換で対応
            Return strOrg.Replace("[カンマ]", ",").Replace("[セミコロン]", ";").Replace("[イコール]", "=").Replace("[改行]", vbNewLine)

        End Function

        ''' <summary>
        ''' Records which constructor built the node ("T163", "T263", "T040", "U040", "U163" or
        ''' "U263"), or Nothing for New and Copy; 規格 branches on it.
        ''' </summary>
        Public Property DataKubun As String

        Public Property DeleteState As Boolean

        ''' <summary>
        ''' Level 0 shows "レベル １" and Level 2 shows "レベル ３", with the digit widened by StrConv; a
        ''' negative level shows blank.
        ''' </summary>
        Public ReadOnly Property Level表示 As String
            Get
                If Me.Level < 0 Then
                    Return ""
                End If
                Return "レベル " & StrConv((Me.Level + 1).ToString, VbStrConv.Wide)
            End Get
        End Property

        Public Property L000 As Integer
        ''' <summary>
        ''' Alias of L000; reading or writing either one touches the same value.
        ''' </summary>
        Public Property 設計書ID As Integer
            Get
                Return Me.L000
            End Get
            Set(value As Integer)
                Me.L000 = value
            End Set
        End Property

        Public Property 積算No As Integer

        Public Property 工事費ID As Integer

        Public Property 工事費名 As String


        Public Property I000 As Integer


        Public Property L011 As Integer
        Public Property ID As Integer '金内訳と合わせたIDプロパティ。追加第一号、コピー新規の場合が該当
        Public Property L003 As Integer
        ''' <summary>
        ''' Alias of L003.
        ''' </summary>
        Public Property 行 As Integer
            Get
                Return Me.L003
            End Get
            Set(value As Integer)
                Me.L003 = value
            End Set
        End Property
        Public ReadOnly Property 表示順 As Integer
            Get
                If Me.ParentKeihiMeisai Is Nothing Then
                    Return 1
                End If

                Dim 級 As Integer
                ' The position is 1-based. A row missing from its parent's non-empty list gets
                ' IndexOf -1 and shows 0; an empty or absent list shows 1.
                If Me.ParentKeihiMeisai.HasChildMeisai Then
                    級 = Me.ParentKeihiMeisai.ChildrenKeihiMeisai.IndexOf(Me)
                Else
                    級 = 0
                End If
                Return 級 + 1
            End Get
        End Property

        Public Property L010 As Integer
        ''' <summary>
        ''' Unlike the auto properties ID and L010, setting 親ID raises PropertyChanged.
        ''' </summary>
        Public Property 親ID As Integer
            Set(value As Integer)
                _親ID = value
                Me.OnPropertyChanged("親ID")
            End Set
            Get
                Return _親ID
            End Get

        End Property

        ''' <summary>
        ''' Read-only in effect: the getter returns A011 from the T160 row, or Nothing when no row
        ''' is attached or the value is null, and the setter discards its value.
        ''' </summary>
        Public Property 名称 As String
            Get
                If Me.OriginalT160DataRow Is Nothing Then
                    Return Nothing
                End If
                Return Me.GetDataRowValue(Of String)(Me.OriginalT160DataRow, "A011", Nothing)
            End Get
            Set(value As String)
            End Set
        End Property
        ''' <summary>
        ''' Because the getter re-reads the row, _M010 turns back to Nothing whenever no row is
        ''' attached, even after a value was set.
        ''' </summary>
        Public Property M010 As String
            Get
                If Me.OriginalT163DataRow Is Nothing Then
                    _M010 = Nothing
                Else
                    _M010 = Me.GetDataRowValue(Of String)(Me.OriginalT163DataRow, "M010", Nothing)
                End If
                Return _M010
            End Get
            Set(value As String)
                ' The row is written only when the value differs, which avoids a needless row
                ' edit; Nothing is written as DBNull.
                If Not Me.OriginalT163DataRow Is Nothing Then
                    If value Is Nothing Then
                        If Not Me.OriginalT163DataRow.IsNull("M010") Then
                            Me.OriginalT163DataRow("M010") = DBNull.Value
                        End If
                    Else
                        If Me.OriginalT163DataRow.IsNull("M010") OrElse Not Me.OriginalT163DataRow("M010") = value Then
                            Me.OriginalT163DataRow("M010") = value
                        End If
                    End If
                End If
                _M010 = value
            End Set
        End Property
        ''' <summary>
        ''' Setting the name also pushes it into M010, so the attached row follows the displayed
        ''' name.
        ''' </summary>
        Public Property 調整項目名 As String
            Get
                Return _調整項目名
            End Get
            Set(value As String)
                _調整項目名 = value
                Me.M010 = value
            End Set
        End Property
        Public Property M900 As String

        ''' <summary>
        ''' Nodes of the other kinds, including those from New or Copy whose DataKubun is Nothing,
        ''' read and write the "規格" entry of M900 through SkStringData.
        ''' </summary>
        Public Property 規格 As String
            Get
                Dim rtn As String
                Select Case Me.DataKubun
                    Case "U040", "T040"
                        rtn = Me._規格A012
                    Case Else
                        If String.IsNullOrWhiteSpace(Me.M900) Then
                            rtn = ""
                        Else
                            rtn = (New SkClasses.Common.SkStringMath.SkStringData).PrmGet(Me.M900, "規格")
                        End If
                End Select
                Return rtn
            End Get
            Set(value As String)
                Select Case Me.DataKubun
                    Case "U040", "T040"
                        Me._規格A012 = value
                    Case Else
                        Dim sksd As New SkClasses.Common.SkStringMath.SkStringData
                        ' Nothing is stored as the empty entry "規格=" rather than skipped.
                        If value Is Nothing Then
                            value = ""
                        End If
                        Me.M900 = sksd.PrmSet(Me.M900, "規格=" & value)
                        sksd = Nothing
                End Select
            End Set
        End Property
        ''' <summary>
        ''' Nodes with children show no unit or quantity; leaves show "式" and 1.
        ''' </summary>
        Public ReadOnly Property 単位 As String
            Get
                If Me.HasChildMeisai Then
                    Return Nothing
                End If
                Return "式"
            End Get
        End Property
        Public ReadOnly Property 数量 As Double?
            Get
                If Me.HasChildMeisai Then
                    Return Nothing
                End If
                Return 1
            End Get
        End Property

        Public Property 対応変数 As String

        Public Property 金額 As Decimal

        ''' <summary>
        ''' When IsKingakuReadOnlyMeisai holds, the getter overwrites 金額 with the children's sum,
        ''' going recursively through their own getters. For example, children at 300 and 0 under a
        ''' parent holding 50 make the parent read 300.
        ''' </summary>
        Public Property 調整総括金額 As Decimal
            Get
                If Me.IsKingakuReadOnlyMeisai Then
                    Me.金額 = Me.ChildrenKeihiMeisai.Sum(Function(a) a.調整総括金額)
                    Return Me.金額
                End If
                Return Me.金額
            End Get
            Set(value As Decimal)
                Dim Er As Boolean = False
                ' A read-only node ignores the assigned value but still raises the notifications
                ' below, so views fall back to the computed sum.
                If Not Me.IsKingakuReadOnlyMeisai Then

                    If Not Me._errors.ContainsKey("調整総括金額") Then
                        Me._errors.Add("調整総括金額", Nothing)
                    End If

                    ' Bounds are checked as Double. A value past them is recorded in _errors yet
                    ' still stored in 金額; for example, 100,000,000,000 sets the maximum message
                    ' and raises 調整総括金額入力エラー.
                    If Convert.ToDouble(value) > 99999999999.9998 Then
                        Me._errors("調整総括金額") = "入力の最大値99,999,999,999.9998を超えています。"
                        Er = True
                    ElseIf Convert.ToDouble(value) < -99999999999.9998 Then
                        Me._errors("調整総括金額") = "入力の最小値-99,999,999,999.9998を超えています。"
                        Er = True
                    Else
                        ' A valid value clears the message but keeps the key, and HasError ignores
                        ' the key because its value is Nothing.
                        Me._errors("調整総括金額") = Nothing
                    End If

                    Me.金額 = value
                End If
                OnPropertyChanged("調整総括金額")
                OnPropertyChanged("差額")
                If Er Then
                    OnPropertyChanged("調整総括金額入力エラー")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Only root-level nodes (Level 0 or below) expose the amount, and assigning Nothing keeps
        ''' the stored value.
        ''' </summary>
        Public Property 設計金額 As Decimal?
            Get
                If Me.Level > 0 Then
                    Return Nothing
                End If
                Return Me._SekkeiKingaku
            End Get
            Set(value As Decimal?)
                If value.HasValue Then
                    Me._SekkeiKingaku = value.Value
                End If
            End Set
        End Property

        Public Property 目標金額 As Decimal?
            Get
                If Me.Level > 0 Then
                    Return Nothing
                End If
                Return Me._TargetKingaku
            End Get
            Set(value As Decimal?)
                If value.HasValue Then
                    Me._TargetKingaku = value.Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Math.Round on Decimal rounds half to even. With 調整総括金額 1200, 目標金額 1000.5 gives a 差額 of
        ''' 200, while 1001.5 gives 198.
        ''' </summary>
        Public ReadOnly Property 差額 As Decimal?
            Get
                If Me.Level > 0 Then
                    Return Nothing
                End If
                If 目標金額.HasValue Then
                    Return -Math.Round(目標金額.Value) + Me.調整総括金額
                End If
                Return 調整総括金額
            End Get
        End Property

        ''' <summary>
        ''' Source row used by M010. The T163, T263, U163 and U263 constructors set it, and
        ''' IsT163New treats its absence as new.
        ''' </summary>
        Public Property OriginalT163DataRow As DataRow

        Public Property OriginalT160DataRow As DataRow

        Public Property OriginalSekkeisyoMeisaiDataRow As DataRow
        Public Property OriginalSekkeisyoKaisoDataRow As DataRow

        ''' <summary>
        ''' Parent link read by 表示順, GetLevel and GetParentChildrenMeisaiIndex; no constructor sets
        ''' it.
        ''' </summary>
        Public Property ParentKeihiMeisai As T_Keihi

        ''' <summary>
        ''' WithEvents makes the handlers below follow whichever collection the setter assigns.
        ''' </summary>
        Private WithEvents _ChildrenKeihiMeisai As NotifiableObservableCollection(Of T_Keihi)
        Public Property ChildrenKeihiMeisai As NotifiableObservableCollection(Of T_Keihi)
            Set(value As NotifiableObservableCollection(Of T_Keihi))
                Me._ChildrenKeihiMeisai = value
            End Set
            Get
                Return Me._ChildrenKeihiMeisai
            End Get
        End Property
        Public ReadOnly Property HasChildMeisai As Boolean
            Get
                If Me.ChildrenKeihiMeisai Is Nothing OrElse Me.ChildrenKeihiMeisai.Count = 0 Then
                    Return False
                End If
                Return True
            End Get
        End Property
        ''' <summary>
        ''' True only when some child has a nonzero 調整総括金額; children that are all at 0 leave the
        ''' node editable.
        ''' </summary>
        Public ReadOnly Property IsKingakuReadOnlyMeisai As Boolean
            Get
                If Me.HasChildMeisai Then
                    Return (Me.ChildrenKeihiMeisai.Where(Function(a) a.調整総括金額 <> 0).Count > 0)
                End If
                Return False
            End Get
        End Property
        ''' <summary>
        ''' A node counts as new when it has no source row or its row is still in the Added state.
        ''' </summary>
        Public Function IsT163New() As Boolean
            If Me.OriginalT163DataRow Is Nothing Then
                Return True
            ElseIf Me.OriginalT163DataRow.RowState = DataRowState.Added Then
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' Setting a level pushes value + 1 to each child, so assigning 0 at the root numbers the
        ''' whole subtree by depth. Level is not derived from ParentKeihiMeisai.
        ''' </summary>
        Public Property Level As Integer
            Set(value As Integer)
                _Level = value
                If Me.HasChildMeisai Then
                    For Each kaisoMeisai In Me.ChildrenKeihiMeisai
                        kaisoMeisai.Level = value + 1
                    Next
                End If
                OnPropertyChanged("Level")
                OnPropertyChanged("Level表示")
            End Set
            Get
                Return _Level
            End Get
        End Property
        ''' <summary>
        ''' Counts ancestors by walking ParentKeihiMeisai, so a root gives 0 and a grandchild gives
        ''' 2, whatever the stored Level is.
        ''' </summary>
        Public Function GetLevel() As Integer
            Dim rtn As Integer = 0
            Dim pLevel As T_Keihi = Me.ParentKeihiMeisai
            Do Until pLevel Is Nothing
                pLevel = pLevel.ParentKeihiMeisai
                rtn = rtn + 1
            Loop
            Return rtn
        End Function

        ''' <summary>
        ''' Sums each child's 調整総括金額 getter, so a child's own subtree is included when it makes that
        ''' child read-only.
        ''' </summary>
        Public Function GetChildMeisaiGokeiKingaku() As Decimal
            If Me.HasChildMeisai Then
                Return Me.ChildrenKeihiMeisai.Sum(Function(a) a.調整総括金額)

            End If
            Return 0
        End Function

        ''' <summary>
        ''' -1 means there is no parent; IndexOf also gives -1 when the parent's list does not hold
        ''' this node.
        ''' </summary>
        Public Function GetParentChildrenMeisaiIndex() As Integer
            If Me.ParentKeihiMeisai Is Nothing Then
                Return -1
            End If

            Return Me.ParentKeihiMeisai.ChildrenKeihiMeisai.IndexOf(Me)
        End Function

        ''' <summary>
        ''' Deep copy with fresh IDs. MaxID is raised before the children are copied, so IDs run
        ''' depth-first in pre-order: from MaxID 10, a parent with two leaf children gets 11, its
        ''' children get 12 and 13, and MaxID returns as 13. The copy has no source rows or parent,
        ''' DataKubun and Level stay at their defaults, and its 規格 lands in M900.
        ''' </summary>
        Public Function Copy(ByRef MaxID As Integer) As T_Keihi
            Dim rtnT_Keihi As New T_Keihi
            MaxID = MaxID + 1
            rtnT_Keihi.OriginalT160DataRow = Nothing
            rtnT_Keihi.OriginalT160DataRow = Nothing
            rtnT_Keihi.OriginalSekkeisyoKaisoDataRow = Nothing
            rtnT_Keihi.OriginalSekkeisyoMeisaiDataRow = Nothing
            rtnT_Keihi.ParentKeihiMeisai = Nothing
            rtnT_Keihi.ID = MaxID
            rtnT_Keihi.調整項目名 = Me.調整項目名
            rtnT_Keihi.規格 = Me.規格
            ' The new node has no children yet, so this setter always stores the value in 金額 and
            ' runs the range check.
            rtnT_Keihi.調整総括金額 = Me.調整総括金額
            rtnT_Keihi.工事費ID = 工事費ID
            rtnT_Keihi.工事費名 = 工事費名
            rtnT_Keihi.L003 = L003


            If Me.HasChildMeisai Then
                ' Assigning the collection before adding hooks up the WithEvents handlers, so each
                ' Add raises the copy's change notifications.
                rtnT_Keihi.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                For Each kaisoMeisai In Me.ChildrenKeihiMeisai
                    Dim kaisoMeisaiCopy As T_Keihi = kaisoMeisai.Copy(MaxID)
                    kaisoMeisaiCopy.ParentKeihiMeisai = rtnT_Keihi
                    ' Each child points back to the copy both by reference and by 親ID.
                    kaisoMeisaiCopy.親ID = rtnT_Keihi.ID
                    rtnT_Keihi.ChildrenKeihiMeisai.Add(kaisoMeisaiCopy)
                Next

            End If
            Return rtnT_Keihi

        End Function

        ''' <summary>
        ''' Applies the new 工事費 ID and name to this node and to every descendant.
        ''' </summary>
        Public Sub ChangeKojihiID(ByVal New工事費ID As Integer, ByVal New工事費名 As String)
            工事費名 = New工事費名
            工事費ID = New工事費ID
            If Me.HasChildMeisai Then
                For Each kaisoMeisai In Me.ChildrenKeihiMeisai
                    kaisoMeisai.ChangeKojihiID(New工事費ID, New工事費名)
                Next
            End If
        End Sub

        ''' <summary>
        ''' Returns DefalutValue when the row is Nothing, the field is null or the value cannot be
        ''' converted to T; exceptions from IsNull itself, such as one for an unknown column name,
        ''' are rethrown.
        ''' </summary>
        Protected Function GetDataRowValue(Of T)(ByVal drOrigin As DataRow, ByVal strFieldName As String, ByVal DefalutValue As T) As T
            Try
                If drOrigin Is Nothing Then
                    Return DefalutValue
                End If
                If drOrigin.IsNull(strFieldName) Then
                    Return DefalutValue
                Else
                    Try
                        Return CType(drOrigin(strFieldName), T)
                    Catch ex As Exception
                        Return DefalutValue
                    End Try
                End If


            Catch ex As Exception
                Throw
            End Try


        End Function

        ''' <summary>
        ''' Adding, removing or replacing a child can change the sum, unit, quantity and read-only
        ''' state, so each of these derived properties is announced.
        ''' </summary>
        Private Sub _ChildrenKeihiMeisai_CollectionChanged(sender As Object, e As System.Collections.Specialized.NotifyCollectionChangedEventArgs) Handles _ChildrenKeihiMeisai.CollectionChanged
            OnPropertyChanged("調整総括金額")
            OnPropertyChanged("差額")
            OnPropertyChanged("数量")
            OnPropertyChanged("単位")

            OnPropertyChanged("HasChildMeisai")
            OnPropertyChanged("IsKingakuReadOnlyMeisai")


        End Sub

        ''' <summary>
        ''' Reacts only to a child's 調整総括金額. While children exist and none is nonzero, their sum is
        ''' 0, so 金額 is reset to 0 when the last nonzero child drops to zero.
        ''' </summary>
        Private Sub _ChildrenKeihiMeisai_ItemPropertyChanged(sender As Object, args As ItemPropertyChangedEventArgs) Handles _ChildrenKeihiMeisai.ItemPropertyChanged

            Select Case args.PropertyName
                Case "調整総括金額" '差額も検出可能な事由にて。
                    If Not Me.IsKingakuReadOnlyMeisai AndAlso Me.HasChildMeisai Then
                        Me.金額 = Me.GetChildMeisaiGokeiKingaku()
                    End If
                    OnPropertyChanged("調整総括金額")
                    OnPropertyChanged("差額")
            End Select
        End Sub

#Region "プロパティエラーチェック処理"
        ''' <summary>
        ''' Maps a property name to its current message; Nothing means the property was checked and
        ''' passed.
        ''' </summary>
        Private ReadOnly _errors As New Dictionary(Of String, String)
        ''' <summary>
        ''' Returns Nothing for a name that was never checked.
        ''' </summary>
        Default ReadOnly Property Item(ByVal columnName As String) As String Implements IDataErrorInfo.Item
            Get
                If _errors.ContainsKey(columnName) Then
                    Return _errors(columnName)
                Else
                    Return Nothing
                End If
            End Get
        End Property
        ''' <summary>
        ''' Joins every non-empty message, each followed by a newline; with no messages the result
        ''' is an empty string.
        ''' </summary>
        ReadOnly Property [Error] As String Implements IDataErrorInfo.Error
            Get
                Dim ars As String = String.Empty
                For Each errorMessage As KeyValuePair(Of String, String) In _errors
                    If Not String.IsNullOrEmpty(errorMessage.Value) Then
                        ars = ars & errorMessage.Value & Environment.NewLine
                    End If
                Next

                Return ars
            End Get
        End Property
        ''' <summary>
        ''' True when any entry holds a non-Nothing message; keys that were cleared to Nothing do
        ''' not count.
        ''' </summary>
        Function HasError() As Boolean
            If _errors Is Nothing OrElse _errors.Count = 0 Then
                Return False
            Else
                Return (Me._errors.Where(Function(a) a.Value IsNot Nothing).Count > 0)
            End If
        End Function
#End Region

    End Class
End Namespace
