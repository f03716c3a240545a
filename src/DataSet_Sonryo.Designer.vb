Option Strict Off
Option Explicit On

Partial Public Class DataSet_Sonryo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T120_2012_000DataTable
        Inherits Global.System.Data.TypedTableBase(Of T120_2012_000Row)
        
        Private columnB000 As Global.System.Data.DataColumn
        
        Private columnL000 As Global.System.Data.DataColumn
        
        Private columnA000 As Global.System.Data.DataColumn
        
        Private columnA002 As Global.System.Data.DataColumn
        
        Private columnA004 As Global.System.Data.DataColumn
        
        Private columnD010 As Global.System.Data.DataColumn
        
        Private columnA010 As Global.System.Data.DataColumn
        
        Private columnM020 As Global.System.Data.DataColumn
        
        Private columnC010 As Global.System.Data.DataColumn
        
        Private columnC011 As Global.System.Data.DataColumn
        
        Private columnC012 As Global.System.Data.DataColumn
        
        Private columnC013 As Global.System.Data.DataColumn
        
        Private columnC014 As Global.System.Data.DataColumn
        
        Private columnC015 As Global.System.Data.DataColumn
        
        Private columnS010 As Global.System.Data.DataColumn
        
        Private columnS011 As Global.System.Data.DataColumn
        
        Private columnS012 As Global.System.Data.DataColumn
        
        Private columnS013 As Global.System.Data.DataColumn
        
        Private columnS014 As Global.System.Data.DataColumn
        
        Private columnS015 As Global.System.Data.DataColumn
        
        Private columnS016 As Global.System.Data.DataColumn
        
        Private columnS017 As Global.System.Data.DataColumn
        
        Private columnS018 As Global.System.Data.DataColumn
        
        Private columnS019 As Global.System.Data.DataColumn
        
        Private columnS020 As Global.System.Data.DataColumn
        
        Private columnS021 As Global.System.Data.DataColumn
        
        Private columnS022 As Global.System.Data.DataColumn
        
        Private columnS023 As Global.System.Data.DataColumn
        
        Private columnM010 As Global.System.Data.DataColumn
        
        Private columnS030 As Global.System.Data.DataColumn
        
        Private columnS031 As Global.System.Data.DataColumn
        
        Private columnS032 As Global.System.Data.DataColumn
        
        Private columnS033 As Global.System.Data.DataColumn
        
        Private columnS034 As Global.System.Data.DataColumn
        
        Private columnS035 As Global.System.Data.DataColumn
        
        Private columnS036 As Global.System.Data.DataColumn
        
        Private columnS040 As Global.System.Data.DataColumn
        
        Private columnS041 As Global.System.Data.DataColumn
        
        Private columnC040 As Global.System.Data.DataColumn
        
        Private columnC041 As Global.System.Data.DataColumn
        
        Private columnC042 As Global.System.Data.DataColumn
        
        Private columnC043 As Global.System.Data.DataColumn
        
        Private columnM900 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T120_2012_000RowChanging As T120_2012_000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T120_2012_000RowChanged As T120_2012_000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T120_2012_000RowDeleting As T120_2012_000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T120_2012_000RowDeleted As T120_2012_000RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT120_2012_000Row(ByVal row As T120_2012_000Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT120_2012_000Row( _
                    ByVal B000 As Byte,  _
                    ByVal L000 As Integer,  _
                    ByVal A000 As String,  _
                    ByVal A002 As String,  _
                    ByVal A004 As String,  _
                    ByVal D010 As Date,  _
                    ByVal A010 As String,  _
                    ByVal M020 As String,  _
                    ByVal C010 As Decimal,  _
                    ByVal C011 As Decimal,  _
                    ByVal C012 As Decimal,  _
                    ByVal C013 As Decimal,  _
                    ByVal C014 As Decimal,  _
                    ByVal C015 As Decimal,  _
                    ByVal S010 As Single,  _
                    ByVal S011 As Single,  _
                    ByVal S012 As Single,  _
                    ByVal S013 As Single,  _
                    ByVal S014 As Single,  _
                    ByVal S015 As Single,  _
                    ByVal S016 As Single,  _
                    ByVal S017 As Single,  _
                    ByVal S018 As Single,  _
                    ByVal S019 As Single,  _
                    ByVal S020 As Single,  _
                    ByVal S021 As Single,  _
                    ByVal S022 As Single,  _
                    ByVal S023 As Single,  _
                    ByVal M010 As String,  _
                    ByVal S030 As Single,  _
                    ByVal S031 As Single,  _
                    ByVal S032 As Single,  _
                    ByVal S033 As Single,  _
                    ByVal S034 As Single,  _
                    ByVal S035 As Single,  _
                    ByVal S036 As Single,  _
                    ByVal S040 As Single,  _
                    ByVal S041 As Single,  _
                    ByVal C040 As Decimal,  _
                    ByVal C041 As Decimal,  _
                    ByVal C042 As Decimal,  _
                    ByVal C043 As Decimal,  _
                    ByVal M900 As String) As T120_2012_000Row
            Dim rowT120_2012_000Row As T120_2012_000Row = CType(Me.NewRow,T120_2012_000Row)
            Dim columnValuesArray() As Object = New Object() {B000, L000, A000, A002, A004, D010, A010, M020, C010, C011, C012, C013, C014, C015, S010, S011, S012, S013, S014, S015, S016, S017, S018, S019, S020, S021, S022, S023, M010, S030, S031, S032, S033, S034, S035, S036, S040, S041, C040, C041, C042, C043, M900}
            rowT120_2012_000Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT120_2012_000Row)
            Return rowT120_2012_000Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByL000A000(ByVal L000 As Integer, ByVal A000 As String) As T120_2012_000Row
            Return CType(Me.Rows.Find(New Object() {L000, A000}),T120_2012_000Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T120_2012_000DataTable = CType(MyBase.Clone,T120_2012_000DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T120_2012_000DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnB000 = MyBase.Columns("B000")
            Me.columnL000 = MyBase.Columns("L000")
            Me.columnA000 = MyBase.Columns("A000")
            Me.columnA002 = MyBase.Columns("A002")
            Me.columnA004 = MyBase.Columns("A004")
            Me.columnD010 = MyBase.Columns("D010")
            Me.columnA010 = MyBase.Columns("A010")
            Me.columnM020 = MyBase.Columns("M020")
            Me.columnC010 = MyBase.Columns("C010")
            Me.columnC011 = MyBase.Columns("C011")
            Me.columnC012 = MyBase.Columns("C012")
            Me.columnC013 = MyBase.Columns("C013")
            Me.columnC014 = MyBase.Columns("C014")
            Me.columnC015 = MyBase.Columns("C015")
            Me.columnS010 = MyBase.Columns("S010")
            Me.columnS011 = MyBase.Columns("S011")
            Me.columnS012 = MyBase.Columns("S012")
            Me.columnS013 = MyBase.Columns("S013")
            Me.columnS014 = MyBase.Columns("S014")
            Me.columnS015 = MyBase.Columns("S015")
            Me.columnS016 = MyBase.Columns("S016")
            Me.columnS017 = MyBase.Columns("S017")
            Me.columnS018 = MyBase.Columns("S018")
            Me.columnS019 = MyBase.Columns("S019")
            Me.columnS020 = MyBase.Columns("S020")
            Me.columnS021 = MyBase.Columns("S021")
            Me.columnS022 = MyBase.Columns("S022")
            Me.columnS023 = MyBase.Columns("S023")
            Me.columnM010 = MyBase.Columns("M010")
            Me.columnS030 = MyBase.Columns("S030")
            Me.columnS031 = MyBase.Columns("S031")
            Me.columnS032 = MyBase.Columns("S032")
            Me.columnS033 = MyBase.Columns("S033")
            Me.columnS034 = MyBase.Columns("S034")
            Me.columnS035 = MyBase.Columns("S035")
            Me.columnS036 = MyBase.Columns("S036")
            Me.columnS040 = MyBase.Columns("S040")
            Me.columnS041 = MyBase.Columns("S041")
            Me.columnC040 = MyBase.Columns("C040")
            Me.columnC041 = MyBase.Columns("C041")
            Me.columnC042 = MyBase.Columns("C042")
            Me.columnC043 = MyBase.Columns("C043")
            Me.columnM900 = MyBase.Columns("M900")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnB000 = New Global.System.Data.DataColumn("B000", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB000)
            Me.columnL000 = New Global.System.Data.DataColumn("L000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL000)
            Me.columnA000 = New Global.System.Data.DataColumn("A000", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA000)
            Me.columnA002 = New Global.System.Data.DataColumn("A002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA002)
            Me.columnA004 = New Global.System.Data.DataColumn("A004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA004)
            Me.columnD010 = New Global.System.Data.DataColumn("D010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD010)
            Me.columnA010 = New Global.System.Data.DataColumn("A010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA010)
            Me.columnM020 = New Global.System.Data.DataColumn("M020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM020)
            Me.columnC010 = New Global.System.Data.DataColumn("C010", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC010)
            Me.columnC011 = New Global.System.Data.DataColumn("C011", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC011)
            Me.columnC012 = New Global.System.Data.DataColumn("C012", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC012)
            Me.columnC013 = New Global.System.Data.DataColumn("C013", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC013)
            Me.columnC014 = New Global.System.Data.DataColumn("C014", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC014)
            Me.columnC015 = New Global.System.Data.DataColumn("C015", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC015)
            Me.columnS010 = New Global.System.Data.DataColumn("S010", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS010)
            Me.columnS011 = New Global.System.Data.DataColumn("S011", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS011)
            Me.columnS012 = New Global.System.Data.DataColumn("S012", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS012)
            Me.columnS013 = New Global.System.Data.DataColumn("S013", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS013)
            Me.columnS014 = New Global.System.Data.DataColumn("S014", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS014)
            Me.columnS015 = New Global.System.Data.DataColumn("S015", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS015)
            Me.columnS016 = New Global.System.Data.DataColumn("S016", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS016)
            Me.columnS017 = New Global.System.Data.DataColumn("S017", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS017)
            Me.columnS018 = New Global.System.Data.DataColumn("S018", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS018)
            Me.columnS019 = New Global.System.Data.DataColumn("S019", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS019)
            Me.columnS020 = New Global.System.Data.DataColumn("S020", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS020)
            Me.columnS021 = New Global.System.Data.DataColumn("S021", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS021)
            Me.columnS022 = New Global.System.Data.DataColumn("S022", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS022)
            Me.columnS023 = New Global.System.Data.DataColumn("S023", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS023)
            Me.columnM010 = New Global.System.Data.DataColumn("M010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM010)
            Me.columnS030 = New Global.System.Data.DataColumn("S030", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS030)
            Me.columnS031 = New Global.System.Data.DataColumn("S031", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS031)
            Me.columnS032 = New Global.System.Data.DataColumn("S032", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS032)
            Me.columnS033 = New Global.System.Data.DataColumn("S033", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS033)
            Me.columnS034 = New Global.System.Data.DataColumn("S034", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS034)
            Me.columnS035 = New Global.System.Data.DataColumn("S035", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS035)
            Me.columnS036 = New Global.System.Data.DataColumn("S036", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS036)
            Me.columnS040 = New Global.System.Data.DataColumn("S040", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS040)
            Me.columnS041 = New Global.System.Data.DataColumn("S041", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS041)
            Me.columnC040 = New Global.System.Data.DataColumn("C040", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC040)
            Me.columnC041 = New Global.System.Data.DataColumn("C041", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC041)
            Me.columnC042 = New Global.System.Data.DataColumn("C042", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC042)
            Me.columnC043 = New Global.System.Data.DataColumn("C043", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC043)
            Me.columnM900 = New Global.System.Data.DataColumn("M900", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM900)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnL000, Me.columnA000}, true))
            Me.columnL000.AllowDBNull = false
            Me.columnA000.AllowDBNull = false
            Me.columnA000.MaxLength = 30
            Me.columnA002.MaxLength = 30
            Me.columnA004.MaxLength = 30
            Me.columnA010.MaxLength = 50
            Me.columnM020.MaxLength = 536870910
            Me.columnM010.MaxLength = 536870910
            Me.columnM900.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT120_2012_000Row() As T120_2012_000Row
            Return CType(Me.NewRow,T120_2012_000Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T120_2012_000Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T120_2012_000Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T120_2012_000RowChanged(Me, New T120_2012_000RowChangeEvent(CType(e.Row,T120_2012_000Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T120_2012_000RowChanging(Me, New T120_2012_000RowChangeEvent(CType(e.Row,T120_2012_000Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T120_2012_000RowDeleted(Me, New T120_2012_000RowChangeEvent(CType(e.Row,T120_2012_000Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T120_2012_000RowDeleting(Me, New T120_2012_000RowChangeEvent(CType(e.Row,T120_2012_000Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT120_2012_000Row(ByVal row As T120_2012_000Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_Sonryo = New DataSet_Sonryo()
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
            attribute2.FixedValue = "T120_2012_000DataTable"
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
    Partial Public Class T120DataTable
        Inherits Global.System.Data.TypedTableBase(Of T120Row)
        
        Private columnB000 As Global.System.Data.DataColumn
        
        Private columnL000 As Global.System.Data.DataColumn
        
        Private columnA000 As Global.System.Data.DataColumn
        
        Private columnA002 As Global.System.Data.DataColumn
        
        Private columnA004 As Global.System.Data.DataColumn
        
        Private columnD010 As Global.System.Data.DataColumn
        
        Private columnA010 As Global.System.Data.DataColumn
        
        Private columnM020 As Global.System.Data.DataColumn
        
        Private columnC010 As Global.System.Data.DataColumn
        
        Private columnC011 As Global.System.Data.DataColumn
        
        Private columnC012 As Global.System.Data.DataColumn
        
        Private columnC013 As Global.System.Data.DataColumn
        
        Private columnC014 As Global.System.Data.DataColumn
        
        Private columnC015 As Global.System.Data.DataColumn
        
        Private columnS010 As Global.System.Data.DataColumn
        
        Private columnS011 As Global.System.Data.DataColumn
        
        Private columnS012 As Global.System.Data.DataColumn
        
        Private columnS013 As Global.System.Data.DataColumn
        
        Private columnS014 As Global.System.Data.DataColumn
        
        Private columnS015 As Global.System.Data.DataColumn
        
        Private columnS016 As Global.System.Data.DataColumn
        
        Private columnS017 As Global.System.Data.DataColumn
        
        Private columnS018 As Global.System.Data.DataColumn
        
        Private columnS019 As Global.System.Data.DataColumn
        
        Private columnS020 As Global.System.Data.DataColumn
        
        Private columnS021 As Global.System.Data.DataColumn
        
        Private columnS022 As Global.System.Data.DataColumn
        
        Private columnS023 As Global.System.Data.DataColumn
        
        Private columnM010 As Global.System.Data.DataColumn
        
        Private columnS030 As Global.System.Data.DataColumn
        
        Private columnS031 As Global.System.Data.DataColumn
        
        Private columnS032 As Global.System.Data.DataColumn
        
        Private columnS033 As Global.System.Data.DataColumn
        
        Private columnS034 As Global.System.Data.DataColumn
        
        Private columnS035 As Global.System.Data.DataColumn
        
        Private columnS036 As Global.System.Data.DataColumn
        
        Private columnS040 As Global.System.Data.DataColumn
        
        Private columnS041 As Global.System.Data.DataColumn
        
        Private columnC040 As Global.System.Data.DataColumn
        
        Private columnC041 As Global.System.Data.DataColumn
        
        Private columnC042 As Global.System.Data.DataColumn
        
        Private columnC043 As Global.System.Data.DataColumn
        
        Private columnM900 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T120"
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
        
    End Class
    
End Class
