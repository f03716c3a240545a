' Looks up expense-item rows by joining a 000 table with a 040 table on L002 and filtering by
' L001, L004 and a display name. Each function comes in two overloads, one for DataSet_Sagyo U
' tables and one for DataSet_Sekkeisyo T tables, with the same rules. GetT040名称 derives the
' display name from the M032 parameter string, or falls back to A011, and both the root lookup and
' the existence check compare names through it. Missing tables never throw: the functions return 0
' or False instead.
Option Explicit On
Option Strict On

Imports DORVEVIA.Sentaku.KeihiTyosei
Imports SkClasses.Common.SkStringMath
Imports SkClasses

Namespace KeihiTyosei

    Partial Public Class T_KeihiSakusei

        ''' <summary>
        ''' Finds the L002 of the root row (the row under parent L004) for the expense item whose
        ''' display name equals strKeihiMei under L001/L004. Returns 0 when either table is Nothing
        ''' or nothing matches, so callers must treat 0 as "not found".
        ''' </summary>
        Private Function GetKeihiTyoseiMeisaiRootL002( _
            ByVal intL001 As Integer _
            , ByVal intL004 As Integer _
            , ByVal strKeihiMei As String _
            , _
                       tblU000 As DataSet_Sagyo.U000DataTable _
            , _
                       tblU040 As DataSet_Sagyo.U040DataTable _
                           ) As Integer

            ' Zero doubles as the not-found result, so a matching row whose L002 is itself 0
            ' cannot be told apart from no match.
            Dim intRet = 0

            ' Either table being Nothing ends the lookup before the join is built.
            If tblU000 Is Nothing OrElse tblU040 Is Nothing Then Return 0

            ' The inner join drops U000 rows with no U040 partner. GetT040名称 runs for every joined
            ' row that passes the L001 and L004 tests, so the name comparison is an exact string
            ' match on the derived name.
            Dim dr = (From dr000 In tblU000
                               Join dr040 In tblU040 On dr000.L002 Equals dr040.L002
                               Where dr040.L001 = intL001 AndAlso
                                     dr000.L004 = intL004 AndAlso
                                     GetT040名称(dr040) = strKeihiMei
                               Select dr000.L002).ToArray

            ' With several matches the first in join order wins: matches with L002 values 5 then 9
            ' return 5.
            If dr.Count > 0 Then
                intRet = dr(0)
            Else
                Return 0
            End If

            Return intRet

        End Function

        ''' <summary>
        ''' 総括_経費科目の名称を返す（SpcからＤＢ直接呼出す場合）
        ''' </summary>
        ''' <param name="drU040">工事内訳のデータロー</param>
        ''' <remarks></remarks>
        Protected Function GetT040名称(ByVal drU040 As DataSet_Sagyo.U040Row) As String

            Dim strWorks As String
            Dim strRet As String

            Dim sd As New SkStringData

            ' A null M032 skips the parameter lookup and goes straight to the A011 fallback.
            If drU040.IsM032Null Then
                strWorks = ""
            Else
                ' Reads the entry keyed "A011" from M032, with ";" as the separator.
                strWorks = sd.PrmGet(drU040.M032, "A011", ";")
            End If

            ' An empty result, whether from a missing key or a null M032, shows the A011 column,
            ' or "" when that is null, so the function never returns Nothing.
            If String.IsNullOrEmpty(strWorks) Then
                'パラメータにない場合は、略称をそのまま表示
                If drU040.IsA011Null Then
                    strRet = ""
                Else
                    strRet = drU040.A011
                End If

            Else
                '主項目名称
                strWorks = strWorks.Replace("[カンマ]", ",")
                ' The escape tokens are turned back into characters only after extraction, so the
                ' ";" split never treats a semicolon inside a name as a separator.
                strWorks = strWorks.Replace("[セミコロン]", ";")
                strWorks = strWorks.Replace("[イコール]", "=")
                ' A name can end up holding a newline, so strKeihiMei must carry the same
                ' vbNewLine to match it.
                strWorks = strWorks.Replace("[改行]", vbNewLine)

                strRet = strWorks

            End If

            Return strRet

        End Function

        ''' <summary>
        ''' 総括_経費科目の名称を返す（SpcからＤＢ直接呼出す場合）
        ''' </summary>
        ''' <param name="drT040">工事内訳のデータロー</param>
        ''' <remarks></remarks>
        Protected Function GetT040名称(ByVal drT040 As DataSet_Sekkeisyo.T040Row) As String

            Dim strWorks As String
            Dim strRet As String

            Dim sd As New SkStringData

            ' Mirrors the U040 overload step for step for T040 rows, and the T-table lookup and
            ' check below depend on it.
            If drT040.IsM032Null Then
                strWorks = ""
            Else
                strWorks = sd.PrmGet(drT040.M032, "A011", ";")
            End If

            If String.IsNullOrEmpty(strWorks) Then
                'パラメータにない場合は、略称をそのまま表示
                If drT040.IsA011Null Then
                    strRet = ""
                Else
                    strRet = drT040.A011
                End If

            Else
                '主項目名称
                strWorks = strWorks.Replace("[カンマ]", ",")
                strWorks = strWorks.Replace("[セミコロン]", ";")
                strWorks = strWorks.Replace("[イコール]", "=")
                strWorks = strWorks.Replace("[改行]", vbNewLine)

                strRet = strWorks

            End If

            Return strRet

        End Function

        ''' <summary>
        ''' Same contract as the U-table overload: 0 when a table is Nothing or nothing matches,
        ''' otherwise the first matching T000 L002.
        ''' </summary>
        Private Function GetKeihiTyoseiMeisaiRootL002( _
                                                    ByVal intL001 As Integer _
                                                    , ByVal intL004 As Integer _
                                                    , ByVal strKeihiMei As String _
                                                    , _
                                    tblT000 As DataSet_Sekkeisyo.T000DataTable _
                                    , _
                                    tblT040 As DataSet_Sekkeisyo.T040DataTable _
                                    ) As Integer

            Dim intRet = 0

            If tblT000 Is Nothing OrElse tblT040 Is Nothing Then Return 0

            ' Filters on L001 from T040 and L004 from T000, and compares names through the T040
            ' overload of GetT040名称.
            Dim dr = (From dr000 In tblT000
                               Join dr040 In tblT040 On dr000.L002 Equals dr040.L002
                               Where dr040.L001 = intL001 AndAlso
                                     dr000.L004 = intL004 AndAlso
                                     GetT040名称(dr040) = strKeihiMei
                               Select dr000.L002).ToArray

            If dr.Count > 0 Then
                intRet = dr(0)
            Else
                Return 0
            End If

            Return intRet

        End Function

        ''' <summary>
        ''' Returns True when any joined row under L001 and L004 carries one of the three listed
        ''' expense names, has a positive K079 and has a nonzero L005.
        ''' </summary>
        Private Function HasKeihiTyoseiMeisai( _
                                            ByVal intL001 As Integer _
                                            , ByVal intL004 As Integer _
                                            , _
                               tblU000 As DataSet_Sagyo.U000DataTable _
                               , _
                               tblU040 As DataSet_Sagyo.U040DataTable _
                               ) As Boolean

            If tblU000 Is Nothing OrElse tblU040 Is Nothing Then Return False

            ' Membership is an exact match against GetT040名称 output, so names differing by spacing
            ' or line breaks do not count.
            Dim astrKeihiMei As String() = {"共通仮設費率額", "現場管理費", "一般管理費"}

            Dim dr = (From dr000 In tblU000
                           Join dr040 In tblU040 On dr000.L002 Equals dr040.L002
                           Where dr040.L001 = intL001 AndAlso
                                 dr000.L004 = intL004 AndAlso
                                 Not dr000.IsK079Null() AndAlso
                                 dr000.K079 > 0 AndAlso
                                astrKeihiMei.Contains(
                                                       GetT040名称(dr040)) AndAlso
                                 dr040.L005 <> 0
                           Select dr000.L002).ToArray

            ' Any single match is enough, though ToArray still collects every match before the
            ' count is taken.
            If dr.Count > 0 Then
                Return True
            Else
                Return False
            End If

        End Function

        ''' <summary>
        ''' T-table twin of the check above, with the same name list and the same K079 and L005
        ''' conditions.
        ''' </summary>
        Private Function HasKeihiTyoseiMeisai( _
                                            ByVal intL001 As Integer _
                                            , ByVal intL004 As Integer _
                                            , _
                                tblT000 As DataSet_Sekkeisyo.T000DataTable _
                                , _
                                tblT040 As DataSet_Sekkeisyo.T040DataTable _
                                ) As Boolean

            If tblT000 Is Nothing OrElse tblT040 Is Nothing Then Return False

            Dim astrKeihiMei As String() = {"共通仮設費率額", "現場管理費", "一般管理費"}

            ' IsK079Null is tested ahead of K079 for the same reason as in the U-table overload.
            Dim dr = (From dr000 In tblT000
                           Join dr040 In tblT040 On dr000.L002 Equals dr040.L002
                           Where dr040.L001 = intL001 AndAlso
                                 dr000.L004 = intL004 AndAlso
                                 Not dr000.IsK079Null() AndAlso
                                 dr000.K079 > 0 AndAlso
                                 astrKeihiMei.Contains(
                                                       GetT040名称(dr040)) AndAlso
                                 dr040.L005 <> 0
                           Select dr000.L002).ToArray

            If dr.Count > 0 Then
                Return True
            Else
                Return False
            End If

        End Function
    End Class

End Namespace
