Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DORVEVIA.Sentaku.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  場所 に一致するローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1000() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1000", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  場所 に一致するローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1003() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1003", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  場所 に一致するローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1006() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1006", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  場所 に一致するローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1007() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1007", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  場所 に一致するローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1009() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1009", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  場所 に一致するローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1010() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1010", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  場所 に一致するローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1014() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1014", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  場所 に一致するローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1015() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1015", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  場所 に一致するローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1016() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1016", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  場所 に一致するローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _1018() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1018", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
