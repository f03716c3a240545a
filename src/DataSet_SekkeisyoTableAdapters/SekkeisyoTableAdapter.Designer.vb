Option Strict Off
Option Explicit On

Namespace DataSet_SekkeisyoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigne"& _ 
        "r, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class SekkeisyoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Sekkeisyo"
            tableMapping.ColumnMappings.Add("L000", "L000")
            tableMapping.ColumnMappings.Add("L001", "L001")
            tableMapping.ColumnMappings.Add("L002", "L002")
            tableMapping.ColumnMappings.Add("L004", "L004")
            tableMapping.ColumnMappings.Add("A000", "A000")
            tableMapping.ColumnMappings.Add("A001", "A001")
            tableMapping.ColumnMappings.Add("A004", "A004")
            tableMapping.ColumnMappings.Add("A011", "A011")
            tableMapping.ColumnMappings.Add("A012", "A012")
            tableMapping.ColumnMappings.Add("A016", "A016")
            tableMapping.ColumnMappings.Add("C010", "C010")
            tableMapping.ColumnMappings.Add("C011", "C011")
            tableMapping.ColumnMappings.Add("C012", "C012")
            tableMapping.ColumnMappings.Add("C013", "C013")
            tableMapping.ColumnMappings.Add("M900", "M900")
            tableMapping.ColumnMappings.Add("B000", "B000")
            tableMapping.ColumnMappings.Add("A006", "A006")
            tableMapping.ColumnMappings.Add("A013", "A013")
            tableMapping.ColumnMappings.Add("A014", "A014")
            tableMapping.ColumnMappings.Add("L005", "L005")
            tableMapping.ColumnMappings.Add("M032", "M032")
            tableMapping.ColumnMappings.Add("A003", "A003")
            tableMapping.ColumnMappings.Add("A052", "A052")
            tableMapping.ColumnMappings.Add("D000", "D000")
            tableMapping.ColumnMappings.Add("I020", "I020")
            tableMapping.ColumnMappings.Add("I024", "I024")
            tableMapping.ColumnMappings.Add("I025", "I025")
            tableMapping.ColumnMappings.Add("I026", "I026")
            tableMapping.ColumnMappings.Add("M033", "M033")
            tableMapping.ColumnMappings.Add("I033", "I033")
            tableMapping.ColumnMappings.Add("I034", "I034")
            tableMapping.ColumnMappings.Add("I035", "I035")
            tableMapping.ColumnMappings.Add("I045", "I045")
            tableMapping.ColumnMappings.Add("A051", "A051")
            tableMapping.ColumnMappings.Add("I053", "I053")
            tableMapping.ColumnMappings.Add("I054", "I054")
            tableMapping.ColumnMappings.Add("A010", "A010")
            tableMapping.ColumnMappings.Add("A015", "A015")
            tableMapping.ColumnMappings.Add("C014", "C014")
            tableMapping.ColumnMappings.Add("M010", "M010")
            tableMapping.ColumnMappings.Add("M011", "M011")
            tableMapping.ColumnMappings.Add("M013", "M013")
            tableMapping.ColumnMappings.Add("M014", "M014")
            tableMapping.ColumnMappings.Add("A040", "A040")
            tableMapping.ColumnMappings.Add("C015", "C015")
            tableMapping.ColumnMappings.Add("I011", "I011")
            tableMapping.ColumnMappings.Add("A053", "A053")
            tableMapping.ColumnMappings.Add("C033", "C033")
            tableMapping.ColumnMappings.Add("C034", "C034")
            tableMapping.ColumnMappings.Add("I048", "I048")
            tableMapping.ColumnMappings.Add("S038", "S038")
            tableMapping.ColumnMappings.Add("L003", "L003")
            tableMapping.ColumnMappings.Add("I000", "I000")
            tableMapping.ColumnMappings.Add("I001", "I001")
            tableMapping.ColumnMappings.Add("I015", "I015")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.DORVEVIA.Sentaku.My.MySettings.Default.Ct設計書ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT            T040.B000, T040.L000, T040.L001, T040.L002, T000.L004, T040.A000"& _ 
                ", T040.A001, T040.A004, T040.A006, T040.A011, T040.A012, T040.A013, T040.A014, T0"& _ 
                "40.A016, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        T040.C010, T040.C011, T040."& _ 
                "C012, T040.C013, T040.M900, T000.L005, T040.M032, T040.A003, T040.A052, T040.D000"& _ 
                ", T040.I020, T040.I024, T040.I025, T040.I026, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "      T040.M033, T040.I033, T040.I034, T040.I035, T040.I045, T040.A051, T040.I053, T"& _ 
                "040.I054, T040.A010, T040.A015, T040.C014, T040.M010, T040.M011, T040.M013, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "      T040.M014, T040.A040, T040.C015, T040.I011, T040.A053, T040.C033, T040.C034,"& _ 
                " T040.I048, T040.S038, T000.L003, T040.I000, T040.I001, T040.I015"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM              (T000 INNER "& _ 
                "JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        T040 ON T000.L000 = T040.L000 AND T0"& _ 
                "00.L001 = T040.L001 AND T000.L002 = T040.L002)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE             (T"& _ 
                "040.L000 = ?) AND (T040.L001 = ?) AND (T040.L002 <> 30)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("L000", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "L000", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("L001", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "L001", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_SekkeisyoID_SekisanNo(ByVal dataTable As DataSet_Sekkeisyo.SekkeisyoDataTable, ByVal L000 As Global.System.Nullable(Of Integer), ByVal L001 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (L000.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(L000.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (L001.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(L001.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
