Imports System.Data.OleDb

Namespace KeihiTyosei
    Partial Public Class T_KeihiSakusei

        ''' <summary>
        ''' 設計書の明細テーブル名（U040：作業MDB、T040：設計書MDB）。ctDataMDBPath の設定時に決まる
        ''' </summary>
        Public SekkeisyoDataTableName As String

        ''' <summary>
        ''' T_s000の内容を格納するクラス（T163/T263 の格納MDBとパスワード）
        ''' </summary>
        Public Property S000TableList As TankaTyosei.S000TableList

        ''' <summary>作業MDB（U000/U040）の経費明細を絞り込む積算No</summary>
        Public Property PropKeikakusyoID As Integer

        ''' <summary>設計書MDB（T000/T040）の経費明細を絞り込む積算No</summary>
        Public Property PropSekkeisyoID As Integer

        ''' <summary>
        ''' S000テーブル内容の取り込み処理と初期設定
        ''' </summary>
        Private Sub S000Initialize()
            ' Any exception from S000Load or the constructor reaches the caller unchanged, because
            ' the catch only rethrows it.
            Try
                ' Loaded once; an earlier load that did not complete is tried again.
                If Me.S000TableList Is Nothing Then
                    Me.S000TableList = New TankaTyosei.S000TableList
                    ' The S000 data is read from ctSysMDBDirectoryPath, so that path has to be set
                    ' before the first call.
                    S000TableList.S000Load(Me.ctSysMDBDirectoryPath)
                ElseIf Me.S000TableList.IsS000Loaded = False Then
                    Me.S000TableList.S000Load(Me.ctSysMDBDirectoryPath)
                End If
            Catch ex As Exception
                ' A bare Throw keeps the original stack trace, so the failure shows where it
                ' really happened inside the load.
                Throw
            End Try
        End Sub

#Region "経費明細(040)の更新"
        ''' <summary>
        ''' GetKeihiT040UpdateCommandText が値を渡すコマンド。GetUpdateCommand で作り直す
        ''' </summary>
        Private _KeihiT040UpdateCommand As OleDbCommand

        ''' <summary>
        ''' 経費明細の更新コマンド。アダプターの更新コマンドと同じ接続を使う（トランザクションは呼出側で設定）
        ''' </summary>
        Private Function GetUpdateCommand(ByVal adapter As OleDbDataAdapter) As OleDbCommand
            ' Each call replaces the stored command, so GetKeihiT040UpdateCommandText fills the
            ' command most recently returned here. If this has not been called,
            ' _KeihiT040UpdateCommand is Nothing and the parameter access throws.
            _KeihiT040UpdateCommand = New OleDbCommand With {.Connection = adapter.UpdateCommand.Connection}
            Return _KeihiT040UpdateCommand
        End Function

        ''' <summary>
        ''' 経費明細1行（L000,L001,L002）の名称・規格・単位・数量・金額・パラメータを書き換えるSQL。
        ''' 値は GetUpdateCommand のコマンドにパラメータとして渡す（Nothing は Null）
        ''' </summary>
        Private Function GetKeihiT040UpdateCommandText(ByVal TableName As String, ByVal L000 As Integer, ByVal L001 As Integer, ByVal L002 As Integer,
                                                       ByVal A011 As String, ByVal A012 As String, ByVal A014 As String,
                                                       ByVal C010 As Decimal?, ByVal C012 As Decimal?, ByVal M032 As String) As String
            ' The SQL uses positional ? markers, so OleDb binds parameters by order, not by name.
            ' The Add order must match the text: the six SET values first, then L000, L001 and
            ' L002.
            With _KeihiT040UpdateCommand.Parameters
                ' Clearing first lets the same command be reused row after row without parameters
                ' from the previous row staying attached.
                .Clear()
                ' A Nothing string, or a Decimal? without a value, boxes to Nothing, so If
                ' substitutes DBNull.Value and the column is written as Null.
                .AddWithValue("A011", If(CObj(A011), DBNull.Value))
                .AddWithValue("A012", If(CObj(A012), DBNull.Value))
                .AddWithValue("A014", If(CObj(A014), DBNull.Value))
                .AddWithValue("C010", If(CObj(C010), DBNull.Value))
                .AddWithValue("C012", If(CObj(C012), DBNull.Value))
                .AddWithValue("M032", If(CObj(M032), DBNull.Value))
                .AddWithValue("L000", L000)
                .AddWithValue("L001", L001)
                .AddWithValue("L002", L002)
            End With
            ' Only the table name is joined into the text, in backquotes, because an identifier
            ' cannot be an OleDb parameter. Every value goes through the parameters filled above.
            Return "UPDATE `" & TableName & "` SET `A011` = ?, `A012` = ?, `A014` = ?, `C010` = ?, `C012` = ?, `M032` = ? " &
                   "WHERE (`L000` = ?) AND (`L001` = ?) AND (`L002` = ?)"
        End Function
#End Region

#Region "経費連携"
        ''' <summary>
        ''' 調整金額の集計（L001 = 80000 + 積算No）で経費項目名に当たる行を、経費調整明細 ID にリンクする（000 の L005）
        ''' </summary>
        Private Sub KeihiRenkei(ByVal ID As Integer, ByVal 工事費ID As Integer, ByVal 調整項目名 As String,
                                ByVal tbl000 As DataTable, ByVal tbl040 As DataTable)
            ' Passing Nothing for L001 makes KeihiRenkeiLink skip its L001 test, so rows of every
            ' L001 group in tbl000 are candidates.
            KeihiRenkeiLink(ID, Nothing, 調整項目名, tbl000, tbl040)
        End Sub

        ''' <summary>
        ''' 工事費別の調整金額の集計（L001 = 210000 + 積算No + 工事費ID * 10）で経費項目名に当たる行を、経費調整明細 ID にリンクする
        ''' </summary>
        Private Sub KeihiRenkei_HukusuKojihi(ByVal ID As Integer, ByVal SekisanNo As Integer, ByVal 工事費ID As Integer, ByVal 調整項目名 As String,
                                             ByVal tbl000 As DataTable, ByVal tbl040 As DataTable)
            ' GetL001 gives the L001 for the 調整金額 type with this 工事費ID and SekisanNo, so only rows
            ' of that one group are searched.
            Dim intL001 As Integer = (New KeihiSyukeiData(KingakuDataType.調整金額) With {.工事費ID = 工事費ID}).GetL001(False, SekisanNo)
            KeihiRenkeiLink(ID, intL001, 調整項目名, tbl000, tbl040)
        End Sub

        ''' <summary>
        ''' 集計行は GetKeihiSyukeiData と同じく、変換表にある項目は M900、その他は A011 で探す。最初の行の L005 に ID を入れる
        ''' </summary>
        Private Sub KeihiRenkeiLink(ByVal ID As Integer, ByVal L001 As Integer?, ByVal 調整項目名 As String,
                                    ByVal tbl000 As DataTable, ByVal tbl040 As DataTable)
            ' A name found in the conversion table is matched through its converted value in M900.
            ' Any other name is compared as given with A011.
            Dim 変換表 = (New KeihiSyukeiData).KeihiSyukeiDataKomokuMeiHenkan
            Dim strColumn As String = If(変換表.ContainsKey(調整項目名), "M900", "A011")
            Dim strValue As String = If(変換表.ContainsKey(調整項目名), 変換表(調整項目名), 調整項目名)

            ' The join uses both L001 and L002, so a 040 row pairs only with the 000 row of the
            ' same group and key. The IsNull test runs before CStr, so a Null column is skipped
            ' instead of failing the conversion.
            Dim dr000 = (From r000 In tbl000.AsEnumerable
                         Join r040 In tbl040.AsEnumerable
                         On r000("L001") Equals r040("L001") And r000("L002") Equals r040("L002")
                         Where (Not L001.HasValue OrElse CInt(r000("L001")) = L001.Value) AndAlso
                               Not r040.IsNull(strColumn) AndAlso CStr(r040(strColumn)) = strValue
                         Select r000).FirstOrDefault
            ' When no row matches, neither table is changed.
            If dr000 Is Nothing Then Exit Sub
            ' L005 is written only when it is Null or different. For example, with ID = 5 and L005
            ' already 5, nothing is assigned.
            If dr000.IsNull("L005") OrElse CInt(dr000("L005")) <> ID Then
                dr000("L005") = ID
            End If
        End Sub
#End Region

#Region "経費区分の更新完了チェック"
        ''' <summary>
        ''' 経費区分のテーブル（作業MDBは U163/U263、ほかは T163/T263。標準は 163、ﾕｰｻﾞｰは 263）。該当なしは ""
        ''' </summary>
        Private Function GetKeihiKubunTableName(ByVal UserKubun As String) As String
            ' Only the exact value "U040" selects the U tables. Any other value, including
            ' Nothing, selects T.
            Dim strHead As String = If(SekkeisyoDataTableName = "U040", "U", "T")
            ' UserKubun must match these strings exactly, including the half-width katakana. Any
            ' other value gives "", which both callers treat as a False result.
            Select Case UserKubun
                Case "標準"
                    Return strHead & "163"
                Case "ﾕｰｻﾞｰ"
                    Return strHead & "263"
            End Select
            Return ""
        End Function

        Private Function GetKeihiKubunConnectionString(ByVal TableName As String) As String
            ' Work-MDB tables use _SagyoMdbConnectionString directly. Only the T tables need
            ' S000TableList, which S000Initialize loads on demand.
            If SekkeisyoDataTableName = "U040" Then Return _SagyoMdbConnectionString
            S000Initialize()
            Return Me.S000TableList.GetConnectionString(TableName)
        End Function

        ''' <summary>
        ''' 経費区分（L000, A000）の更新完了チェック：更新が完了していれば、区分の行の B000 にフラグ（0 以外）が立っている
        ''' </summary>
        Public Function KeihiMDBUpdateCompleteCheck(ByVal L000 As Integer, ByVal KeihikubunID As String, ByVal UserKubun As String) As Boolean
            Dim strTable As String = GetKeihiKubunTableName(UserKubun)
            ' MAX(B000) folds every row for this L000 and A000 into one value, and it is Null when
            ' no row matches.
            Dim strSQL As String = "SELECT MAX(B000) FROM `" & strTable & "` WHERE (L000 = ?) AND (A000 = ?)"
            Try
                ' An unknown category table counts as not complete.
                If strTable = "" Then Return False
                Dim objFlag As Object
                ' Using closes the connection even if ExecuteScalar throws; the catch then logs
                ' the error and returns False.
                Using db As New OleDbConnection(GetKeihiKubunConnectionString(strTable))
                    Dim dbc As New OleDbCommand(strSQL, db)
                    ' The parameters follow the order of the ? markers: L000, then A000.
                    dbc.Parameters.AddWithValue("L000", L000)
                    dbc.Parameters.AddWithValue("A000", KeihikubunID)
                    db.Open()
                    objFlag = dbc.ExecuteScalar
                End Using
                ' The DBNull test comes before CInt, so an empty match gives False instead of a
                ' cast error. For example, a maximum of 2 gives True and 0 gives False.
                Return objFlag IsNot Nothing AndAlso Not IsDBNull(objFlag) AndAlso CInt(objFlag) <> 0
            Catch ex As Exception
                KeihiMDBUpdateCompleteCheckLog(ex, strSQL)
                ' Errors are logged and not rethrown, so False also covers a query that failed.
                Return False
            End Try
        End Function

        ''' <summary>
        ''' 更新完了チェックのフラグ（B000）を初期化する。フラグを消した行があれば True
        ''' </summary>
        Public Function KeihiMDBUpdateCompleteCheckFlagInitilize(ByVal L000 As Integer, ByVal KeihikubunID As String, ByVal UserKubun As String) As Boolean
            Dim strTable As String = GetKeihiKubunTableName(UserKubun)
            ' The condition B000 <> 0 limits the update to flags that are set, so the affected
            ' count shows whether anything was cleared. A second call right after the first
            ' returns False.
            Dim strSQL As String = "UPDATE `" & strTable & "` SET B000 = 0 WHERE (L000 = ?) AND (A000 = ?) AND (B000 <> 0)"
            Try
                If strTable = "" Then Return False
                Dim intRecordsAffected As Integer
                Using db As New OleDbConnection(GetKeihiKubunConnectionString(strTable))
                    Dim dbc As New OleDbCommand(strSQL, db)
                    dbc.Parameters.AddWithValue("L000", L000)
                    dbc.Parameters.AddWithValue("A000", KeihikubunID)
                    db.Open()
                    intRecordsAffected = dbc.ExecuteNonQuery()
                End Using
                Return intRecordsAffected > 0
            Catch ex As Exception
                KeihiMDBUpdateCompleteCheckLog(ex, strSQL)
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Each log target is optional and checked for Nothing on its own. Only the file log also
        ''' records the SQL text.
        ''' </summary>
        Private Sub KeihiMDBUpdateCompleteCheckLog(ByVal ex As Exception, ByVal strSQL As String)
            If App_Properties.myEventlog IsNot Nothing Then
                App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 1, Nothing, Nothing, Nothing)
            End If
            If App_Properties.myFileLog IsNot Nothing Then
                App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 1)
                App_Properties.myFileLog.Append("実行SQLCommand：" & strSQL, EventLogEntryType.Warning, 1)
            End If
        End Sub
#End Region

    End Class
End Namespace
