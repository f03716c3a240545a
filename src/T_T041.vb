''' <summary>
''' Plain data holder with four Integer properties, one Short and one String, and no logic.
''' </summary>
Public Class T_T041
    Public Property L000 As Integer
    Public Property L001 As Integer
    Public Property L002 As Integer
    Public Property I000 As Short
    Public Property L004 As Integer
    Public Property M010 As String
End Class
