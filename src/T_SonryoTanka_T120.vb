' Wraps one T120 row of DataSet_Sonryo as a bindable object, or stands alone with an empty A000
' and an L000 of -1 when built without a row. 設計書ID and 損料単価標準ID read and write L000 and A000
' directly, so either name changes the same value. The read-only properties read columns from the
' stored row on every call, giving "" or Nothing when the row is missing or the column is null. 単価
' depends on 設計書単位 being assigned first.
Option Explicit On
Option Strict On
Imports System.ComponentModel

Public Class T_SonryoTanka_T120
    Implements INotifyPropertyChanged
    Public Event PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

#Region "損料単価"
    Public Sub New()
        A000 = ""
        ' -1 marks an object that has no row behind it.
        L000 = -1
    End Sub

    ''' <summary>
    ''' Key values are copied once, so later changes to A000 or L000 are not written back to the
    ''' row.
    ''' </summary>
    Public Sub New(drT120 As DataSet_Sonryo.T120Row)
        A000 = drT120.A000
        L000 = drT120.L000
        T120Row = drT120
    End Sub

    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
    ''' <summary>
    ''' Neither constructor sets YusenJun, so it stays 0 until a caller assigns it.
    ''' </summary>
    Public Property YusenJun As Integer

    Public Property A000 As String

    Public Property L000 As Integer
    Public Property T120Row As DataSet_Sonryo.T120Row
#End Region
#Region "パラメータから使えるよう定義"
    Public Property 設計書単位 As String
    Public Property 設計書ID As Integer
        Get
            Return L000
        End Get
        Set(value As Integer)
            L000 = value
        End Set
    End Property

    Public Property 損料単価標準ID As String
        Get
            Return A000
        End Get
        Set(value As String)
            A000 = value
        End Set
    End Property
#End Region

#Region "DataSetコンバート"
    Public ReadOnly Property A002 As String
        Get
            ' The null check comes first because the Is...Null helpers need a row to call.
            If T120Row Is Nothing Then Return ""
            Return If(T120Row.IsA002Null, "", T120Row.A002)

        End Get
    End Property


    Public ReadOnly Property A004 As String
        Get
            If T120Row Is Nothing Then Return ""
            Return If(T120Row.IsA004Null, "", T120Row.A004)

        End Get
    End Property

    Public ReadOnly Property A010 As String
        Get
            If T120Row Is Nothing Then Return ""
            Return If(T120Row.IsA010Null, "", T120Row.A010)

        End Get
    End Property
    Public ReadOnly Property M020 As String
        Get
            If T120Row Is Nothing Then Return ""
            Return If(T120Row.IsM020Null, "", T120Row.M020)

        End Get
    End Property
    Public ReadOnly Property M900 As String
        Get
            If T120Row Is Nothing Then Return ""
            Return If(T120Row.IsM900Null, "", T120Row.M900)

        End Get
    End Property

    Public ReadOnly Property 単価 As Decimal?
        Get
            If T120Row Is Nothing Then Return Nothing
            ' Full-width "ｈ" is matched as well as "h". "日" reads C015, the same column as
            ' "供用日". An unset or unlisted unit gives Nothing.
            Select Case 設計書単位
                Case "供用日"
                    ' Example: with 設計書単位 "供用日" and C015 null, the result is Nothing, not 0.
                    Return If(T120Row.IsC015Null, CType(Nothing, Decimal?), T120Row.C015)
                Case "h", "ｈ"
                    Return If(T120Row.IsC014Null, CType(Nothing, Decimal?), T120Row.C014)
                Case "日"
                    Return If(T120Row.IsC015Null, CType(Nothing, Decimal?), T120Row.C015)
                Case Else
                    Return Nothing
            End Select
        End Get

    End Property


    Public ReadOnly Property 更新日 As DateTime?
        Get
            ' OrElse skips IsD010Null when there is no row.
            If T120Row Is Nothing OrElse T120Row.IsD010Null Then Return Nothing
            Return T120Row.D010
        End Get
    End Property

#End Region
End Class
