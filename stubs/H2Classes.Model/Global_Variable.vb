' Stand-in for the maker's H2Classes.Model.Global_Variable (not to be had): only the members the program calls.
' An instance holds the program's shared settings that its caller sets; nothing here reads them from
' elsewhere.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices

Namespace H2Classes.Model
    Public Class Global_Variable
        ''' <summary>Connection string of the work database (作業).</summary>
        Public Property CS_Sagyo As String
        ''' <summary>Connection string of the estimate database (設計書).</summary>
        Public Property CS_Sekkeisyo As String
        ''' <summary>The Jet workgroup file (.mdw).</summary>
        Public Property Workgroup_FilePath As String
        ''' <summary>The kind of program (product) that runs.</summary>
        Public Property Program_Kubu As Integer
        ''' <summary>Name of the program's icon resource (see H2Classes.WPF.Design.ResourceManager).</summary>
        Public Property ApplicationIconImageResourceName As String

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
