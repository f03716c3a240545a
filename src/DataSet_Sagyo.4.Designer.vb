Option Strict Off
Option Explicit On

Partial Public Class DataSet_Sagyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class U000DataTable
        Inherits Global.System.Data.TypedTableBase(Of U000Row)
        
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
        Public ReadOnly Property L004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL004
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
        Public ReadOnly Property L005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL006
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
        Public ReadOnly Property I001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI011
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
        Public ReadOnly Property M900Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM900
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI006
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As U000Row
            Get
                Return CType(Me.Rows(index),U000Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddU000Row(ByVal row As U000Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddU000Row(ByVal B000 As Byte, ByVal L000 As Integer, ByVal L001 As Integer, ByVal L002 As Integer, ByVal L004 As Integer, ByVal L003 As Integer, ByVal L005 As Integer, ByVal L006 As Integer, ByVal I000 As Short, ByVal I001 As Short, ByVal I010 As Short, ByVal I011 As Short, ByVal L010 As Integer, ByVal M900 As String, ByVal L007 As Integer, ByVal L008 As Integer, ByVal I006 As Short) As U000Row
            Dim rowU000Row As U000Row = CType(Me.NewRow,U000Row)
            Dim columnValuesArray() As Object = New Object() {B000, L000, L001, L002, L004, L003, L005, L006, I000, I001, I010, I011, L010, M900, L007, L008, I006}
            rowU000Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowU000Row)
            Return rowU000Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByL000L001L002(ByVal L000 As Integer, ByVal L001 As Integer, ByVal L002 As Integer) As U000Row
            Return CType(Me.Rows.Find(New Object() {L000, L001, L002}),U000Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As U000DataTable = CType(MyBase.Clone,U000DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New U000DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnB000 = MyBase.Columns("B000")
            Me.columnL000 = MyBase.Columns("L000")
            Me.columnL001 = MyBase.Columns("L001")
            Me.columnL002 = MyBase.Columns("L002")
            Me.columnL004 = MyBase.Columns("L004")
            Me.columnL003 = MyBase.Columns("L003")
            Me.columnL005 = MyBase.Columns("L005")
            Me.columnL006 = MyBase.Columns("L006")
            Me.columnI000 = MyBase.Columns("I000")
            Me.columnI001 = MyBase.Columns("I001")
            Me.columnI010 = MyBase.Columns("I010")
            Me.columnI011 = MyBase.Columns("I011")
            Me.columnL010 = MyBase.Columns("L010")
            Me.columnM900 = MyBase.Columns("M900")
            Me.columnL007 = MyBase.Columns("L007")
            Me.columnL008 = MyBase.Columns("L008")
            Me.columnI006 = MyBase.Columns("I006")
            Me.columnK079 = MyBase.Columns("K079")
            Me.column有効行 = MyBase.Columns("有効行")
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
            Me.columnL004 = New Global.System.Data.DataColumn("L004", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL004)
            Me.columnL003 = New Global.System.Data.DataColumn("L003", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL003)
            Me.columnL005 = New Global.System.Data.DataColumn("L005", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL005)
            Me.columnL006 = New Global.System.Data.DataColumn("L006", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL006)
            Me.columnI000 = New Global.System.Data.DataColumn("I000", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI000)
            Me.columnI001 = New Global.System.Data.DataColumn("I001", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI001)
            Me.columnI010 = New Global.System.Data.DataColumn("I010", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI010)
            Me.columnI011 = New Global.System.Data.DataColumn("I011", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI011)
            Me.columnL010 = New Global.System.Data.DataColumn("L010", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL010)
            Me.columnM900 = New Global.System.Data.DataColumn("M900", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM900)
            Me.columnL007 = New Global.System.Data.DataColumn("L007", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL007)
            Me.columnL008 = New Global.System.Data.DataColumn("L008", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL008)
            Me.columnI006 = New Global.System.Data.DataColumn("I006", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI006)
            Me.columnK079 = New Global.System.Data.DataColumn("K079", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK079)
            Me.column有効行 = New Global.System.Data.DataColumn("有効行", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効行)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnL000, Me.columnL001, Me.columnL002}, true))
            Me.columnL000.AllowDBNull = false
            Me.columnL001.AllowDBNull = false
            Me.columnL002.AllowDBNull = false
            Me.columnM900.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewU000Row() As U000Row
            Return CType(Me.NewRow,U000Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New U000Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(U000Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.U000RowChangedEvent) Is Nothing) Then
                RaiseEvent U000RowChanged(Me, New U000RowChangeEvent(CType(e.Row,U000Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.U000RowChangingEvent) Is Nothing) Then
                RaiseEvent U000RowChanging(Me, New U000RowChangeEvent(CType(e.Row,U000Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.U000RowDeletedEvent) Is Nothing) Then
                RaiseEvent U000RowDeleted(Me, New U000RowChangeEvent(CType(e.Row,U000Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.U000RowDeletingEvent) Is Nothing) Then
                RaiseEvent U000RowDeleting(Me, New U000RowChangeEvent(CType(e.Row,U000Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveU000Row(ByVal row As U000Row)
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
            attribute2.FixedValue = "U000DataTable"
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
    Partial Public Class U030DataTable
        Inherits Global.System.Data.TypedTableBase(Of U030Row)
        
        Private columnB000 As Global.System.Data.DataColumn
        
        Private columnL000 As Global.System.Data.DataColumn
        
        Private columnL001 As Global.System.Data.DataColumn
        
        Private columnA008 As Global.System.Data.DataColumn
        
        Private columnI000 As Global.System.Data.DataColumn
        
        Private columnA010 As Global.System.Data.DataColumn
        
        Private columnA011 As Global.System.Data.DataColumn
        
        Private columnA012 As Global.System.Data.DataColumn
        
        Private columnA013 As Global.System.Data.DataColumn
        
        Private columnA015 As Global.System.Data.DataColumn
        
        Private columnA016 As Global.System.Data.DataColumn
        
        Private columnA017 As Global.System.Data.DataColumn
        
        Private columnA020 As Global.System.Data.DataColumn
        
        Private columnA021 As Global.System.Data.DataColumn
        
        Private columnA022 As Global.System.Data.DataColumn
        
        Private columnA023 As Global.System.Data.DataColumn
        
        Private columnA024 As Global.System.Data.DataColumn
        
        Private columnA025 As Global.System.Data.DataColumn
        
        Private columnA026 As Global.System.Data.DataColumn
        
        Private columnA027 As Global.System.Data.DataColumn
        
        Private columnA028 As Global.System.Data.DataColumn
        
        Private columnA029 As Global.System.Data.DataColumn
        
        Private columnA030 As Global.System.Data.DataColumn
        
        Private columnA031 As Global.System.Data.DataColumn
        
        Private columnA032 As Global.System.Data.DataColumn
        
        Private columnA033 As Global.System.Data.DataColumn
        
        Private columnA034 As Global.System.Data.DataColumn
        
        Private columnA035 As Global.System.Data.DataColumn
        
        Private columnC010 As Global.System.Data.DataColumn
        
        Private columnC011 As Global.System.Data.DataColumn
        
        Private columnC012 As Global.System.Data.DataColumn
        
        Private columnC013 As Global.System.Data.DataColumn
        
        Private columnC014 As Global.System.Data.DataColumn
        
        Private columnC015 As Global.System.Data.DataColumn
        
        Private columnD010 As Global.System.Data.DataColumn
        
        Private columnD011 As Global.System.Data.DataColumn
        
        Private columnD012 As Global.System.Data.DataColumn
        
        Private columnD013 As Global.System.Data.DataColumn
        
        Private columnD014 As Global.System.Data.DataColumn
        
        Private columnD015 As Global.System.Data.DataColumn
        
        Private columnD016 As Global.System.Data.DataColumn
        
        Private columnD017 As Global.System.Data.DataColumn
        
        Private columnD018 As Global.System.Data.DataColumn
        
        Private columnD019 As Global.System.Data.DataColumn
        
        Private columnD020 As Global.System.Data.DataColumn
        
        Private columnE010 As Global.System.Data.DataColumn
        
        Private columnI010 As Global.System.Data.DataColumn
        
        Private columnI011 As Global.System.Data.DataColumn
        
        Private columnI012 As Global.System.Data.DataColumn
        
        Private columnI013 As Global.System.Data.DataColumn
        
        Private columnI014 As Global.System.Data.DataColumn
        
        Private columnI015 As Global.System.Data.DataColumn
        
        Private columnL010 As Global.System.Data.DataColumn
        
        Private columnL011 As Global.System.Data.DataColumn
        
        Private columnL012 As Global.System.Data.DataColumn
        
        Private columnL013 As Global.System.Data.DataColumn
        
        Private columnL014 As Global.System.Data.DataColumn
        
        Private columnL015 As Global.System.Data.DataColumn
        
        Private columnL020 As Global.System.Data.DataColumn
        
        Private columnL021 As Global.System.Data.DataColumn
        
        Private columnL022 As Global.System.Data.DataColumn
        
        Private columnL023 As Global.System.Data.DataColumn
        
        Private columnL024 As Global.System.Data.DataColumn
        
        Private columnL025 As Global.System.Data.DataColumn
        
        Private columnM010 As Global.System.Data.DataColumn
        
        Private columnM011 As Global.System.Data.DataColumn
        
        Private columnM012 As Global.System.Data.DataColumn
        
        Private columnM013 As Global.System.Data.DataColumn
        
        Private columnM014 As Global.System.Data.DataColumn
        
        Private columnM015 As Global.System.Data.DataColumn
        
        Private columnY010 As Global.System.Data.DataColumn
        
        Private columnY011 As Global.System.Data.DataColumn
        
        Private columnY012 As Global.System.Data.DataColumn
        
        Private columnY013 As Global.System.Data.DataColumn
        
        Private columnM900 As Global.System.Data.DataColumn
        
        Private columnI016 As Global.System.Data.DataColumn
        
        Private columnI017 As Global.System.Data.DataColumn
        
        Private columnI018 As Global.System.Data.DataColumn
        
        Private columnI019 As Global.System.Data.DataColumn
        
        Private columnL026 As Global.System.Data.DataColumn
        
        Private columnL027 As Global.System.Data.DataColumn
        
        Private columnL028 As Global.System.Data.DataColumn
        
        Private columnL029 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "U030"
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
        
    End Class
    
End Class
