Option Strict Off
Option Explicit On

Partial Public Class DataSet_Sekkeisyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T020DataTable
        Inherits Global.System.Data.TypedTableBase(Of T020Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S021Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS021
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S022Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS022
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S023Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS023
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
        Public ReadOnly Property S030Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS030
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S031Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS031
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S032Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS032
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S033Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS033
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S034Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS034
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S035Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS035
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S036Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS036
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S040Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS040
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S041Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS041
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C040Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC040
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C041Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC041
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C042Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC042
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C043Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC043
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T020Row
            Get
                Return CType(Me.Rows(index),T020Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T020RowChanging As T020RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T020RowChanged As T020RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T020RowDeleting As T020RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T020RowDeleted As T020RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT020Row(ByVal row As T020Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT020Row( _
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
                    ByVal M900 As String) As T020Row
            Dim rowT020Row As T020Row = CType(Me.NewRow,T020Row)
            Dim columnValuesArray() As Object = New Object() {B000, L000, A000, A002, A004, D010, A010, M020, C010, C011, C012, C013, C014, C015, S010, S011, S012, S013, S014, S015, S016, S017, S018, S019, S020, S021, S022, S023, M010, S030, S031, S032, S033, S034, S035, S036, S040, S041, C040, C041, C042, C043, M900}
            rowT020Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT020Row)
            Return rowT020Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByL000A000(ByVal L000 As Integer, ByVal A000 As String) As T020Row
            Return CType(Me.Rows.Find(New Object() {L000, A000}),T020Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T020DataTable = CType(MyBase.Clone,T020DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T020DataTable()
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
        Public Function NewT020Row() As T020Row
            Return CType(Me.NewRow,T020Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T020Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T020Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T020RowChanged(Me, New T020RowChangeEvent(CType(e.Row,T020Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T020RowChanging(Me, New T020RowChangeEvent(CType(e.Row,T020Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T020RowDeleted(Me, New T020RowChangeEvent(CType(e.Row,T020Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T020RowDeleting(Me, New T020RowChangeEvent(CType(e.Row,T020Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT020Row(ByVal row As T020Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
