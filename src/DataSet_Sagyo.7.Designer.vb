Option Strict Off
Option Explicit On

Partial Public Class DataSet_Sagyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class U041DataTable
        Inherits Global.System.Data.TypedTableBase(Of U041Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U041RowChanged As U041RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U041RowDeleting As U041RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U041RowDeleted As U041RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddU041Row(ByVal row As U041Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddU041Row(ByVal B000 As Byte, ByVal L000 As Integer, ByVal L001 As Integer, ByVal L002 As Integer, ByVal I000 As Short, ByVal L004 As Integer, ByVal A001 As String, ByVal A002 As String, ByVal A003 As String, ByVal A011 As String, ByVal A012 As String, ByVal A013 As String, ByVal M010 As String, ByVal M900 As String) As U041Row
            Dim rowU041Row As U041Row = CType(Me.NewRow,U041Row)
            Dim columnValuesArray() As Object = New Object() {B000, L000, L001, L002, I000, L004, A001, A002, A003, A011, A012, A013, M010, M900}
            rowU041Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowU041Row)
            Return rowU041Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByL000L001L002I000L004(ByVal L000 As Integer, ByVal L001 As Integer, ByVal L002 As Integer, ByVal I000 As Short, ByVal L004 As Integer) As U041Row
            Return CType(Me.Rows.Find(New Object() {L000, L001, L002, I000, L004}),U041Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As U041DataTable = CType(MyBase.Clone,U041DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New U041DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnB000 = MyBase.Columns("B000")
            Me.columnL000 = MyBase.Columns("L000")
            Me.columnL001 = MyBase.Columns("L001")
            Me.columnL002 = MyBase.Columns("L002")
            Me.columnI000 = MyBase.Columns("I000")
            Me.columnL004 = MyBase.Columns("L004")
            Me.columnA001 = MyBase.Columns("A001")
            Me.columnA002 = MyBase.Columns("A002")
            Me.columnA003 = MyBase.Columns("A003")
            Me.columnA011 = MyBase.Columns("A011")
            Me.columnA012 = MyBase.Columns("A012")
            Me.columnA013 = MyBase.Columns("A013")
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
            Me.columnL004 = New Global.System.Data.DataColumn("L004", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL004)
            Me.columnA001 = New Global.System.Data.DataColumn("A001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA001)
            Me.columnA002 = New Global.System.Data.DataColumn("A002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA002)
            Me.columnA003 = New Global.System.Data.DataColumn("A003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA003)
            Me.columnA011 = New Global.System.Data.DataColumn("A011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA011)
            Me.columnA012 = New Global.System.Data.DataColumn("A012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA012)
            Me.columnA013 = New Global.System.Data.DataColumn("A013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA013)
            Me.columnM010 = New Global.System.Data.DataColumn("M010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM010)
            Me.columnM900 = New Global.System.Data.DataColumn("M900", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM900)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnL000, Me.columnL001, Me.columnL002, Me.columnI000, Me.columnL004}, true))
            Me.columnL000.AllowDBNull = false
            Me.columnL001.AllowDBNull = false
            Me.columnL002.AllowDBNull = false
            Me.columnI000.AllowDBNull = false
            Me.columnL004.AllowDBNull = false
            Me.columnA001.MaxLength = 255
            Me.columnA002.MaxLength = 255
            Me.columnA003.MaxLength = 255
            Me.columnA011.MaxLength = 50
            Me.columnA012.MaxLength = 50
            Me.columnA013.MaxLength = 50
            Me.columnM010.MaxLength = 536870910
            Me.columnM900.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewU041Row() As U041Row
            Return CType(Me.NewRow,U041Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New U041Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(U041Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.U041RowChangedEvent) Is Nothing) Then
                RaiseEvent U041RowChanged(Me, New U041RowChangeEvent(CType(e.Row,U041Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.U041RowChangingEvent) Is Nothing) Then
                RaiseEvent U041RowChanging(Me, New U041RowChangeEvent(CType(e.Row,U041Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.U041RowDeletedEvent) Is Nothing) Then
                RaiseEvent U041RowDeleted(Me, New U041RowChangeEvent(CType(e.Row,U041Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.U041RowDeletingEvent) Is Nothing) Then
                RaiseEvent U041RowDeleting(Me, New U041RowChangeEvent(CType(e.Row,U041Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveU041Row(ByVal row As U041Row)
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
            attribute2.FixedValue = "U041DataTable"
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
    Partial Public Class U031DataTable
        Inherits Global.System.Data.TypedTableBase(Of U031Row)
        
        Private columnB000 As Global.System.Data.DataColumn
        
        Private columnL000 As Global.System.Data.DataColumn
        
        Private columnL001 As Global.System.Data.DataColumn
        
        Private columnA001 As Global.System.Data.DataColumn
        
        Private columnA006 As Global.System.Data.DataColumn
        
        Private columnA007 As Global.System.Data.DataColumn
        
        Private columnA008 As Global.System.Data.DataColumn
        
        Private columnL006 As Global.System.Data.DataColumn
        
        Private columnL007 As Global.System.Data.DataColumn
        
        Private columnI000 As Global.System.Data.DataColumn
        
        Private columnI001 As Global.System.Data.DataColumn
        
        Private columnI002 As Global.System.Data.DataColumn
        
        Private columnI003 As Global.System.Data.DataColumn
        
        Private columnI004 As Global.System.Data.DataColumn
        
        Private columnI005 As Global.System.Data.DataColumn
        
        Private columnD000 As Global.System.Data.DataColumn
        
        Private columnD001 As Global.System.Data.DataColumn
        
        Private columnD010 As Global.System.Data.DataColumn
        
        Private columnD011 As Global.System.Data.DataColumn
        
        Private columnD012 As Global.System.Data.DataColumn
        
        Private columnD013 As Global.System.Data.DataColumn
        
        Private columnD014 As Global.System.Data.DataColumn
        
        Private columnD015 As Global.System.Data.DataColumn
        
        Private columnE010 As Global.System.Data.DataColumn
        
        Private columnC010 As Global.System.Data.DataColumn
        
        Private columnC011 As Global.System.Data.DataColumn
        
        Private columnI010 As Global.System.Data.DataColumn
        
        Private columnI011 As Global.System.Data.DataColumn
        
        Private columnL010 As Global.System.Data.DataColumn
        
        Private columnI015 As Global.System.Data.DataColumn
        
        Private columnI016 As Global.System.Data.DataColumn
        
        Private columnI012 As Global.System.Data.DataColumn
        
        Private columnI013 As Global.System.Data.DataColumn
        
        Private columnL011 As Global.System.Data.DataColumn
        
        Private columnI017 As Global.System.Data.DataColumn
        
        Private columnI018 As Global.System.Data.DataColumn
        
        Private columnI020 As Global.System.Data.DataColumn
        
        Private columnI021 As Global.System.Data.DataColumn
        
        Private columnI022 As Global.System.Data.DataColumn
        
        Private columnI023 As Global.System.Data.DataColumn
        
        Private columnI030 As Global.System.Data.DataColumn
        
        Private columnI031 As Global.System.Data.DataColumn
        
        Private columnI032 As Global.System.Data.DataColumn
        
        Private columnI033 As Global.System.Data.DataColumn
        
        Private columnI040 As Global.System.Data.DataColumn
        
        Private columnI041 As Global.System.Data.DataColumn
        
        Private columnI042 As Global.System.Data.DataColumn
        
        Private columnI043 As Global.System.Data.DataColumn
        
        Private columnI050 As Global.System.Data.DataColumn
        
        Private columnI051 As Global.System.Data.DataColumn
        
        Private columnI052 As Global.System.Data.DataColumn
        
        Private columnI053 As Global.System.Data.DataColumn
        
        Private columnI054 As Global.System.Data.DataColumn
        
        Private columnI055 As Global.System.Data.DataColumn
        
        Private columnI056 As Global.System.Data.DataColumn
        
        Private columnI057 As Global.System.Data.DataColumn
        
        Private columnI058 As Global.System.Data.DataColumn
        
        Private columnI059 As Global.System.Data.DataColumn
        
        Private columnI060 As Global.System.Data.DataColumn
        
        Private columnI061 As Global.System.Data.DataColumn
        
        Private columnI062 As Global.System.Data.DataColumn
        
        Private columnI063 As Global.System.Data.DataColumn
        
        Private columnI064 As Global.System.Data.DataColumn
        
        Private columnI065 As Global.System.Data.DataColumn
        
        Private columnI066 As Global.System.Data.DataColumn
        
        Private columnI067 As Global.System.Data.DataColumn
        
        Private columnI068 As Global.System.Data.DataColumn
        
        Private columnI069 As Global.System.Data.DataColumn
        
        Private columnI070 As Global.System.Data.DataColumn
        
        Private columnI071 As Global.System.Data.DataColumn
        
        Private columnI072 As Global.System.Data.DataColumn
        
        Private columnI073 As Global.System.Data.DataColumn
        
        Private columnI074 As Global.System.Data.DataColumn
        
        Private columnI075 As Global.System.Data.DataColumn
        
        Private columnI076 As Global.System.Data.DataColumn
        
        Private columnI077 As Global.System.Data.DataColumn
        
        Private columnI078 As Global.System.Data.DataColumn
        
        Private columnI079 As Global.System.Data.DataColumn
        
        Private columnI080 As Global.System.Data.DataColumn
        
        Private columnI081 As Global.System.Data.DataColumn
        
        Private columnI082 As Global.System.Data.DataColumn
        
        Private columnI083 As Global.System.Data.DataColumn
        
        Private columnI084 As Global.System.Data.DataColumn
        
        Private columnI085 As Global.System.Data.DataColumn
        
        Private columnI086 As Global.System.Data.DataColumn
        
        Private columnI087 As Global.System.Data.DataColumn
        
        Private columnI088 As Global.System.Data.DataColumn
        
        Private columnI089 As Global.System.Data.DataColumn
        
        Private columnL020 As Global.System.Data.DataColumn
        
        Private columnL021 As Global.System.Data.DataColumn
        
        Private columnL022 As Global.System.Data.DataColumn
        
        Private columnL023 As Global.System.Data.DataColumn
        
        Private columnL024 As Global.System.Data.DataColumn
        
        Private columnL025 As Global.System.Data.DataColumn
        
        Private columnL026 As Global.System.Data.DataColumn
        
        Private columnL027 As Global.System.Data.DataColumn
        
        Private columnL028 As Global.System.Data.DataColumn
        
        Private columnL029 As Global.System.Data.DataColumn
        
        Private columnL030 As Global.System.Data.DataColumn
        
        Private columnL031 As Global.System.Data.DataColumn
        
        Private columnL032 As Global.System.Data.DataColumn
        
        Private columnL033 As Global.System.Data.DataColumn
        
        Private columnL034 As Global.System.Data.DataColumn
        
        Private columnL035 As Global.System.Data.DataColumn
        
        Private columnL036 As Global.System.Data.DataColumn
        
        Private columnL037 As Global.System.Data.DataColumn
        
        Private columnL038 As Global.System.Data.DataColumn
        
        Private columnL039 As Global.System.Data.DataColumn
        
        Private columnA010 As Global.System.Data.DataColumn
        
        Private columnA011 As Global.System.Data.DataColumn
        
        Private columnA012 As Global.System.Data.DataColumn
        
        Private columnA013 As Global.System.Data.DataColumn
        
        Private columnA014 As Global.System.Data.DataColumn
        
        Private columnA015 As Global.System.Data.DataColumn
        
        Private columnA016 As Global.System.Data.DataColumn
        
        Private columnA017 As Global.System.Data.DataColumn
        
        Private columnA018 As Global.System.Data.DataColumn
        
        Private columnA019 As Global.System.Data.DataColumn
        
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
        
        Private columnA036 As Global.System.Data.DataColumn
        
        Private columnA037 As Global.System.Data.DataColumn
        
        Private columnA038 As Global.System.Data.DataColumn
        
        Private columnA039 As Global.System.Data.DataColumn
        
        Private columnA040 As Global.System.Data.DataColumn
        
        Private columnA041 As Global.System.Data.DataColumn
        
        Private columnA042 As Global.System.Data.DataColumn
        
        Private columnA043 As Global.System.Data.DataColumn
        
        Private columnA044 As Global.System.Data.DataColumn
        
        Private columnA045 As Global.System.Data.DataColumn
        
        Private columnA046 As Global.System.Data.DataColumn
        
        Private columnA047 As Global.System.Data.DataColumn
        
        Private columnA048 As Global.System.Data.DataColumn
        
        Private columnA049 As Global.System.Data.DataColumn
        
        Private columnM010 As Global.System.Data.DataColumn
        
        Private columnM011 As Global.System.Data.DataColumn
        
        Private columnM012 As Global.System.Data.DataColumn
        
        Private columnM013 As Global.System.Data.DataColumn
        
        Private columnM014 As Global.System.Data.DataColumn
        
        Private columnM015 As Global.System.Data.DataColumn
        
        Private columnM020 As Global.System.Data.DataColumn
        
        Private columnM021 As Global.System.Data.DataColumn
        
        Private columnM022 As Global.System.Data.DataColumn
        
        Private columnM023 As Global.System.Data.DataColumn
        
        Private columnM024 As Global.System.Data.DataColumn
        
        Private columnM025 As Global.System.Data.DataColumn
        
        Private columnM030 As Global.System.Data.DataColumn
        
        Private columnM031 As Global.System.Data.DataColumn
        
        Private columnM032 As Global.System.Data.DataColumn
        
        Private columnM033 As Global.System.Data.DataColumn
        
        Private columnM034 As Global.System.Data.DataColumn
        
        Private columnM035 As Global.System.Data.DataColumn
        
        Private columnM100 As Global.System.Data.DataColumn
        
        Private columnM101 As Global.System.Data.DataColumn
        
        Private columnM102 As Global.System.Data.DataColumn
        
        Private columnM103 As Global.System.Data.DataColumn
        
        Private columnM104 As Global.System.Data.DataColumn
        
        Private columnM105 As Global.System.Data.DataColumn
        
        Private columnM106 As Global.System.Data.DataColumn
        
        Private columnM107 As Global.System.Data.DataColumn
        
        Private columnM108 As Global.System.Data.DataColumn
        
        Private columnM109 As Global.System.Data.DataColumn
        
        Private columnM110 As Global.System.Data.DataColumn
        
        Private columnM111 As Global.System.Data.DataColumn
        
        Private columnM112 As Global.System.Data.DataColumn
        
        Private columnM113 As Global.System.Data.DataColumn
        
        Private columnM114 As Global.System.Data.DataColumn
        
        Private columnM115 As Global.System.Data.DataColumn
        
        Private columnM116 As Global.System.Data.DataColumn
        
        Private columnM117 As Global.System.Data.DataColumn
        
        Private columnM118 As Global.System.Data.DataColumn
        
        Private columnM119 As Global.System.Data.DataColumn
        
        Private columnM150 As Global.System.Data.DataColumn
        
        Private columnM151 As Global.System.Data.DataColumn
        
        Private columnM152 As Global.System.Data.DataColumn
        
        Private columnM153 As Global.System.Data.DataColumn
        
        Private columnM154 As Global.System.Data.DataColumn
        
        Private columnM155 As Global.System.Data.DataColumn
        
        Private columnM156 As Global.System.Data.DataColumn
        
        Private columnM157 As Global.System.Data.DataColumn
        
        Private columnM158 As Global.System.Data.DataColumn
        
        Private columnM159 As Global.System.Data.DataColumn
        
        Private columnS010 As Global.System.Data.DataColumn
        
        Private columnS020 As Global.System.Data.DataColumn
        
        Private columnS021 As Global.System.Data.DataColumn
        
        Private columnS022 As Global.System.Data.DataColumn
        
        Private columnS023 As Global.System.Data.DataColumn
        
        Private columnS024 As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "U031"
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
        Public ReadOnly Property A001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA006
            End Get
        End Property
        
    End Class
    
End Class
