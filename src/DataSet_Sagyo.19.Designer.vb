Option Strict Off
Option Explicit On

Partial Public Class DataSet_Sagyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class U031Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I079() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I079Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I079' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I079Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I080() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I080Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I080' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I080Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I081() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I081Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I081' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I081Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I082() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I082Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I082' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I082Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I083() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I083Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I083' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I083Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I084() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I084Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I084' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I084Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I085() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I085Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I085' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I085Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I086() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I086Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I086' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I086Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I087() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I087Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I087' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I087Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I088() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I088Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I088' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I088Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I089() As Short
            Get
                Try 
                    Return CType(Me(Me.tableU031.I089Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'I089' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.I089Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L020() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L020Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L020' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L021() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L021Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L021' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L021Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L022() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L022Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L022' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L022Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L023() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L023Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L023' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L023Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L024() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L024Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L024' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L024Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L025() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L025Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L025' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L025Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L026() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L026Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L026' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L026Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L027() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L027Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L027' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L027Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L028() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L028Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L028' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L028Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L029() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L029Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L029' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L029Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L030() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L030Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L030' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L031() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L031Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L031' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L031Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L032() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L032Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L032' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L032Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L033() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L033Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L033' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L033Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L034() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L034Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L034' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L034Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L035() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L035Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L035' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L035Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L036() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L036Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L036' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L036Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L037() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L037Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L037' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L037Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L038() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L038Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L038' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L038Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L039() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableU031.L039Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'L039' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.L039Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A010() As String
            Get
                Try 
                    Return CType(Me(Me.tableU031.A010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'A010' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.A010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A011() As String
            Get
                Try 
                    Return CType(Me(Me.tableU031.A011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'A011' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.A011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A012() As String
            Get
                Try 
                    Return CType(Me(Me.tableU031.A012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'A012' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.A012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A013() As String
            Get
                Try 
                    Return CType(Me(Me.tableU031.A013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'A013' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.A013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A014() As String
            Get
                Try 
                    Return CType(Me(Me.tableU031.A014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'A014' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.A014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A015() As String
            Get
                Try 
                    Return CType(Me(Me.tableU031.A015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'A015' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.A015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A016() As String
            Get
                Try 
                    Return CType(Me(Me.tableU031.A016Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'A016' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.A016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A017() As String
            Get
                Try 
                    Return CType(Me(Me.tableU031.A017Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'A017' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.A017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A018() As String
            Get
                Try 
                    Return CType(Me(Me.tableU031.A018Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'A018' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.A018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A019() As String
            Get
                Try 
                    Return CType(Me(Me.tableU031.A019Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'U031' にある列 'A019' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableU031.A019Column) = value
            End Set
        End Property
        
    End Class
    
End Class
