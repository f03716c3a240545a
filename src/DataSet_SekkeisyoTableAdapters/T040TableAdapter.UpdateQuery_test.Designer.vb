Option Strict Off
Option Explicit On

Namespace DataSet_SekkeisyoTableAdapters
    
    Partial Public Class T040TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_test( _
                    ByVal B000 As Global.System.Nullable(Of Byte),  _
                    ByVal L000 As Integer,  _
                    ByVal L001 As Integer,  _
                    ByVal L002 As Integer,  _
                    ByVal L005 As Global.System.Nullable(Of Integer),  _
                    ByVal D000 As Global.System.Nullable(Of Date),  _
                    ByVal I000 As Global.System.Nullable(Of Short),  _
                    ByVal I001 As Global.System.Nullable(Of Short),  _
                    ByVal I002 As Global.System.Nullable(Of Short),  _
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
                    ByVal D010 As Global.System.Nullable(Of Date),  _
                    ByVal D011 As Global.System.Nullable(Of Date),  _
                    ByVal D012 As Global.System.Nullable(Of Date),  _
                    ByVal D013 As Global.System.Nullable(Of Date),  _
                    ByVal C010 As Global.System.Nullable(Of Decimal),  _
                    ByVal C011 As Global.System.Nullable(Of Decimal),  _
                    ByVal C012 As Global.System.Nullable(Of Decimal),  _
                    ByVal C013 As Global.System.Nullable(Of Decimal),  _
                    ByVal C014 As Global.System.Nullable(Of Decimal),  _
                    ByVal C015 As Global.System.Nullable(Of Decimal),  _
                    ByVal O010 As Global.System.Nullable(Of Decimal),  _
                    ByVal C020 As Global.System.Nullable(Of Decimal),  _
                    ByVal C030 As Global.System.Nullable(Of Decimal),  _
                    ByVal C031 As Global.System.Nullable(Of Decimal),  _
                    ByVal C032 As Global.System.Nullable(Of Decimal),  _
                    ByVal C033 As Global.System.Nullable(Of Decimal),  _
                    ByVal C034 As Global.System.Nullable(Of Decimal),  _
                    ByVal C035 As Global.System.Nullable(Of Decimal),  _
                    ByVal O030 As Global.System.Nullable(Of Decimal),  _
                    ByVal O031 As Global.System.Nullable(Of Decimal),  _
                    ByVal O035 As Global.System.Nullable(Of Decimal),  _
                    ByVal I010 As Global.System.Nullable(Of Short),  _
                    ByVal I011 As Global.System.Nullable(Of Short),  _
                    ByVal I012 As Global.System.Nullable(Of Short),  _
                    ByVal I013 As Global.System.Nullable(Of Short),  _
                    ByVal I014 As Global.System.Nullable(Of Short),  _
                    ByVal I015 As Global.System.Nullable(Of Short),  _
                    ByVal M010 As String,  _
                    ByVal M011 As String,  _
                    ByVal M012 As String,  _
                    ByVal M013 As String,  _
                    ByVal M014 As String,  _
                    ByVal M015 As String,  _
                    ByVal I020 As Global.System.Nullable(Of Short),  _
                    ByVal I021 As Global.System.Nullable(Of Short),  _
                    ByVal I022 As Global.System.Nullable(Of Short),  _
                    ByVal I023 As Global.System.Nullable(Of Short),  _
                    ByVal I024 As Global.System.Nullable(Of Short),  _
                    ByVal I025 As Global.System.Nullable(Of Short),  _
                    ByVal I026 As Global.System.Nullable(Of Short),  _
                    ByVal I027 As Global.System.Nullable(Of Short),  _
                    ByVal I028 As Global.System.Nullable(Of Short),  _
                    ByVal A020 As String,  _
                    ByVal C040 As Global.System.Nullable(Of Decimal),  _
                    ByVal O040 As Global.System.Nullable(Of Decimal),  _
                    ByVal M100 As String,  _
                    ByVal M150 As String,  _
                    ByVal A030 As String,  _
                    ByVal I030 As Global.System.Nullable(Of Short),  _
                    ByVal I031 As Global.System.Nullable(Of Short),  _
                    ByVal I032 As Global.System.Nullable(Of Integer),  _
                    ByVal M030 As String,  _
                    ByVal M031 As String,  _
                    ByVal M032 As String,  _
                    ByVal M033 As String,  _
                    ByVal M034 As String,  _
                    ByVal I033 As Global.System.Nullable(Of Short),  _
                    ByVal I034 As Global.System.Nullable(Of Short),  _
                    ByVal I035 As Global.System.Nullable(Of Short),  _
                    ByVal A040 As String,  _
                    ByVal I040 As Global.System.Nullable(Of Short),  _
                    ByVal I041 As Global.System.Nullable(Of Short),  _
                    ByVal I042 As Global.System.Nullable(Of Short),  _
                    ByVal I043 As Global.System.Nullable(Of Short),  _
                    ByVal I044 As Global.System.Nullable(Of Short),  _
                    ByVal I045 As Global.System.Nullable(Of Short),  _
                    ByVal A050 As String,  _
                    ByVal A051 As String,  _
                    ByVal A052 As String,  _
                    ByVal A053 As String,  _
                    ByVal C050 As Global.System.Nullable(Of Decimal),  _
                    ByVal C051 As Global.System.Nullable(Of Decimal),  _
                    ByVal C052 As Global.System.Nullable(Of Decimal),  _
                    ByVal C053 As Global.System.Nullable(Of Decimal),  _
                    ByVal I050 As Global.System.Nullable(Of Short),  _
                    ByVal I051 As Global.System.Nullable(Of Short),  _
                    ByVal I052 As Global.System.Nullable(Of Short),  _
                    ByVal I053 As Global.System.Nullable(Of Short),  _
                    ByVal I054 As Global.System.Nullable(Of Short),  _
                    ByVal I055 As Global.System.Nullable(Of Short),  _
                    ByVal S010 As Global.System.Nullable(Of Decimal),  _
                    ByVal S030 As Global.System.Nullable(Of Decimal),  _
                    ByVal S031 As Global.System.Nullable(Of Decimal),  _
                    ByVal S032 As Global.System.Nullable(Of Decimal),  _
                    ByVal S033 As Global.System.Nullable(Of Decimal),  _
                    ByVal S034 As Global.System.Nullable(Of Decimal),  _
                    ByVal S035 As Global.System.Nullable(Of Decimal),  _
                    ByVal S036 As Global.System.Nullable(Of Decimal),  _
                    ByVal S037 As Global.System.Nullable(Of Decimal),  _
                    ByVal S038 As Global.System.Nullable(Of Decimal),  _
                    ByVal S039 As Global.System.Nullable(Of Decimal),  _
                    ByVal M900 As String,  _
                    ByVal A018 As String,  _
                    ByVal A019 As String,  _
                    ByVal C060 As Global.System.Nullable(Of Decimal),  _
                    ByVal C061 As Global.System.Nullable(Of Decimal),  _
                    ByVal C062 As Global.System.Nullable(Of Decimal),  _
                    ByVal C063 As Global.System.Nullable(Of Decimal),  _
                    ByVal C064 As Global.System.Nullable(Of Decimal),  _
                    ByVal C065 As Global.System.Nullable(Of Decimal),  _
                    ByVal A010 As String,  _
                    ByVal A011 As String,  _
                    ByVal A012 As String,  _
                    ByVal A015 As String,  _
                    ByVal I046 As Global.System.Nullable(Of Short),  _
                    ByVal Original_B000 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_B0001 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_L000 As Integer,  _
                    ByVal Original_L001 As Integer,  _
                    ByVal Original_L002 As Integer,  _
                    ByVal Original_L005 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_L0051 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_D000 As Global.System.Nullable(Of Date),  _
                    ByVal Original_D0001 As Global.System.Nullable(Of Date),  _
                    ByVal Original_I000 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0001 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I001 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0011 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I002 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0021 As Global.System.Nullable(Of Short),  _
                    ByVal Original_A000 As String,  _
                    ByVal Original_A0001 As String,  _
                    ByVal Original_A001 As String,  _
                    ByVal Original_A0011 As String,  _
                    ByVal Original_A003 As String,  _
                    ByVal Original_A0031 As String,  _
                    ByVal Original_A004 As String,  _
                    ByVal Original_A0041 As String,  _
                    ByVal Original_A006 As String,  _
                    ByVal Original_A0061 As String,  _
                    ByVal Original_A007 As String,  _
                    ByVal Original_A0071 As String,  _
                    ByVal Original_A008 As String,  _
                    ByVal Original_A0081 As String,  _
                    ByVal Original_A013 As String,  _
                    ByVal Original_A0131 As String,  _
                    ByVal Original_A014 As String,  _
                    ByVal Original_A0141 As String,  _
                    ByVal Original_A016 As String,  _
                    ByVal Original_A0161 As String,  _
                    ByVal Original_A017 As String,  _
                    ByVal Original_A0171 As String,  _
                    ByVal Original_D010 As Global.System.Nullable(Of Date),  _
                    ByVal Original_D0101 As Global.System.Nullable(Of Date),  _
                    ByVal Original_D011 As Global.System.Nullable(Of Date),  _
                    ByVal Original_D0111 As Global.System.Nullable(Of Date),  _
                    ByVal Original_D012 As Global.System.Nullable(Of Date),  _
                    ByVal Original_D0121 As Global.System.Nullable(Of Date),  _
                    ByVal Original_D013 As Global.System.Nullable(Of Date),  _
                    ByVal Original_D0131 As Global.System.Nullable(Of Date),  _
                    ByVal Original_C010 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0101 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C011 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0111 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C012 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0121 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C013 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0131 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C014 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0141 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C015 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0151 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_O010 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_O0101 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C020 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0201 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C030 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0301 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C031 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0311 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C032 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0321 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C033 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0331 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C034 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0341 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C035 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0351 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_O030 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_O0301 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_O031 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_O0311 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_O035 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_O0351 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_I010 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0101 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I011 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0111 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I012 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0121 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I013 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0131 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I014 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0141 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I015 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0151 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I020 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0201 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I021 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0211 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I022 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0221 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I023 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0231 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I024 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0241 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I025 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0251 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I026 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0261 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I027 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0271 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I028 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0281 As Global.System.Nullable(Of Short),  _
                    ByVal Original_A020 As String,  _
                    ByVal Original_A0201 As String,  _
                    ByVal Original_C040 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0401 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_O040 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_O0401 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_A030 As String,  _
                    ByVal Original_A0301 As String,  _
                    ByVal Original_I030 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0301 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I031 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0311 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I032 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_I0321 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_I033 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0331 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I034 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0341 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I035 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0351 As Global.System.Nullable(Of Short),  _
                    ByVal Original_A040 As String,  _
                    ByVal Original_A0401 As String,  _
                    ByVal Original_I040 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0401 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I041 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0411 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I042 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0421 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I043 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0431 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I044 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0441 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I045 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0451 As Global.System.Nullable(Of Short),  _
                    ByVal Original_A050 As String,  _
                    ByVal Original_A0501 As String,  _
                    ByVal Original_A051 As String,  _
                    ByVal Original_A0511 As String,  _
                    ByVal Original_A052 As String,  _
                    ByVal Original_A0521 As String,  _
                    ByVal Original_A053 As String,  _
                    ByVal Original_A0531 As String,  _
                    ByVal Original_C050 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0501 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C051 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0511 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C052 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0521 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C053 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0531 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_I050 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0501 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I051 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0511 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I052 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0521 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I053 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0531 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I054 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0541 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I055 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0551 As Global.System.Nullable(Of Short),  _
                    ByVal Original_S010 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0101 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S030 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0301 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S031 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0311 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S032 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0321 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S033 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0331 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S034 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0341 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S035 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0351 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S036 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0361 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S037 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0371 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S038 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0381 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S039 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_S0391 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_A018 As String,  _
                    ByVal Original_A0181 As String,  _
                    ByVal Original_A019 As String,  _
                    ByVal Original_A0191 As String,  _
                    ByVal Original_C060 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0601 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C061 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0611 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C062 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0621 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C063 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0631 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C064 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0641 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C065 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_C0651 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_A010 As String,  _
                    ByVal Original_A0101 As String,  _
                    ByVal Original_A011 As String,  _
                    ByVal Original_A0111 As String,  _
                    ByVal Original_A012 As String,  _
                    ByVal Original_A0121 As String,  _
                    ByVal Original_A015 As String,  _
                    ByVal Original_A0151 As String,  _
                    ByVal Original_I046 As Global.System.Nullable(Of Short),  _
                    ByVal Original_I0461 As Global.System.Nullable(Of Short)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            If (B000.HasValue = true) Then
                command.Parameters(0).Value = CType(B000.Value,Byte)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(L000,Integer)
            command.Parameters(2).Value = CType(L001,Integer)
            command.Parameters(3).Value = CType(L002,Integer)
            If (L005.HasValue = true) Then
                command.Parameters(4).Value = CType(L005.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (D000.HasValue = true) Then
                command.Parameters(5).Value = CType(D000.Value,Date)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (I000.HasValue = true) Then
                command.Parameters(6).Value = CType(I000.Value,Short)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (I001.HasValue = true) Then
                command.Parameters(7).Value = CType(I001.Value,Short)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (I002.HasValue = true) Then
                command.Parameters(8).Value = CType(I002.Value,Short)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (A000 Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(A000,String)
            End If
            If (A001 Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(A001,String)
            End If
            If (A003 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(A003,String)
            End If
            If (A004 Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(A004,String)
            End If
            If (A006 Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(A006,String)
            End If
            If (A007 Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(A007,String)
            End If
            If (A008 Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(A008,String)
            End If
            If (A013 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(A013,String)
            End If
            If (A014 Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(A014,String)
            End If
            If (A016 Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(A016,String)
            End If
            If (A017 Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(A017,String)
            End If
            If (D010.HasValue = true) Then
                command.Parameters(20).Value = CType(D010.Value,Date)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (D011.HasValue = true) Then
                command.Parameters(21).Value = CType(D011.Value,Date)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (D012.HasValue = true) Then
                command.Parameters(22).Value = CType(D012.Value,Date)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (D013.HasValue = true) Then
                command.Parameters(23).Value = CType(D013.Value,Date)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (C010.HasValue = true) Then
                command.Parameters(24).Value = CType(C010.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (C011.HasValue = true) Then
                command.Parameters(25).Value = CType(C011.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (C012.HasValue = true) Then
                command.Parameters(26).Value = CType(C012.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (C013.HasValue = true) Then
                command.Parameters(27).Value = CType(C013.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (C014.HasValue = true) Then
                command.Parameters(28).Value = CType(C014.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (C015.HasValue = true) Then
                command.Parameters(29).Value = CType(C015.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (O010.HasValue = true) Then
                command.Parameters(30).Value = CType(O010.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (C020.HasValue = true) Then
                command.Parameters(31).Value = CType(C020.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (C030.HasValue = true) Then
                command.Parameters(32).Value = CType(C030.Value,Decimal)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (C031.HasValue = true) Then
                command.Parameters(33).Value = CType(C031.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (C032.HasValue = true) Then
                command.Parameters(34).Value = CType(C032.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (C033.HasValue = true) Then
                command.Parameters(35).Value = CType(C033.Value,Decimal)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (C034.HasValue = true) Then
                command.Parameters(36).Value = CType(C034.Value,Decimal)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (C035.HasValue = true) Then
                command.Parameters(37).Value = CType(C035.Value,Decimal)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (O030.HasValue = true) Then
                command.Parameters(38).Value = CType(O030.Value,Decimal)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (O031.HasValue = true) Then
                command.Parameters(39).Value = CType(O031.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (O035.HasValue = true) Then
                command.Parameters(40).Value = CType(O035.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (I010.HasValue = true) Then
                command.Parameters(41).Value = CType(I010.Value,Short)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (I011.HasValue = true) Then
                command.Parameters(42).Value = CType(I011.Value,Short)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (I012.HasValue = true) Then
                command.Parameters(43).Value = CType(I012.Value,Short)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (I013.HasValue = true) Then
                command.Parameters(44).Value = CType(I013.Value,Short)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (I014.HasValue = true) Then
                command.Parameters(45).Value = CType(I014.Value,Short)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (I015.HasValue = true) Then
                command.Parameters(46).Value = CType(I015.Value,Short)
            Else
                command.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (M010 Is Nothing) Then
                command.Parameters(47).Value = Global.System.DBNull.Value
            Else
                command.Parameters(47).Value = CType(M010,String)
            End If
            If (M011 Is Nothing) Then
                command.Parameters(48).Value = Global.System.DBNull.Value
            Else
                command.Parameters(48).Value = CType(M011,String)
            End If
            If (M012 Is Nothing) Then
                command.Parameters(49).Value = Global.System.DBNull.Value
            Else
                command.Parameters(49).Value = CType(M012,String)
            End If
            If (M013 Is Nothing) Then
                command.Parameters(50).Value = Global.System.DBNull.Value
            Else
                command.Parameters(50).Value = CType(M013,String)
            End If
            If (M014 Is Nothing) Then
                command.Parameters(51).Value = Global.System.DBNull.Value
            Else
                command.Parameters(51).Value = CType(M014,String)
            End If
            If (M015 Is Nothing) Then
                command.Parameters(52).Value = Global.System.DBNull.Value
            Else
                command.Parameters(52).Value = CType(M015,String)
            End If
            If (I020.HasValue = true) Then
                command.Parameters(53).Value = CType(I020.Value,Short)
            Else
                command.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (I021.HasValue = true) Then
                command.Parameters(54).Value = CType(I021.Value,Short)
            Else
                command.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (I022.HasValue = true) Then
                command.Parameters(55).Value = CType(I022.Value,Short)
            Else
                command.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (I023.HasValue = true) Then
                command.Parameters(56).Value = CType(I023.Value,Short)
            Else
                command.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (I024.HasValue = true) Then
                command.Parameters(57).Value = CType(I024.Value,Short)
            Else
                command.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (I025.HasValue = true) Then
                command.Parameters(58).Value = CType(I025.Value,Short)
            Else
                command.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (I026.HasValue = true) Then
                command.Parameters(59).Value = CType(I026.Value,Short)
            Else
                command.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (I027.HasValue = true) Then
                command.Parameters(60).Value = CType(I027.Value,Short)
            Else
                command.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (I028.HasValue = true) Then
                command.Parameters(61).Value = CType(I028.Value,Short)
            Else
                command.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (A020 Is Nothing) Then
                command.Parameters(62).Value = Global.System.DBNull.Value
            Else
                command.Parameters(62).Value = CType(A020,String)
            End If
            If (C040.HasValue = true) Then
                command.Parameters(63).Value = CType(C040.Value,Decimal)
            Else
                command.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (O040.HasValue = true) Then
                command.Parameters(64).Value = CType(O040.Value,Decimal)
            Else
                command.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (M100 Is Nothing) Then
                command.Parameters(65).Value = Global.System.DBNull.Value
            Else
                command.Parameters(65).Value = CType(M100,String)
            End If
            If (M150 Is Nothing) Then
                command.Parameters(66).Value = Global.System.DBNull.Value
            Else
                command.Parameters(66).Value = CType(M150,String)
            End If
            If (A030 Is Nothing) Then
                command.Parameters(67).Value = Global.System.DBNull.Value
            Else
                command.Parameters(67).Value = CType(A030,String)
            End If
            If (I030.HasValue = true) Then
                command.Parameters(68).Value = CType(I030.Value,Short)
            Else
                command.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (I031.HasValue = true) Then
                command.Parameters(69).Value = CType(I031.Value,Short)
            Else
                command.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (I032.HasValue = true) Then
                command.Parameters(70).Value = CType(I032.Value,Integer)
            Else
                command.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (M030 Is Nothing) Then
                command.Parameters(71).Value = Global.System.DBNull.Value
            Else
                command.Parameters(71).Value = CType(M030,String)
            End If
            If (M031 Is Nothing) Then
                command.Parameters(72).Value = Global.System.DBNull.Value
            Else
                command.Parameters(72).Value = CType(M031,String)
            End If
            If (M032 Is Nothing) Then
                command.Parameters(73).Value = Global.System.DBNull.Value
            Else
                command.Parameters(73).Value = CType(M032,String)
            End If
            If (M033 Is Nothing) Then
                command.Parameters(74).Value = Global.System.DBNull.Value
            Else
                command.Parameters(74).Value = CType(M033,String)
            End If
            If (M034 Is Nothing) Then
                command.Parameters(75).Value = Global.System.DBNull.Value
            Else
                command.Parameters(75).Value = CType(M034,String)
            End If
            If (I033.HasValue = true) Then
                command.Parameters(76).Value = CType(I033.Value,Short)
            Else
                command.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (I034.HasValue = true) Then
                command.Parameters(77).Value = CType(I034.Value,Short)
            Else
                command.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (I035.HasValue = true) Then
                command.Parameters(78).Value = CType(I035.Value,Short)
            Else
                command.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (A040 Is Nothing) Then
                command.Parameters(79).Value = Global.System.DBNull.Value
            Else
                command.Parameters(79).Value = CType(A040,String)
            End If
            If (I040.HasValue = true) Then
                command.Parameters(80).Value = CType(I040.Value,Short)
            Else
                command.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (I041.HasValue = true) Then
                command.Parameters(81).Value = CType(I041.Value,Short)
            Else
                command.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (I042.HasValue = true) Then
                command.Parameters(82).Value = CType(I042.Value,Short)
            Else
                command.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (I043.HasValue = true) Then
                command.Parameters(83).Value = CType(I043.Value,Short)
            Else
                command.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (I044.HasValue = true) Then
                command.Parameters(84).Value = CType(I044.Value,Short)
            Else
                command.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (I045.HasValue = true) Then
                command.Parameters(85).Value = CType(I045.Value,Short)
            Else
                command.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (A050 Is Nothing) Then
                command.Parameters(86).Value = Global.System.DBNull.Value
            Else
                command.Parameters(86).Value = CType(A050,String)
            End If
            If (A051 Is Nothing) Then
                command.Parameters(87).Value = Global.System.DBNull.Value
            Else
                command.Parameters(87).Value = CType(A051,String)
            End If
            If (A052 Is Nothing) Then
                command.Parameters(88).Value = Global.System.DBNull.Value
            Else
                command.Parameters(88).Value = CType(A052,String)
            End If
            If (A053 Is Nothing) Then
                command.Parameters(89).Value = Global.System.DBNull.Value
            Else
                command.Parameters(89).Value = CType(A053,String)
            End If
            If (C050.HasValue = true) Then
                command.Parameters(90).Value = CType(C050.Value,Decimal)
            Else
                command.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (C051.HasValue = true) Then
                command.Parameters(91).Value = CType(C051.Value,Decimal)
            Else
                command.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (C052.HasValue = true) Then
                command.Parameters(92).Value = CType(C052.Value,Decimal)
            Else
                command.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (C053.HasValue = true) Then
                command.Parameters(93).Value = CType(C053.Value,Decimal)
            Else
                command.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (I050.HasValue = true) Then
                command.Parameters(94).Value = CType(I050.Value,Short)
            Else
                command.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (I051.HasValue = true) Then
                command.Parameters(95).Value = CType(I051.Value,Short)
            Else
                command.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (I052.HasValue = true) Then
                command.Parameters(96).Value = CType(I052.Value,Short)
            Else
                command.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (I053.HasValue = true) Then
                command.Parameters(97).Value = CType(I053.Value,Short)
            Else
                command.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (I054.HasValue = true) Then
                command.Parameters(98).Value = CType(I054.Value,Short)
            Else
                command.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (I055.HasValue = true) Then
                command.Parameters(99).Value = CType(I055.Value,Short)
            Else
                command.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (S010.HasValue = true) Then
                command.Parameters(100).Value = CType(S010.Value,Decimal)
            Else
                command.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (S030.HasValue = true) Then
                command.Parameters(101).Value = CType(S030.Value,Decimal)
            Else
                command.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (S031.HasValue = true) Then
                command.Parameters(102).Value = CType(S031.Value,Decimal)
            Else
                command.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (S032.HasValue = true) Then
                command.Parameters(103).Value = CType(S032.Value,Decimal)
            Else
                command.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (S033.HasValue = true) Then
                command.Parameters(104).Value = CType(S033.Value,Decimal)
            Else
                command.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (S034.HasValue = true) Then
                command.Parameters(105).Value = CType(S034.Value,Decimal)
            Else
                command.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (S035.HasValue = true) Then
                command.Parameters(106).Value = CType(S035.Value,Decimal)
            Else
                command.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (S036.HasValue = true) Then
                command.Parameters(107).Value = CType(S036.Value,Decimal)
            Else
                command.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (S037.HasValue = true) Then
                command.Parameters(108).Value = CType(S037.Value,Decimal)
            Else
                command.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (S038.HasValue = true) Then
                command.Parameters(109).Value = CType(S038.Value,Decimal)
            Else
                command.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (S039.HasValue = true) Then
                command.Parameters(110).Value = CType(S039.Value,Decimal)
            Else
                command.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (M900 Is Nothing) Then
                command.Parameters(111).Value = Global.System.DBNull.Value
            Else
                command.Parameters(111).Value = CType(M900,String)
            End If
            If (A018 Is Nothing) Then
                command.Parameters(112).Value = Global.System.DBNull.Value
            Else
                command.Parameters(112).Value = CType(A018,String)
            End If
            If (A019 Is Nothing) Then
                command.Parameters(113).Value = Global.System.DBNull.Value
            Else
                command.Parameters(113).Value = CType(A019,String)
            End If
            If (C060.HasValue = true) Then
                command.Parameters(114).Value = CType(C060.Value,Decimal)
            Else
                command.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (C061.HasValue = true) Then
                command.Parameters(115).Value = CType(C061.Value,Decimal)
            Else
                command.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (C062.HasValue = true) Then
                command.Parameters(116).Value = CType(C062.Value,Decimal)
            Else
                command.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (C063.HasValue = true) Then
                command.Parameters(117).Value = CType(C063.Value,Decimal)
            Else
                command.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (C064.HasValue = true) Then
                command.Parameters(118).Value = CType(C064.Value,Decimal)
            Else
                command.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (C065.HasValue = true) Then
                command.Parameters(119).Value = CType(C065.Value,Decimal)
            Else
                command.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (A010 Is Nothing) Then
                command.Parameters(120).Value = Global.System.DBNull.Value
            Else
                command.Parameters(120).Value = CType(A010,String)
            End If
            If (A011 Is Nothing) Then
                command.Parameters(121).Value = Global.System.DBNull.Value
            Else
                command.Parameters(121).Value = CType(A011,String)
            End If
            If (A012 Is Nothing) Then
                command.Parameters(122).Value = Global.System.DBNull.Value
            Else
                command.Parameters(122).Value = CType(A012,String)
            End If
            If (A015 Is Nothing) Then
                command.Parameters(123).Value = Global.System.DBNull.Value
            Else
                command.Parameters(123).Value = CType(A015,String)
            End If
            If (I046.HasValue = true) Then
                command.Parameters(124).Value = CType(I046.Value,Short)
            Else
                command.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_B000.HasValue = true) Then
                command.Parameters(125).Value = CType(Original_B000.Value,Byte)
            Else
                command.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_B0001.HasValue = true) Then
                command.Parameters(126).Value = CType(Original_B0001.Value,Byte)
            Else
                command.Parameters(126).Value = Global.System.DBNull.Value
            End If
            command.Parameters(127).Value = CType(Original_L000,Integer)
            command.Parameters(128).Value = CType(Original_L001,Integer)
            command.Parameters(129).Value = CType(Original_L002,Integer)
            If (Original_L005.HasValue = true) Then
                command.Parameters(130).Value = CType(Original_L005.Value,Integer)
            Else
                command.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_L0051.HasValue = true) Then
                command.Parameters(131).Value = CType(Original_L0051.Value,Integer)
            Else
                command.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_D000.HasValue = true) Then
                command.Parameters(132).Value = CType(Original_D000.Value,Date)
            Else
                command.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_D0001.HasValue = true) Then
                command.Parameters(133).Value = CType(Original_D0001.Value,Date)
            Else
                command.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_I000.HasValue = true) Then
                command.Parameters(134).Value = CType(Original_I000.Value,Short)
            Else
                command.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_I0001.HasValue = true) Then
                command.Parameters(135).Value = CType(Original_I0001.Value,Short)
            Else
                command.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_I001.HasValue = true) Then
                command.Parameters(136).Value = CType(Original_I001.Value,Short)
            Else
                command.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_I0011.HasValue = true) Then
                command.Parameters(137).Value = CType(Original_I0011.Value,Short)
            Else
                command.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_I002.HasValue = true) Then
                command.Parameters(138).Value = CType(Original_I002.Value,Short)
            Else
                command.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_I0021.HasValue = true) Then
                command.Parameters(139).Value = CType(Original_I0021.Value,Short)
            Else
                command.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_A000 Is Nothing) Then
                command.Parameters(140).Value = Global.System.DBNull.Value
            Else
                command.Parameters(140).Value = CType(Original_A000,String)
            End If
            If (Original_A0001 Is Nothing) Then
                command.Parameters(141).Value = Global.System.DBNull.Value
            Else
                command.Parameters(141).Value = CType(Original_A0001,String)
            End If
            If (Original_A001 Is Nothing) Then
                command.Parameters(142).Value = Global.System.DBNull.Value
            Else
                command.Parameters(142).Value = CType(Original_A001,String)
            End If
            If (Original_A0011 Is Nothing) Then
                command.Parameters(143).Value = Global.System.DBNull.Value
            Else
                command.Parameters(143).Value = CType(Original_A0011,String)
            End If
            If (Original_A003 Is Nothing) Then
                command.Parameters(144).Value = Global.System.DBNull.Value
            Else
                command.Parameters(144).Value = CType(Original_A003,String)
            End If
            If (Original_A0031 Is Nothing) Then
                command.Parameters(145).Value = Global.System.DBNull.Value
            Else
                command.Parameters(145).Value = CType(Original_A0031,String)
            End If
            If (Original_A004 Is Nothing) Then
                command.Parameters(146).Value = Global.System.DBNull.Value
            Else
                command.Parameters(146).Value = CType(Original_A004,String)
            End If
            If (Original_A0041 Is Nothing) Then
                command.Parameters(147).Value = Global.System.DBNull.Value
            Else
                command.Parameters(147).Value = CType(Original_A0041,String)
            End If
            If (Original_A006 Is Nothing) Then
                command.Parameters(148).Value = Global.System.DBNull.Value
            Else
                command.Parameters(148).Value = CType(Original_A006,String)
            End If
            If (Original_A0061 Is Nothing) Then
                command.Parameters(149).Value = Global.System.DBNull.Value
            Else
                command.Parameters(149).Value = CType(Original_A0061,String)
            End If
            If (Original_A007 Is Nothing) Then
                command.Parameters(150).Value = Global.System.DBNull.Value
            Else
                command.Parameters(150).Value = CType(Original_A007,String)
            End If
            If (Original_A0071 Is Nothing) Then
                command.Parameters(151).Value = Global.System.DBNull.Value
            Else
                command.Parameters(151).Value = CType(Original_A0071,String)
            End If
            If (Original_A008 Is Nothing) Then
                command.Parameters(152).Value = Global.System.DBNull.Value
            Else
                command.Parameters(152).Value = CType(Original_A008,String)
            End If
            If (Original_A0081 Is Nothing) Then
                command.Parameters(153).Value = Global.System.DBNull.Value
            Else
                command.Parameters(153).Value = CType(Original_A0081,String)
            End If
            If (Original_A013 Is Nothing) Then
                command.Parameters(154).Value = Global.System.DBNull.Value
            Else
                command.Parameters(154).Value = CType(Original_A013,String)
            End If
            If (Original_A0131 Is Nothing) Then
                command.Parameters(155).Value = Global.System.DBNull.Value
            Else
                command.Parameters(155).Value = CType(Original_A0131,String)
            End If
            If (Original_A014 Is Nothing) Then
                command.Parameters(156).Value = Global.System.DBNull.Value
            Else
                command.Parameters(156).Value = CType(Original_A014,String)
            End If
            If (Original_A0141 Is Nothing) Then
                command.Parameters(157).Value = Global.System.DBNull.Value
            Else
                command.Parameters(157).Value = CType(Original_A0141,String)
            End If
            If (Original_A016 Is Nothing) Then
                command.Parameters(158).Value = Global.System.DBNull.Value
            Else
                command.Parameters(158).Value = CType(Original_A016,String)
            End If
            If (Original_A0161 Is Nothing) Then
                command.Parameters(159).Value = Global.System.DBNull.Value
            Else
                command.Parameters(159).Value = CType(Original_A0161,String)
            End If
            If (Original_A017 Is Nothing) Then
                command.Parameters(160).Value = Global.System.DBNull.Value
            Else
                command.Parameters(160).Value = CType(Original_A017,String)
            End If
            If (Original_A0171 Is Nothing) Then
                command.Parameters(161).Value = Global.System.DBNull.Value
            Else
                command.Parameters(161).Value = CType(Original_A0171,String)
            End If
            If (Original_D010.HasValue = true) Then
                command.Parameters(162).Value = CType(Original_D010.Value,Date)
            Else
                command.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_D0101.HasValue = true) Then
                command.Parameters(163).Value = CType(Original_D0101.Value,Date)
            Else
                command.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_D011.HasValue = true) Then
                command.Parameters(164).Value = CType(Original_D011.Value,Date)
            Else
                command.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_D0111.HasValue = true) Then
                command.Parameters(165).Value = CType(Original_D0111.Value,Date)
            Else
                command.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_D012.HasValue = true) Then
                command.Parameters(166).Value = CType(Original_D012.Value,Date)
            Else
                command.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_D0121.HasValue = true) Then
                command.Parameters(167).Value = CType(Original_D0121.Value,Date)
            Else
                command.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_D013.HasValue = true) Then
                command.Parameters(168).Value = CType(Original_D013.Value,Date)
            Else
                command.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_D0131.HasValue = true) Then
                command.Parameters(169).Value = CType(Original_D0131.Value,Date)
            Else
                command.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_C010.HasValue = true) Then
                command.Parameters(170).Value = CType(Original_C010.Value,Decimal)
            Else
                command.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_C0101.HasValue = true) Then
                command.Parameters(171).Value = CType(Original_C0101.Value,Decimal)
            Else
                command.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_C011.HasValue = true) Then
                command.Parameters(172).Value = CType(Original_C011.Value,Decimal)
            Else
                command.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_C0111.HasValue = true) Then
                command.Parameters(173).Value = CType(Original_C0111.Value,Decimal)
            Else
                command.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_C012.HasValue = true) Then
                command.Parameters(174).Value = CType(Original_C012.Value,Decimal)
            Else
                command.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_C0121.HasValue = true) Then
                command.Parameters(175).Value = CType(Original_C0121.Value,Decimal)
            Else
                command.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_C013.HasValue = true) Then
                command.Parameters(176).Value = CType(Original_C013.Value,Decimal)
            Else
                command.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_C0131.HasValue = true) Then
                command.Parameters(177).Value = CType(Original_C0131.Value,Decimal)
            Else
                command.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_C014.HasValue = true) Then
                command.Parameters(178).Value = CType(Original_C014.Value,Decimal)
            Else
                command.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_C0141.HasValue = true) Then
                command.Parameters(179).Value = CType(Original_C0141.Value,Decimal)
            Else
                command.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_C015.HasValue = true) Then
                command.Parameters(180).Value = CType(Original_C015.Value,Decimal)
            Else
                command.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_C0151.HasValue = true) Then
                command.Parameters(181).Value = CType(Original_C0151.Value,Decimal)
            Else
                command.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_O010.HasValue = true) Then
                command.Parameters(182).Value = CType(Original_O010.Value,Decimal)
            Else
                command.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_O0101.HasValue = true) Then
                command.Parameters(183).Value = CType(Original_O0101.Value,Decimal)
            Else
                command.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_C020.HasValue = true) Then
                command.Parameters(184).Value = CType(Original_C020.Value,Decimal)
            Else
                command.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_C0201.HasValue = true) Then
                command.Parameters(185).Value = CType(Original_C0201.Value,Decimal)
            Else
                command.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_C030.HasValue = true) Then
                command.Parameters(186).Value = CType(Original_C030.Value,Decimal)
            Else
                command.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_C0301.HasValue = true) Then
                command.Parameters(187).Value = CType(Original_C0301.Value,Decimal)
            Else
                command.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_C031.HasValue = true) Then
                command.Parameters(188).Value = CType(Original_C031.Value,Decimal)
            Else
                command.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_C0311.HasValue = true) Then
                command.Parameters(189).Value = CType(Original_C0311.Value,Decimal)
            Else
                command.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_C032.HasValue = true) Then
                command.Parameters(190).Value = CType(Original_C032.Value,Decimal)
            Else
                command.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_C0321.HasValue = true) Then
                command.Parameters(191).Value = CType(Original_C0321.Value,Decimal)
            Else
                command.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_C033.HasValue = true) Then
                command.Parameters(192).Value = CType(Original_C033.Value,Decimal)
            Else
                command.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_C0331.HasValue = true) Then
                command.Parameters(193).Value = CType(Original_C0331.Value,Decimal)
            Else
                command.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_C034.HasValue = true) Then
                command.Parameters(194).Value = CType(Original_C034.Value,Decimal)
            Else
                command.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_C0341.HasValue = true) Then
                command.Parameters(195).Value = CType(Original_C0341.Value,Decimal)
            Else
                command.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_C035.HasValue = true) Then
                command.Parameters(196).Value = CType(Original_C035.Value,Decimal)
            Else
                command.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_C0351.HasValue = true) Then
                command.Parameters(197).Value = CType(Original_C0351.Value,Decimal)
            Else
                command.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_O030.HasValue = true) Then
                command.Parameters(198).Value = CType(Original_O030.Value,Decimal)
            Else
                command.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_O0301.HasValue = true) Then
                command.Parameters(199).Value = CType(Original_O0301.Value,Decimal)
            Else
                command.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_O031.HasValue = true) Then
                command.Parameters(200).Value = CType(Original_O031.Value,Decimal)
            Else
                command.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_O0311.HasValue = true) Then
                command.Parameters(201).Value = CType(Original_O0311.Value,Decimal)
            Else
                command.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_O035.HasValue = true) Then
                command.Parameters(202).Value = CType(Original_O035.Value,Decimal)
            Else
                command.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_O0351.HasValue = true) Then
                command.Parameters(203).Value = CType(Original_O0351.Value,Decimal)
            Else
                command.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_I010.HasValue = true) Then
                command.Parameters(204).Value = CType(Original_I010.Value,Short)
            Else
                command.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_I0101.HasValue = true) Then
                command.Parameters(205).Value = CType(Original_I0101.Value,Short)
            Else
                command.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_I011.HasValue = true) Then
                command.Parameters(206).Value = CType(Original_I011.Value,Short)
            Else
                command.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_I0111.HasValue = true) Then
                command.Parameters(207).Value = CType(Original_I0111.Value,Short)
            Else
                command.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_I012.HasValue = true) Then
                command.Parameters(208).Value = CType(Original_I012.Value,Short)
            Else
                command.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_I0121.HasValue = true) Then
                command.Parameters(209).Value = CType(Original_I0121.Value,Short)
            Else
                command.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_I013.HasValue = true) Then
                command.Parameters(210).Value = CType(Original_I013.Value,Short)
            Else
                command.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_I0131.HasValue = true) Then
                command.Parameters(211).Value = CType(Original_I0131.Value,Short)
            Else
                command.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_I014.HasValue = true) Then
                command.Parameters(212).Value = CType(Original_I014.Value,Short)
            Else
                command.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_I0141.HasValue = true) Then
                command.Parameters(213).Value = CType(Original_I0141.Value,Short)
            Else
                command.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_I015.HasValue = true) Then
                command.Parameters(214).Value = CType(Original_I015.Value,Short)
            Else
                command.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_I0151.HasValue = true) Then
                command.Parameters(215).Value = CType(Original_I0151.Value,Short)
            Else
                command.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_I020.HasValue = true) Then
                command.Parameters(216).Value = CType(Original_I020.Value,Short)
            Else
                command.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_I0201.HasValue = true) Then
                command.Parameters(217).Value = CType(Original_I0201.Value,Short)
            Else
                command.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_I021.HasValue = true) Then
                command.Parameters(218).Value = CType(Original_I021.Value,Short)
            Else
                command.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_I0211.HasValue = true) Then
                command.Parameters(219).Value = CType(Original_I0211.Value,Short)
            Else
                command.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_I022.HasValue = true) Then
                command.Parameters(220).Value = CType(Original_I022.Value,Short)
            Else
                command.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_I0221.HasValue = true) Then
                command.Parameters(221).Value = CType(Original_I0221.Value,Short)
            Else
                command.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_I023.HasValue = true) Then
                command.Parameters(222).Value = CType(Original_I023.Value,Short)
            Else
                command.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_I0231.HasValue = true) Then
                command.Parameters(223).Value = CType(Original_I0231.Value,Short)
            Else
                command.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_I024.HasValue = true) Then
                command.Parameters(224).Value = CType(Original_I024.Value,Short)
            Else
                command.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_I0241.HasValue = true) Then
                command.Parameters(225).Value = CType(Original_I0241.Value,Short)
            Else
                command.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_I025.HasValue = true) Then
                command.Parameters(226).Value = CType(Original_I025.Value,Short)
            Else
                command.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_I0251.HasValue = true) Then
                command.Parameters(227).Value = CType(Original_I0251.Value,Short)
            Else
                command.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_I026.HasValue = true) Then
                command.Parameters(228).Value = CType(Original_I026.Value,Short)
            Else
                command.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_I0261.HasValue = true) Then
                command.Parameters(229).Value = CType(Original_I0261.Value,Short)
            Else
                command.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_I027.HasValue = true) Then
                command.Parameters(230).Value = CType(Original_I027.Value,Short)
            Else
                command.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_I0271.HasValue = true) Then
                command.Parameters(231).Value = CType(Original_I0271.Value,Short)
            Else
                command.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_I028.HasValue = true) Then
                command.Parameters(232).Value = CType(Original_I028.Value,Short)
            Else
                command.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_I0281.HasValue = true) Then
                command.Parameters(233).Value = CType(Original_I0281.Value,Short)
            Else
                command.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_A020 Is Nothing) Then
                command.Parameters(234).Value = Global.System.DBNull.Value
            Else
                command.Parameters(234).Value = CType(Original_A020,String)
            End If
            If (Original_A0201 Is Nothing) Then
                command.Parameters(235).Value = Global.System.DBNull.Value
            Else
                command.Parameters(235).Value = CType(Original_A0201,String)
            End If
            If (Original_C040.HasValue = true) Then
                command.Parameters(236).Value = CType(Original_C040.Value,Decimal)
            Else
                command.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_C0401.HasValue = true) Then
                command.Parameters(237).Value = CType(Original_C0401.Value,Decimal)
            Else
                command.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_O040.HasValue = true) Then
                command.Parameters(238).Value = CType(Original_O040.Value,Decimal)
            Else
                command.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_O0401.HasValue = true) Then
                command.Parameters(239).Value = CType(Original_O0401.Value,Decimal)
            Else
                command.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_A030 Is Nothing) Then
                command.Parameters(240).Value = Global.System.DBNull.Value
            Else
                command.Parameters(240).Value = CType(Original_A030,String)
            End If
            If (Original_A0301 Is Nothing) Then
                command.Parameters(241).Value = Global.System.DBNull.Value
            Else
                command.Parameters(241).Value = CType(Original_A0301,String)
            End If
            If (Original_I030.HasValue = true) Then
                command.Parameters(242).Value = CType(Original_I030.Value,Short)
            Else
                command.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_I0301.HasValue = true) Then
                command.Parameters(243).Value = CType(Original_I0301.Value,Short)
            Else
                command.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (Original_I031.HasValue = true) Then
                command.Parameters(244).Value = CType(Original_I031.Value,Short)
            Else
                command.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_I0311.HasValue = true) Then
                command.Parameters(245).Value = CType(Original_I0311.Value,Short)
            Else
                command.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (Original_I032.HasValue = true) Then
                command.Parameters(246).Value = CType(Original_I032.Value,Integer)
            Else
                command.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_I0321.HasValue = true) Then
                command.Parameters(247).Value = CType(Original_I0321.Value,Integer)
            Else
                command.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_I033.HasValue = true) Then
                command.Parameters(248).Value = CType(Original_I033.Value,Short)
            Else
                command.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_I0331.HasValue = true) Then
                command.Parameters(249).Value = CType(Original_I0331.Value,Short)
            Else
                command.Parameters(249).Value = Global.System.DBNull.Value
            End If
            If (Original_I034.HasValue = true) Then
                command.Parameters(250).Value = CType(Original_I034.Value,Short)
            Else
                command.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_I0341.HasValue = true) Then
                command.Parameters(251).Value = CType(Original_I0341.Value,Short)
            Else
                command.Parameters(251).Value = Global.System.DBNull.Value
            End If
            If (Original_I035.HasValue = true) Then
                command.Parameters(252).Value = CType(Original_I035.Value,Short)
            Else
                command.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_I0351.HasValue = true) Then
                command.Parameters(253).Value = CType(Original_I0351.Value,Short)
            Else
                command.Parameters(253).Value = Global.System.DBNull.Value
            End If
            If (Original_A040 Is Nothing) Then
                command.Parameters(254).Value = Global.System.DBNull.Value
            Else
                command.Parameters(254).Value = CType(Original_A040,String)
            End If
            If (Original_A0401 Is Nothing) Then
                command.Parameters(255).Value = Global.System.DBNull.Value
            Else
                command.Parameters(255).Value = CType(Original_A0401,String)
            End If
            If (Original_I040.HasValue = true) Then
                command.Parameters(256).Value = CType(Original_I040.Value,Short)
            Else
                command.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_I0401.HasValue = true) Then
                command.Parameters(257).Value = CType(Original_I0401.Value,Short)
            Else
                command.Parameters(257).Value = Global.System.DBNull.Value
            End If
            If (Original_I041.HasValue = true) Then
                command.Parameters(258).Value = CType(Original_I041.Value,Short)
            Else
                command.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_I0411.HasValue = true) Then
                command.Parameters(259).Value = CType(Original_I0411.Value,Short)
            Else
                command.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (Original_I042.HasValue = true) Then
                command.Parameters(260).Value = CType(Original_I042.Value,Short)
            Else
                command.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (Original_I0421.HasValue = true) Then
                command.Parameters(261).Value = CType(Original_I0421.Value,Short)
            Else
                command.Parameters(261).Value = Global.System.DBNull.Value
            End If
            If (Original_I043.HasValue = true) Then
                command.Parameters(262).Value = CType(Original_I043.Value,Short)
            Else
                command.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (Original_I0431.HasValue = true) Then
                command.Parameters(263).Value = CType(Original_I0431.Value,Short)
            Else
                command.Parameters(263).Value = Global.System.DBNull.Value
            End If
            If (Original_I044.HasValue = true) Then
                command.Parameters(264).Value = CType(Original_I044.Value,Short)
            Else
                command.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_I0441.HasValue = true) Then
                command.Parameters(265).Value = CType(Original_I0441.Value,Short)
            Else
                command.Parameters(265).Value = Global.System.DBNull.Value
            End If
            If (Original_I045.HasValue = true) Then
                command.Parameters(266).Value = CType(Original_I045.Value,Short)
            Else
                command.Parameters(266).Value = Global.System.DBNull.Value
            End If
            If (Original_I0451.HasValue = true) Then
                command.Parameters(267).Value = CType(Original_I0451.Value,Short)
            Else
                command.Parameters(267).Value = Global.System.DBNull.Value
            End If
            If (Original_A050 Is Nothing) Then
                command.Parameters(268).Value = Global.System.DBNull.Value
            Else
                command.Parameters(268).Value = CType(Original_A050,String)
            End If
            If (Original_A0501 Is Nothing) Then
                command.Parameters(269).Value = Global.System.DBNull.Value
            Else
                command.Parameters(269).Value = CType(Original_A0501,String)
            End If
            If (Original_A051 Is Nothing) Then
                command.Parameters(270).Value = Global.System.DBNull.Value
            Else
                command.Parameters(270).Value = CType(Original_A051,String)
            End If
            If (Original_A0511 Is Nothing) Then
                command.Parameters(271).Value = Global.System.DBNull.Value
            Else
                command.Parameters(271).Value = CType(Original_A0511,String)
            End If
            If (Original_A052 Is Nothing) Then
                command.Parameters(272).Value = Global.System.DBNull.Value
            Else
                command.Parameters(272).Value = CType(Original_A052,String)
            End If
            If (Original_A0521 Is Nothing) Then
                command.Parameters(273).Value = Global.System.DBNull.Value
            Else
                command.Parameters(273).Value = CType(Original_A0521,String)
            End If
            If (Original_A053 Is Nothing) Then
                command.Parameters(274).Value = Global.System.DBNull.Value
            Else
                command.Parameters(274).Value = CType(Original_A053,String)
            End If
            If (Original_A0531 Is Nothing) Then
                command.Parameters(275).Value = Global.System.DBNull.Value
            Else
                command.Parameters(275).Value = CType(Original_A0531,String)
            End If
            If (Original_C050.HasValue = true) Then
                command.Parameters(276).Value = CType(Original_C050.Value,Decimal)
            Else
                command.Parameters(276).Value = Global.System.DBNull.Value
            End If
            If (Original_C0501.HasValue = true) Then
                command.Parameters(277).Value = CType(Original_C0501.Value,Decimal)
            Else
                command.Parameters(277).Value = Global.System.DBNull.Value
            End If
            If (Original_C051.HasValue = true) Then
                command.Parameters(278).Value = CType(Original_C051.Value,Decimal)
            Else
                command.Parameters(278).Value = Global.System.DBNull.Value
            End If
            If (Original_C0511.HasValue = true) Then
                command.Parameters(279).Value = CType(Original_C0511.Value,Decimal)
            Else
                command.Parameters(279).Value = Global.System.DBNull.Value
            End If
            If (Original_C052.HasValue = true) Then
                command.Parameters(280).Value = CType(Original_C052.Value,Decimal)
            Else
                command.Parameters(280).Value = Global.System.DBNull.Value
            End If
            If (Original_C0521.HasValue = true) Then
                command.Parameters(281).Value = CType(Original_C0521.Value,Decimal)
            Else
                command.Parameters(281).Value = Global.System.DBNull.Value
            End If
            If (Original_C053.HasValue = true) Then
                command.Parameters(282).Value = CType(Original_C053.Value,Decimal)
            Else
                command.Parameters(282).Value = Global.System.DBNull.Value
            End If
            If (Original_C0531.HasValue = true) Then
                command.Parameters(283).Value = CType(Original_C0531.Value,Decimal)
            Else
                command.Parameters(283).Value = Global.System.DBNull.Value
            End If
            If (Original_I050.HasValue = true) Then
                command.Parameters(284).Value = CType(Original_I050.Value,Short)
            Else
                command.Parameters(284).Value = Global.System.DBNull.Value
            End If
            If (Original_I0501.HasValue = true) Then
                command.Parameters(285).Value = CType(Original_I0501.Value,Short)
            Else
                command.Parameters(285).Value = Global.System.DBNull.Value
            End If
            If (Original_I051.HasValue = true) Then
                command.Parameters(286).Value = CType(Original_I051.Value,Short)
            Else
                command.Parameters(286).Value = Global.System.DBNull.Value
            End If
            If (Original_I0511.HasValue = true) Then
                command.Parameters(287).Value = CType(Original_I0511.Value,Short)
            Else
                command.Parameters(287).Value = Global.System.DBNull.Value
            End If
            If (Original_I052.HasValue = true) Then
                command.Parameters(288).Value = CType(Original_I052.Value,Short)
            Else
                command.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (Original_I0521.HasValue = true) Then
                command.Parameters(289).Value = CType(Original_I0521.Value,Short)
            Else
                command.Parameters(289).Value = Global.System.DBNull.Value
            End If
            If (Original_I053.HasValue = true) Then
                command.Parameters(290).Value = CType(Original_I053.Value,Short)
            Else
                command.Parameters(290).Value = Global.System.DBNull.Value
            End If
            If (Original_I0531.HasValue = true) Then
                command.Parameters(291).Value = CType(Original_I0531.Value,Short)
            Else
                command.Parameters(291).Value = Global.System.DBNull.Value
            End If
            If (Original_I054.HasValue = true) Then
                command.Parameters(292).Value = CType(Original_I054.Value,Short)
            Else
                command.Parameters(292).Value = Global.System.DBNull.Value
            End If
            If (Original_I0541.HasValue = true) Then
                command.Parameters(293).Value = CType(Original_I0541.Value,Short)
            Else
                command.Parameters(293).Value = Global.System.DBNull.Value
            End If
            If (Original_I055.HasValue = true) Then
                command.Parameters(294).Value = CType(Original_I055.Value,Short)
            Else
                command.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (Original_I0551.HasValue = true) Then
                command.Parameters(295).Value = CType(Original_I0551.Value,Short)
            Else
                command.Parameters(295).Value = Global.System.DBNull.Value
            End If
            If (Original_S010.HasValue = true) Then
                command.Parameters(296).Value = CType(Original_S010.Value,Decimal)
            Else
                command.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (Original_S0101.HasValue = true) Then
                command.Parameters(297).Value = CType(Original_S0101.Value,Decimal)
            Else
                command.Parameters(297).Value = Global.System.DBNull.Value
            End If
            If (Original_S030.HasValue = true) Then
                command.Parameters(298).Value = CType(Original_S030.Value,Decimal)
            Else
                command.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_S0301.HasValue = true) Then
                command.Parameters(299).Value = CType(Original_S0301.Value,Decimal)
            Else
                command.Parameters(299).Value = Global.System.DBNull.Value
            End If
            If (Original_S031.HasValue = true) Then
                command.Parameters(300).Value = CType(Original_S031.Value,Decimal)
            Else
                command.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (Original_S0311.HasValue = true) Then
                command.Parameters(301).Value = CType(Original_S0311.Value,Decimal)
            Else
                command.Parameters(301).Value = Global.System.DBNull.Value
            End If
            If (Original_S032.HasValue = true) Then
                command.Parameters(302).Value = CType(Original_S032.Value,Decimal)
            Else
                command.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_S0321.HasValue = true) Then
                command.Parameters(303).Value = CType(Original_S0321.Value,Decimal)
            Else
                command.Parameters(303).Value = Global.System.DBNull.Value
            End If
            If (Original_S033.HasValue = true) Then
                command.Parameters(304).Value = CType(Original_S033.Value,Decimal)
            Else
                command.Parameters(304).Value = Global.System.DBNull.Value
            End If
            If (Original_S0331.HasValue = true) Then
                command.Parameters(305).Value = CType(Original_S0331.Value,Decimal)
            Else
                command.Parameters(305).Value = Global.System.DBNull.Value
            End If
            If (Original_S034.HasValue = true) Then
                command.Parameters(306).Value = CType(Original_S034.Value,Decimal)
            Else
                command.Parameters(306).Value = Global.System.DBNull.Value
            End If
            If (Original_S0341.HasValue = true) Then
                command.Parameters(307).Value = CType(Original_S0341.Value,Decimal)
            Else
                command.Parameters(307).Value = Global.System.DBNull.Value
            End If
            If (Original_S035.HasValue = true) Then
                command.Parameters(308).Value = CType(Original_S035.Value,Decimal)
            Else
                command.Parameters(308).Value = Global.System.DBNull.Value
            End If
            If (Original_S0351.HasValue = true) Then
                command.Parameters(309).Value = CType(Original_S0351.Value,Decimal)
            Else
                command.Parameters(309).Value = Global.System.DBNull.Value
            End If
            If (Original_S036.HasValue = true) Then
                command.Parameters(310).Value = CType(Original_S036.Value,Decimal)
            Else
                command.Parameters(310).Value = Global.System.DBNull.Value
            End If
            If (Original_S0361.HasValue = true) Then
                command.Parameters(311).Value = CType(Original_S0361.Value,Decimal)
            Else
                command.Parameters(311).Value = Global.System.DBNull.Value
            End If
            If (Original_S037.HasValue = true) Then
                command.Parameters(312).Value = CType(Original_S037.Value,Decimal)
            Else
                command.Parameters(312).Value = Global.System.DBNull.Value
            End If
            If (Original_S0371.HasValue = true) Then
                command.Parameters(313).Value = CType(Original_S0371.Value,Decimal)
            Else
                command.Parameters(313).Value = Global.System.DBNull.Value
            End If
            If (Original_S038.HasValue = true) Then
                command.Parameters(314).Value = CType(Original_S038.Value,Decimal)
            Else
                command.Parameters(314).Value = Global.System.DBNull.Value
            End If
            If (Original_S0381.HasValue = true) Then
                command.Parameters(315).Value = CType(Original_S0381.Value,Decimal)
            Else
                command.Parameters(315).Value = Global.System.DBNull.Value
            End If
            If (Original_S039.HasValue = true) Then
                command.Parameters(316).Value = CType(Original_S039.Value,Decimal)
            Else
                command.Parameters(316).Value = Global.System.DBNull.Value
            End If
            If (Original_S0391.HasValue = true) Then
                command.Parameters(317).Value = CType(Original_S0391.Value,Decimal)
            Else
                command.Parameters(317).Value = Global.System.DBNull.Value
            End If
            If (Original_A018 Is Nothing) Then
                command.Parameters(318).Value = Global.System.DBNull.Value
            Else
                command.Parameters(318).Value = CType(Original_A018,String)
            End If
            If (Original_A0181 Is Nothing) Then
                command.Parameters(319).Value = Global.System.DBNull.Value
            Else
                command.Parameters(319).Value = CType(Original_A0181,String)
            End If
            If (Original_A019 Is Nothing) Then
                command.Parameters(320).Value = Global.System.DBNull.Value
            Else
                command.Parameters(320).Value = CType(Original_A019,String)
            End If
            If (Original_A0191 Is Nothing) Then
                command.Parameters(321).Value = Global.System.DBNull.Value
            Else
                command.Parameters(321).Value = CType(Original_A0191,String)
            End If
            If (Original_C060.HasValue = true) Then
                command.Parameters(322).Value = CType(Original_C060.Value,Decimal)
            Else
                command.Parameters(322).Value = Global.System.DBNull.Value
            End If
            If (Original_C0601.HasValue = true) Then
                command.Parameters(323).Value = CType(Original_C0601.Value,Decimal)
            Else
                command.Parameters(323).Value = Global.System.DBNull.Value
            End If
            If (Original_C061.HasValue = true) Then
                command.Parameters(324).Value = CType(Original_C061.Value,Decimal)
            Else
                command.Parameters(324).Value = Global.System.DBNull.Value
            End If
            If (Original_C0611.HasValue = true) Then
                command.Parameters(325).Value = CType(Original_C0611.Value,Decimal)
            Else
                command.Parameters(325).Value = Global.System.DBNull.Value
            End If
            If (Original_C062.HasValue = true) Then
                command.Parameters(326).Value = CType(Original_C062.Value,Decimal)
            Else
                command.Parameters(326).Value = Global.System.DBNull.Value
            End If
            If (Original_C0621.HasValue = true) Then
                command.Parameters(327).Value = CType(Original_C0621.Value,Decimal)
            Else
                command.Parameters(327).Value = Global.System.DBNull.Value
            End If
            If (Original_C063.HasValue = true) Then
                command.Parameters(328).Value = CType(Original_C063.Value,Decimal)
            Else
                command.Parameters(328).Value = Global.System.DBNull.Value
            End If
            If (Original_C0631.HasValue = true) Then
                command.Parameters(329).Value = CType(Original_C0631.Value,Decimal)
            Else
                command.Parameters(329).Value = Global.System.DBNull.Value
            End If
            If (Original_C064.HasValue = true) Then
                command.Parameters(330).Value = CType(Original_C064.Value,Decimal)
            Else
                command.Parameters(330).Value = Global.System.DBNull.Value
            End If
            If (Original_C0641.HasValue = true) Then
                command.Parameters(331).Value = CType(Original_C0641.Value,Decimal)
            Else
                command.Parameters(331).Value = Global.System.DBNull.Value
            End If
            If (Original_C065.HasValue = true) Then
                command.Parameters(332).Value = CType(Original_C065.Value,Decimal)
            Else
                command.Parameters(332).Value = Global.System.DBNull.Value
            End If
            If (Original_C0651.HasValue = true) Then
                command.Parameters(333).Value = CType(Original_C0651.Value,Decimal)
            Else
                command.Parameters(333).Value = Global.System.DBNull.Value
            End If
            If (Original_A010 Is Nothing) Then
                command.Parameters(334).Value = Global.System.DBNull.Value
            Else
                command.Parameters(334).Value = CType(Original_A010,String)
            End If
            If (Original_A0101 Is Nothing) Then
                command.Parameters(335).Value = Global.System.DBNull.Value
            Else
                command.Parameters(335).Value = CType(Original_A0101,String)
            End If
            If (Original_A011 Is Nothing) Then
                command.Parameters(336).Value = Global.System.DBNull.Value
            Else
                command.Parameters(336).Value = CType(Original_A011,String)
            End If
            If (Original_A0111 Is Nothing) Then
                command.Parameters(337).Value = Global.System.DBNull.Value
            Else
                command.Parameters(337).Value = CType(Original_A0111,String)
            End If
            If (Original_A012 Is Nothing) Then
                command.Parameters(338).Value = Global.System.DBNull.Value
            Else
                command.Parameters(338).Value = CType(Original_A012,String)
            End If
            If (Original_A0121 Is Nothing) Then
                command.Parameters(339).Value = Global.System.DBNull.Value
            Else
                command.Parameters(339).Value = CType(Original_A0121,String)
            End If
            If (Original_A015 Is Nothing) Then
                command.Parameters(340).Value = Global.System.DBNull.Value
            Else
                command.Parameters(340).Value = CType(Original_A015,String)
            End If
            If (Original_A0151 Is Nothing) Then
                command.Parameters(341).Value = Global.System.DBNull.Value
            Else
                command.Parameters(341).Value = CType(Original_A0151,String)
            End If
            If (Original_I046.HasValue = true) Then
                command.Parameters(342).Value = CType(Original_I046.Value,Short)
            Else
                command.Parameters(342).Value = Global.System.DBNull.Value
            End If
            If (Original_I0461.HasValue = true) Then
                command.Parameters(343).Value = CType(Original_I0461.Value,Short)
            Else
                command.Parameters(343).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = command.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
