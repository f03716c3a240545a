' Keeps a DataSet_Sekkeisyo given at construction in a private field. It exposes a Boolean flag
' and the T010 and T020 DataTables through plain getters and setters, with no further logic.
Imports DORVEVIA.Sentaku.TankaTyosei
Namespace TankaTyosei
Partial Public Class 設計書
    Private aDataSet001 As DataSet_Sekkeisyo

    Public Sub New(aDataSet001 As DataSet_Sekkeisyo)
        Me.aDataSet001 = aDataSet001
    End Sub


#Region "単価調整区分"
    ''' <summary>
    ''' Protected, so derived code can set the flag without going through the property.
    ''' </summary>
    Protected _SetsumeiT010SettingFlag As Boolean

    Property SetsumeiT010SettingFlag() As Boolean
        Get
            Return Me._SetsumeiT010SettingFlag
        End Get
        Set(ByVal value As Boolean)
            Me._SetsumeiT010SettingFlag = value
        End Set
    End Property

#End Region

#Region "単価調整区分"
    ''' <summary>
    ''' The constructor does not fill either table; both stay Nothing until a caller assigns them.
    ''' </summary>
    Private _T010DataTable As DataTable

    Property T010DataTable() As DataTable
        Get
            Return Me._T010DataTable
        End Get
        Set(ByVal value As DataTable)
            Me._T010DataTable = value
        End Set
    End Property

    Private _T020DataTable As DataTable

    Property T020DataTable() As DataTable
        Get
            Return Me._T020DataTable
        End Get
        Set(ByVal value As DataTable)
            Me._T020DataTable = value
        End Set
    End Property
#End Region
End Class
End Namespace
