Option Strict Off
Option Explicit On

Partial Public Class DataSet_Sagyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class U040DataTable
        Inherits Global.System.Data.TypedTableBase(Of U040Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnB000 = New Global.System.Data.DataColumn("B000", GetType(System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB000)
            Me.columnL000 = New Global.System.Data.DataColumn("L000", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL000)
            Me.columnL001 = New Global.System.Data.DataColumn("L001", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL001)
            Me.columnL002 = New Global.System.Data.DataColumn("L002", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL002)
            Me.columnL005 = New Global.System.Data.DataColumn("L005", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL005)
            Me.columnD000 = New Global.System.Data.DataColumn("D000", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD000)
            Me.columnI000 = New Global.System.Data.DataColumn("I000", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI000)
            Me.columnI001 = New Global.System.Data.DataColumn("I001", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI001)
            Me.columnI002 = New Global.System.Data.DataColumn("I002", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI002)
            Me.columnA000 = New Global.System.Data.DataColumn("A000", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA000)
            Me.columnA001 = New Global.System.Data.DataColumn("A001", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA001)
            Me.columnA003 = New Global.System.Data.DataColumn("A003", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA003)
            Me.columnA004 = New Global.System.Data.DataColumn("A004", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA004)
            Me.columnA006 = New Global.System.Data.DataColumn("A006", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA006)
            Me.columnA007 = New Global.System.Data.DataColumn("A007", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA007)
            Me.columnA008 = New Global.System.Data.DataColumn("A008", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA008)
            Me.columnA013 = New Global.System.Data.DataColumn("A013", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA013)
            Me.columnA014 = New Global.System.Data.DataColumn("A014", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA014)
            Me.columnA016 = New Global.System.Data.DataColumn("A016", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA016)
            Me.columnA017 = New Global.System.Data.DataColumn("A017", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA017)
            Me.columnD010 = New Global.System.Data.DataColumn("D010", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD010)
            Me.columnD011 = New Global.System.Data.DataColumn("D011", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD011)
            Me.columnD012 = New Global.System.Data.DataColumn("D012", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD012)
            Me.columnD013 = New Global.System.Data.DataColumn("D013", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD013)
            Me.columnC010 = New Global.System.Data.DataColumn("C010", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC010)
            Me.columnC011 = New Global.System.Data.DataColumn("C011", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC011)
            Me.columnC012 = New Global.System.Data.DataColumn("C012", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC012)
            Me.columnC013 = New Global.System.Data.DataColumn("C013", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC013)
            Me.columnC014 = New Global.System.Data.DataColumn("C014", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC014)
            Me.columnC015 = New Global.System.Data.DataColumn("C015", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC015)
            Me.columnO010 = New Global.System.Data.DataColumn("O010", GetType(System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO010)
            Me.columnC020 = New Global.System.Data.DataColumn("C020", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC020)
            Me.columnC030 = New Global.System.Data.DataColumn("C030", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC030)
            Me.columnC031 = New Global.System.Data.DataColumn("C031", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC031)
            Me.columnC032 = New Global.System.Data.DataColumn("C032", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC032)
            Me.columnC033 = New Global.System.Data.DataColumn("C033", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC033)
            Me.columnC034 = New Global.System.Data.DataColumn("C034", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC034)
            Me.columnC035 = New Global.System.Data.DataColumn("C035", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC035)
            Me.columnO030 = New Global.System.Data.DataColumn("O030", GetType(System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO030)
            Me.columnO031 = New Global.System.Data.DataColumn("O031", GetType(System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO031)
            Me.columnO035 = New Global.System.Data.DataColumn("O035", GetType(System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO035)
            Me.columnI010 = New Global.System.Data.DataColumn("I010", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI010)
            Me.columnI011 = New Global.System.Data.DataColumn("I011", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI011)
            Me.columnI012 = New Global.System.Data.DataColumn("I012", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI012)
            Me.columnI013 = New Global.System.Data.DataColumn("I013", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI013)
            Me.columnI014 = New Global.System.Data.DataColumn("I014", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI014)
            Me.columnI015 = New Global.System.Data.DataColumn("I015", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI015)
            Me.columnM010 = New Global.System.Data.DataColumn("M010", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM010)
            Me.columnM011 = New Global.System.Data.DataColumn("M011", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM011)
            Me.columnM012 = New Global.System.Data.DataColumn("M012", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM012)
            Me.columnM013 = New Global.System.Data.DataColumn("M013", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM013)
            Me.columnM014 = New Global.System.Data.DataColumn("M014", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM014)
            Me.columnM015 = New Global.System.Data.DataColumn("M015", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM015)
            Me.columnI020 = New Global.System.Data.DataColumn("I020", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI020)
            Me.columnI021 = New Global.System.Data.DataColumn("I021", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI021)
            Me.columnI022 = New Global.System.Data.DataColumn("I022", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI022)
            Me.columnI023 = New Global.System.Data.DataColumn("I023", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI023)
            Me.columnI024 = New Global.System.Data.DataColumn("I024", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI024)
            Me.columnI025 = New Global.System.Data.DataColumn("I025", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI025)
            Me.columnI026 = New Global.System.Data.DataColumn("I026", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI026)
            Me.columnI027 = New Global.System.Data.DataColumn("I027", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI027)
            Me.columnI028 = New Global.System.Data.DataColumn("I028", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI028)
            Me.columnA020 = New Global.System.Data.DataColumn("A020", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA020)
            Me.columnC040 = New Global.System.Data.DataColumn("C040", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC040)
            Me.columnO040 = New Global.System.Data.DataColumn("O040", GetType(System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO040)
            Me.columnM100 = New Global.System.Data.DataColumn("M100", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM100)
            Me.columnM150 = New Global.System.Data.DataColumn("M150", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM150)
            Me.columnA030 = New Global.System.Data.DataColumn("A030", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA030)
            Me.columnI030 = New Global.System.Data.DataColumn("I030", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI030)
            Me.columnI031 = New Global.System.Data.DataColumn("I031", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI031)
            Me.columnI032 = New Global.System.Data.DataColumn("I032", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI032)
            Me.columnM030 = New Global.System.Data.DataColumn("M030", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM030)
            Me.columnM031 = New Global.System.Data.DataColumn("M031", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM031)
            Me.columnM032 = New Global.System.Data.DataColumn("M032", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM032)
            Me.columnM033 = New Global.System.Data.DataColumn("M033", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM033)
            Me.columnM034 = New Global.System.Data.DataColumn("M034", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM034)
            Me.columnI033 = New Global.System.Data.DataColumn("I033", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI033)
            Me.columnI034 = New Global.System.Data.DataColumn("I034", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI034)
            Me.columnI035 = New Global.System.Data.DataColumn("I035", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI035)
            Me.columnA040 = New Global.System.Data.DataColumn("A040", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA040)
            Me.columnI040 = New Global.System.Data.DataColumn("I040", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI040)
            Me.columnI041 = New Global.System.Data.DataColumn("I041", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI041)
            Me.columnI042 = New Global.System.Data.DataColumn("I042", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI042)
            Me.columnI043 = New Global.System.Data.DataColumn("I043", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI043)
            Me.columnI044 = New Global.System.Data.DataColumn("I044", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI044)
            Me.columnI045 = New Global.System.Data.DataColumn("I045", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI045)
            Me.columnA050 = New Global.System.Data.DataColumn("A050", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA050)
            Me.columnA051 = New Global.System.Data.DataColumn("A051", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA051)
            Me.columnA052 = New Global.System.Data.DataColumn("A052", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA052)
            Me.columnA053 = New Global.System.Data.DataColumn("A053", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA053)
            Me.columnC050 = New Global.System.Data.DataColumn("C050", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC050)
            Me.columnC051 = New Global.System.Data.DataColumn("C051", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC051)
            Me.columnC052 = New Global.System.Data.DataColumn("C052", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC052)
            Me.columnC053 = New Global.System.Data.DataColumn("C053", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC053)
            Me.columnI050 = New Global.System.Data.DataColumn("I050", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI050)
            Me.columnI051 = New Global.System.Data.DataColumn("I051", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI051)
            Me.columnI052 = New Global.System.Data.DataColumn("I052", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI052)
            Me.columnI053 = New Global.System.Data.DataColumn("I053", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI053)
            Me.columnI054 = New Global.System.Data.DataColumn("I054", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI054)
            Me.columnI055 = New Global.System.Data.DataColumn("I055", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI055)
            Me.columnS010 = New Global.System.Data.DataColumn("S010", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS010)
            Me.columnS030 = New Global.System.Data.DataColumn("S030", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS030)
            Me.columnS031 = New Global.System.Data.DataColumn("S031", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS031)
            Me.columnS032 = New Global.System.Data.DataColumn("S032", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS032)
            Me.columnS033 = New Global.System.Data.DataColumn("S033", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS033)
            Me.columnS034 = New Global.System.Data.DataColumn("S034", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS034)
            Me.columnS035 = New Global.System.Data.DataColumn("S035", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS035)
            Me.columnS036 = New Global.System.Data.DataColumn("S036", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS036)
            Me.columnS037 = New Global.System.Data.DataColumn("S037", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS037)
            Me.columnS038 = New Global.System.Data.DataColumn("S038", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS038)
            Me.columnS039 = New Global.System.Data.DataColumn("S039", GetType(System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS039)
            Me.columnM900 = New Global.System.Data.DataColumn("M900", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM900)
            Me.columnA018 = New Global.System.Data.DataColumn("A018", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA018)
            Me.columnA019 = New Global.System.Data.DataColumn("A019", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA019)
            Me.columnC060 = New Global.System.Data.DataColumn("C060", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC060)
            Me.columnC061 = New Global.System.Data.DataColumn("C061", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC061)
            Me.columnC062 = New Global.System.Data.DataColumn("C062", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC062)
            Me.columnC063 = New Global.System.Data.DataColumn("C063", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC063)
            Me.columnC064 = New Global.System.Data.DataColumn("C064", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC064)
            Me.columnC065 = New Global.System.Data.DataColumn("C065", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC065)
            Me.columnA010 = New Global.System.Data.DataColumn("A010", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA010)
            Me.columnA011 = New Global.System.Data.DataColumn("A011", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA011)
            Me.columnA012 = New Global.System.Data.DataColumn("A012", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA012)
            Me.columnA015 = New Global.System.Data.DataColumn("A015", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA015)
            Me.columnI046 = New Global.System.Data.DataColumn("I046", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI046)
            Me.column有効行 = New Global.System.Data.DataColumn("有効行", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効行)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnL000, Me.columnL001, Me.columnL002}, true))
            Me.columnL000.AllowDBNull = false
            Me.columnL001.AllowDBNull = false
            Me.columnL002.AllowDBNull = false
            Me.columnA000.MaxLength = 30
            Me.columnA001.MaxLength = 30
            Me.columnA003.MaxLength = 1
            Me.columnA004.MaxLength = 30
            Me.columnA006.MaxLength = 1
            Me.columnA007.MaxLength = 1
            Me.columnA008.MaxLength = 1
            Me.columnA013.MaxLength = 100
            Me.columnA014.MaxLength = 10
            Me.columnA016.MaxLength = 100
            Me.columnA017.MaxLength = 50
            Me.columnM010.MaxLength = 536870910
            Me.columnM011.MaxLength = 536870910
            Me.columnM012.MaxLength = 536870910
            Me.columnM013.MaxLength = 536870910
            Me.columnM014.MaxLength = 536870910
            Me.columnM015.MaxLength = 536870910
            Me.columnA020.MaxLength = 50
            Me.columnM100.MaxLength = 536870910
            Me.columnM150.MaxLength = 536870910
            Me.columnA030.MaxLength = 30
            Me.columnM030.MaxLength = 536870910
            Me.columnM031.MaxLength = 536870910
            Me.columnM032.MaxLength = 536870910
            Me.columnM033.MaxLength = 536870910
            Me.columnM034.MaxLength = 536870910
            Me.columnA040.MaxLength = 50
            Me.columnA050.MaxLength = 10
            Me.columnA051.MaxLength = 100
            Me.columnA052.MaxLength = 50
            Me.columnA053.MaxLength = 50
            Me.columnM900.MaxLength = 536870910
            Me.columnA018.MaxLength = 40
            Me.columnA019.MaxLength = 40
            Me.columnA010.MaxLength = 100
            Me.columnA011.MaxLength = 100
            Me.columnA012.MaxLength = 100
            Me.columnA015.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewU040Row() As U040Row
            Return CType(Me.NewRow,U040Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New U040Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(U040Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.U040RowChangedEvent) Is Nothing) Then
                RaiseEvent U040RowChanged(Me, New U040RowChangeEvent(CType(e.Row,U040Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.U040RowChangingEvent) Is Nothing) Then
                RaiseEvent U040RowChanging(Me, New U040RowChangeEvent(CType(e.Row,U040Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.U040RowDeletedEvent) Is Nothing) Then
                RaiseEvent U040RowDeleted(Me, New U040RowChangeEvent(CType(e.Row,U040Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.U040RowDeletingEvent) Is Nothing) Then
                RaiseEvent U040RowDeleting(Me, New U040RowChangeEvent(CType(e.Row,U040Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveU040Row(ByVal row As U040Row)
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
            attribute2.FixedValue = "U040DataTable"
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
    Partial Public Class U000DataTable
        Inherits Global.System.Data.TypedTableBase(Of U000Row)
        
        Private columnB000 As Global.System.Data.DataColumn
        
        Private columnL000 As Global.System.Data.DataColumn
        
        Private columnL001 As Global.System.Data.DataColumn
        
        Private columnL002 As Global.System.Data.DataColumn
        
        Private columnL004 As Global.System.Data.DataColumn
        
        Private columnL003 As Global.System.Data.DataColumn
        
        Private columnL005 As Global.System.Data.DataColumn
        
        Private columnL006 As Global.System.Data.DataColumn
        
        Private columnI000 As Global.System.Data.DataColumn
        
        Private columnI001 As Global.System.Data.DataColumn
        
        Private columnI010 As Global.System.Data.DataColumn
        
        Private columnI011 As Global.System.Data.DataColumn
        
        Private columnL010 As Global.System.Data.DataColumn
        
        Private columnM900 As Global.System.Data.DataColumn
        
        Private columnL007 As Global.System.Data.DataColumn
        
        Private columnL008 As Global.System.Data.DataColumn
        
        Private columnI006 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "U000"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U000RowChanging As U000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U000RowChanged As U000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U000RowDeleting As U000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event U000RowDeleted As U000RowChangeEventHandler
        
    End Class
    
End Class
