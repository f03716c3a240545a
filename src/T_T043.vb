''' <summary>
''' Plain data holder with five Integer properties, one Short and one String, which stay zero or
''' Nothing until set.
''' </summary>
Public Class T_T043
    Public Property L000 As Integer
    Public Property L001 As Integer
    Public Property L002 As Integer
    Public Property L003 As Integer
    Public Property L011 As Integer
    Public Property I000 As Short
    Public Property M010 As String
End Class
