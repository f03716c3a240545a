Option Strict Off
Option Explicit On

Partial Public Class DataSet_Sagyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class U040DataTable
        Inherits Global.System.Data.TypedTableBase(Of U040Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S037Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS037
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S038Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS038
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S039Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS039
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
        Public ReadOnly Property A018Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA018
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C060Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC060
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C061Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC061
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C062Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC062
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C063Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC063
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C064Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC064
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C065Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC065
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA015
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I046Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI046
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As U040Row
            Get
                Return CType(Me.Rows(index),U040Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddU040Row(ByVal row As U040Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddU040Row( _
                    ByVal B000 As System.Byte,  _
                    ByVal L000 As Integer,  _
                    ByVal L001 As Integer,  _
                    ByVal L002 As Integer,  _
                    ByVal L005 As Integer,  _
                    ByVal D000 As Date,  _
                    ByVal I000 As System.Int16,  _
                    ByVal I001 As System.Int16,  _
                    ByVal I002 As System.Int16,  _
                    ByVal A000 As String,  _
                    ByVal A001 As String,  _
                    ByVal A003 As String,  _
                    ByVal A004 As String,  _
                    ByVal A006 As String,  _
                    ByVal A007 As String,  _
                    ByVal A008 As String,  _
                    ByVal A013 As String,  _
                    ByVal A014 As String,  _
                    ByVal A016 As String,  _
                    ByVal A017 As String,  _
                    ByVal D010 As Date,  _
                    ByVal D011 As Date,  _
                    ByVal D012 As Date,  _
                    ByVal D013 As Date,  _
                    ByVal C010 As Decimal,  _
                    ByVal C011 As Decimal,  _
                    ByVal C012 As Decimal,  _
                    ByVal C013 As Decimal,  _
                    ByVal C014 As Decimal,  _
                    ByVal C015 As Decimal,  _
                    ByVal O010 As Double,  _
                    ByVal C020 As Decimal,  _
                    ByVal C030 As Decimal,  _
                    ByVal C031 As Decimal,  _
                    ByVal C032 As Decimal,  _
                    ByVal C033 As Decimal,  _
                    ByVal C034 As Decimal,  _
                    ByVal C035 As Decimal,  _
                    ByVal O030 As Double,  _
                    ByVal O031 As Double,  _
                    ByVal O035 As Double,  _
                    ByVal I010 As System.Int16,  _
                    ByVal I011 As System.Int16,  _
                    ByVal I012 As System.Int16,  _
                    ByVal I013 As System.Int16,  _
                    ByVal I014 As System.Int16,  _
                    ByVal I015 As System.Int16,  _
                    ByVal M010 As String,  _
                    ByVal M011 As String,  _
                    ByVal M012 As String,  _
                    ByVal M013 As String,  _
                    ByVal M014 As String,  _
                    ByVal M015 As String,  _
                    ByVal I020 As System.Int16,  _
                    ByVal I021 As System.Int16,  _
                    ByVal I022 As System.Int16,  _
                    ByVal I023 As System.Int16,  _
                    ByVal I024 As System.Int16,  _
                    ByVal I025 As System.Int16,  _
                    ByVal I026 As System.Int16,  _
                    ByVal I027 As System.Int16,  _
                    ByVal I028 As System.Int16,  _
                    ByVal A020 As String,  _
                    ByVal C040 As Decimal,  _
                    ByVal O040 As Double,  _
                    ByVal M100 As String,  _
                    ByVal M150 As String,  _
                    ByVal A030 As String,  _
                    ByVal I030 As System.Int16,  _
                    ByVal I031 As System.Int16,  _
                    ByVal I032 As Integer,  _
                    ByVal M030 As String,  _
                    ByVal M031 As String,  _
                    ByVal M032 As String,  _
                    ByVal M033 As String,  _
                    ByVal M034 As String,  _
                    ByVal I033 As System.Int16,  _
                    ByVal I034 As System.Int16,  _
                    ByVal I035 As System.Int16,  _
                    ByVal A040 As String,  _
                    ByVal I040 As System.Int16,  _
                    ByVal I041 As System.Int16,  _
                    ByVal I042 As System.Int16,  _
                    ByVal I043 As System.Int16,  _
                    ByVal I044 As System.Int16,  _
                    ByVal I045 As System.Int16,  _
                    ByVal A050 As String,  _
                    ByVal A051 As String,  _
                    ByVal A052 As String,  _
                    ByVal A053 As String,  _
                    ByVal C050 As Decimal,  _
                    ByVal C051 As Decimal,  _
                    ByVal C052 As Decimal,  _
                    ByVal C053 As Decimal,  _
                    ByVal I050 As System.Int16,  _
                    ByVal I051 As System.Int16,  _
                    ByVal I052 As System.Int16,  _
                    ByVal I053 As System.Int16,  _
                    ByVal I054 As System.Int16,  _
                    ByVal I055 As System.Int16,  _
                    ByVal S010 As Single,  _
                    ByVal S030 As Single,  _
                    ByVal S031 As Single,  _
                    ByVal S032 As Single,  _
                    ByVal S033 As Single,  _
                    ByVal S034 As Single,  _
                    ByVal S035 As Single,  _
                    ByVal S036 As Single,  _
                    ByVal S037 As Single,  _
                    ByVal S038 As Single,  _
                    ByVal S039 As Single,  _
                    ByVal M900 As String,  _
                    ByVal A018 As String,  _
                    ByVal A019 As String,  _
                    ByVal C060 As Decimal,  _
                    ByVal C061 As Decimal,  _
                    ByVal C062 As Decimal,  _
                    ByVal C063 As Decimal,  _
                    ByVal C064 As Decimal,  _
                    ByVal C065 As Decimal,  _
                    ByVal A010 As String,  _
                    ByVal A011 As String,  _
                    ByVal A012 As String,  _
                    ByVal A015 As String,  _
                    ByVal I046 As System.Int16) As U040Row
            Dim rowU040Row As U040Row = CType(Me.NewRow,U040Row)
            Dim columnValuesArray() As Object = New Object() {B000, L000, L001, L002, L005, D000, I000, I001, I002, A000, A001, A003, A004, A006, A007, A008, A013, A014, A016, A017, D010, D011, D012, D013, C010, C011, C012, C013, C014, C015, O010, C020, C030, C031, C032, C033, C034, C035, O030, O031, O035, I010, I011, I012, I013, I014, I015, M010, M011, M012, M013, M014, M015, I020, I021, I022, I023, I024, I025, I026, I027, I028, A020, C040, O040, M100, M150, A030, I030, I031, I032, M030, M031, M032, M033, M034, I033, I034, I035, A040, I040, I041, I042, I043, I044, I045, A050, A051, A052, A053, C050, C051, C052, C053, I050, I051, I052, I053, I054, I055, S010, S030, S031, S032, S033, S034, S035, S036, S037, S038, S039, M900, A018, A019, C060, C061, C062, C063, C064, C065, A010, A011, A012, A015, I046}
            rowU040Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowU040Row)
            Return rowU040Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByL000L001L002(ByVal L000 As Integer, ByVal L001 As Integer, ByVal L002 As Integer) As U040Row
            Return CType(Me.Rows.Find(New Object() {L000, L001, L002}),U040Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As U040DataTable = CType(MyBase.Clone,U040DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New U040DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnB000 = MyBase.Columns("B000")
            Me.columnL000 = MyBase.Columns("L000")
            Me.columnL001 = MyBase.Columns("L001")
            Me.columnL002 = MyBase.Columns("L002")
            Me.columnL005 = MyBase.Columns("L005")
            Me.columnD000 = MyBase.Columns("D000")
            Me.columnI000 = MyBase.Columns("I000")
            Me.columnI001 = MyBase.Columns("I001")
            Me.columnI002 = MyBase.Columns("I002")
            Me.columnA000 = MyBase.Columns("A000")
            Me.columnA001 = MyBase.Columns("A001")
            Me.columnA003 = MyBase.Columns("A003")
            Me.columnA004 = MyBase.Columns("A004")
            Me.columnA006 = MyBase.Columns("A006")
            Me.columnA007 = MyBase.Columns("A007")
            Me.columnA008 = MyBase.Columns("A008")
            Me.columnA013 = MyBase.Columns("A013")
            Me.columnA014 = MyBase.Columns("A014")
            Me.columnA016 = MyBase.Columns("A016")
            Me.columnA017 = MyBase.Columns("A017")
            Me.columnD010 = MyBase.Columns("D010")
            Me.columnD011 = MyBase.Columns("D011")
            Me.columnD012 = MyBase.Columns("D012")
            Me.columnD013 = MyBase.Columns("D013")
            Me.columnC010 = MyBase.Columns("C010")
            Me.columnC011 = MyBase.Columns("C011")
            Me.columnC012 = MyBase.Columns("C012")
            Me.columnC013 = MyBase.Columns("C013")
            Me.columnC014 = MyBase.Columns("C014")
            Me.columnC015 = MyBase.Columns("C015")
            Me.columnO010 = MyBase.Columns("O010")
            Me.columnC020 = MyBase.Columns("C020")
            Me.columnC030 = MyBase.Columns("C030")
            Me.columnC031 = MyBase.Columns("C031")
            Me.columnC032 = MyBase.Columns("C032")
            Me.columnC033 = MyBase.Columns("C033")
            Me.columnC034 = MyBase.Columns("C034")
            Me.columnC035 = MyBase.Columns("C035")
            Me.columnO030 = MyBase.Columns("O030")
            Me.columnO031 = MyBase.Columns("O031")
            Me.columnO035 = MyBase.Columns("O035")
            Me.columnI010 = MyBase.Columns("I010")
            Me.columnI011 = MyBase.Columns("I011")
            Me.columnI012 = MyBase.Columns("I012")
            Me.columnI013 = MyBase.Columns("I013")
            Me.columnI014 = MyBase.Columns("I014")
            Me.columnI015 = MyBase.Columns("I015")
            Me.columnM010 = MyBase.Columns("M010")
            Me.columnM011 = MyBase.Columns("M011")
            Me.columnM012 = MyBase.Columns("M012")
            Me.columnM013 = MyBase.Columns("M013")
            Me.columnM014 = MyBase.Columns("M014")
            Me.columnM015 = MyBase.Columns("M015")
            Me.columnI020 = MyBase.Columns("I020")
            Me.columnI021 = MyBase.Columns("I021")
            Me.columnI022 = MyBase.Columns("I022")
            Me.columnI023 = MyBase.Columns("I023")
            Me.columnI024 = MyBase.Columns("I024")
            Me.columnI025 = MyBase.Columns("I025")
            Me.columnI026 = MyBase.Columns("I026")
            Me.columnI027 = MyBase.Columns("I027")
            Me.columnI028 = MyBase.Columns("I028")
            Me.columnA020 = MyBase.Columns("A020")
            Me.columnC040 = MyBase.Columns("C040")
            Me.columnO040 = MyBase.Columns("O040")
            Me.columnM100 = MyBase.Columns("M100")
            Me.columnM150 = MyBase.Columns("M150")
            Me.columnA030 = MyBase.Columns("A030")
            Me.columnI030 = MyBase.Columns("I030")
            Me.columnI031 = MyBase.Columns("I031")
            Me.columnI032 = MyBase.Columns("I032")
            Me.columnM030 = MyBase.Columns("M030")
            Me.columnM031 = MyBase.Columns("M031")
            Me.columnM032 = MyBase.Columns("M032")
            Me.columnM033 = MyBase.Columns("M033")
            Me.columnM034 = MyBase.Columns("M034")
            Me.columnI033 = MyBase.Columns("I033")
            Me.columnI034 = MyBase.Columns("I034")
            Me.columnI035 = MyBase.Columns("I035")
            Me.columnA040 = MyBase.Columns("A040")
            Me.columnI040 = MyBase.Columns("I040")
            Me.columnI041 = MyBase.Columns("I041")
            Me.columnI042 = MyBase.Columns("I042")
            Me.columnI043 = MyBase.Columns("I043")
            Me.columnI044 = MyBase.Columns("I044")
            Me.columnI045 = MyBase.Columns("I045")
            Me.columnA050 = MyBase.Columns("A050")
            Me.columnA051 = MyBase.Columns("A051")
            Me.columnA052 = MyBase.Columns("A052")
            Me.columnA053 = MyBase.Columns("A053")
            Me.columnC050 = MyBase.Columns("C050")
            Me.columnC051 = MyBase.Columns("C051")
            Me.columnC052 = MyBase.Columns("C052")
            Me.columnC053 = MyBase.Columns("C053")
            Me.columnI050 = MyBase.Columns("I050")
            Me.columnI051 = MyBase.Columns("I051")
            Me.columnI052 = MyBase.Columns("I052")
            Me.columnI053 = MyBase.Columns("I053")
            Me.columnI054 = MyBase.Columns("I054")
            Me.columnI055 = MyBase.Columns("I055")
            Me.columnS010 = MyBase.Columns("S010")
            Me.columnS030 = MyBase.Columns("S030")
            Me.columnS031 = MyBase.Columns("S031")
            Me.columnS032 = MyBase.Columns("S032")
            Me.columnS033 = MyBase.Columns("S033")
            Me.columnS034 = MyBase.Columns("S034")
            Me.columnS035 = MyBase.Columns("S035")
            Me.columnS036 = MyBase.Columns("S036")
            Me.columnS037 = MyBase.Columns("S037")
            Me.columnS038 = MyBase.Columns("S038")
            Me.columnS039 = MyBase.Columns("S039")
            Me.columnM900 = MyBase.Columns("M900")
            Me.columnA018 = MyBase.Columns("A018")
            Me.columnA019 = MyBase.Columns("A019")
            Me.columnC060 = MyBase.Columns("C060")
            Me.columnC061 = MyBase.Columns("C061")
            Me.columnC062 = MyBase.Columns("C062")
            Me.columnC063 = MyBase.Columns("C063")
            Me.columnC064 = MyBase.Columns("C064")
            Me.columnC065 = MyBase.Columns("C065")
            Me.columnA010 = MyBase.Columns("A010")
            Me.columnA011 = MyBase.Columns("A011")
            Me.columnA012 = MyBase.Columns("A012")
            Me.columnA015 = MyBase.Columns("A015")
            Me.columnI046 = MyBase.Columns("I046")
            Me.column有効行 = MyBase.Columns("有効行")
        End Sub
        
    End Class
    
End Class
