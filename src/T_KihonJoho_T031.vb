''' <summary>
''' 設計書基本情報 T031（U031）の1行：優先する基礎単価・損料単価のテーブル。
''' M900 に優先順で「基礎単価テーブル1=…;基礎単価名称1=…;基礎単価テーブル2=…;…」
''' 「損料単価テーブル1=…;損料単価名称1=…;…」と持つ。行がなければどちらも空
''' </summary>
Public Class T_KihonJoho_T031
    ''' <summary>
    ''' Both priority lists are parsed from the same M900 text; a missing row or a null M900 passes
    ''' an empty string to the parser.
    ''' </summary>
    Public Sub New(ByVal drT031 As DataRow)
        Dim strM900 As String = ""
        If drT031 IsNot Nothing AndAlso Not drT031.IsNull("M900") Then strM900 = CStr(drT031("M900"))
        YusenKisoTankaList = GetYusenTankaList(strM900, "基礎単価")
        YusenSonryoTankaList = GetYusenTankaList(strM900, "損料単価")
    End Sub

    Public ReadOnly Property YusenKisoTankaList As List(Of YusenTankaMei)
    Public ReadOnly Property YusenSonryoTankaList As List(Of YusenTankaMei)

    ''' <summary>
    ''' Reads numbered keys in priority order: for Syurui "基礎単価", idx 1 reads "基礎単価テーブル1" and
    ''' "基礎単価名称1", then idx 2, and so on.
    ''' </summary>
    Private Shared Function GetYusenTankaList(ByVal strM900 As String, ByVal Syurui As String) As List(Of YusenTankaMei)
        Dim sd As New SkClasses.Common.SkStringMath.SkStringData
        Dim lst As New List(Of YusenTankaMei)
        Dim idx As Integer = 1
        ' The loop stops at the first index whose table key gives an empty string, so entries
        ' after a gap in the numbering are never read.
        Do While sd.PrmGet(strM900, Syurui & "テーブル" & idx) <> ""
            lst.Add(New YusenTankaMei With {.TableName = sd.PrmGet(strM900, Syurui & "テーブル" & idx),
                                            .TableMeisyo = sd.PrmGet(strM900, Syurui & "名称" & idx)})
            idx += 1
        Loop
        Return lst
    End Function
End Class
