' Wraps a row from either of two typed datasets in one bindable object, exposing its key fields
' A000 and L000 as settable properties with Japanese-named aliases, and several other columns as
' read-only strings. The key values are copied out of the row when the object is built, so setting
' them later changes only the fields and not the row. The read-only columns are read live from the
' stored DataRow through GetRowValue. SetValueDataRow writes back to that same row, so a row must
' be attached before it is called.
Imports System.ComponentModel

Namespace TankaTyosei
Partial Public Class T_SonryoTanka_T020
    Implements INotifyPropertyChanged

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Raises PropertyChanged with the given property name for listeners such as data bindings.
    ''' </summary>
    Protected Sub OnPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' With no row attached, A000 is empty, L000 is -1, and every row-backed property returns an
    ''' empty string.
    ''' </summary>
    Public Sub New()
        A000 = ""
        L000 = -1
    End Sub

    ''' <summary>
    ''' T020Row is typed as a plain DataRow, so this overload and the U020Row one share all later
    ''' code.
    ''' </summary>
    Public Sub New(ByVal drT120 As DataSet_Sekkeisyo.T020Row)
        A000 = drT120.A000
        L000 = drT120.L000
        T020Row = drT120
    End Sub
    Public Sub New(ByVal drT120 As DataSet_Sagyo.U020Row)

        A000 = drT120.A000
        L000 = drT120.L000
        T020Row = drT120
    End Sub

    Public Property YusenJun As Integer

    Private _A000 As String
    Public Property A000 As String
        Get
            Return _A000
        End Get
        Set(value As String)
            _A000 = value
        End Set
    End Property

    Private _L000 As Integer
    Public Property L000 As Integer
        Get
            Return _L000
        End Get
        Set(value As Integer)
            _L000 = value
        End Set
    End Property

    Public Property T020Row As DataRow

    Public Property 設計書単位 As String
    ''' <summary>
    ''' Alias for L000, so reads and writes go to the same field.
    ''' </summary>
    Public Property 設計書ID As Integer
        Get
            Return L000
        End Get
        Set(value As Integer)
            L000 = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for A000, so reads and writes go to the same field.
    ''' </summary>
    Public Property 損料単価標準ID As String
        Get
            Return A000
        End Get
        Set(value As String)
            A000 = value
        End Set
    End Property

    Public ReadOnly Property A002 As String
        Get
            ' IsNull throws if the row's table has no A002 column, so both source tables must
            ' carry it.
            If T020Row Is Nothing OrElse T020Row.IsNull("A002") Then
                Return ""
            End If
            Return GetRowValue(Of String)(T020Row, "A002", "")
        End Get
    End Property

    Public ReadOnly Property A004 As String
        Get
            If T020Row Is Nothing OrElse T020Row.IsNull("A004") Then
                Return ""
            End If
            Return GetRowValue(Of String)(T020Row, "A004", "")
        End Get
    End Property

    Public ReadOnly Property A010 As String
        Get
            If T020Row Is Nothing OrElse T020Row.IsNull("A010") Then
                Return ""
            End If
            Return GetRowValue(Of String)(T020Row, "A010", "")
        End Get
    End Property

    Public ReadOnly Property M020 As String
        Get
            If T020Row Is Nothing OrElse T020Row.IsNull("M020") Then
                Return ""
            End If
            Return GetRowValue(Of String)(T020Row, "M020", "")
        End Get
    End Property

    Public ReadOnly Property M900 As String
        Get
            If T020Row Is Nothing OrElse T020Row.IsNull("M900") Then
                Return ""
            End If
            Return GetRowValue(Of String)(T020Row, "M900", "")
        End Get
    End Property

    ''' <summary>
    ''' Returns DefalutValue when the row is Nothing, the field is DBNull, or the stored value is
    ''' not exactly of type T. DirectCast does no conversion, so an Integer column read as String
    ''' gives the default rather than its text. Errors from IsNull, such as an unknown field name,
    ''' are rethrown.
    ''' </summary>
    Protected Function GetRowValue(Of T)(drOrigin As DataRow, strFieldName As String, DefalutValue As T) As T
        Try
            If drOrigin Is Nothing Then
                Return DefalutValue
            End If
            If drOrigin.IsNull(strFieldName) Then
                Return DefalutValue
            End If
            Try
                Return DirectCast(drOrigin(strFieldName), T)
            Catch ex As Exception
                Return DefalutValue
            End Try
        Catch ex As Exception
            Throw
        End Try

    End Function

    ''' <summary>
    ''' Writes value into the named column of T020Row, which must not be Nothing. A Nothing value
    ''' becomes DBNull where the column allows it, and 0 otherwise.
    ''' </summary>
    Protected Sub SetValueDataRow(FieldName As String, value As Object)
        If value Is Nothing Then
            If T020Row.Table.Columns(FieldName).AllowDBNull = True Then
                T020Row(FieldName) = DBNull.Value
            Else
                '必須項目の場合0にする
                T020Row(FieldName) = 0
            End If
            Exit Sub
        End If

        T020Row(FieldName) = value
    End Sub

    ''' <summary>
    ''' Works like the overload above, but a non-nullable column receives DefaultValue instead of 0.
    ''' </summary>
    Protected Sub SetValueDataRow(FieldName As String, value As Object, DefaultValue As Object)
        If value Is Nothing Then
            If T020Row.Table.Columns(FieldName).AllowDBNull = True Then
                T020Row(FieldName) = DBNull.Value
            Else
                '必須項目の場合0にする
                T020Row(FieldName) = DefaultValue
            End If
            Exit Sub
        End If

        T020Row(FieldName) = value
    End Sub

    Public Property IsDeleteState As Boolean
        Get
            ' With no row attached this always returns False, whatever flag was stored.
            If T020Row Is Nothing Then
                Return False
            End If
            Return Me._IsDeleteState
        End Get
        Set(value As Boolean)
            _IsDeleteState = value
        End Set
    End Property
End Class
End Namespace
