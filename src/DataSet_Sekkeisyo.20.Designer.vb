Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Partial Public Class DataSet_Sekkeisyo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T031Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I060() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT031.I060Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'I060' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.I060Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I061() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT031.I061Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'I061' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.I061Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I062() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT031.I062Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'I062' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.I062Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I063() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT031.I063Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'I063' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.I063Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I064() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT031.I064Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'I064' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.I064Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I065() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT031.I065Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'I065' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.I065Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L020() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L020Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L020' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L021() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L021Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L021' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L021Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L022() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L022Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L022' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L022Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L023() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L023Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L023' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L023Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L024() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L024Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L024' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L024Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L025() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L025Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L025' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L025Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L026() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L026Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L026' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L026Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L027() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L027Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L027' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L027Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L028() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L028Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L028' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L028Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L029() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L029Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L029' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L029Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property L030() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT031.L030Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'L030' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.L030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A010() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.A010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'A010' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.A010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A011() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.A011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'A011' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.A011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A012() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.A012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'A012' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.A012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A013() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.A013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'A013' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.A013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A014() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.A014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'A014' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.A014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A015() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.A015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'A015' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.A015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M010() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M010' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M011() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M011' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M012() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M012Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M012' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M013() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M013Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M013' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M014() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M014' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M015() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M015' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M020() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M020Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M020' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M021() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M021Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M021' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M021Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M022() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M022Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M022' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M022Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M023() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M023Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M023' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M023Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M024() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M024Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M024' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M024Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M025() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M025Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M025' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M025Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M030() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M030Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M030' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M031() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M031Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M031' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M031Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M032() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M032Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M032' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M032Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M033() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M033Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M033' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M033Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M034() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M034Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M034' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M034Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M035() As String
            Get
                Try 
                    Return CType(Me(Me.tableT031.M035Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T031' にある列 'M035' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT031.M035Column) = value
            End Set
        End Property
        
    End Class
    
End Class
