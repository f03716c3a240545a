' Stand-in for the maker's H2Classes.Model.Global_Const (not to be had): the database passwords the
' program puts into its connection strings. The databases of this stand-in carry no password, so the
' passwords are empty (the connection strings then leave the password out).

Namespace H2Classes.Model
    Public Class Global_Const
        ''' <summary>The work database (作業).</summary>
        Public Class CT_SAGYO_TBL
            Public Const PASSWORD As String = ""
        End Class

        ''' <summary>The estimate database (設計書).</summary>
        Public Class CT_SEKKEISYO_TBL
            Public Const PASSWORD As String = ""
        End Class
    End Class
End Namespace
