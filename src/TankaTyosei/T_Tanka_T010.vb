' Wraps one DataRow that carries a price in C010 and an update time in D010; T_ShiteiTankas uses
' it for the T010 table. 単価 reads and writes C010 under the same rules as the T020 wrapper's price
' setters. A change stamps D010, Nothing clears the column and flags the row through
' IsDeleteState, and a value clears the flag. Text columns are read-only and return "" for a
' missing row or DBNull. Constructors take a row from one of three typed datasets or none; with no
' row, 単価 reads Nothing and ignores writes.
Namespace TankaTyosei
''' <summary>
''' Wraps one T010 row, a U010 row from DataSet_Sagyo, or a T110 row of the ctsys unit-price tables.
''' Any DataRow with C010 and D010 columns works.
''' </summary>
Public Class T_Tanka_T010
    Implements System.ComponentModel.INotifyPropertyChanged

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
    ''' <summary>
    ''' With no row, A000 is "" and L000 is -1. T_ShiteiTankas uses this constructor with an
    ''' initializer that sets L000, A000 and T010Row.
    ''' </summary>
    Public Sub New()
        Me.A000 = ""
        Me.L000 = -1
    End Sub
    Public Sub New(ByVal intL000 As Integer, ByVal strA000 As String)
        Me.A000 = strA000
        Me.L000 = intL000

    End Sub

    ''' <summary>
    ''' Typed rows are kept as plain DataRow, so only column names matter afterwards. A000 and L000
    ''' are copied here and do not follow later edits to the row.
    ''' </summary>
    Public Sub New(ByVal drT010 As DataSet_Sekkeisyo.T010Row)
        Me.A000 = drT010.A000
        Me.L000 = drT010.L000
        Me.T010Row = drT010
    End Sub
    Public Sub New(ByVal drU010 As DataSet_Sagyo.U010Row)
        Me.A000 = drU010.A000
        Me.L000 = drU010.L000
        Me.T010Row = drU010
    End Sub
    Public Sub New(ByVal drT110 As DataSet_ctHyoujun.T110Row)
        Me.A000 = drT110.A000
        Me.L000 = drT110.L000
        Me.T010Row = drT110
    End Sub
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
    Public Property T010Row As DataRow
    ''' <summary>
    ''' 削除されたこと明確にする
    ''' </summary>
    Public Property IsDeleteState As Boolean
        Get
            ' With no row, the flag always reads False.
            If Me.T010Row Is Nothing Then Return False
            Return _IsDeleteState
        End Get
        Set(ByVal value As Boolean)
            _IsDeleteState = value
        End Set
    End Property
#End Region

    Public Property 設計書ID() As Integer
        Get
            Return L000
        End Get
        Set(ByVal value As Integer)
            L000 = value
        End Set
    End Property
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
            If Me.T010Row Is Nothing OrElse Me.T010Row.IsNull("A002") Then Return ""


            Return GetRowValue(Of String)(Me.T010Row, "A002", "")

        End Get

    End Property
    Public ReadOnly Property A004() As String
        Get
            If Me.T010Row Is Nothing OrElse Me.T010Row.IsNull("A004") Then Return ""


            Return GetRowValue(Of String)(Me.T010Row, "A004", "")

        End Get

    End Property
    Public ReadOnly Property A010() As String
        Get
            If Me.T010Row Is Nothing OrElse Me.T010Row.IsNull("A010") Then Return ""
            Return GetRowValue(Of String)(Me.T010Row, "A010", "")


        End Get

    End Property
    Public ReadOnly Property M020() As String
        Get
            If Me.T010Row Is Nothing OrElse Me.T010Row.IsNull("M020") Then Return ""
            Return GetRowValue(Of String)(Me.T010Row, "M020", "")


        End Get

    End Property
    Public ReadOnly Property M900() As String
        Get
            If Me.T010Row Is Nothing OrElse Me.T010Row.IsNull("M900") Then Return ""
            Return GetRowValue(Of String)(Me.T010Row, "M900", "")


        End Get

    End Property
    Public Property 単価() As Decimal?
        Get

            ' A null C010 gives Nothing. A value GetRowValue cannot convert gives 0.
            If Me.T010Row Is Nothing OrElse Me.T010Row.IsNull("C010") Then Return Nothing
            Return GetRowValue(Me.T010Row, "C010", CDec(0))

        End Get
        Set(ByVal value As Decimal?)
            If Me.T010Row Is Nothing Then
                Return
            End If

            ' Nothing clears C010 and stamps D010 only when a value was stored, but the row is
            ' flagged either way, and T010DataTableUpdate then deletes it.
            If Not value.HasValue Then
                '値が無ければ削除対象にする
                If Not Me.T010Row.IsNull("C010") Then
                    Me.T010Row.Item("C010") = DBNull.Value
                    Me.T010Row.Item("D010") = Now
                End If
                Me.IsDeleteState = True
                Return

            End If

            ' Example: C010 holds 800 and 800 is set. Nothing is written and D010 keeps its time,
            ' but a pending delete flag is cleared.
            If Me.T010Row.IsNull("C010") OrElse Me.T010Row.Item("C010") <> value Then
                Me.T010Row.Item("C010") = value
                Me.T010Row.Item("D010") = Now
            End If
            Me.IsDeleteState = False


        End Set

    End Property
    Public ReadOnly Property 更新日() As Date?
        Get
            ' This class writes D010 through the 単価 setter.
            If Me.T010Row Is Nothing OrElse Me.T010Row.IsNull("D010") Then Return Nothing
            Return CDate(GetRowValue(Of Date)(Me.T010Row, "D010", Nothing))

        End Get

    End Property
#Region "内部処理"
    Private _IsDeleteState As Boolean
    ''' <summary> 
    ''' 行の値を取得する 
    ''' </summary>
    ''' <param name="DefalutValue">既定値</param>
    Protected Function GetRowValue(Of T)(ByVal drOrigin As DataRow, ByVal strFieldName As String, ByVal DefalutValue As T) As T
        ' A missing row, a DBNull field or a failed conversion gives DefalutValue. An unknown
        ' column throws from IsNull and is rethrown.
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
        ' Nothing becomes DBNull if the column allows it, else Integer 0. T010Row must be set and
        ' the column must exist.
        If value Is Nothing Then
            If Me.T010Row.Table.Columns(FieldName).AllowDBNull Then
                Me.T010Row.Item(FieldName) = DBNull.Value
            Else
                Me.T010Row.Item(FieldName) = CInt(0)
            End If
        Else
            Me.T010Row.Item(FieldName) = value
        End If

    End Sub
    ''' <summary>
    ''' 属性値をDataRowに設定する(DBNull対応)
    ''' </summary>
    Protected Sub SetValueDataRow(ByVal FieldName As String, ByVal value As Object, ByVal DefaultValue As Object)
        ' A column that refuses DBNull gets DefaultValue instead of 0.
        If value Is Nothing Then
            If Me.T010Row.Table.Columns(FieldName).AllowDBNull Then
                Me.T010Row.Item(FieldName) = DBNull.Value
            Else
                Me.T010Row.Item(FieldName) = DefaultValue
            End If
        Else
            Me.T010Row.Item(FieldName) = value
        End If

    End Sub
#End Region
End Class
End Namespace
