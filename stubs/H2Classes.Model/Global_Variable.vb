' Stand-in for the maker's H2Classes.Model.Global_Variable (not to be had): only the members the program calls.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices

Namespace H2Classes.Model
    Public Class Global_Variable
        ''' <summary>
        ''' The log file of the calling program: Log.txt in the temp folder CalvaNor\(product name) that
        ''' the program creates at its start.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)>
        Public Shared Function GetLogFilePath() As String
            Dim caller = Assembly.GetCallingAssembly()
            Dim product = CType(Attribute.GetCustomAttribute(caller, GetType(AssemblyProductAttribute)), AssemblyProductAttribute)
            Return Path.Combine(Path.GetTempPath(), "CalvaNor", If(product Is Nothing, caller.GetName().Name, product.Product), "Log.txt")
        End Function
    End Class
End Namespace
