' Stand-in for the maker's SkProtection.SkProtection.SkProtection_GI (the licence protection; not to be
' had): it checks no licence and grants nothing; it only holds the program kind and the basic-licence
' value that its caller sets (from the host's parameters).

Namespace SkProtection.SkProtection
    Public Class SkProtection_GI
        ''' <summary>The kind of program (prokubu).</summary>
        Public Property ProKubu As Integer
        ''' <summary>The basic-licence value the host passed (ProKihon); 0 until set.</summary>
        Public Property ProKihon As Integer
    End Class
End Namespace
