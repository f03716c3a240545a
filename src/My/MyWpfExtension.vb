#If _MyType <> "Empty" Then

Namespace My
    ''' <summary>
    ''' Module used to define the properties that are available in the My Namespace for WPF specific
    ''' types.
    '''
    ''' Notice that most of the properties in this module will change depending on the specified
    ''' Application type. For example, the Application object is not available for plain Class
    ''' Library projects and is an instance of MyApplication for regular WPF applications.
    ''' </summary>
    ''' <remarks></remarks>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Module MyWpfExtension
        ''' <summary>
        ''' Returns the current Application object.
        ''' This object is not available for plain Class Library projects.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend ReadOnly Property Application() As DORVEVIA.Sentaku.Application
            Get
                ' DirectCast throws InvalidCastException if the running application is not
                ' H2.Sentaku.Application. With no application running, Current is Nothing and this
                ' returns Nothing.
                Return DirectCast(System.Windows.Application.Current, DORVEVIA.Sentaku.Application)
            End Get
        End Property

        ''' <summary>
        ''' The provider keeps a separate Computer instance for each thread and creates it on first
        ''' access. User, Log and Windows below follow the same rule.
        ''' </summary>
        Private s_Computer As New ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.Devices.Computer)
        ''' <summary>
        ''' Returns information about the host computer.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend ReadOnly Property Computer() As Global.Microsoft.VisualBasic.Devices.Computer
            Get
                Return s_Computer.GetInstance()
            End Get
        End Property

        Private s_User As New ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.ApplicationServices.User)
        ''' <summary>
        ''' Returns information for the current user.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend ReadOnly Property User() As Global.Microsoft.VisualBasic.ApplicationServices.User
            Get
                Return s_User.GetInstance()
            End Get
        End Property

        Private s_Log As New ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.Logging.Log)
        ''' <summary>
        ''' Returns application log data.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend ReadOnly Property Log() As Global.Microsoft.VisualBasic.Logging.Log
            Get
                Return s_Log.GetInstance()
            End Get
        End Property

        Private s_Windows As New ThreadSafeObjectProvider(Of MyWindows)
        ''' <summary>
        ''' Returns the collection of Windows available in the compiler generated My namespace.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend ReadOnly Property Windows() As MyWindows
            <Global.System.Diagnostics.DebuggerHidden()> _
            Get
                Return s_Windows.GetInstance()
            End Get
        End Property

        ''' <summary>
        ''' MyGroupCollection makes the compiler generate one property here for each Window type in
        ''' the project. Each property is routed through Create__Instance__ and Dispose__Instance__.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        <Global.Microsoft.VisualBasic.MyGroupCollection("System.Windows.Window", "Create__Instance__", "Dispose__Instance__", "My.MyWpfExtenstionModule.Windows")> _
        <Global.System.Runtime.CompilerServices.CompilerGenerated()> _
        Friend NotInheritable Class MyWindows
            ''' <summary>
            ''' Returns the cached window if there is one, otherwise builds a new one. The type is
            ''' recorded before New T() runs, so a constructor that reads the same My.Windows
            ''' property throws instead of recursing forever.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerHidden()> Private Shared Function Create__Instance__(Of T As {New, Global.System.Windows.Window})(ByVal instance As T) As T
                If instance Is Nothing Then
                    If s_WindowBeingCreated IsNot Nothing Then
                        If s_WindowBeingCreated.ContainsKey(GetType(T)) Then
                            Throw New Global.System.InvalidOperationException("The window cannot be accessed via My.Windows from the Window constructor.")
                        End If
                    Else
                        ' The table is created lazily, on the first window this thread builds.
                        s_WindowBeingCreated = New Global.System.Collections.Hashtable
                    End If
                    s_WindowBeingCreated.Add(GetType(T), Nothing)
                    Try
                        Return New T()
                    Finally
                        s_WindowBeingCreated.Remove(GetType(T))
                    End Try
                Else
                    Return instance
                End If
            End Function

            ''' <summary>
            ''' This only clears the cached reference, so the next access builds a fresh window. It
            ''' does not close or dispose the window itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerHidden()> Private Sub Dispose__Instance__(Of T As Global.System.Windows.Window)(ByRef instance As T)
                instance = Nothing
            End Sub

            <Global.System.Diagnostics.DebuggerHidden()> _
            <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
            Public Sub New()
                MyBase.New()
            End Sub

            <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
            Public Overrides Function Equals(ByVal o As Object) As Boolean
                Return MyBase.Equals(o)
            End Function
            <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
            Public Overrides Function GetHashCode() As Integer
                Return MyBase.GetHashCode
            End Function
            <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
            Friend Overloads Function [GetType]() As Global.System.Type
                Return GetType(MyWindows)
            End Function
            <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
            Public Overrides Function ToString() As String
                Return MyBase.ToString
            End Function

            ''' <summary>
            ''' ThreadStatic gives each thread its own table, so a window under construction on one
            ''' thread never blocks the same type on another.
            ''' </summary>
            <Global.System.ThreadStatic()> Private Shared s_WindowBeingCreated As Global.System.Collections.Hashtable

        End Class
    End Module
End Namespace

Partial Class Application
    ''' <summary>
    ''' My.Application.Info: the product name, version and folder of this assembly. Shared, so it
    ''' also answers when a host calls in through COM and no WPF application is running.
    ''' </summary>
    Friend Shared ReadOnly Property Info() As Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
        Get
            Return New Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(GetType(Application).Assembly)
        End Get
    End Property
End Class

#End If
