Option Strict Off
Option Explicit On

Namespace DataSet_SagyoTableAdapters
    
    '''<summary>
    '''U030 に対するアダプターを表します
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class U030TableAdapter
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
            tableMapping.DataSetTable = "U030"
            tableMapping.ColumnMappings.Add("B000", "B000")
            tableMapping.ColumnMappings.Add("L000", "L000")
            tableMapping.ColumnMappings.Add("L001", "L001")
            tableMapping.ColumnMappings.Add("A008", "A008")
            tableMapping.ColumnMappings.Add("I000", "I000")
            tableMapping.ColumnMappings.Add("A010", "A010")
            tableMapping.ColumnMappings.Add("A011", "A011")
            tableMapping.ColumnMappings.Add("A012", "A012")
            tableMapping.ColumnMappings.Add("A013", "A013")
            tableMapping.ColumnMappings.Add("A015", "A015")
            tableMapping.ColumnMappings.Add("A016", "A016")
            tableMapping.ColumnMappings.Add("A017", "A017")
            tableMapping.ColumnMappings.Add("A020", "A020")
            tableMapping.ColumnMappings.Add("A021", "A021")
            tableMapping.ColumnMappings.Add("A022", "A022")
            tableMapping.ColumnMappings.Add("A023", "A023")
            tableMapping.ColumnMappings.Add("A024", "A024")
            tableMapping.ColumnMappings.Add("A025", "A025")
            tableMapping.ColumnMappings.Add("A026", "A026")
            tableMapping.ColumnMappings.Add("A027", "A027")
            tableMapping.ColumnMappings.Add("A028", "A028")
            tableMapping.ColumnMappings.Add("A029", "A029")
            tableMapping.ColumnMappings.Add("A030", "A030")
            tableMapping.ColumnMappings.Add("A031", "A031")
            tableMapping.ColumnMappings.Add("A032", "A032")
            tableMapping.ColumnMappings.Add("A033", "A033")
            tableMapping.ColumnMappings.Add("A034", "A034")
            tableMapping.ColumnMappings.Add("A035", "A035")
            tableMapping.ColumnMappings.Add("C010", "C010")
            tableMapping.ColumnMappings.Add("C011", "C011")
            tableMapping.ColumnMappings.Add("C012", "C012")
            tableMapping.ColumnMappings.Add("C013", "C013")
            tableMapping.ColumnMappings.Add("C014", "C014")
            tableMapping.ColumnMappings.Add("C015", "C015")
            tableMapping.ColumnMappings.Add("D010", "D010")
            tableMapping.ColumnMappings.Add("D011", "D011")
            tableMapping.ColumnMappings.Add("D012", "D012")
            tableMapping.ColumnMappings.Add("D013", "D013")
            tableMapping.ColumnMappings.Add("D014", "D014")
            tableMapping.ColumnMappings.Add("D015", "D015")
            tableMapping.ColumnMappings.Add("D016", "D016")
            tableMapping.ColumnMappings.Add("D017", "D017")
            tableMapping.ColumnMappings.Add("D018", "D018")
            tableMapping.ColumnMappings.Add("D019", "D019")
            tableMapping.ColumnMappings.Add("D020", "D020")
            tableMapping.ColumnMappings.Add("E010", "E010")
            tableMapping.ColumnMappings.Add("I010", "I010")
            tableMapping.ColumnMappings.Add("I011", "I011")
            tableMapping.ColumnMappings.Add("I012", "I012")
            tableMapping.ColumnMappings.Add("I013", "I013")
            tableMapping.ColumnMappings.Add("I014", "I014")
            tableMapping.ColumnMappings.Add("I015", "I015")
            tableMapping.ColumnMappings.Add("L010", "L010")
            tableMapping.ColumnMappings.Add("L011", "L011")
            tableMapping.ColumnMappings.Add("L012", "L012")
            tableMapping.ColumnMappings.Add("L013", "L013")
            tableMapping.ColumnMappings.Add("L014", "L014")
            tableMapping.ColumnMappings.Add("L015", "L015")
            tableMapping.ColumnMappings.Add("L020", "L020")
            tableMapping.ColumnMappings.Add("L021", "L021")
            tableMapping.ColumnMappings.Add("L022", "L022")
            tableMapping.ColumnMappings.Add("L023", "L023")
            tableMapping.ColumnMappings.Add("L024", "L024")
            tableMapping.ColumnMappings.Add("L025", "L025")
            tableMapping.ColumnMappings.Add("M010", "M010")
            tableMapping.ColumnMappings.Add("M011", "M011")
            tableMapping.ColumnMappings.Add("M012", "M012")
            tableMapping.ColumnMappings.Add("M013", "M013")
            tableMapping.ColumnMappings.Add("M014", "M014")
            tableMapping.ColumnMappings.Add("M015", "M015")
            tableMapping.ColumnMappings.Add("Y010", "Y010")
            tableMapping.ColumnMappings.Add("Y011", "Y011")
            tableMapping.ColumnMappings.Add("Y012", "Y012")
            tableMapping.ColumnMappings.Add("Y013", "Y013")
            tableMapping.ColumnMappings.Add("M900", "M900")
            tableMapping.ColumnMappings.Add("I016", "I016")
            tableMapping.ColumnMappings.Add("I017", "I017")
            tableMapping.ColumnMappings.Add("I018", "I018")
            tableMapping.ColumnMappings.Add("I019", "I019")
            tableMapping.ColumnMappings.Add("L026", "L026")
            tableMapping.ColumnMappings.Add("L027", "L027")
            tableMapping.ColumnMappings.Add("L028", "L028")
            tableMapping.ColumnMappings.Add("L029", "L029")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.DORVEVIA.Sentaku.My.MySettings.Default.Ct作業ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT B000, L000, L001, A008, I000, A010, A011, A012, A013, A015, A016, A017, A"& _ 
                "020, A021, A022, A023, A024, A025, A026, A027, A028, A029, A030, A031, A032, A03"& _ 
                "3, A034, A035, C010, C011, C012, C013, C014, C015, D010, D011, D012, D013, D014,"& _ 
                " D015, D016, D017, D018, D019, D020, E010, I010, I011, I012, I013, I014, I015, L"& _ 
                "010, L011, L012, L013, L014, L015, L020, L021, L022, L023, L024, L025, M010, M01"& _ 
                "1, M012, M013, M014, M015, Y010, Y011, Y012, Y013, M900, I016, I017, I018, I019,"& _ 
                " L026, L027, L028, L029 FROM U030 WHERE (L000 = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("L000", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "L000", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_SekkeisyoID(ByVal dataTable As DataSet_Sagyo.U030DataTable, ByVal L000 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(L000,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
End Namespace
