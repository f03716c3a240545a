'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_Sagyo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet_Sagyo
    Inherits Global.System.Data.DataSet
    
    Private tableU040 As U040DataTable
    
    Private tableU000 As U000DataTable
    
    Private tableU030 As U030DataTable
    
    Private tableSekkeisyo As SekkeisyoDataTable
    
    Private tableU041 As U041DataTable
    
    Private tableU031 As U031DataTable
    
    Private tableU010 As U010DataTable
    
    Private tableU020 As U020DataTable
    
    Private tableU042 As U042DataTable
    
    Private tableU043 As U043DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("U040")) Is Nothing) Then
                MyBase.Tables.Add(New U040DataTable(ds.Tables("U040")))
            End If
            If (Not (ds.Tables("U000")) Is Nothing) Then
                MyBase.Tables.Add(New U000DataTable(ds.Tables("U000")))
            End If
            If (Not (ds.Tables("U030")) Is Nothing) Then
                MyBase.Tables.Add(New U030DataTable(ds.Tables("U030")))
            End If
            If (Not (ds.Tables("Sekkeisyo")) Is Nothing) Then
                MyBase.Tables.Add(New SekkeisyoDataTable(ds.Tables("Sekkeisyo")))
            End If
            If (Not (ds.Tables("U041")) Is Nothing) Then
                MyBase.Tables.Add(New U041DataTable(ds.Tables("U041")))
            End If
            If (Not (ds.Tables("U031")) Is Nothing) Then
                MyBase.Tables.Add(New U031DataTable(ds.Tables("U031")))
            End If
            If (Not (ds.Tables("U010")) Is Nothing) Then
                MyBase.Tables.Add(New U010DataTable(ds.Tables("U010")))
            End If
            If (Not (ds.Tables("U020")) Is Nothing) Then
                MyBase.Tables.Add(New U020DataTable(ds.Tables("U020")))
            End If
            If (Not (ds.Tables("U042")) Is Nothing) Then
                MyBase.Tables.Add(New U042DataTable(ds.Tables("U042")))
            End If
            If (Not (ds.Tables("U043")) Is Nothing) Then
                MyBase.Tables.Add(New U043DataTable(ds.Tables("U043")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property U040() As U040DataTable
        Get
            Return Me.tableU040
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property U000() As U000DataTable
        Get
            Return Me.tableU000
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property U030() As U030DataTable
        Get
            Return Me.tableU030
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sekkeisyo() As SekkeisyoDataTable
        Get
            Return Me.tableSekkeisyo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property U041() As U041DataTable
        Get
            Return Me.tableU041
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property U031() As U031DataTable
        Get
            Return Me.tableU031
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property U010() As U010DataTable
        Get
            Return Me.tableU010
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property U020() As U020DataTable
        Get
            Return Me.tableU020
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property U042() As U042DataTable
        Get
            Return Me.tableU042
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property U043() As U043DataTable
        Get
            Return Me.tableU043
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet_Sagyo = CType(MyBase.Clone,DataSet_Sagyo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("U040")) Is Nothing) Then
                MyBase.Tables.Add(New U040DataTable(ds.Tables("U040")))
            End If
            If (Not (ds.Tables("U000")) Is Nothing) Then
                MyBase.Tables.Add(New U000DataTable(ds.Tables("U000")))
            End If
            If (Not (ds.Tables("U030")) Is Nothing) Then
                MyBase.Tables.Add(New U030DataTable(ds.Tables("U030")))
            End If
            If (Not (ds.Tables("Sekkeisyo")) Is Nothing) Then
                MyBase.Tables.Add(New SekkeisyoDataTable(ds.Tables("Sekkeisyo")))
            End If
            If (Not (ds.Tables("U041")) Is Nothing) Then
                MyBase.Tables.Add(New U041DataTable(ds.Tables("U041")))
            End If
            If (Not (ds.Tables("U031")) Is Nothing) Then
                MyBase.Tables.Add(New U031DataTable(ds.Tables("U031")))
            End If
            If (Not (ds.Tables("U010")) Is Nothing) Then
                MyBase.Tables.Add(New U010DataTable(ds.Tables("U010")))
            End If
            If (Not (ds.Tables("U020")) Is Nothing) Then
                MyBase.Tables.Add(New U020DataTable(ds.Tables("U020")))
            End If
            If (Not (ds.Tables("U042")) Is Nothing) Then
                MyBase.Tables.Add(New U042DataTable(ds.Tables("U042")))
            End If
            If (Not (ds.Tables("U043")) Is Nothing) Then
                MyBase.Tables.Add(New U043DataTable(ds.Tables("U043")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableU040 = CType(MyBase.Tables("U040"),U040DataTable)
        If (initTable = true) Then
            If (Not (Me.tableU040) Is Nothing) Then
                Me.tableU040.InitVars
            End If
        End If
        Me.tableU000 = CType(MyBase.Tables("U000"),U000DataTable)
        If (initTable = true) Then
            If (Not (Me.tableU000) Is Nothing) Then
                Me.tableU000.InitVars
            End If
        End If
        Me.tableU030 = CType(MyBase.Tables("U030"),U030DataTable)
        If (initTable = true) Then
            If (Not (Me.tableU030) Is Nothing) Then
                Me.tableU030.InitVars
            End If
        End If
        Me.tableSekkeisyo = CType(MyBase.Tables("Sekkeisyo"),SekkeisyoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSekkeisyo) Is Nothing) Then
                Me.tableSekkeisyo.InitVars
            End If
        End If
        Me.tableU041 = CType(MyBase.Tables("U041"),U041DataTable)
        If (initTable = true) Then
            If (Not (Me.tableU041) Is Nothing) Then
                Me.tableU041.InitVars
            End If
        End If
        Me.tableU031 = CType(MyBase.Tables("U031"),U031DataTable)
        If (initTable = true) Then
            If (Not (Me.tableU031) Is Nothing) Then
                Me.tableU031.InitVars
            End If
        End If
        Me.tableU010 = CType(MyBase.Tables("U010"),U010DataTable)
        If (initTable = true) Then
            If (Not (Me.tableU010) Is Nothing) Then
                Me.tableU010.InitVars
            End If
        End If
        Me.tableU020 = CType(MyBase.Tables("U020"),U020DataTable)
        If (initTable = true) Then
            If (Not (Me.tableU020) Is Nothing) Then
                Me.tableU020.InitVars
            End If
        End If
        Me.tableU042 = CType(MyBase.Tables("U042"),U042DataTable)
        If (initTable = true) Then
            If (Not (Me.tableU042) Is Nothing) Then
                Me.tableU042.InitVars
            End If
        End If
        Me.tableU043 = CType(MyBase.Tables("U043"),U043DataTable)
        If (initTable = true) Then
            If (Not (Me.tableU043) Is Nothing) Then
                Me.tableU043.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_Sagyo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_Sagyo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableU040 = New U040DataTable()
        MyBase.Tables.Add(Me.tableU040)
        Me.tableU000 = New U000DataTable()
        MyBase.Tables.Add(Me.tableU000)
        Me.tableU030 = New U030DataTable()
        MyBase.Tables.Add(Me.tableU030)
        Me.tableSekkeisyo = New SekkeisyoDataTable()
        MyBase.Tables.Add(Me.tableSekkeisyo)
        Me.tableU041 = New U041DataTable()
        MyBase.Tables.Add(Me.tableU041)
        Me.tableU031 = New U031DataTable()
        MyBase.Tables.Add(Me.tableU031)
        Me.tableU010 = New U010DataTable()
        MyBase.Tables.Add(Me.tableU010)
        Me.tableU020 = New U020DataTable()
        MyBase.Tables.Add(Me.tableU020)
        Me.tableU042 = New U042DataTable()
        MyBase.Tables.Add(Me.tableU042)
        Me.tableU043 = New U043DataTable()
        MyBase.Tables.Add(Me.tableU043)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeU040() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeU000() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeU030() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSekkeisyo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeU041() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeU031() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeU010() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeU020() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeU042() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeU043() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet_Sagyo = New DataSet_Sagyo()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class U040DataTable
        Inherits Global.System.Data.TypedTableBase(Of U040Row)
        
        Private columnB000 As Global.System.Data.DataColumn
        
        Private columnL000 As Global.System.Data.DataColumn
        
        Private columnL001 As Global.System.Data.DataColumn
        
        Private columnL002 As Global.System.Data.DataColumn
        
        Private columnL005 As Global.System.Data.DataColumn
        
        Private columnD000 As Global.System.Data.DataColumn
        
        Private columnI000 As Global.System.Data.DataColumn
        
        Private columnI001 As Global.System.Data.DataColumn
        
        Private columnI002 As Global.System.Data.DataColumn
        
        Private columnA000 As Global.System.Data.DataColumn
        
        Private columnA001 As Global.System.Data.DataColumn
        
        Private columnA003 As Global.System.Data.DataColumn
        
        Private columnA004 As Global.System.Data.DataColumn
        
        Private columnA006 As Global.System.Data.DataColumn
        
        Private columnA007 As Global.System.Data.DataColumn
        
        Private columnA008 As Global.System.Data.DataColumn
        
        Private columnA013 As Global.System.Data.DataColumn
        
        Private columnA014 As Global.System.Data.DataColumn
        
        Private columnA016 As Global.System.Data.DataColumn
        
        Private columnA017 As Global.System.Data.DataColumn
        
        Private columnD010 As Global.System.Data.DataColumn
        
        Private columnD011 As Global.System.Data.DataColumn
        
        Private columnD012 As Global.System.Data.DataColumn
        
        Private columnD013 As Global.System.Data.DataColumn
        
        Private columnC010 As Global.System.Data.DataColumn
        
        Private columnC011 As Global.System.Data.DataColumn
        
        Private columnC012 As Global.System.Data.DataColumn
        
        Private columnC013 As Global.System.Data.DataColumn
        
        Private columnC014 As Global.System.Data.DataColumn
        
        Private columnC015 As Global.System.Data.DataColumn
        
        Private columnO010 As Global.System.Data.DataColumn
        
        Private columnC020 As Global.System.Data.DataColumn
        
        Private columnC030 As Global.System.Data.DataColumn
        
        Private columnC031 As Global.System.Data.DataColumn
        
        Private columnC032 As Global.System.Data.DataColumn
        
        Private columnC033 As Global.System.Data.DataColumn
        
        Private columnC034 As Global.System.Data.DataColumn
        
        Private columnC035 As Global.System.Data.DataColumn
        
        Private columnO030 As Global.System.Data.DataColumn
        
        Private columnO031 As Global.System.Data.DataColumn
        
        Private columnO035 As Global.System.Data.DataColumn
        
        Private columnI010 As Global.System.Data.DataColumn
        
        Private columnI011 As Global.System.Data.DataColumn
        
        Private columnI012 As Global.System.Data.DataColumn
        
        Private columnI013 As Global.System.Data.DataColumn
        
        Private columnI014 As Global.System.Data.DataColumn
        
        Private columnI015 As Global.System.Data.DataColumn
        
        Private columnM010 As Global.System.Data.DataColumn
        
        Private columnM011 As Global.System.Data.DataColumn
        
        Private columnM012 As Global.System.Data.DataColumn
        
        Private columnM013 As Global.System.Data.DataColumn
        
        Private columnM014 As Global.System.Data.DataColumn
        
        Private columnM015 As Global.System.Data.DataColumn
        
        Private columnI020 As Global.System.Data.DataColumn
        
        Private columnI021 As Global.System.Data.DataColumn
        
        Private columnI022 As Global.System.Data.DataColumn
        
        Private columnI023 As Global.System.Data.DataColumn
        
        Private columnI024 As Global.System.Data.DataColumn
        
        Private columnI025 As Global.System.Data.DataColumn
        
        Private columnI026 As Global.System.Data.DataColumn
        
        Private columnI027 As Global.System.Data.DataColumn
        
        Private columnI028 As Global.System.Data.DataColumn
        
        Private columnA020 As Global.System.Data.DataColumn
        
        Private columnC040 As Global.System.Data.DataColumn
        
        Private columnO040 As Global.System.Data.DataColumn
        
        Private columnM100 As Global.System.Data.DataColumn
        
        Private columnM150 As Global.System.Data.DataColumn
        
        Private columnA030 As Global.System.Data.DataColumn
        
        Private columnI030 As Global.System.Data.DataColumn
        
        Private columnI031 As Global.System.Data.DataColumn
        
        Private columnI032 As Global.System.Data.DataColumn
        
        Private columnM030 As Global.System.Data.DataColumn
        
        Private columnM031 As Global.System.Data.DataColumn
        
        Private columnM032 As Global.System.Data.DataColumn
        
        Private columnM033 As Global.System.Data.DataColumn
        
        Private columnM034 As Global.System.Data.DataColumn
        
        Private columnI033 As Global.System.Data.DataColumn
        
        Private columnI034 As Global.System.Data.DataColumn
        
        Private columnI035 As Global.System.Data.DataColumn
        
        Private columnA040 As Global.System.Data.DataColumn
        
        Private columnI040 As Global.System.Data.DataColumn
        
        Private columnI041 As Global.System.Data.DataColumn
        
        Private columnI042 As Global.System.Data.DataColumn
        
        Private columnI043 As Global.System.Data.DataColumn
        
        Private columnI044 As Global.System.Data.DataColumn
        
        Private columnI045 As Global.System.Data.DataColumn
        
        Private columnA050 As Global.System.Data.DataColumn
        
        Private columnA051 As Global.System.Data.DataColumn
        
        Private columnA052 As Global.System.Data.DataColumn
        
        Private columnA053 As Global.System.Data.DataColumn
        
        Private columnC050 As Global.System.Data.DataColumn
        
        Private columnC051 As Global.System.Data.DataColumn
        
        Private columnC052 As Global.System.Data.DataColumn
        
        Private columnC053 As Global.System.Data.DataColumn
        
        Private columnI050 As Global.System.Data.DataColumn
        
        Private columnI051 As Global.System.Data.DataColumn
        
        Private columnI052 As Global.System.Data.DataColumn
        
        Private columnI053 As Global.System.Data.DataColumn
        
        Private columnI054 As Global.System.Data.DataColumn
        
        Private columnI055 As Global.System.Data.DataColumn
        
        Private columnS010 As Global.System.Data.DataColumn
        
        Private columnS030 As Global.System.Data.DataColumn
        
        Private columnS031 As Global.System.Data.DataColumn
        
        Private columnS032 As Global.System.Data.DataColumn
        
        Private columnS033 As Global.System.Data.DataColumn
        
        Private columnS034 As Global.System.Data.DataColumn
        
        Private columnS035 As Global.System.Data.DataColumn
        
        Private columnS036 As Global.System.Data.DataColumn
        
        Private columnS037 As Global.System.Data.DataColumn
        
        Private columnS038 As Global.System.Data.DataColumn
        
        Private columnS039 As Global.System.Data.DataColumn
        
        Private columnM900 As Global.System.Data.DataColumn
        
        Private columnA018 As Global.System.Data.DataColumn
        
        Private columnA019 As Global.System.Data.DataColumn
        
        Private columnC060 As Global.System.Data.DataColumn
        
        Private columnC061 As Global.System.Data.DataColumn
        
        Private columnC062 As Global.System.Data.DataColumn
        
        Private columnC063 As Global.System.Data.DataColumn
        
        Private columnC064 As Global.System.Data.DataColumn
        
        Private columnC065 As Global.System.Data.DataColumn
        
        Private columnA010 As Global.System.Data.DataColumn
        
        Private columnA011 As Global.System.Data.DataColumn
        
        Private columnA012 As Global.System.Data.DataColumn
        
        Private columnA015 As Global.System.Data.DataColumn
        
        Private columnI046 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "U040"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U040RowChanging As U040RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U040RowChanged As U040RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U040RowDeleting As U040RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U040RowDeleted As U040RowChangeEventHandler
        
    End Class
    
End Class
