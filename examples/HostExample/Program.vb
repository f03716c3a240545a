' The host's part of a call: HostExample <mode> <data file> <sekkeisyono> <sekisanno> [key=value ...]
' fills a Scripting.Dictionary with the parameters, calls the entry of ItiranhyoYobidashi that the mode
' belongs to, and prints the return value and sentakuresult. Around the call it does what the host does:
' a list-window layout (strparams) when none is given, the update-complete flag before 経費区分編集, and the
' release of the estimate's update lock after リンク先設定.
Imports System.Data.Common
Imports H2Classes.Model

Module Program
    <STAThread>
    Function Main(args As String()) As Integer
        If args.Length < 4 Then
            Console.WriteLine("HostExample <mode> <data file> <sekkeisyono> <sekisanno> [key=value ...]")
            Return 2
        End If
        Dim prm As New Scripting.Dictionary
        prm("mode") = args(0)
        prm("data") = args(1)
        prm("sekkeisyono") = args(2)
        prm("sekisanno") = args(3)
        For Each pair In args.Skip(4)
            Dim i = pair.IndexOf("="c)
            If i > 0 Then prm(pair.Substring(0, i)) = pair.Substring(i + 1)
        Next

        Dim entry As New DORVEVIA.Sentaku.ItiranhyoYobidashi
        Dim result As String
        Select Case args(0)
            Case "広島低入札"
                result = entry.GetTankaTyosei(prm).ToString()
            Case "広島低入札経費調整", "経費区分編集"
                If args(0) = "経費区分編集" Then KeihiUpdateComplete(prm)
                result = entry.GetKeihiTyosei(prm).ToString()
            Case Else
                If Not prm.Keys().Contains("strparams") Then prm("strparams") = Layout(args(0))
                result = String.Join(",", entry.GetItiranhyoLinkMeisai(prm))
                ' This mode leaves the estimate's update lock to the host, which releases it here.
                If args(0) = "リンク先設定" Then
                    If IsWorkFile(args(1)) Then
                        Call New DataManager_Sagyo(DataConnectionString(args(1), ProgramFolder())).VB6MDB更新排他Delete(CInt(args(2)), CInt(args(3)))
                    Else
                        Call New DataManager_Sekkeisyo(DataConnectionString(args(1), ProgramFolder())).VB6MDB更新排他Delete(CInt(args(2)), CInt(args(3)))
                    End If
                End If
        End Select
        Console.WriteLine("return: " & result)
        Console.WriteLine("sentakuresult: " & CStr(prm("sentakuresult")))
        Return 0
    End Function

    ''' <summary>
    ''' The list window's layout, in the format of the window's own start (src/ItiranhyoListView.Startup.xaml.vb): the
    ''' design, explanation and button sections. The link-setting modes get OK, 中止, リンク and コピー; the
    ''' others OK (value jump), キャンセル and 出力.
    ''' </summary>
    Function Layout(mode As String) As String
        Dim buttons = ";text=OK;width=100;value=jump;ToolTip=OK[項目];text=キャンセル;value=中止;ToolTip=中止[項目]text=出力"
        If mode = "リンク先設定" OrElse mode = "PDF読込後リンク設定" OrElse mode = "リンク設定一覧表" Then
            buttons = ";text=OK;width=100;value=OK;ToolTip=OK[項目]text=中止;value=キャンセル;ToolTip=中止[項目]" &
                      "text=リンク;value=link;ToolTip=リンク[項目]text=コピー;width=100;value=copy;ToolTip=コピー"
        End If
        Dim sections = "[セクション改行]" & vbCrLf & "[セクション改行]"
        Return "[パネルタブ]" & vbTab & "[パネルタブ]基本デザイン[セクションタブ]" & vbTab & "[セクションタブ];title=" & mode &
               ";chkSetumei=False;chkSyosai=true;chkChokkou=true;chkKyoutuukasetuhi=true;chkUtiwake=true;chkTankahyou=true" &
               ";chkTokutan=true;chkKikaiUnten=true;chkKiso=true;chkSonryou=true;chkCopyALL=true;chkLinkALL=true;" &
               sections & "説明[セクションタブ]" & vbTab & "[セクションタブ];index=00;text=" & mode &
               sections & "ボタン[セクションタブ]" & vbTab & "[セクションタブ]" & buttons
    End Function

    ''' <summary>A work file (作業) holds the U tables; an .mdc, .tmp or other file the T tables.</summary>
    Function IsWorkFile(data As String) As Boolean
        Dim extension = IO.Path.GetExtension(data).ToLower()
        Return extension <> ".mdc" AndAlso extension <> ".tmp" AndAlso IO.Path.GetFileNameWithoutExtension(data).Contains("作業")
    End Function

    ''' <summary>The program's folder, where the list-table modes find ctsys.mdb and ctsys.mdw.</summary>
    Function ProgramFolder() As String
        Return IO.Path.GetDirectoryName(GetType(DORVEVIA.Sentaku.ItiranhyoYobidashi).Assembly.Location)
    End Function

    ''' <summary>The unit-price and expense modes' folder of ctsys.mdb and ctsys.mdw: sysdata (a folder, or the .mdb in it), else the program's folder.</summary>
    Function SysFolder(prm As Scripting.Dictionary) As String
        If Not prm.Keys().Contains("sysdata") Then Return ProgramFolder()
        Dim sysdata = CStr(prm("sysdata"))
        Return If(IO.Path.GetExtension(sysdata) = "", sysdata, IO.Path.GetDirectoryName(sysdata))
    End Function

    ''' <summary>The estimate file's connection string, as the program builds it for the update lock.</summary>
    Function DataConnectionString(data As String, sysFolder As String) As String
        Dim password = If(IsWorkFile(data), Global_Const.CT_SAGYO_TBL.PASSWORD, Global_Const.CT_SEKKEISYO_TBL.PASSWORD)
        Return New SkClasses.Common.Access().Get_ConnectionString("Microsoft.ACE.OLEDB.12.0", data, IO.Path.Combine(sysFolder, "ctsys.mdw"), password, "CTﾕｰｻﾞｰ")
    End Function

    ''' <summary>
    ''' The host ends its update of an expense category by setting the category's update-complete flag (B000
    ''' of its 163/263 rows: U tables in the work file, T tables where ctsys.mdb's S000 puts them), which
    ''' 経費区分編集 waits for.
    ''' </summary>
    Sub KeihiUpdateComplete(prm As Scripting.Dictionary)
        Dim data = CStr(prm("data"))
        Dim keihikubun = CStr(prm("keihikubun"))
        Dim table = If(IsWorkFile(data), "U", "T") & If(keihikubun.Substring(1, 1) = "Z", "263", "163")
        Dim connectionString As String
        If IsWorkFile(data) Then
            connectionString = DataConnectionString(data, SysFolder(prm))
        Else
            Dim s000 As New DORVEVIA.Sentaku.TankaTyosei.S000TableList
            s000.S000Load(SysFolder(prm))
            connectionString = s000.GetConnectionString(table)
        End If
        Using conn = DbProviderFactories.GetFactory("System.Data.OleDb").CreateConnection()
            conn.ConnectionString = connectionString
            conn.Open()
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "UPDATE `" & table & "` SET B000 = 1 WHERE (L000 = ?) AND (A000 = ?)"
                For Each value In New Object() {CInt(prm("sekkeisyono")), keihikubun}
                    Dim parameter = cmd.CreateParameter()
                    parameter.Value = value
                    cmd.Parameters.Add(parameter)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module
