Option Strict Off
Option Explicit On

Partial Public Class DataSet_Sagyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class U042DataTable
        Inherits Global.System.Data.TypedTableBase(Of U042Row)
        
        Private columnB000 As Global.System.Data.DataColumn
        
        Private columnL000 As Global.System.Data.DataColumn
        
        Private columnL001 As Global.System.Data.DataColumn
        
        Private columnL002 As Global.System.Data.DataColumn
        
        Private columnI000 As Global.System.Data.DataColumn
        
        Private columnA001 As Global.System.Data.DataColumn
        
        Private columnA010 As Global.System.Data.DataColumn
        
        Private columnA011 As Global.System.Data.DataColumn
        
        Private columnA012 As Global.System.Data.DataColumn
        
        Private columnA013 As Global.System.Data.DataColumn
        
        Private columnC010 As Global.System.Data.DataColumn
        
        Private columnI010 As Global.System.Data.DataColumn
        
        Private columnM010 As Global.System.Data.DataColumn
        
        Private columnM011 As Global.System.Data.DataColumn
        
        Private columnM900 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddU042Row(ByVal B000 As Byte, ByVal L000 As Integer, ByVal L001 As Integer, ByVal L002 As Integer, ByVal I000 As Short, ByVal A001 As String, ByVal A010 As String, ByVal A011 As String, ByVal A012 As String, ByVal A013 As String, ByVal C010 As Decimal, ByVal I010 As Short, ByVal M010 As String, ByVal M011 As String, ByVal M900 As String) As U042Row
            Dim rowU042Row As U042Row = CType(Me.NewRow,U042Row)
            Dim columnValuesArray() As Object = New Object() {B000, L000, L001, L002, I000, A001, A010, A011, A012, A013, C010, I010, M010, M011, M900}
            rowU042Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowU042Row)
            Return rowU042Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByL000L001L002I000A001(ByVal L000 As Integer, ByVal L001 As Integer, ByVal L002 As Integer, ByVal I000 As Short, ByVal A001 As String) As U042Row
            Return CType(Me.Rows.Find(New Object() {L000, L001, L002, I000, A001}),U042Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As U042DataTable = CType(MyBase.Clone,U042DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New U042DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnB000 = MyBase.Columns("B000")
            Me.columnL000 = MyBase.Columns("L000")
            Me.columnL001 = MyBase.Columns("L001")
            Me.columnL002 = MyBase.Columns("L002")
            Me.columnI000 = MyBase.Columns("I000")
            Me.columnA001 = MyBase.Columns("A001")
            Me.columnA010 = MyBase.Columns("A010")
            Me.columnA011 = MyBase.Columns("A011")
            Me.columnA012 = MyBase.Columns("A012")
            Me.columnA013 = MyBase.Columns("A013")
            Me.columnC010 = MyBase.Columns("C010")
            Me.columnI010 = MyBase.Columns("I010")
            Me.columnM010 = MyBase.Columns("M010")
            Me.columnM011 = MyBase.Columns("M011")
            Me.columnM900 = MyBase.Columns("M900")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnB000 = New Global.System.Data.DataColumn("B000", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB000)
            Me.columnL000 = New Global.System.Data.DataColumn("L000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL000)
            Me.columnL001 = New Global.System.Data.DataColumn("L001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL001)
            Me.columnL002 = New Global.System.Data.DataColumn("L002", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL002)
            Me.columnI000 = New Global.System.Data.DataColumn("I000", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI000)
            Me.columnA001 = New Global.System.Data.DataColumn("A001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA001)
            Me.columnA010 = New Global.System.Data.DataColumn("A010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA010)
            Me.columnA011 = New Global.System.Data.DataColumn("A011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA011)
            Me.columnA012 = New Global.System.Data.DataColumn("A012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA012)
            Me.columnA013 = New Global.System.Data.DataColumn("A013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA013)
            Me.columnC010 = New Global.System.Data.DataColumn("C010", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC010)
            Me.columnI010 = New Global.System.Data.DataColumn("I010", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI010)
            Me.columnM010 = New Global.System.Data.DataColumn("M010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM010)
            Me.columnM011 = New Global.System.Data.DataColumn("M011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM011)
            Me.columnM900 = New Global.System.Data.DataColumn("M900", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM900)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnL000, Me.columnL001, Me.columnL002, Me.columnI000, Me.columnA001}, true))
            Me.columnL000.AllowDBNull = false
            Me.columnL001.AllowDBNull = false
            Me.columnL002.AllowDBNull = false
            Me.columnI000.AllowDBNull = false
            Me.columnA001.AllowDBNull = false
            Me.columnA001.MaxLength = 255
            Me.columnA010.MaxLength = 255
            Me.columnA011.MaxLength = 50
            Me.columnA012.MaxLength = 255
            Me.columnA013.MaxLength = 50
            Me.columnM010.MaxLength = 536870910
            Me.columnM011.MaxLength = 536870910
            Me.columnM900.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewU042Row() As U042Row
            Return CType(Me.NewRow,U042Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New U042Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(U042Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent U042RowChanged(Me, New U042RowChangeEvent(CType(e.Row,U042Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent U042RowChanging(Me, New U042RowChangeEvent(CType(e.Row,U042Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent U042RowDeleted(Me, New U042RowChangeEvent(CType(e.Row,U042Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent U042RowDeleting(Me, New U042RowChangeEvent(CType(e.Row,U042Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveU042Row(ByVal row As U042Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_Sagyo = New DataSet_Sagyo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "U042DataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class U043DataTable
        Inherits Global.System.Data.TypedTableBase(Of U043Row)
        
        Private columnB000 As Global.System.Data.DataColumn
        
        Private columnL000 As Global.System.Data.DataColumn
        
        Private columnL001 As Global.System.Data.DataColumn
        
        Private columnL002 As Global.System.Data.DataColumn
        
        Private columnI000 As Global.System.Data.DataColumn
        
        Private columnL010 As Global.System.Data.DataColumn
        
        Private columnL003 As Global.System.Data.DataColumn
        
        Private columnL011 As Global.System.Data.DataColumn
        
        Private columnM010 As Global.System.Data.DataColumn
        
        Private columnM900 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "U043"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M900Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM900
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As U043Row
            Get
                Return CType(Me.Rows(index),U043Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U043RowChanging As U043RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U043RowChanged As U043RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U043RowDeleting As U043RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U043RowDeleted As U043RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddU043Row(ByVal row As U043Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddU043Row(ByVal B000 As Byte, ByVal L000 As Integer, ByVal L001 As Integer, ByVal L002 As Integer, ByVal I000 As Short, ByVal L010 As Integer, ByVal L003 As Integer, ByVal L011 As Integer, ByVal M010 As String, ByVal M900 As String) As U043Row
            Dim rowU043Row As U043Row = CType(Me.NewRow,U043Row)
            Dim columnValuesArray() As Object = New Object() {B000, L000, L001, L002, I000, L010, L003, L011, M010, M900}
            rowU043Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowU043Row)
            Return rowU043Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByL000L001L002I000L010L003L011(ByVal L000 As Integer, ByVal L001 As Integer, ByVal L002 As Integer, ByVal I000 As Short, ByVal L010 As Integer, ByVal L003 As Integer, ByVal L011 As Integer) As U043Row
            Return CType(Me.Rows.Find(New Object() {L000, L001, L002, I000, L010, L003, L011}),U043Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As U043DataTable = CType(MyBase.Clone,U043DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New U043DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnB000 = MyBase.Columns("B000")
            Me.columnL000 = MyBase.Columns("L000")
            Me.columnL001 = MyBase.Columns("L001")
            Me.columnL002 = MyBase.Columns("L002")
            Me.columnI000 = MyBase.Columns("I000")
            Me.columnL010 = MyBase.Columns("L010")
            Me.columnL003 = MyBase.Columns("L003")
            Me.columnL011 = MyBase.Columns("L011")
            Me.columnM010 = MyBase.Columns("M010")
            Me.columnM900 = MyBase.Columns("M900")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnB000 = New Global.System.Data.DataColumn("B000", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB000)
            Me.columnL000 = New Global.System.Data.DataColumn("L000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL000)
            Me.columnL001 = New Global.System.Data.DataColumn("L001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL001)
            Me.columnL002 = New Global.System.Data.DataColumn("L002", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL002)
            Me.columnI000 = New Global.System.Data.DataColumn("I000", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI000)
            Me.columnL010 = New Global.System.Data.DataColumn("L010", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL010)
            Me.columnL003 = New Global.System.Data.DataColumn("L003", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL003)
            Me.columnL011 = New Global.System.Data.DataColumn("L011", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL011)
            Me.columnM010 = New Global.System.Data.DataColumn("M010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM010)
            Me.columnM900 = New Global.System.Data.DataColumn("M900", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM900)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnL000, Me.columnL001, Me.columnL002, Me.columnI000, Me.columnL010, Me.columnL003, Me.columnL011}, true))
            Me.columnL000.AllowDBNull = false
            Me.columnL001.AllowDBNull = false
            Me.columnL002.AllowDBNull = false
            Me.columnI000.AllowDBNull = false
            Me.columnL010.AllowDBNull = false
            Me.columnL003.AllowDBNull = false
            Me.columnL011.AllowDBNull = false
            Me.columnM010.MaxLength = 536870910
            Me.columnM900.MaxLength = 536870910
        End Sub
        
    End Class
    
End Class
