' Wraps one T020 row and exposes its price columns C010 to C015 as nullable decimals, selected by
' unit through TankaFromTani and SetTankaValue. Reads go through GetRowValue, which turns a
' missing row or DBNull into a default. Each price setter writes into the DataRow directly and
' stamps D010 with the current time when the stored value changes. It also sets IsDeleteState:
' Nothing flags the row and a value clears the flag. T_ShiteiTankas later deletes the flagged rows
' from the table.
Namespace TankaTyosei
''' <summary>
''' 設計書明細送料単価
''' </summary>
Partial Public Class T_SonryoTanka_T020
    Implements System.ComponentModel.INotifyPropertyChanged
#Region "プロパティ"
    ''' <summary>
    ''' 優先順位
    ''' </summary>
    Public Property YusenJun As Integer

    ''' <summary>
    ''' Ａ〇〇〇
    ''' </summary>
    Public Property A000 As String
    ''' <summary>
    ''' 設計書ID
    ''' </summary>
    Public Property L000 As Integer
    ''' <summary>
    ''' 接続するDataTable
    ''' </summary>
    Public Property T020Row As DataRow
    ''' <summary>
    ''' 削除されたこと明確にする
    ''' </summary>
    Public Property IsDeleteState As Boolean
        Get
            ' Without a row the flag reads False whatever was stored, so a wrapper with no row is
            ' never deleted.
            If T020Row Is Nothing Then Return False
            Return _IsDeleteState
        End Get
        Set(ByVal value As Boolean)
            _IsDeleteState = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Alias of L000; both names share one value.
    ''' </summary>
    Public Property 設計書ID() As Integer
        Get
            Return L000
        End Get
        Set(ByVal value As Integer)
            L000 = value
        End Set
    End Property
    ''' <summary>
    ''' Maps each unit to a price column. m3 goes to C010, m to C011, m2 to C012, t to C013, h to
    ''' C014, and 日 and 供用日 to C015; each stamps D010. Any other string, including "Ｈ", changes
    ''' nothing.
    ''' </summary>
    Public Sub SetTankaValue(ByVal Tani As String, ByVal Tanka As Decimal?)
        ' Cases match exactly and case-sensitively. An unmatched unit reaches no setter, so
        ' neither the row nor IsDeleteState changes.
        Select Case Tani
            Case "m3" : Me.指定単価 = Tanka
            Case "m2"
                Me.単価2 = Tanka
            Case "m" : Me.単価 = Tanka
            Case "t" : Me.単価3 = Tanka
            Case "h" : Me.時間当り = Tanka
            Case "日", "供用日" : Me.供用日 = Tanka

        End Select
    End Sub
    ''' <summary>
    ''' This is the default property, so wrapper(unit) reads a price. A unit with no Case falls off
    ''' the Get and returns Nothing. Example: "m2" reads C012 through 単価2, "日" reads C015, and "供用日"
    ''' gives Nothing.
    ''' </summary>
    Default Public ReadOnly Property TankaFromTani(ByVal Tani As String) As Decimal?
        Get
            Me.InitRowNo()
            Select Case Tani
                Case "m3" : Return Me.指定単価
                Case "m2" : Return Me.単価2
                Case "m" : Return Me.単価
                Case "t" : Return Me.単価3
                Case "h" : Return Me.時間当り
                Case "日" : Return Me.供用日


            End Select
        End Get
    End Property
    ''' <summary>
    ''' Alias of A000, the full key including any suffix.
    ''' </summary>
    Public Property 基礎単価標準ID() As String
        Get
            Return A000
        End Get
        Set(ByVal value As String)
            A000 = value
        End Set
    End Property
    Public ReadOnly Property A002() As String
        Get
            ' Text columns read as "" for a missing row or DBNull.
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("A002") Then Return ""
            Return GetRowValue(Of String)(Me.T020Row, "A002", "")

        End Get

    End Property
    ''' <summary>
    ''' 指定単価
    ''' </summary>
    Public Property 指定単価() As Decimal?
        Get
            Me.InitRowNo()
            ' A null C010 gives Nothing. A value GetRowValue cannot convert to Decimal comes back
            ' as 0, not as an error.
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("C010") Then Return Nothing
            Return GetRowValue(Me.T020Row, "C010", CDec(0))

        End Get
        Set(ByVal value As Decimal?)
            If Me.T020Row Is Nothing Then
                Return
            End If

            ' Nothing clears C010 and stamps D010 only if a value was stored, but it flags the row
            ' in every case. The flag covers the whole row, so T020DataTableUpdate deletes it even
            ' if other price columns hold values.
            If Not value.HasValue Then
                '値が無ければ削除対象にする
                If Not Me.T020Row.IsNull("C010") Then
                    Me.T020Row.Item("C010") = DBNull.Value
                    Me.T020Row.Item("D010") = Now
                End If
                Me.IsDeleteState = True
                Return

            End If

            ' Writes and stamps only on a real change. Example: C010 holds 1200 and 1200 is set.
            ' Nothing is written and D010 keeps its time, yet a pending delete flag is cleared.
            If Me.T020Row.IsNull("C010") OrElse Me.T020Row.Item("C010") <> value Then
                Me.T020Row.Item("C010") = value
                Me.T020Row.Item("D010") = Now
            End If
            Me.IsDeleteState = False

        End Set

    End Property
    Public Property 更新日() As Date?
        Get
            Me.InitRowNo()
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("D010") Then Return Nothing
            Return CDate(GetRowValue(Of Date)(Me.T020Row, "D010", Nothing))

        End Get
        Set(ByVal value As Date?)
            ' Sets only D010, which every price setter also stamps.
            Me.InitRowNo()
            If Me.T020Row Is Nothing Then
                Return
            End If


            If Not value.HasValue Then
                ' Clearing the date leaves IsDeleteState untouched.
                If Not Me.T020Row.IsNull("D010") Then Me.T020Row.Item("D010") = DBNull.Value
                Return
            End If

            ' The same change check as the price setters: D010 is written only when it is null or
            ' holds a different date.
            If Me.T020Row.IsNull("D010") OrElse Me.T020Row.Item("D010") <> value Then
                Me.T020Row.Item("D010") = value

            End If

        End Set

    End Property

    Public ReadOnly Property A004() As String
        Get
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("A004") Then Return ""
            Return GetRowValue(Of String)(Me.T020Row, "A004", "")

        End Get

    End Property
    ''' <summary>
    ''' Every price column stamps D010, the one date column of T020.
    ''' </summary>
    Public Property 単価() As Decimal?
        Get
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("C011") Then Return Nothing
            Return GetRowValue(Me.T020Row, "C011", CDec(0))

        End Get
        Set(ByVal value As Decimal?)
            Me.InitRowNo()
            If Me.T020Row Is Nothing Then
                Return
            End If

            ' Same rules as 指定単価, applied to C011: clearing flags the row and a value unflags it.
            If Not value.HasValue Then
                '値が無ければ削除対象にする
                If Not Me.T020Row.IsNull("C011") Then
                    Me.T020Row.Item("C011") = DBNull.Value
                    Me.T020Row.Item("D010") = Now
                End If
                Me.IsDeleteState = True
                Return

            End If

            If Me.T020Row.IsNull("C011") OrElse Me.T020Row.Item("C011") <> value Then
                Me.T020Row.Item("C011") = value
                Me.T020Row.Item("D010") = Now
            End If
            Me.IsDeleteState = False

        End Set

    End Property
    Public Property 単価2() As Decimal?
        Get
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("C012") Then Return Nothing
            Return GetRowValue(Me.T020Row, "C012", CDec(0))

        End Get
        Set(ByVal value As Decimal?)
            Me.InitRowNo()
            If Me.T020Row Is Nothing Then
                Return
            End If

            ' Same rules applied to C012.
            If Not value.HasValue Then
                '値が無ければ削除対象にする
                If Not Me.T020Row.IsNull("C012") Then
                    Me.T020Row.Item("C012") = DBNull.Value
                    Me.T020Row.Item("D010") = Now
                End If
                Me.IsDeleteState = True
                Return

            End If

            If Me.T020Row.IsNull("C012") OrElse Me.T020Row.Item("C012") <> value Then
                Me.T020Row.Item("C012") = value
                Me.T020Row.Item("D010") = Now
            End If
            Me.IsDeleteState = False

        End Set

    End Property
    Public Property 単価3() As Decimal?
        Get
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("C013") Then Return Nothing
            Return GetRowValue(Me.T020Row, "C013", CDec(0))

        End Get
        Set(ByVal value As Decimal?)
            Me.InitRowNo()
            If Me.T020Row Is Nothing Then
                Return
            End If

            ' Same rules applied to C013.
            If Not value.HasValue Then
                '値が無ければ削除対象にする
                If Not Me.T020Row.IsNull("C013") Then
                    Me.T020Row.Item("C013") = DBNull.Value
                    Me.T020Row.Item("D010") = Now
                End If
                Me.IsDeleteState = True
                Return

            End If

            If Me.T020Row.IsNull("C013") OrElse Me.T020Row.Item("C013") <> value Then
                Me.T020Row.Item("C013") = value
                Me.T020Row.Item("D010") = Now
            End If
            Me.IsDeleteState = False

        End Set

    End Property
    Public Property 時間当り() As Decimal?
        Get
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("C014") Then Return Nothing
            Return GetRowValue(Me.T020Row, "C014", CDec(0))

        End Get
        Set(ByVal value As Decimal?)
            Me.InitRowNo()
            If Me.T020Row Is Nothing Then
                Return
            End If

            ' Same rules applied to C014, the column TankaFromTani serves for "h".
            If Not value.HasValue Then
                '値が無ければ削除対象にする
                If Not Me.T020Row.IsNull("C014") Then
                    Me.T020Row.Item("C014") = DBNull.Value
                    Me.T020Row.Item("D010") = Now
                End If
                Me.IsDeleteState = True
                Return

            End If

            If Me.T020Row.IsNull("C014") OrElse Me.T020Row.Item("C014") <> value Then
                Me.T020Row.Item("C014") = value
                Me.T020Row.Item("D010") = Now
            End If
            Me.IsDeleteState = False

        End Set

    End Property
    Public Property 供用日() As Decimal?
        Get
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("C015") Then Return Nothing
            ' The default here is Nothing, so a failed conversion of C015 returns Nothing, where
            ' the other price getters return 0.
            Return GetRowValue(Of Decimal?)(Me.T020Row, "C015", Nothing)

        End Get
        Set(ByVal value As Decimal?)
            Me.InitRowNo()
            If Me.T020Row Is Nothing Then
                Return
            End If

            If Not value.HasValue Then
                '値が無ければ削除対象にする
                If Not Me.T020Row.IsNull("C015") Then
                    Me.T020Row.Item("C015") = DBNull.Value
                    Me.T020Row.Item("D010") = Now
                End If
                Me.IsDeleteState = True
                Return

            End If

            If Me.T020Row.IsNull("C015") OrElse Me.T020Row.Item("C015") <> value Then
                Me.T020Row.Item("C015") = value
                Me.T020Row.Item("D010") = Now
            End If
            Me.IsDeleteState = False


        End Set

    End Property
    Public ReadOnly Property A010() As String
        Get
            ' A010 holds the unit text that NewT020Add in T_ShiteiTankas stores.
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("A010") Then Return ""
            Return GetRowValue(Of String)(Me.T020Row, "A010", "")


        End Get

    End Property
    Public ReadOnly Property M020() As String
        Get
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("M020") Then Return ""
            Return GetRowValue(Of String)(Me.T020Row, "M020", "")


        End Get

    End Property
    Public ReadOnly Property M900() As String
        Get
            If Me.T020Row Is Nothing OrElse Me.T020Row.IsNull("M900") Then Return ""
            Return GetRowValue(Of String)(Me.T020Row, "M900", "")


        End Get

    End Property

#Region "内部処理"

    Dim _Init As Boolean
    Protected Sub InitRowNo()
        If _Init Then Exit Sub

    End Sub

    Private _IsDeleteState As Boolean
    ''' <summary> 
    ''' 行の値を取得する 
    ''' </summary>
    ''' <param name="DefalutValue">既定値</param>
    Protected Function GetRowValue(Of T)(ByVal drOrigin As DataRow, ByVal strFieldName As String, ByVal DefalutValue As T) As T
        ' Returns DefalutValue for a missing row or a DBNull field; otherwise it returns the
        ' stored value converted to T. A conversion error inside the inner Try also yields
        ' DefalutValue. IsNull sits outside that Try, so an unknown column name throws, and the
        ' outer Catch rethrows it.
        Try

            If drOrigin Is Nothing Then Return DefalutValue


            If drOrigin.IsNull(strFieldName) Then Return DefalutValue

            Try
                Return drOrigin.Item(strFieldName)

            Catch ex As Exception
                Return DefalutValue

            End Try

        Catch ex As Exception
            Throw

        End Try

    End Function
    ''' <summary>
    ''' 属性値をDataRowに設定する(DBNull対応)
    ''' </summary>
    Protected Sub SetValueDataRow(ByVal FieldName As String, ByVal value As Object)
        ' A Nullable with no value arrives boxed as Nothing and takes this path: DBNull if the
        ' column allows it, else Integer 0. T020Row must be set and the column must exist.
        If value Is Nothing Then
            If Me.T020Row.Table.Columns(FieldName).AllowDBNull Then
                Me.T020Row.Item(FieldName) = DBNull.Value
            Else
                Me.T020Row.Item(FieldName) = CInt(0)
            End If
        Else
            Me.T020Row.Item(FieldName) = value
        End If

    End Sub
    Protected Sub SetValueDataRow(ByVal FieldName As String, ByVal value As Object, ByVal DefaultValue As Object)
        ' A column that refuses DBNull gets DefaultValue here instead of 0.
        If value Is Nothing Then
            If Me.T020Row.Table.Columns(FieldName).AllowDBNull Then
                Me.T020Row.Item(FieldName) = DBNull.Value
            Else
                Me.T020Row.Item(FieldName) = DefaultValue
            End If
        Else
            Me.T020Row.Item(FieldName) = value
        End If

    End Sub
#End Region

#Region "イベント"
    ''' <summary>
    ''' PropertyChangedイベントを発生させるためのイベント
    ''' </summary>
    ''' <remarks>プロパティが変化したときに通知するため用意</remarks>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
            Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' PropertyChangedイベントを発生させる
    ''' </summary>
    ''' <param name="propertyName">変更された（かもしれない）プロパティの名前</param>
    Protected Sub OnPropertyChanged(ByVal propertyName As String)
        'PropertyChangedイベントを発生させる
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
#End Region

End Class
End Namespace
