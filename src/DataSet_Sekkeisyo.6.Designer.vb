Option Strict Off
Option Explicit On

Partial Public Class DataSet_Sekkeisyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T031DataTable
        Inherits Global.System.Data.TypedTableBase(Of T031Row)
        
        Private columnI086 As Global.System.Data.DataColumn
        
        Private columnI087 As Global.System.Data.DataColumn
        
        Private columnI088 As Global.System.Data.DataColumn
        
        Private columnI089 As Global.System.Data.DataColumn
        
        Private columnL031 As Global.System.Data.DataColumn
        
        Private columnL032 As Global.System.Data.DataColumn
        
        Private columnL033 As Global.System.Data.DataColumn
        
        Private columnL034 As Global.System.Data.DataColumn
        
        Private columnL035 As Global.System.Data.DataColumn
        
        Private columnL036 As Global.System.Data.DataColumn
        
        Private columnL037 As Global.System.Data.DataColumn
        
        Private columnL038 As Global.System.Data.DataColumn
        
        Private columnL039 As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I086Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI086
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I087Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI087
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I088Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI088
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I089Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI089
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L031Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL031
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L032Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL032
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L033Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL033
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L034Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL034
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L035Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL035
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L036Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL036
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L037Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL037
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L038Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL038
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property L039Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL039
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A021Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA021
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A022Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA022
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A023Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA023
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A024Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA024
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A025Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA025
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A026Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA026
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A027Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA027
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A028Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA028
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A029Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA029
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A030Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA030
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A031Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA031
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A032Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA032
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A033Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA033
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A034Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA034
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A035Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA035
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A036Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA036
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A037Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA037
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A038Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA038
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A039Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA039
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A040Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA040
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A041Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA041
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A042Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA042
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A043Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA043
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A044Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA044
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A045Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA045
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A046Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA046
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A047Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA047
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A048Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA048
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A049Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA049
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T031Row
            Get
                Return CType(Me.Rows(index),T031Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T031RowChanging As T031RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T031RowChanged As T031RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T031RowDeleting As T031RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T031RowDeleted As T031RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT031Row(ByVal row As T031Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT031Row( _
                    ByVal B000 As Byte,  _
                    ByVal L000 As Integer,  _
                    ByVal L001 As Integer,  _
                    ByVal A001 As String,  _
                    ByVal A006 As String,  _
                    ByVal A007 As String,  _
                    ByVal A008 As String,  _
                    ByVal L006 As Integer,  _
                    ByVal L007 As Integer,  _
                    ByVal I000 As Short,  _
                    ByVal I001 As Short,  _
                    ByVal I002 As Short,  _
                    ByVal I003 As Short,  _
                    ByVal I004 As Short,  _
                    ByVal I005 As Short,  _
                    ByVal D000 As Date,  _
                    ByVal D001 As Date,  _
                    ByVal D010 As Date,  _
                    ByVal D011 As Date,  _
                    ByVal D012 As Date,  _
                    ByVal D013 As Date,  _
                    ByVal D014 As Date,  _
                    ByVal D015 As Date,  _
                    ByVal E010() As Byte,  _
                    ByVal C010 As Decimal,  _
                    ByVal C011 As Decimal,  _
                    ByVal I010 As Short,  _
                    ByVal I011 As Short,  _
                    ByVal L010 As Integer,  _
                    ByVal I015 As Short,  _
                    ByVal I016 As Short,  _
                    ByVal I020 As Short,  _
                    ByVal I021 As Short,  _
                    ByVal I022 As Short,  _
                    ByVal I023 As Short,  _
                    ByVal I030 As Short,  _
                    ByVal I031 As Short,  _
                    ByVal I032 As Short,  _
                    ByVal I033 As Short,  _
                    ByVal I040 As Short,  _
                    ByVal I041 As Short,  _
                    ByVal I042 As Short,  _
                    ByVal I043 As Short,  _
                    ByVal I050 As Short,  _
                    ByVal I051 As Short,  _
                    ByVal I052 As Short,  _
                    ByVal I053 As Short,  _
                    ByVal I054 As Short,  _
                    ByVal I055 As Short,  _
                    ByVal I060 As Short,  _
                    ByVal I061 As Short,  _
                    ByVal I062 As Short,  _
                    ByVal I063 As Short,  _
                    ByVal I064 As Short,  _
                    ByVal I065 As Short,  _
                    ByVal L020 As Integer,  _
                    ByVal L021 As Integer,  _
                    ByVal L022 As Integer,  _
                    ByVal L023 As Integer,  _
                    ByVal L024 As Integer,  _
                    ByVal L025 As Integer,  _
                    ByVal L026 As Integer,  _
                    ByVal L027 As Integer,  _
                    ByVal L028 As Integer,  _
                    ByVal L029 As Integer,  _
                    ByVal L030 As Integer,  _
                    ByVal A010 As String,  _
                    ByVal A011 As String,  _
                    ByVal A012 As String,  _
                    ByVal A013 As String,  _
                    ByVal A014 As String,  _
                    ByVal A015 As String,  _
                    ByVal M010 As String,  _
                    ByVal M011 As String,  _
                    ByVal M012 As String,  _
                    ByVal M013 As String,  _
                    ByVal M014 As String,  _
                    ByVal M015 As String,  _
                    ByVal M020 As String,  _
                    ByVal M021 As String,  _
                    ByVal M022 As String,  _
                    ByVal M023 As String,  _
                    ByVal M024 As String,  _
                    ByVal M025 As String,  _
                    ByVal M030 As String,  _
                    ByVal M031 As String,  _
                    ByVal M032 As String,  _
                    ByVal M033 As String,  _
                    ByVal M034 As String,  _
                    ByVal M035 As String,  _
                    ByVal M100 As String,  _
                    ByVal M101 As String,  _
                    ByVal M102 As String,  _
                    ByVal M103 As String,  _
                    ByVal M104 As String,  _
                    ByVal M105 As String,  _
                    ByVal M106 As String,  _
                    ByVal M107 As String,  _
                    ByVal M108 As String,  _
                    ByVal M109 As String,  _
                    ByVal M110 As String,  _
                    ByVal M111 As String,  _
                    ByVal M112 As String,  _
                    ByVal M113 As String,  _
                    ByVal M114 As String,  _
                    ByVal M115 As String,  _
                    ByVal M116 As String,  _
                    ByVal M117 As String,  _
                    ByVal M118 As String,  _
                    ByVal M119 As String,  _
                    ByVal M150 As String,  _
                    ByVal M151 As String,  _
                    ByVal M152 As String,  _
                    ByVal M153 As String,  _
                    ByVal M154 As String,  _
                    ByVal M155 As String,  _
                    ByVal M156 As String,  _
                    ByVal M157 As String,  _
                    ByVal M158 As String,  _
                    ByVal M159 As String,  _
                    ByVal S010 As Single,  _
                    ByVal S020 As Single,  _
                    ByVal S021 As Single,  _
                    ByVal S022 As Single,  _
                    ByVal S023 As Single,  _
                    ByVal S024 As Single,  _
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
                    ByVal A016 As String,  _
                    ByVal A017 As String,  _
                    ByVal A018 As String,  _
                    ByVal A019 As String,  _
                    ByVal A020 As String,  _
                    ByVal I012 As Short,  _
                    ByVal I013 As Short,  _
                    ByVal L011 As Integer,  _
                    ByVal I017 As Short,  _
                    ByVal I018 As Short,  _
                    ByVal I056 As Short,  _
                    ByVal I057 As Short,  _
                    ByVal I058 As Short,  _
                    ByVal I059 As Short,  _
                    ByVal I066 As Short,  _
                    ByVal I067 As Short,  _
                    ByVal I068 As Short,  _
                    ByVal I069 As Short,  _
                    ByVal I070 As Short,  _
                    ByVal I071 As Short,  _
                    ByVal I072 As Short,  _
                    ByVal I073 As Short,  _
                    ByVal I074 As Short,  _
                    ByVal I075 As Short,  _
                    ByVal I076 As Short,  _
                    ByVal I077 As Short,  _
                    ByVal I078 As Short,  _
                    ByVal I079 As Short,  _
                    ByVal I080 As Short,  _
                    ByVal I081 As Short,  _
                    ByVal I082 As Short,  _
                    ByVal I083 As Short,  _
                    ByVal I084 As Short,  _
                    ByVal I085 As Short,  _
                    ByVal I086 As Short,  _
                    ByVal I087 As Short,  _
                    ByVal I088 As Short,  _
                    ByVal I089 As Short,  _
                    ByVal L031 As Integer,  _
                    ByVal L032 As Integer,  _
                    ByVal L033 As Integer,  _
                    ByVal L034 As Integer,  _
                    ByVal L035 As Integer,  _
                    ByVal L036 As Integer,  _
                    ByVal L037 As Integer,  _
                    ByVal L038 As Integer,  _
                    ByVal L039 As Integer,  _
                    ByVal A021 As String,  _
                    ByVal A022 As String,  _
                    ByVal A023 As String,  _
                    ByVal A024 As String,  _
                    ByVal A025 As String,  _
                    ByVal A026 As String,  _
                    ByVal A027 As String,  _
                    ByVal A028 As String,  _
                    ByVal A029 As String,  _
                    ByVal A030 As String,  _
                    ByVal A031 As String,  _
                    ByVal A032 As String,  _
                    ByVal A033 As String,  _
                    ByVal A034 As String,  _
                    ByVal A035 As String,  _
                    ByVal A036 As String,  _
                    ByVal A037 As String,  _
                    ByVal A038 As String,  _
                    ByVal A039 As String,  _
                    ByVal A040 As String,  _
                    ByVal A041 As String,  _
                    ByVal A042 As String,  _
                    ByVal A043 As String,  _
                    ByVal A044 As String,  _
                    ByVal A045 As String,  _
                    ByVal A046 As String,  _
                    ByVal A047 As String,  _
                    ByVal A048 As String,  _
                    ByVal A049 As String) As T031Row
            Dim rowT031Row As T031Row = CType(Me.NewRow,T031Row)
            Dim columnValuesArray() As Object = New Object() {B000, L000, L001, A001, A006, A007, A008, L006, L007, I000, I001, I002, I003, I004, I005, D000, D001, D010, D011, D012, D013, D014, D015, E010, C010, C011, I010, I011, L010, I015, I016, I020, I021, I022, I023, I030, I031, I032, I033, I040, I041, I042, I043, I050, I051, I052, I053, I054, I055, I060, I061, I062, I063, I064, I065, L020, L021, L022, L023, L024, L025, L026, L027, L028, L029, L030, A010, A011, A012, A013, A014, A015, M010, M011, M012, M013, M014, M015, M020, M021, M022, M023, M024, M025, M030, M031, M032, M033, M034, M035, M100, M101, M102, M103, M104, M105, M106, M107, M108, M109, M110, M111, M112, M113, M114, M115, M116, M117, M118, M119, M150, M151, M152, M153, M154, M155, M156, M157, M158, M159, S010, S020, S021, S022, S023, S024, S030, S031, S032, S033, S034, S035, S036, S037, S038, S039, M900, A016, A017, A018, A019, A020, I012, I013, L011, I017, I018, I056, I057, I058, I059, I066, I067, I068, I069, I070, I071, I072, I073, I074, I075, I076, I077, I078, I079, I080, I081, I082, I083, I084, I085, I086, I087, I088, I089, L031, L032, L033, L034, L035, L036, L037, L038, L039, A021, A022, A023, A024, A025, A026, A027, A028, A029, A030, A031, A032, A033, A034, A035, A036, A037, A038, A039, A040, A041, A042, A043, A044, A045, A046, A047, A048, A049}
            rowT031Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT031Row)
            Return rowT031Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByL000L001(ByVal L000 As Integer, ByVal L001 As Integer) As T031Row
            Return CType(Me.Rows.Find(New Object() {L000, L001}),T031Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T031DataTable = CType(MyBase.Clone,T031DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T031DataTable()
        End Function
        
    End Class
    
End Class
