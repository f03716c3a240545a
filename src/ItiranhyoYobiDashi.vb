' Shows list windows and computes link groups for rows read as T_ItiranhyoList, and exposes these
' operations to COM clients, along with price and expense adjustment windows. Every public entry
' point works from a parameter dictionary. The COM overloads convert a Scripting.Dictionary to a
' generic dictionary and back; the generic overloads read keys such as sekkeisyono, sekisanno,
' mode and data, and write results under keys such as sentakuresult. The mode string picks a
' branch that loads rows through a list-building class, filters them, may show a view, and returns
' chosen row IDs or a 0/1 status. Work on the caller's own data is bracketed by CheckMDB排他 and a
' later flag deletion, with the connection strings kept in Global_Variable between the two.
' GetItiranhyoLinkMeisai sets _prokubu, and GetItiranhyoLinkMeisaiAll reads it, so the grouping
' must run after the parameters have been parsed on the same instance.
Imports DORVEVIA.Sentaku.TankaTyosei
Imports DORVEVIA.Sentaku.KeihiTyosei
Imports SkClasses
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports SkClasses.Common

'ＣＯＭオブジェクトで公開するクラス
<ComClass(ItiranhyoYobidashi.ClassId, ItiranhyoYobidashi.InterfaceId, ItiranhyoYobidashi.EventsId)>
Public Class ItiranhyoYobidashi

    ''' <summary>
    ''' Fixed identifiers that the ComClass attribute assigns to the COM class, its interface and
    ''' its events. Registered COM clients bind through them, so they must stay unchanged for as
    ''' long as those clients are expected to keep working.
    ''' </summary>
    Public Const ClassId As String = "8F39B9C2-099B-4651-9981-1AAF7C4878D2"
    Public Const InterfaceId As String = "E0FFE915-8027-4A6B-BB50-A2D7C10B8D88"
    Public Const EventsId As String = "D464EE67-25DD-42CC-8DC0-DE7FAE335E3B"

    ''' <summary>
    ''' Once AppInitialize has run, App and App_Properties point to the same Application object.
    ''' Every method reaches myFileLog and myEventlog through App_Properties, so all logging depends
    ''' on AppInitialize having completed first.
    ''' </summary>
    Dim App As Application
    Dim App_Properties As Application
    ''' <summary>
    ''' Builds the OLE DB connection strings that CheckMDB排他 and the flag deletion at the end of
    ''' GetItiranhyoLinkMeisai hand to the data managers.
    ''' </summary>
    Dim skDBAccess As New SkClasses.Common.Access
    ''' <summary>
    ''' Shared state between steps. CheckMDB排他 stores CS_Sagyo or CS_Sekkeisyo here, and
    ''' UpdateMDB排他Flag later opens the data manager with that same stored value. Workgroup_FilePath
    ''' must also be placed here before any connection string is built.
    ''' </summary>
    Dim Global_Variable As New H2Classes.Model.Global_Variable
    ''' <summary>
    ''' Read from Application.Current.Properties("protect") in GetItiranhyoLinkMeisai. It is created
    ''' and stored there only when no entry exists yet, so ProKubu and ProKihon keep the values
    ''' passed by the first call that created it.
    ''' </summary>
    Dim Gloval_Protect As SkProtection.SkProtection.SkProtection_GI
    ''' <summary>
    ''' Every read from and write to the parameter dictionaries goes through this helper. ValueGet
    ''' takes a default for missing keys, ValueSet writes results, and it also converts between
    ''' generic and Scripting dictionaries.
    ''' </summary>
    Dim skDic As New SkClasses.Common.Dictionary
    ''' <summary>
    ''' Set only by the constructor that takes a mode. With the parameterless constructor it stays
    ''' Nothing, and HyoujiMode then throws, because it calls ToLower on this value.
    ''' </summary>
    Public Property DousaMode As String
    ''' <summary>
    ''' Turns on the step-marker entries written through myFileLog. It starts False and is switched
    ''' on by the リンク先設定 and PDF読込後リンク設定 branches once setup has taken over 20 or 30 seconds.
    ''' Because it is a field, it stays on for every later call on the same instance.
    ''' </summary>
    Dim _blnLogFileOn As Boolean = False
    ''' <summary>
    ''' Holds the prokubu value parsed by GetItiranhyoLinkMeisai. GetItiranhyoLinkMeisaiAll and the
    ''' リンク一括 branch read it; for 3, 9, 15 and 18 they change the compared field names and drop
    ''' quantity-1 rows whose unit is 式. It only holds a parsed value after GetItiranhyoLinkMeisai
    ''' has read the parameters.
    ''' </summary>
    Dim _prokubu As Integer


    ''' <summary>
    ''' Both constructors call AppInitialize before doing anything else, so every method can rely on
    ''' App_Properties being set.
    ''' </summary>
    Public Sub New()
        Call AppInitialize()
    End Sub

    ''' <summary>
    ''' Does the same as the parameterless constructor and also keeps Mode in DousaMode, which
    ''' HyoujiMode parses.
    ''' </summary>
    Public Sub New(ByVal Mode As String)
        Call AppInitialize()
        DousaMode = Mode
    End Sub

    Protected Overridable Sub AppInitialize()
        ' Reuses the running Application object when it has type Application, because WPF allows
        ' only one Application per application domain and a second New would throw.
        ' OnExplicitShutdown keeps that object alive after each modal window closes, so one
        ' instance can show several windows across repeated COM calls. Application_Startup is
        ' called directly with Nothing for both arguments on every construction, whether the
        ' object is new or reused.
        If Application.Current Is Nothing OrElse Not TypeOf Application.Current Is Application Then
            App = New Application
        Else
            App = DirectCast(Application.Current, Application)
        End If
        App.ShutdownMode = System.Windows.ShutdownMode.OnExplicitShutdown
        App.Application_Startup(Nothing, Nothing)
        App_Properties = App
    End Sub

    ''' <summary>
    ''' Returns the folder of the executing assembly file. This is the same value that the list and
    ''' price methods compute locally as rootpath.
    ''' </summary>
    Public ReadOnly Property AppDirectoryPath As String
        Get
            Return Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)
        End Get
    End Property


    Public ReadOnly Property HyoujiMode As String
        Get
            ' The whole DousaMode string is lowercased before PrmGet looks up the mode entry, so
            ' both the key match and the returned value are lowercase.
            Return (New SkClasses.Common.SkStringMath.SkStringData).PrmGet(DousaMode.ToLower, "mode")
        End Get
    End Property


    ''' <summary>
    ''' Groups rows that share a value in a chosen field and reports each member against the row
    ''' whose search found it. For every candidate row, FilterResult runs over the whole input, so
    ''' the cost grows with the square of the row count. If row 5's search matches rows 5 and 8,
    ''' SentakuResult gains SentakuID_5=5;SentakuID_8=5; and the function returns {5, 8}.
    ''' </summary>
    Private Function GetItiranhyoLinkMeisaiAllOld(ByVal lstItiran As IEnumerable(Of T_ItiranhyoList),
                                               ByVal strKensakuData As String,
                                               ByRef SentakuResult As String) As Integer()
        Dim fn As String
        Dim sc As String
        Dim FilterValue As String
        Dim sd As New SkClasses.Common.SkStringMath.SkStringData
        Try
            Dim rtnIDs As Integer() = New Integer() {}
            ' A Nothing list returns an empty array and leaves SentakuResult exactly as it was
            ' passed in.
            If lstItiran Is Nothing Then
                rtnIDs = New Integer() {}
                Return rtnIDs
            End If
            ' dicChildID maps each grouped row to the head row whose search found it. dicLinkMoto
            ' records rows that were handled or excluded, so that their child rows can be
            ' recognised and skipped through L004.
            Dim dicChildID As New Dictionary(Of Integer, Integer)
            Dim dicLinkMoto As New Dictionary(Of Integer, Integer)
            Dim LinkMotoList As New Dictionary(Of String, Integer)
            Dim dicLinkMotoName As New Dictionary(Of String, Integer)
            ' The field name read here is replaced by 付替コード before it is first used. Only 比較モード
            ' from strKensakuData affects matching, and a blank value falls back to 完全一致.
            fn = sd.PrmGet(strKensakuData, "フィールド名")
            FilterValue = sd.PrmGet(strKensakuData, "比較モード")
            If String.IsNullOrWhiteSpace(FilterValue) Then FilterValue = "完全一致"
            ' A row whose parent ID (L004) is already recorded is passed over, and it is recorded
            ' in turn, so its own children are skipped as well.
            For Each tm As T_ItiranhyoList In lstItiran
                ''親でない場合、さらに同じデータ名の場合捨象する
                If dicLinkMoto.ContainsKey(tm.L004) Then
                    ''Parentが同じデータをキーとする
                    If dicLinkMoto.ContainsKey(tm.L002) = False Then
                        dicLinkMoto.Add(tm.L002, tm.L004)

                    End If
                    Continue For
                End If

                ' Matching uses 付替コード first. When that value is blank, provisional kinds A, W, D
                ' and H are dropped, and B and J rows without pdfコード are recorded and dropped. All
                ' other rows fall back to コード名称規格労務補正, which must be non-blank for the row to be
                ' matched at all.
                fn = "付替コード"
                sc = tm.GetFiledValue(fn)
                If String.IsNullOrWhiteSpace(sc) Then
                    '付替コードが登録されていない
                    Select Case tm.A006
                        Case "A", "W", "D", "H" '仮登録
                            Continue For
                        Case "B", "J" '実績単価、注文単価（施工ＰＭ）
                    End Select
                    '付替コードがないデータを対象にすえる
                    If String.IsNullOrWhiteSpace(tm.pdfコード) Then
                        'もし、実績単価、注文単価（施工ＰＭ）の場合、一覧表には混ぜない
                        If tm.A006 = "B" OrElse tm.A006 = "J" Then
                            If dicLinkMoto.ContainsKey(tm.L002) = False Then
                                ' Recording the row under its own ID sends any later row whose
                                ' L004 points at it into the skip branch at the top of the loop.
                                dicLinkMoto.Add(tm.L002, tm.L002)
                            End If
                            Continue For
                        End If
                    End If
                    fn = "コード名称規格労務補正"
                    sc = tm.GetFiledValue(fn)
                    If String.IsNullOrWhiteSpace(sc) Then
                        Continue For
                    End If
                End If
                ' Each candidate is compared with every row using the same field, value and
                ' comparison mode. Only results with two or more rows form a group. ContainsKey
                ' keeps the first head that claimed a row, so a later head never reassigns a row
                ' that is already grouped.
                Dim lst As T_ItiranhyoList() = lstItiran.Where(Function(a) a.FilterResult(fn, sc, FilterValue)).ToArray
                If lst.Count > 1 Then
                    '親が自身の場合(未調達が先に来る）
                    For Each tmSub As T_ItiranhyoList In lst
                        If dicChildID.ContainsKey(tmSub.L002) = False Then
                            dicChildID.Add(tmSub.L002, tm.L002)
                        End If
                        If dicLinkMoto.ContainsKey(tmSub.L002) = False Then
                            dicLinkMoto.Add(tmSub.L002, tm.L002)
                        End If
                    Next
                End If

            Next

            ' Emits one SentakuID_<member>=<head>; pair per grouped row, in the order the rows
            ' were added to dicChildID.
            For Each item In dicChildID
                SentakuResult = SentakuResult & "SentakuID_" & item.Key & "="
                SentakuResult = SentakuResult & item.Value & ";"
            Next
            ' With no group of two or more rows, the empty array created at the start is returned.
            If dicChildID.Count > 0 Then rtnIDs = dicChildID.Keys.ToArray
            Return rtnIDs
        Catch ex As Exception
            Throw
        End Try
    End Function


    Private Function GetItiranhyoLinkMeisaiAll(ByVal lstItiran As IEnumerable(Of T_ItiranhyoList),
                                               ByVal strKensakuData As String,
                                               ByRef SentakuResult As String,
                                               ByVal strリンク対象明細種類 As String) As Integer()
        ' Uses the default flags. Rows of the 特別単価表 and 特殊基礎単価 kinds may be grouped. B and J rows
        ' without a key are excluded by both the 標準積上単価表 and the 施工P単価表 rule.
        Return GetItiranhyoLinkMeisaiAll(lstItiran, strKensakuData, SentakuResult, strリンク対象明細種類, True, True, False, False)
    End Function

    Private Function GetItiranhyoLinkMeisaiAll(ByVal lstItiran As IEnumerable(Of T_ItiranhyoList),
                                               ByVal strKensakuData As String,
                                               ByRef SentakuResult As String) As Integer()
        ' The shortest form: it applies no 明細種類 restriction (an empty kind list) and the same
        ' default flags as the four-argument overload.
        Return GetItiranhyoLinkMeisaiAll(lstItiran, strKensakuData, SentakuResult, "")
    End Function

    ''' <summary>
    ''' Groups rows whose normalised key matches, so later rows can be linked to the first row with
    ''' the same key. The first row seen for a key becomes the head; each later row is mapped to it
    ''' in dicLinkIDList, and dicChildID keeps the head's member list in arrival order.
    ''' SentakuResult gains SentakuID_&lt;row&gt;=&lt;head&gt;; entries. The returned IDs are either
    ''' the flattened member lists or, when a row's parent was already handled, the lists gathered
    ''' per tree by LinkSub. The four flags decide which kinds (A006 E, C, and B/J split by
    ''' IsSekoPackage) may take part.
    ''' </summary>
    Private Function GetItiranhyoLinkMeisaiAll(ByVal lstItiran As IEnumerable(Of T_ItiranhyoList),
                                               ByVal strKensakuData As String,
                                               ByRef SentakuResult As String,
                                               ByVal strリンク対象明細種類 As String,
                                               ByVal bln特別単価表 As Boolean,
                                               ByVal bln特殊基礎単価 As Boolean,
                                               ByVal bln標準積上単価表 As Boolean,
                                               ByVal bln施工P単価表 As Boolean) As Integer()
        Dim sd As New SkClasses.Common.SkStringMath.SkStringData
        Dim myFieldName As String
        Dim linklist As List(Of Integer) = Nothing
        Dim dicLinkIDList As Dictionary(Of Integer, Integer) = Nothing
        Dim dicLinkMoto As Dictionary(Of Integer, Integer) = Nothing
        Dim dicLinkMoto2 As Dictionary(Of String, Integer) = Nothing
        Dim SelectedIDList As Dictionary(Of String, Integer) = Nothing
        Dim dicChildID As Dictionary(Of Integer, List(Of Integer)) = Nothing
        Dim dicLinkMeisai As Dictionary(Of Integer, T_ItiranhyoList) = Nothing

        Try
            ' A Nothing input returns an empty array and leaves SentakuResult as it was passed in.
            If lstItiran Is Nothing Then Return New Integer() {}
            dicLinkIDList = New Dictionary(Of Integer, Integer)
            dicLinkIDList.Clear()
            dicLinkMoto = New Dictionary(Of Integer, Integer)
            dicLinkMoto.Clear()
            dicLinkMoto2 = New Dictionary(Of String, Integer)
            dicLinkMoto2.Clear()
            SelectedIDList = New Dictionary(Of String, Integer)
            SelectedIDList.Clear()
            dicChildID = New Dictionary(Of Integer, List(Of Integer))
            dicChildID.Clear()
            ' myFieldName2 keeps the requested name. myFieldName is reset from it at the start of
            ' each row, because the per-row steps below overwrite myFieldName with fallback names.
            myFieldName = sd.PrmGet(strKensakuData, "フィールド名")
            Dim myFieldName2 As String = String.Copy(myFieldName)
            Dim FilterValue As String = sd.PrmGet(strKensakuData, "比較モード")
            Dim LinkExcept As String = sd.PrmGet(strKensakuData, "リンク対象外リスト")
            dicLinkMeisai = New Dictionary(Of Integer, T_ItiranhyoList)
            dicLinkMeisai.Clear()
            Dim tyobukuM As New Dictionary(Of Integer, T_ItiranhyoList)
            tyobukuM.Clear()
            ' This flag is never set to False, so the later rule that drops E rows whose pdfコード
            ' starts with F is applied to every row that reaches it.
            Dim flagUKemiDaichou As Boolean = True
            ' Outside prokubu 3, 9, 15 and 18, a non-blank requested name is extended. A name
            ' containing neither 管理費区分 nor 夜間賃料 gets 管理費区分夜間賃料 appended, for example
            ' 付替コード名称規格労務補正明細一覧条件登録単価情報単位 followed by 管理費区分夜間賃料. A name that already contains
            ' 管理費区分 only gets 夜間賃料. A name that already contains 夜間賃料 is left unchanged.
            Select Case _prokubu
                Case 3, 9, 15, 18
                Case Else
                    ''請負金額：管理費区分
                    If String.IsNullOrWhiteSpace(myFieldName2) = False Then
                        If myFieldName2.Contains("管理費区分") Then
                            If myFieldName2.Contains("夜間賃料") Then
                            Else
                                myFieldName2 = myFieldName2 & "夜間賃料"
                            End If
                        Else
                            If myFieldName2.Contains("夜間賃料") Then
                            Else
                                myFieldName2 = myFieldName2 & "管理費区分夜間賃料"
                            End If
                        End If
                    End If

            End Select


            linklist = New List(Of Integer)
            If String.IsNullOrWhiteSpace(FilterValue) Then FilterValue = "完全一致"
            ' linklistCHK is set when any row reaches the body through the parent-already-handled
            ' branch. It switches the output stage from the sorted listing to the tree walk in
            ' LinkSub.
            Dim linklistCHK As Boolean = False
            Dim LinkOK As Boolean = False
            For Each tm As T_ItiranhyoList In lstItiran
                ' Every row is registered with its parent before any filter runs, whether or not
                ' it is later excluded. This gives LinkSub complete child lists through
                ' GetChildID.
                If tm.ParentMeisai IsNot Nothing Then
                    tm.ParentMeisai.AddChildID(tm.L002)
                End If
                myFieldName = myFieldName2
                LinkOK = False
                ' When the row's parent ID (L004) is already in dicLinkMoto, the row is skipped
                ' only if it is recorded there itself. Otherwise it continues through the normal
                ' checks and marks the run for the LinkSub output.
                If dicLinkMoto.ContainsKey(tm.L004) Then
                    ''Parentが同じデータをキーとする
                    '＊＊常に同じデータとはしない
                    If dicLinkMoto.ContainsKey(tm.L002) = False Then
                        LinkOK = True
                        linklistCHK = True
                    End If
                    If LinkOK = False Then
                        Continue For
                    End If


                End If
                '特別単価表の場合（1)：特別単価表は、リンクに含めない　（第1回目を除く）
                If bln特殊基礎単価 = False AndAlso tm.A006 = "E" Then
                    '対象として見ない
                Else
                    '特別単価表の場合（2):特殊単価としてなら可能
                    If bln特別単価表 = False AndAlso tm.A006 = "C" Then
                        '対象として見ない
                    Else
                        '特殊単価としてなら可能
                        If (bln特殊基礎単価 AndAlso tm.A006 = "E") OrElse (tm.IsCheck明細種類(strリンク対象明細種類)) Then
                            ' To get here, an E row needs bln特殊基礎単価, a C row needs bln特別単価表, and
                            ' any other row must pass IsCheck明細種類 against the comma-wrapped kind
                            ' list. Rows for which Is諸雑費 is True stop here, with no change to any
                            ' dictionary.
                            If tm.Is諸雑費() Then

                            Else
                                ' For prokubu 3, 9, 15 and 18, a row whose 数量 is 1 and whose
                                ' trimmed 単位 is 式 is never grouped.
                                Select Case _prokubu
                                    Case 3, 9, 15, 18
                                        '数量 単位　が 規定のもの
                                        If tm.数量 = 1 AndAlso String.IsNullOrWhiteSpace(tm.単位) = False Then
                                            If tm.単位.Trim = "式" Then Continue For
                                        End If
                                End Select
                                ''Linkできるデータでなければ除く
                                If flagUKemiDaichou Then
                                    ' An E row whose pdfコード starts with F is left out. The Nothing
                                    ' check comes first, so StartsWith is never called on a
                                    ' missing code.
                                    Dim pdfCode As String = tm.pdfコード
                                    If pdfCode IsNot Nothing AndAlso pdfCode.StartsWith("F") Then
                                        Select Case tm.A006
                                            Case "E"
                                                '対象としない
                                                Continue For
                                        End Select
                                    End If
                                End If


                                '比較するフィールド名より行コードの場合の処理
                                If myFieldName.Contains("付替コード名称") = False _
                                AndAlso myFieldName.Contains("付替コード(NULL除外)") = False Then
                                    ' Unless the requested name contains 付替コード名称 or 付替コード(NULL除外),
                                    ' the row is matched on plain 付替コード名称.
                                    myFieldName = "付替コード名称"
                                End If
                                Dim sc As String = Nothing
                                ' A composite name that contains 付替コード名称 is read only when plain
                                ' 付替コード名称 is non-blank. A blank transfer code therefore leaves sc
                                ' blank and sends the row to the fallback key below.
                                If myFieldName = "付替コード名称" Then
                                    sc = tm.GetFiledValue(myFieldName)
                                ElseIf myFieldName.Contains("付替コード(NULL除外)") Then
                                    sc = tm.GetFiledValue(myFieldName)
                                Else
                                    sc = tm.GetFiledValue("付替コード名称")
                                    If String.IsNullOrWhiteSpace(sc) = False Then
                                        sc = tm.GetFiledValue(myFieldName)
                                    End If

                                End If
                                ' With a blank key, provisional kinds A, W, D and H are dropped. A
                                ' B or J row continues only if its flag allows it: bln施工P単価表 for
                                ' IsSekoPackage rows, bln標準積上単価表 for the rest. Otherwise its own
                                ' ID goes into dicLinkMoto, so its children are skipped, and the
                                ' row itself is left out.
                                If String.IsNullOrWhiteSpace(sc) Then
                                    '付替コードが登録されていない
                                    Select Case tm.A006
                                        Case "A", "W", "D", "H" '仮登録
                                            '対象としない
                                            Continue For
                                        Case "B", "J" '実績単価、注文単価（施工ＰＭ）
                                            If tm.IsSekoPackage Then
                                                If bln施工P単価表 Then
                                                Else
                                                    '付替コードがないデータを対象にすえる
                                                    If dicLinkMoto.ContainsKey(tm.L002) = False Then
                                                        dicLinkMoto.Add(tm.L002, tm.L002)
                                                    End If
                                                    'もし、実績単価、注文単価（施工ＰＭ）の場合、一覧表には混ぜない
                                                    Continue For
                                                End If
                                            Else
                                                If bln標準積上単価表 Then
                                                Else

                                                    '付替コードがないデータを対象にすえる
                                                    If dicLinkMoto.ContainsKey(tm.L002) = False Then
                                                        dicLinkMoto.Add(tm.L002, tm.L002)
                                                    End If
                                                    'もし、実績単価、注文単価（施工ＰＭ）の場合、一覧表には混ぜない
                                                    Continue For
                                                End If

                                            End If
                                    End Select '処理類

                                    '標準は付替基礎（比較なし）
                                    '親付替も考慮する。
                                    If String.IsNullOrWhiteSpace(tm.pdfコード) Then
                                        '付替コードが登録されていない
                                        Select Case tm.A006
                                            Case "B", "J" '実績単価、注文単価（施工ＰＭ）
                                                If tm.IsSekoPackage Then
                                                    If bln施工P単価表 Then
                                                    Else
                                                        '付替コードがないデータを対象にすえる
                                                        If dicLinkMoto.ContainsKey(tm.L002) = False Then
                                                            dicLinkMoto.Add(tm.L002, tm.L002)
                                                        End If
                                                        'もし、実績単価、注文単価（施工ＰＭ）の場合、一覧表には混ぜない
                                                        Continue For
                                                    End If

                                                Else
                                                    If bln標準積上単価表 Then
                                                    Else

                                                        '付替コードがないデータを対象にすえる
                                                        If dicLinkMoto.ContainsKey(tm.L002) = False Then
                                                            dicLinkMoto.Add(tm.L002, tm.L002)
                                                        End If
                                                        'もし、実績単価、注文単価（施工ＰＭ）の場合、一覧表には混ぜない
                                                        Continue For
                                                    End If
                                                End If
                                        End Select '処理類
                                    End If
                                    ' Step logging of the field name in use, written only while
                                    ' _blnLogFileOn is set and a file log exists.
                                    If _blnLogFileOn = True Then
                                        If App_Properties.myFileLog IsNot Nothing Then
                                            App_Properties.myFileLog.Append("strFieldName = " & myFieldName, EventLogEntryType.Error, 0)
                                        End If
                                    End If

                                    ' Chooses the fallback key for a blank transfer code. For
                                    ' prokubu 3, 9, 15 and 18 it is a fixed name ending in 単位単価,
                                    ' with no suffixes. Otherwise the requested name, with 管理費区分
                                    ' and 夜間賃料 removed, picks a code-based name, and both suffixes
                                    ' are added again. For example,
                                    ' 付替コード名称規格労務補正明細一覧条件登録単価情報単位管理費区分夜間賃料 becomes
                                    ' コード名称規格労務補正明細一覧条件登録単価情報単位単価管理費区分夜間賃料.
                                    myFieldName = "コード名称規格労務補正明細一覧条件登録単価情報"
                                    Select Case _prokubu
                                        Case 3, 9, 15, 18
                                            myFieldName = "コード名称規格労務補正明細一覧条件登録単価情報単位単価"
                                        Case Else
                                            ' A blank requested name uses the 単位単価 field and still
                                            ' receives both suffixes at the end of this branch.
                                            If String.IsNullOrWhiteSpace(myFieldName2) Then
                                                myFieldName = "コード名称規格労務補正明細一覧条件登録単価情報単位単価"
                                            Else
                                                Dim strSwitch As String = myFieldName2.Replace("管理費区分", "").Replace("夜間賃料", "")
                                                Select Case strSwitch
                                                    Case "付替コード名称規格(NULL除外)労務補正明細一覧条件登録単価情報単位",
                                                    "付替コード名称規格(NULL除外)労務補正明細一覧条件登録単価情報",
                                                    "付替コード名称規格(NULL除外)労務補正明細一覧条件登録単価情報単位単価"
                                                        '標準は付替基礎（比較なし）
                                                        myFieldName = "コード名称規格(NULL除外)労務補正明細一覧条件登録単価情報単位単価"
                                                    Case "付替コード名称規格労務補正明細一覧条件登録単価情報単位", "付替コード名称規格労務補正条件登録単価情報"
                                                        '標準は付替基礎（比較なし）
                                                        myFieldName = "コード名称規格労務補正明細一覧条件登録単価情報単位単価"
                                                    Case "付替コード名称規格備考労務補正明細一覧条件登録単価情報単位", "コード名称規格備考労務補正明細一覧条件登録単価情報単位"
                                                        '標準は付替基礎（比較なし）
                                                        myFieldName = "コード名称規格備考労務補正明細一覧条件登録単価情報単位単価"
                                                    Case "付替コード名称規格明細備考労務補正明細一覧条件登録単価情報単位", "コード名称規格明細備考労務補正明細一覧条件登録単価情報単位"
                                                        '標準は付替基礎（比較なし）
                                                        myFieldName = "コード名称規格明細備考労務補正明細一覧条件登録単価情報単位単価"
                                                    Case "付替コード(NULLは親付替コード)名称規格労務補正明細一覧条件登録単価情報単位", "親付替コード名称規格労務補正明細一覧条件登録単価情報単位"
                                                        '標準は付替基礎（比較なし）
                                                        myFieldName = "親付替コード名称規格労務補正明細一覧条件登録単価情報単位"
                                                    ' Any name not listed falls back to the same default
                                                    ' as a blank name.
                                                    Case Else
                                                        myFieldName = "コード名称規格労務補正明細一覧条件登録単価情報単位単価"
                                                End Select
                                            End If
                                            myFieldName = myFieldName & "管理費区分"
                                            myFieldName = myFieldName & "夜間賃料"
                                    End Select
                                    ' A blank fallback value, or one that carries the [規格NULL]
                                    ' marker, leaves the row out of every group.
                                    sc = tm.GetFiledValue(myFieldName)
                                    If String.IsNullOrWhiteSpace(sc) Then
                                        Continue For
                                    ElseIf sc.Contains("[規格NULL]") Then
                                        'リンクなし
                                        Continue For
                                    End If
                                Else
                                    ' On the non-blank key path, the [規格NULL] marker and the
                                    ' provisional kinds exclude the row, and B and J rows follow
                                    ' the same flag rule as on the blank-key path.
                                    If sc.Contains("[規格NULL]") Then
                                        'リンクなし
                                        Continue For
                                    End If
                                    Select Case tm.A006
                                        Case "A", "W", "D", "H" '仮登録
                                            '対象としない
                                            Continue For
                                        Case "B", "J" '実績単価、注文単価（施工ＰＭ）
                                            If tm.IsSekoPackage Then
                                                If bln施工P単価表 Then
                                                Else
                                                    '付替コードがないデータを対象にすえる
                                                    If dicLinkMoto.ContainsKey(tm.L002) = False Then
                                                        dicLinkMoto.Add(tm.L002, tm.L002)
                                                    End If
                                                    'もし、実績単価、注文単価（施工ＰＭ）の場合、一覧表には混ぜない
                                                    Continue For
                                                End If

                                            Else
                                                If bln標準積上単価表 Then
                                                Else

                                                    '付替コードがないデータを対象にすえる
                                                    If dicLinkMoto.ContainsKey(tm.L002) = False Then
                                                        dicLinkMoto.Add(tm.L002, tm.L002)
                                                    End If
                                                    'もし、実績単価、注文単価（施工ＰＭ）の場合、一覧表には混ぜない
                                                    Continue For
                                                End If

                                            End If
                                    End Select
                                End If
                                sc = StrConv(sc, VbStrConv.Narrow).Replace(" ", "").Replace("　", "").ToLower
                                ' For a row with a key already seen, the head is registered once
                                ' as mapping to itself, the row is mapped to the head, and the
                                ' head's member list is created as [head, row] or extended. Rows
                                ' 10, 14 and 20 with one key give dicLinkIDList 10→10, 14→10,
                                ' 20→10 and dicChildID 10→[10, 14, 20].
                                If dicLinkMoto2.ContainsKey(sc) Then
                                    Dim childID As Integer = dicLinkMoto2(sc)
                                    If dicLinkIDList.ContainsKey(childID) = False Then
                                        dicLinkIDList.Add(childID, childID)
                                        If tyobukuM.ContainsKey(childID) Then
                                            dicLinkMeisai.Add(childID, tyobukuM(childID))
                                        End If
                                    End If
                                    If dicLinkMoto.ContainsKey(childID) = False Then
                                        dicLinkMoto.Add(childID, childID)
                                    End If
                                    ' Add throws if the same L002 reaches this point twice, for
                                    ' example from repeated input rows. The Catch rethrows the
                                    ' exception to the caller.
                                    dicLinkIDList.Add(tm.L002, childID)
                                    dicLinkMoto.Add(tm.L002, childID)
                                    dicLinkMeisai.Add(tm.L002, tm)
                                    If dicChildID.ContainsKey(childID) Then
                                        Dim lst As List(Of Integer) = dicChildID(childID)
                                        lst.Add(tm.L002)
                                    Else
                                        Dim lst As New List(Of Integer)
                                        lst.Add(childID)
                                        lst.Add(tm.L002)
                                        dicChildID.Add(childID, lst)
                                    End If
                                Else
                                    ' The first row with a key becomes the head. Its row object
                                    ' waits in tyobukuM and is copied into dicLinkMeisai only if a
                                    ' second row joins its group.
                                    dicLinkMoto2.Add(sc, tm.L002)
                                    tyobukuM.Add(tm.L002, tm)
                                End If
                            End If
                        End If
                    End If
                End If


            Next
            ' If any row came through the parent-already-handled branch, LinkSub gathers the
            ' member IDs for each mapped row that has its row object. SentakuResult then lists the
            ' mappings in dictionary order.
            If linklistCHK Then
                For Each item In dicLinkIDList
                    Dim tm As T_ItiranhyoList = Nothing
                    If dicLinkMeisai.ContainsKey(item.Key) Then
                        tm = dicLinkMeisai(item.Key)
                    End If
                    If tm IsNot Nothing Then
                        LinkSub(tm, dicLinkIDList, dicLinkMeisai, dicChildID, linklist)
                    End If
                    SentakuResult = SentakuResult & "SentakuID_" & item.Key & "="
                    SentakuResult = SentakuResult & item.Value & ";"
                Next
            Else
                ' Otherwise, the mappings are listed ordered by head and then by row; for the
                ' example above this gives SentakuID_10=10;SentakuID_14=10;SentakuID_20=10;. The
                ' returned IDs are each head's member list in turn, so every head appears in its
                ' own list.
                For Each item In dicLinkIDList.OrderBy(Function(a) a.Value).ThenBy(Function(a) a.Key)
                    SentakuResult = SentakuResult & "SentakuID_" & item.Key & "="
                    SentakuResult = SentakuResult & item.Value & ";"
                Next
                For Each item In dicChildID
                    If item.Value IsNot Nothing Then
                        For Each childID In item.Value
                            linklist.Add(childID)
                        Next
                    End If
                Next
            End If


            ' ToArray copies linklist before the Finally block clears it, so the caller still
            ' receives every collected ID.
            Return linklist.ToArray

        Catch ex As Exception
            Throw
        Finally
            ' The working dictionaries are cleared on every exit, including a rethrown exception,
            ' which drops their references to the rows.
            If dicLinkIDList IsNot Nothing Then dicLinkIDList.Clear()
            If dicLinkMoto IsNot Nothing Then dicLinkMoto.Clear()
            If dicLinkMoto2 IsNot Nothing Then dicLinkMoto2.Clear()
            If SelectedIDList IsNot Nothing Then SelectedIDList.Clear()
            If dicChildID IsNot Nothing Then dicChildID.Clear()
            If linklist IsNot Nothing Then linklist.Clear()
            If dicLinkMeisai IsNot Nothing Then dicLinkMeisai.Clear()
        End Try



    End Function

    ''' <summary>
    ''' Walks depth-first from one row. Each child registered through AddChildID that also has an
    ''' entry in dicLinkMeisai is visited first. Then the row's whole group is appended, unless the
    ''' row's ID is already listed. Here dicLinkID is the caller's row-to-head map and dicLinkIDList
    ''' is its head-to-members map; both are filled together, so every mapped head has a member
    ''' list. The recursion keeps no visited set, so it depends on the parent links forming a tree.
    ''' </summary>
    Private Sub LinkSub(ByVal LinkMeisai As T_ItiranhyoList, ByVal dicLinkID As Dictionary(Of Integer, Integer),
                        ByVal dicLinkMeisai As Dictionary(Of Integer, T_ItiranhyoList),
                        ByVal dicLinkIDList As Dictionary(Of Integer, List(Of Integer)),
                        ByRef lstLinkID As List(Of Integer))
        If LinkMeisai Is Nothing Then Exit Sub
        ' lstLinkID is passed ByRef, so a list created here for a Nothing argument is handed back
        ' to the caller.
        If lstLinkID Is Nothing Then
            lstLinkID = New List(Of Integer)
            lstLinkID.Clear()
        End If

        Dim LinkList As List(Of Integer) = LinkMeisai.GetChildID
        Try
            If LinkList IsNot Nothing Then
                For Each LinkID As Integer In LinkList
                    If dicLinkMeisai.ContainsKey(LinkID) Then
                        Dim MeisaiData = dicLinkMeisai(LinkID)
                        LinkSub(MeisaiData, dicLinkID, dicLinkMeisai, dicLinkIDList, lstLinkID)
                    End If
                Next
            End If
            ' With group 10→[10, 14, 20] and row 14 visited first, the list gains 10, 14 and 20.
            ' Visiting 10 or 20 afterwards finds them already listed and adds nothing, so a group
            ' is not added twice through its members.
            If lstLinkID.Contains(LinkMeisai.L002) = False Then
                If dicLinkID.ContainsKey(LinkMeisai.L002) Then
                    Dim LinkMotoID As Integer = dicLinkID(LinkMeisai.L002)
                    Dim lstDIC As List(Of Integer) = dicLinkIDList(LinkMotoID)
                    If lstDIC IsNot Nothing Then
                        'キーをコピー先のIDとする。
                        lstLinkID.AddRange(lstDIC)
                    End If

                End If

            End If

        Catch ex As Exception
            Throw
        End Try

    End Sub


    ''' <summary>
    ''' Handles the リンク先設定 mode. It loads rows with the fast link reader, keeps undecided rows that
    ''' match the keyword, and lets the user mark each one as コピー or リンク in the list view. The
    ''' choices go to gdicPrm under sentakuresult as SentakuID_&lt;id&gt;=コピー; or
    ''' SentakuID_&lt;id&gt;=リンク;, and the chosen IDs are returned. When the automatic-copy flag is
    ''' on, it also collects the offered rows' parents and walks upward through C-kind parents,
    ''' recording parent link groups in gdicPrm. Any exception is logged and returns an empty array.
    ''' </summary>
    Public Function GetItiranhyoLinkMeisai_リンク先設定(ByVal WorkSekkeisyoNo As Integer,
                                                ByVal WorkSekisanNo As Integer,
                                                ByVal WorkMeisaiNo As Integer,
                                                ByVal MeisaiNo As Integer,
                                                ByVal SentakuKeyword As String,
                                                ByVal strパラメータセンター設定 As String,
                                                ByVal clsItiranhyo As ItiranhyoListSakusei,
                                                ByRef gdicPrm As Dictionary(Of String, Object)) As Integer()
        Dim frm As ItiranhyoListView = Nothing
        Dim selected_T_ItiranhyoList親一覧表リンク一覧表 As List(Of T_ItiranhyoList) = Nothing
        Dim dicOyaResult As Dictionary(Of Integer, String) = Nothing
        Dim SentakuID_List As New List(Of Integer)
        Dim sentakuresult As String = ""
        Dim fLog As SkLog.SKFileLog = App_Properties.myFileLog
        Dim flag_リンク対象明細種類 As Boolean = False
        Dim strリンク対象明細種類 As String = ""
        Dim sd As New SkClasses.Common.SkStringMath.SkStringData
        Dim strパラメータセンター設定_直工機能設定_全ての子明細が確定後_自動でコピー As Boolean = False
        Dim oyaresult As String = ""
        Dim flag単価表以外の子明細が含まれている場合は親に単価表が存在していても引き継がない As Boolean = False

        Try
            Dim StartDateTime = Now()
            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-2）", EventLogEntryType.Error, 0)

            ' 対象明細種類 is turned into a comma-wrapped list with half- and full-width spaces removed;
            ' "A, B" becomes ",A,B,". This is the form passed on to the reader and to IsCheck明細種類.
            ' It is used only if the 明細種類機能 setting reads 有効にする or 有効.
            strリンク対象明細種類 = skDic.ValueGet(gdicPrm, "対象明細種類", "")
            If String.IsNullOrWhiteSpace(strリンク対象明細種類) = False Then
                strリンク対象明細種類 = "," & strリンク対象明細種類.Replace(" ", String.Empty).Replace("　", String.Empty) & ","

                flag_リンク対象明細種類 = True
            End If
            If flag_リンク対象明細種類 Then
                Select Case sd.Get_dicserializeValue(strパラメータセンター設定, "直工機能設定", "明細種類機能")
                    Case "有効にする", "有効"

                    Case Else
                        flag_リンク対象明細種類 = False
                End Select
            End If


            strパラメータセンター設定_直工機能設定_全ての子明細が確定後_自動でコピー = False
            Select Case sd.Get_dicserializeValue(strパラメータセンター設定,
            "直工機能設定",
            "全ての子明細が確定後、自動でコピー・リンク先の指定を確認する機能")
                Case "有効にする"
            End Select
            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-3）", EventLogEntryType.Error, 0)
            Dim qItiran As IEnumerable(Of T_ItiranhyoList)
            ''***このリストはコピーする場合、該当が複数あるはず
            Dim qItiranCopy As IEnumerable(Of T_ItiranhyoList) = Nothing
            ' Both modes are set before the reader runs. qItiranCopy is handed to the reader to
            ' receive the copy candidates. If it is still Nothing when the filters below run, they
            ' throw and the Catch returns an empty array.
            clsItiranhyo.All_FillMode = True
            clsItiranhyo.KaisoSyoriMode = True

            qItiran = clsItiranhyo.ItiranListYomikomi_Sekkeisyo_リンク高速(WorkSekkeisyoNo, WorkSekisanNo, MeisaiNo, SentakuKeyword, qItiranCopy, flag_リンク対象明細種類, strリンク対象明細種類)

            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-4）", EventLogEntryType.Error, 0)
            ' With no rows at all, nothing is shown and an empty array is returned.
            If qItiran.Count = 0 Then
                If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-5）", EventLogEntryType.Error, 0)
                Return SentakuID_List.ToArray
            End If

            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-6）", EventLogEntryType.Error, 0)
            ''重なっている科目が選択できるため、最終的にグループ化したのに戻す
            If clsItiranhyo.KaisoSyoriMode = False Then
                ' Without hierarchy mode, the candidates are rebuilt from every row whose A003 is
                ' not empty.
                qItiranCopy = qItiran.Where(Function(a) a.A003 <> "")
            End If
            Dim lst As T_ItiranhyoList() = qItiran.ToArray
            Dim TankaLink As T_ItiranhyoList = Nothing
            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-7）", EventLogEntryType.Error, 0)
            ' With a keyword, TankaLink becomes the current row (L002 = MeisaiNo), unless the
            ' keyword's フィールド名 contains 名称規格. The candidates are narrowed to rows for which both
            ' Is未確定明細 and FilterResult hold.
            If String.IsNullOrWhiteSpace(SentakuKeyword) = False Then
                Dim temp = sd.PrmGet(SentakuKeyword, "フィールド名")
                If temp.Contains("名称規格") = False Then TankaLink = (From a In lst Where a.L002 = MeisaiNo).FirstOrDefault
                qItiranCopy = qItiranCopy.Where(Function(a) a.Is未確定明細).Where(Function(a) a.FilterResult(SentakuKeyword))
            End If
            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-8）", EventLogEntryType.Error, 0)
            ' Rows are removed when the text ",<L002>" appears anywhere inside 上位階層ID; this is a
            ' substring test on that text.
            If String.IsNullOrEmpty(clsItiranhyo.上位階層ID) = False Then qItiranCopy = qItiranCopy.Where(Function(a) clsItiranhyo.上位階層ID.Contains("," & a.L002) = False)

            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-9）", EventLogEntryType.Error, 0)
            ' When no candidate is left, no window is shown and an empty array is returned.
            If qItiranCopy.Count = 0 Then
                If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-10）", EventLogEntryType.Error, 0)
                Return SentakuID_List.ToArray
            Else
                If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-11）", EventLogEntryType.Error, 0)

                ' The view receives the candidates, the link source row and the full row set for
                ' its tree. ControlConfigIntializeForm is called after all of these, and after the
                ' settings text, have been set.
                frm = New ItiranhyoListView(qItiranCopy.ToArray, gdicPrm)
                frm.LinkMotoSet(TankaLink)
                frm.CreatTreeViewModel(lst)
                frm.ShowInTaskbar = True
                frm.パラメータセンター設定 = strパラメータセンター設定
                If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-12）", EventLogEntryType.Error, 0)

                frm.ControlConfigIntializeForm()
                Dim rtnIDs As Integer()
                If frm.ShowDialog Then
                    ' 選択状態 takes precedence, so a row with both flags is reported as コピー. The
                    ' returned IDs are the distinct L002 values of all rows that have either flag.
                    Dim selected_T_ItiranhyoList = frm._selected_T_ItiranhyoList.Where(Function(a) a.選択状態 OrElse a.選択状態2).ToList
                    For Each lm As T_ItiranhyoList In selected_T_ItiranhyoList
                        If lm.選択状態 Then
                            sentakuresult = sentakuresult & "SentakuID_" & lm.L002 & "="
                            sentakuresult = sentakuresult & "コピー" & ";"
                        ElseIf lm.選択状態2 Then
                            sentakuresult = sentakuresult & "SentakuID_" & lm.L002 & "="
                            sentakuresult = sentakuresult & "リンク" & ";"
                        End If
                        ' Under the automatic-copy setting, each chosen row's parent is collected
                        ' once. Its 階層文字列 is refreshed from the child, and a Tyokukou of 4 is
                        ' replaced by the child's value.
                        If strパラメータセンター設定_直工機能設定_全ての子明細が確定後_自動でコピー Then
                            If selected_T_ItiranhyoList親一覧表リンク一覧表 Is Nothing Then
                                selected_T_ItiranhyoList親一覧表リンク一覧表 = New List(Of T_ItiranhyoList)
                                selected_T_ItiranhyoList親一覧表リンク一覧表.Clear()
                            End If
                            If lm.ParentMeisai IsNot Nothing AndAlso selected_T_ItiranhyoList親一覧表リンク一覧表.Contains(lm.ParentMeisai) = False Then
                                lm.ParentMeisai.階層文字列 = lm.Get親階層名称()
                                If lm.ParentMeisai.Tyokukou = 4 Then
                                    lm.ParentMeisai.Tyokukou = lm.Tyokukou
                                End If
                                selected_T_ItiranhyoList親一覧表リンク一覧表.Add(lm.ParentMeisai)
                            End If
                        End If
                    Next

                    skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                    skDic.ValueSet(gdicPrm, "oyaresult", oyaresult)
                    rtnIDs = selected_T_ItiranhyoList.Select(Function(a) a.L002).Distinct.ToArray
                Else
                    ' On cancel, the same parent collection runs over every offered candidate
                    ' rather than only chosen ones, and the returned array is empty.
                    If strパラメータセンター設定_直工機能設定_全ての子明細が確定後_自動でコピー Then
                        If selected_T_ItiranhyoList親一覧表リンク一覧表 Is Nothing Then
                            selected_T_ItiranhyoList親一覧表リンク一覧表 = New List(Of T_ItiranhyoList)
                            selected_T_ItiranhyoList親一覧表リンク一覧表.Clear()
                        End If
                        For Each lm As T_ItiranhyoList In qItiranCopy.ToArray
                            If lm.ParentMeisai IsNot Nothing AndAlso selected_T_ItiranhyoList親一覧表リンク一覧表.Contains(lm.ParentMeisai) = False Then
                                lm.ParentMeisai.階層文字列 = lm.Get親階層名称()
                                If lm.ParentMeisai.Tyokukou = 4 Then
                                    lm.ParentMeisai.Tyokukou = lm.Tyokukou
                                End If
                                selected_T_ItiranhyoList親一覧表リンク一覧表.Add(lm.ParentMeisai)
                            End If
                        Next
                    End If
                    rtnIDs = SentakuID_List.ToArray
                End If

                '**まず、実績を対象とした親一覧表を作成
                If strパラメータセンター設定_直工機能設定_全ての子明細が確定後_自動でコピー AndAlso selected_T_ItiranhyoList親一覧表リンク一覧表 IsNot Nothing AndAlso selected_T_ItiranhyoList親一覧表リンク一覧表.Count > 0 Then
                    ' Walks upward from the current row. The parent comes from ParentMeisai, or
                    ' from GetOyaMeisaiID for MeisaiNo when that is missing. The walk stops at the
                    ' first parent that is absent or whose A006 is not C. At each level, collected
                    ' parents of kind C whose field value matches a key in dicOyaKey form one
                    ' group, recorded in dicOyaResult under the parent's L002. Their own parents
                    ' become the candidates for the next level.
                    Dim oyaMeisaiID As Integer
                    Dim oyaMeisai As T_ItiranhyoList = Nothing
                    Dim strFieldName As String = sd.PrmGet(SentakuKeyword, "フィールド名")
                    Dim strKey As String
                    Dim dicOyaKey As New Dictionary(Of String, List(Of Integer))
                    Dim newMeisaiNo As Integer = MeisaiNo
                    Dim lstOyaID As List(Of Integer)
                    Dim childMeisai As T_ItiranhyoList = qItiran.Where(Function(a) a.L002 = MeisaiNo).FirstOrDefault
                    Dim lstOyaMeisai As List(Of T_ItiranhyoList)
                    Dim cnt As Integer
                    Dim oyasentakuresult As String
                    Do
                        oyaMeisai = Nothing
                        ' When childMeisai or its ParentMeisai is missing, the parent is found by
                        ' MeisaiNo through GetOyaMeisaiID, and it is used only if that ID is also
                        ' present in qItiran.
                        If childMeisai Is Nothing OrElse childMeisai.ParentMeisai Is Nothing Then
                            oyaMeisaiID = clsItiranhyo.GetOyaMeisaiID(WorkSekkeisyoNo, WorkSekisanNo, MeisaiNo)
                            If oyaMeisaiID > 0 Then
                                oyaMeisai = qItiran.Where(Function(a) a.L002 = oyaMeisaiID).FirstOrDefault
                            End If
                        Else
                            oyaMeisai = childMeisai.ParentMeisai
                        End If
                        If oyaMeisai Is Nothing OrElse oyaMeisai.A006 <> "C" Then Exit Do
                        strKey = oyaMeisai.GetFiledValue(strFieldName)
                        lstOyaID = New List(Of Integer)
                        lstOyaID.Clear()
                        lstOyaID.Add(oyaMeisai.L002)
                        ' dicOyaKey collects keys across all levels, and only the first list
                        ' stored for each key is kept.
                        If dicOyaKey.ContainsKey(strKey) = False Then
                            dicOyaKey.Add(strKey, lstOyaID)
                        End If
                        lstOyaMeisai = New List(Of T_ItiranhyoList)
                        lstOyaMeisai.Clear()
                        For Each oya As T_ItiranhyoList In selected_T_ItiranhyoList親一覧表リンク一覧表
                            Select Case oya.A006
                                Case "C"
                                    strKey = oya.GetFiledValue(strFieldName)
                                    If dicOyaKey.ContainsKey(strKey) AndAlso lstOyaMeisai.Contains(oya) = False Then
                                        lstOyaMeisai.Add(oya)
                                    End If
                            End Select
                        Next
                        ' The walk ends when no collected parent matches any stored key.
                        If lstOyaMeisai Is Nothing OrElse lstOyaMeisai.Count <= 0 Then Exit Do
                        If flag単価表以外の子明細が含まれている場合は親に単価表が存在していても引き継がない Then
                            Using frmOya As New ItiranhyoListView(lstOyaMeisai, gdicPrm)
                                frmOya.CreatTreeViewModel(lst)
                                frmOya.ShowInTaskbar = True
                                frmOya.パラメータセンター設定 = strパラメータセンター設定
                                If frmOya.ShowDialog Then
                                    Dim selectedOya = frmOya._selected_T_ItiranhyoList.Where(Function(a) a.選択状態 OrElse a.選択状態2).ToList
                                    For Each lm As T_ItiranhyoList In selectedOya
                                    Next
                                Else
                                    Exit Do
                                End If
                            End Using
                        End If
                        ' oyaresult is the comma-joined L002 list of the matched parents, such as
                        ' 51,52. dicOyaResult.Add throws if the same parent L002 is reached twice,
                        ' and that exception lands in the method's Catch.
                        oyaresult = String.Join(",", lstOyaMeisai.Select(Function(a) a.L002).ToArray)
                        If dicOyaResult Is Nothing Then
                            dicOyaResult = New Dictionary(Of Integer, String)
                            dicOyaResult.Clear()
                        End If
                        dicOyaResult.Add(oyaMeisai.L002, oyaresult)
                        ' The collection is replaced by the parents of the matched parents, so
                        ' each level is compared one generation higher.
                        selected_T_ItiranhyoList親一覧表リンク一覧表.Clear()
                        For Each oya As T_ItiranhyoList In lstOyaMeisai
                            If oya.ParentMeisai IsNot Nothing Then
                                oya.ParentMeisai.階層文字列 = oya.Get親階層名称()
                                If oya.ParentMeisai.Tyokukou = 4 Then
                                    oya.ParentMeisai.Tyokukou = oya.Tyokukou
                                End If
                                selected_T_ItiranhyoList親一覧表リンク一覧表.Add(oya.ParentMeisai)
                            End If
                        Next
                        childMeisai = oyaMeisai
                    Loop While oyaMeisai IsNot Nothing
                    strKey = ""
                    oyaresult = ""
                    cnt = 0
                    oyasentakuresult = ""
                    ' Each recorded group n is written as 親リンク元_n (the parent's L002) and 親リンク_n
                    ' (its comma list). Group 50 with 51,52 gives 親リンク元_1=50 and 親リンク_1=51,52, and
                    ' oyaresult becomes 51=50;52=50;. oyasentakuresult is not reset between
                    ' groups, so each 親sentakuresult_n also holds the entries of all earlier
                    ' groups.
                    If dicOyaResult IsNot Nothing AndAlso dicOyaResult.Count > 0 Then
                        For Each item In dicOyaResult
                            cnt += 1
                            strKey = item.Value
                            skDic.ValueSet(gdicPrm, "親リンク元_" & cnt, item.Key.ToString)
                            skDic.ValueSet(gdicPrm, "親リンク_" & cnt, strKey)
                            For Each id As String In strKey.Split(","c)
                                oyaresult = oyaresult & id & "=" & item.Key.ToString & ";"
                                oyasentakuresult = oyasentakuresult & "SentakuID_" & id & "="
                                oyasentakuresult = oyasentakuresult & "リンク" & ";"
                            Next
                            If flag単価表以外の子明細が含まれている場合は親に単価表が存在していても引き継がない Then
                                skDic.ValueSet(gdicPrm, "親sentakuresult_" & cnt, oyasentakuresult)
                            End If
                        Next
                    End If
                End If
                Return rtnIDs
            End If

        Catch ex As Exception
            ' Any failure is logged with event id 5 to both logs, and an empty array is returned.
            ' The Finally block below still disposes the view.
            If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 5)
            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 5)
            Return SentakuID_List.ToArray
        Finally
            ' The view and the parent collections are released on every exit, including the early
            ' returns and the Catch path.
            If frm IsNot Nothing Then
                frm.Dispose()
                frm = Nothing
            End If
            If selected_T_ItiranhyoList親一覧表リンク一覧表 IsNot Nothing Then
                selected_T_ItiranhyoList親一覧表リンク一覧表.Clear()
                selected_T_ItiranhyoList親一覧表リンク一覧表 = Nothing
            End If
            If dicOyaResult IsNot Nothing Then
                dicOyaResult.Clear()
                dicOyaResult = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' Checks the update flag for one estimate before its data is read. U040 goes through the Sagyo
    ''' manager and T040 through the Sekkeisyo manager, both on the file at SekkeisyoMDBPath. The
    ''' connection string built here is stored in Global_Variable and reused by UpdateMDB排他Flag. Any
    ''' other table name, or a logged exception, returns False, which callers report as a timeout.
    ''' </summary>
    Private Function CheckMDB排他(ByVal DataTabelName As String, ByVal SekkeisyoNo As Integer, ByVal SekisanNo As Integer, ByVal SekkeisyoMDBPath As String) As Boolean
        Try
            Select Case DataTabelName
                Case "U040"
                    ' Global_Variable.Workgroup_FilePath must already hold the workgroup file.
                    ' Each caller sets it beforehand or keeps an earlier non-blank value.
                    Global_Variable.CS_Sagyo = skDBAccess.Get_ConnectionString("Microsoft.ACE.OLEDB.12.0", SekkeisyoMDBPath,
                     Global_Variable.Workgroup_FilePath, H2Classes.Model.Global_Const.CT_SAGYO_TBL.PASSWORD, "CTﾕｰｻﾞｰ")
                    If (New H2Classes.Model.DataManager_Sagyo(Global_Variable.CS_Sagyo)).VB6MDB更新排他Check(SekkeisyoNo, SekisanNo, 500, 2) Then
                        Return True
                    Else
                        Return False
                    End If
                Case "T040"
                    Global_Variable.CS_Sekkeisyo = skDBAccess.Get_ConnectionString("Microsoft.ACE.OLEDB.12.0", SekkeisyoMDBPath,
                     Global_Variable.Workgroup_FilePath, H2Classes.Model.Global_Const.CT_SEKKEISYO_TBL.PASSWORD, "CTﾕｰｻﾞｰ")
                    If (New H2Classes.Model.DataManager_Sekkeisyo(Global_Variable.CS_Sekkeisyo)).VB6MDB更新排他Check(SekkeisyoNo, SekisanNo, 500, 2) Then
                        Return True
                    Else
                        Return False
                    End If
                Case Else

            End Select
            Return False
        Catch ex As Exception
            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.Message, EventLogEntryType.Warning, 1)
            Return False
        Finally

        End Try

    End Function

    ''' <summary>
    ''' 更新対象データの更新中フラグを削除する
    ''' </summary>
    ''' <param name="DataTabelName">データテーブル名</param>
    ''' <param name="SekkeisyoNo">設計書No</param>
    ''' <param name="SekisanNo">積算No</param>
    ''' <param name="SekkeisyoMDBPath">設計書絶対パス</param>
    ''' <returns>True:成功、False:失敗</returns>
    ''' <remarks></remarks>
    Private Function UpdateMDB排他Flag(ByVal DataTabelName As String, ByVal SekkeisyoNo As Integer, ByVal SekisanNo As Integer, ByVal SekkeisyoMDBPath As String)
        Try
            ' Opens the data manager with the connection string that the last CheckMDB排他 stored
            ' for the same table, so this call must come after that check. No return type is
            ' declared, so the result is an Object that holds the manager's Boolean, or False for
            ' other tables and on exceptions.
            Select Case DataTabelName
                Case "U040"

                    Return (New H2Classes.Model.DataManager_Sagyo(Global_Variable.CS_Sagyo)).VB6MDB更新排他Delete(SekkeisyoNo, SekisanNo)

                Case "T040"

                    Return (New H2Classes.Model.DataManager_Sekkeisyo(Global_Variable.CS_Sekkeisyo)).VB6MDB更新排他Delete(SekkeisyoNo, SekisanNo)

                Case Else

            End Select
            Return False
        Catch ex As Exception
            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.Message, EventLogEntryType.Warning, 1)
            Return False

        Finally

        End Try
    End Function

    ''' <summary>
    ''' 一覧表を表示し、選択結果を返すメソッド
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetItiranhyoLinkMeisai(ByRef sdicPrm As Scripting.Dictionary) As Integer()
        Dim gdicPrm As Dictionary(Of String, Object) = Nothing
        Dim SentakuID_List As Integer() = New Integer() {}
        Dim dicTEMP As New SkClasses.Common.Dictionary
        Try
            ' The COM dictionary is converted to a generic one, and the generic overload does the
            ' work. The Finally block converts the possibly updated dictionary back and replaces
            ' the caller's reference, so results written with ValueSet reach the COM client even
            ' when the call failed.
            gdicPrm = dicTEMP.ConvertFromScriptingDictionary(sdicPrm)


            SentakuID_List = GetItiranhyoLinkMeisai(gdicPrm)
        Catch ex As Exception
            If App_Properties IsNot Nothing AndAlso App_Properties.myFileLog IsNot Nothing Then App_Properties.myFileLog.Append(ex.Message, EventLogEntryType.Warning, 1)
            Return SentakuID_List
        Finally
            ' The old dictionary is emptied only after the new one has been built. If the
            ' conversion back throws, the caller keeps its original dictionary with its contents
            ' intact.
            Dim oldPrm As Scripting.Dictionary = sdicPrm
            Try
                sdicPrm = dicTEMP.ConvertToScriptingDictionary(gdicPrm)
                oldPrm.RemoveAll()
            Catch ex As Exception

            Finally
                oldPrm = Nothing
            End Try
        End Try

        Return SentakuID_List


    End Function

    ''' <summary>
    ''' Dispatches the list and link modes. It reads the parameters, then chooses between the
    ''' caller's own data (selectedindex 0) and another estimate (tanodata, tanosekkeisyono,
    ''' tanosekisanno). For its own data it checks the update flag, then resolves the settings and
    ''' runs the branch named by mode. Windowed branches return the user's choice and write
    ''' sentakuresult; the direct modes compute IDs without a window. Afterwards the flag is deleted
    ''' (not in リンク先設定 or for another estimate) and the list builder is disposed.
    ''' </summary>
    Public Function GetItiranhyoLinkMeisai(ByRef gdicPrm As Dictionary(Of String, Object)) As Integer()

        Dim SentakuID_List As New List(Of Integer)
        Dim sentakuresult As String = ""
        Dim Start_DateTime As DateTime = Now()
        Dim Link_StartDateTime As DateTime = Now()
        Dim sekkeisyono As Integer
        Dim sekisanno As Integer
        Dim rootpath = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)
        Dim data As String
        Dim tanosekkeisyono As Integer
        Dim tanosekisanno As Integer
        Dim tanodata As String
        Dim tanoselectedindex As Single
        Dim prokubu As Integer
        Dim mode As String
        Dim flag_リンク対象明細種類 As Boolean = False
        Dim strリンク対象明細種類 As String = ""
        Dim newMeisaiNo As Integer
        Dim SentakuKeyword As String
        Dim WorkSekkeisyoNo As Integer
        Dim WorkSekisanNo As Integer
        Dim WorkMeisaiNo As Integer
        Dim rtnIDs As Integer()
        Dim strパラメータセンター設定 As String
        Dim sd As SkClasses.Common.SkStringMath.SkStringData
        Dim clsItiranhyoList As ItiranhyoListSakusei

        Try
            ' The protection object is shared through Application.Current.Properties. A missing
            ' entry is created and stored, then read back, and only this first creation copies
            ' prokubu and ProKihon into it.
            Gloval_Protect = CType(Application.Current.Properties("protect"), SkProtection.SkProtection.SkProtection_GI)
            If Gloval_Protect Is Nothing Then
                Dim protect As New SkProtection.SkProtection.SkProtection_GI
                Application.Current.Properties("protect") = protect
                Gloval_Protect = CType(Application.Current.Properties("protect"), SkProtection.SkProtection.SkProtection_GI)
                Gloval_Protect.ProKubu = skDic.ValueGet(gdicPrm, "prokubu", 0)
                Gloval_Protect.ProKihon = skDic.ValueGet(gdicPrm, "ProKihon", 0)
            End If
            ' Missing keys take the defaults given to ValueGet. An absent meisaino becomes 0, and
            ' an absent mode becomes empty, which ends in the unsupported-mode branch.
            sekkeisyono = skDic.ValueGet(gdicPrm, "sekkeisyono", 0)
            sekisanno = skDic.ValueGet(gdicPrm, "sekisanno", 0)
            newMeisaiNo = skDic.ValueGet(gdicPrm, "meisaino", 0)
            SentakuKeyword = skDic.ValueGet(gdicPrm, "sentakukeyword", "")
            mode = skDic.ValueGet(gdicPrm, "mode", "")
            data = skDic.ValueGet(gdicPrm, "data", "")
            tanosekkeisyono = skDic.ValueGet(gdicPrm, "tanosekkeisyono", 0)
            tanosekisanno = skDic.ValueGet(gdicPrm, "tanosekisanno", 0)
            tanodata = skDic.ValueGet(gdicPrm, "tanodata", "")
            tanoselectedindex = skDic.ValueGet(gdicPrm, "selectedindex", 0)
            ' prokubu is read as text and parsed, and a non-numeric value becomes 0. The result is
            ' also kept in _prokubu for GetItiranhyoLinkMeisaiAll and the リンク一括 branch.
            Dim strprokubu As String = skDic.ValueGet(gdicPrm, "prokubu", 0)
            If Integer.TryParse(strprokubu, prokubu) = False Then
                prokubu = 0
            End If
            _prokubu = prokubu
            ' Uses the same comma-wrapped form as GetItiranhyoLinkMeisai_リンク先設定. It applies only
            ' if the 明細種類機能 setting checked further down allows it.
            strリンク対象明細種類 = skDic.ValueGet(gdicPrm, "対象明細種類", "")
            If String.IsNullOrWhiteSpace(strリンク対象明細種類) = False Then
                strリンク対象明細種類 = "," & strリンク対象明細種類.Replace(" ", String.Empty).Replace("　", String.Empty) & ","

                flag_リンク対象明細種類 = True
            End If
        Catch ex As Exception
            ' A failure while reading the parameters is logged with event id 2 and returns an
            ' empty array before any data file is touched.
            If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 2)
            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 2)
            Return SentakuID_List.ToArray
        End Try

        clsItiranhyoList = New ItiranhyoListSakusei(rootpath)

        ' selectedindex 0 means the caller's own data file and IDs. Any other value switches to
        ' the other-estimate file and IDs, sets WorkMeisaiNo to 0, and skips both the flag check
        ' and the later flag deletion.
        If tanoselectedindex = 0 Then
            Try
                ' A failure to set the data path is only logged, and processing continues with
                ' whatever paths the list builder already holds.
                clsItiranhyoList.ctDataMDBPath = data
            Catch ex As Exception
                If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.Message, EventLogEntryType.Warning, 3)
            End Try
            WorkSekkeisyoNo = sekkeisyono
            WorkSekisanNo = sekisanno
            WorkMeisaiNo = newMeisaiNo
        Else
            clsItiranhyoList.ctDataMDBPath = tanodata
            WorkSekkeisyoNo = tanosekkeisyono
            WorkSekisanNo = tanosekisanno
            WorkMeisaiNo = 0
        End If
        If tanoselectedindex = 0 Then
            Try
                ' The workgroup path must be in Global_Variable before CheckMDB排他 builds its
                ' connection string from it.
                Global_Variable.Workgroup_FilePath = clsItiranhyoList.ctSysMDWPath
                If mode = "単価契約リンク一覧" Then
                    Threading.Thread.Sleep(500)
                End If
                Dim CheckStartDateTime As Date
                ' The data table name decides which database holds the flag: U040 checks
                ' ctSagyoMDBPath and T040 checks ctSekkeisyoMDBPath. An unknown name returns at
                ' once, with the name in sentakuresult. A failed check writes a timeout message,
                ' logs the seconds spent checking, and returns an empty array.
                Select Case clsItiranhyoList.DataTableName
                    Case "U040"
                        CheckStartDateTime = Now

                        If CheckMDB排他(clsItiranhyoList.DataTableName, sekkeisyono, sekisanno, clsItiranhyoList.ctSagyoMDBPath) = False Then
                            If App_Properties.myFileLog Is Nothing = False Then
                                App_Properties.myFileLog.Append(String.Format("データの読み取りに失敗しました（タイムオーバー）。 [DORVEVIA.Sentaku.ItiranhyoYobidashi.GetItiranhyoLinkMeisai](U040) CheckMDB排他処理時間= {0} 秒", (Now() - CheckStartDateTime).TotalSeconds), EventLogEntryType.Warning, 1)
                            End If
                            sentakuresult = "データの読み取りに失敗しました（タイムオーバー）。 [DORVEVIA.Sentaku.ItiranhyoYobidashi.GetItiranhyoLinkMeisai]"
                            skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                            Return SentakuID_List.ToArray
                        End If
                    Case "T040"
                        CheckStartDateTime = Now()
                        If CheckMDB排他(clsItiranhyoList.DataTableName, sekkeisyono, sekisanno, clsItiranhyoList.ctSekkeisyoMDBPath) = False Then
                            If App_Properties.myFileLog Is Nothing = False Then
                                App_Properties.myFileLog.Append(String.Format("データの読み取りに失敗しました（タイムオーバー）。 [DORVEVIA.Sentaku.ItiranhyoYobidashi.GetItiranhyoLinkMeisai](T040) CheckMDB排他処理時間= {0} 秒", (Now() - CheckStartDateTime).TotalSeconds), EventLogEntryType.Warning, 1)
                            End If
                            sentakuresult = "データの読み取りに失敗しました（タイムオーバー）。 [DORVEVIA.Sentaku.ItiranhyoYobidashi.GetItiranhyoLinkMeisai]"
                            skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                            Return SentakuID_List.ToArray
                        End If
                    Case Else
                        sentakuresult = "データの読み取りに失敗しました。 [DORVEVIA.Sentaku.ItiranhyoYobidashi.GetItiranhyoLinkMeisai]" & vbCrLf & clsItiranhyoList.DataTableName
                        skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                        Return SentakuID_List.ToArray
                End Select
            Catch ex As Exception
                ' An exception during the check is logged with event id 3 and reported in
                ' sentakuresult with its message. The call then returns an empty array.
                If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 3)
                If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 3)
                sentakuresult = "データの読み取りに失敗しました。 [DORVEVIA.Sentaku.ItiranhyoYobidashi.GetItiranhyoLinkMeisai]" & vbCrLf & ex.Message
                skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                Return SentakuID_List.ToArray
            End Try
        End If

        sd = New SkClasses.Common.SkStringMath.SkStringData
        ' Settings come from the パラメータセンタ設定 parameter when it is present. Otherwise they are read
        ' from the M900 field of the T030 row for WorkSekkeisyoNo, opened through the price-list
        ' builder on the data path, with the database chosen by table name.
        If gdicPrm.ContainsKey("パラメータセンタ設定") Then
            strパラメータセンター設定 = skDic.ValueGet(gdicPrm, "パラメータセンタ設定", "")
        Else
            Dim clsTankaList As New MeisaiForTankaTyouseiListSakusei(rootpath)
            clsTankaList.ctDataMDBPath = data
            Select Case clsTankaList.DataTableName
                Case "U040"
                    clsTankaList.SagyoMDBPathChange()
                Case "T040"
                    clsTankaList.SekkeisyoMDBPathChange()
            End Select
            Dim KihonData_T030 As New T_KihonJoho_T030(clsTankaList.GetT030Data(WorkSekkeisyoNo))
            strパラメータセンター設定 = sd.PrmGet(KihonData_T030.M900, "パラメータセンタ設定")
        End If

        '特別単価表の場合（1)：特別単価表は、リンクに含めない
        Select Case sd.Get_dicserializeValue(strパラメータセンター設定, "直工機能設定", "明細種類機能")
            ' 明細種類 filtering stays on only if the 直工機能設定 setting 明細種類機能 is 有効にする or 有効.
            Case "有効にする", "有効"
            Case Else
                flag_リンク対象明細種類 = False
        End Select
        ' Setup that took more than 60 seconds is logged only when step logging is already on.
        Dim time As TimeSpan = Now() - Start_DateTime
        If time.TotalSeconds > 60 Then
            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("データの同期に時間を消費しています。", EventLogEntryType.Error, 0)
        End If
        Select Case mode
            ' 直接取得 asks the list builder for link IDs directly, with no fill, no hierarchy
            ' processing and no window.
            Case "直接取得"
                clsItiranhyoList.All_FillMode = False
                clsItiranhyoList.KaisoSyoriMode = False
                rtnIDs = clsItiranhyoList.GetLinkID_ItiranhyoList(WorkSekkeisyoNo, WorkSekisanNo, WorkMeisaiNo, SentakuKeyword)
            ' The 一覧表 family reads the rows and narrows them to the two QueryKaisoSyori levels
            ' joined with Union, or to rows with a non-empty A003 when hierarchy mode is off. The
            ' rows are then filtered by keyword and shown. 歩掛調整 also sets TeinyusatuBukakariMode
            ' and loads U043 or T043 data, chosen by the first letter of the data table name; U040
            ' gives U.
            Case "一覧表", "一覧表表示", "検索", "検索一覧", "歩掛調整"
                Dim frm As ItiranhyoListView = Nothing
                Try
                    clsItiranhyoList.All_FillMode = True
                    clsItiranhyoList.KaisoSyoriMode = True
                    clsItiranhyoList.TeinyusatuBukakariMode = (mode = "歩掛調整")
                    Dim qItiran As IEnumerable(Of T_ItiranhyoList)
                    qItiran = clsItiranhyoList.ItiranListYomikomi_Sekkeisyo(WorkSekkeisyoNo, WorkSekisanNo, newMeisaiNo, "")

                    qItiran = clsItiranhyoList.ItiranListYomikomi_Sekkeisyo(WorkSekkeisyoNo, WorkSekisanNo, newMeisaiNo, "")
                    ''歩掛調整は、一度テーブルにデータを書き込む
                    If mode = "歩掛調整" Then
                        Select Case clsItiranhyoList.DataTableName.Substring(0, 1)
                            Case "U"
                                clsItiranhyoList.U043DataYomikomi(WorkSekkeisyoNo, WorkSekisanNo)
                            Case "T"
                                clsItiranhyoList.T043DataYomikomi(WorkSekkeisyoNo, WorkSekisanNo)
                        End Select
                    End If

                    ' An empty read returns an empty array without opening a window.
                    If qItiran.Count = 0 Then
                        rtnIDs = SentakuID_List.ToArray
                    Else
                        ''検索、それ以外でフィルタリング結果を移行する
                        Dim qKaiso As IEnumerable(Of T_ItiranhyoList)
                        If clsItiranhyoList.KaisoSyoriMode = True Then
                            'コピー、リンク元の選択時、親考慮の桁を除く→考慮すべき
                            qKaiso = clsItiranhyoList.QueryKaisoSyori(0, 0, 0, qItiran)
                            qKaiso = qKaiso.Union(clsItiranhyoList.QueryKaisoSyori(1, 0, 1, qItiran))
                        Else

                            qKaiso = qItiran.Where(Function(a) a.A003 <> "")

                        End If
                        If String.IsNullOrWhiteSpace(SentakuKeyword) = False Then qKaiso = qKaiso.Where(Function(a) a.FilterResult(SentakuKeyword))


                        frm = New ItiranhyoListView(qKaiso.ToArray, gdicPrm)
                        frm.ControlConfigIntializeForm()
                        frm.ShowInTaskbar = True
                        frm.パラメータセンター設定 = strパラメータセンター設定
                        ' Both outcomes write back the other-estimate selection (tanodata,
                        ' tanosekkeisyono, tanosekisanno, selectedindex, fukusuuselectedindex), so
                        ' the caller can reopen with the same choice. Only OK writes sentakuresult
                        ' from CopyMode and returns SelectIDs.
                        If frm.ShowDialog() Then
                            sentakuresult = frm.CopyMode
                            skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                            skDic.ValueSet(gdicPrm, "tanodata", frm._Tanomdbpath)
                            skDic.ValueSet(gdicPrm, "tanosekkeisyono", frm._TanoSekkeisyoNo)
                            skDic.ValueSet(gdicPrm, "tanosekisanno", frm._TanoSekisanNo)
                            skDic.ValueSet(gdicPrm, "selectedindex", frm._SelectedIndex)
                            skDic.ValueSet(gdicPrm, "fukusuuselectedindex", frm._FukusuuSelectedIndex)
                            rtnIDs = frm.SelectIDs
                        Else
                            skDic.ValueSet(gdicPrm, "tanodata", frm._Tanomdbpath)
                            skDic.ValueSet(gdicPrm, "tanosekkeisyono", frm._TanoSekkeisyoNo)
                            skDic.ValueSet(gdicPrm, "tanosekisanno", frm._TanoSekisanNo)
                            skDic.ValueSet(gdicPrm, "selectedindex", frm._SelectedIndex)
                            skDic.ValueSet(gdicPrm, "fukusuuselectedindex", frm._FukusuuSelectedIndex)
                            rtnIDs = SentakuID_List.ToArray

                        End If
                    End If

                Catch ex As Exception
                    If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 4)
                    If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 4)
                    rtnIDs = SentakuID_List.ToArray
                Finally
                    If frm IsNot Nothing Then
                        frm.Dispose()
                        frm = Nothing
                    End If
                End Try
            ' リンク一覧設定 and リンク一覧選択 list link candidates for newMeisaiNo from both hierarchy levels.
            ' TestQItiran keeps the unfiltered union for the tree view. The shown list drops 区分 A
            ' rows (or keeps only keyword matches) and 諸雑費 rows, and, while 明細種類 filtering is on,
            ' rows of other kinds.
            Case "リンク一覧設定", "リンク一覧選択"
                Dim frm As ItiranhyoListView = Nothing
                Try
                    clsItiranhyoList.All_FillMode = True
                    clsItiranhyoList.KaisoSyoriMode = True
                    clsItiranhyoList.TeinyusatuBukakariMode = False
                    Dim qItiran As IEnumerable(Of T_ItiranhyoList)
                    qItiran = clsItiranhyoList.ItiranListYomikomi_Sekkeisyo(WorkSekkeisyoNo, WorkSekisanNo, 0, "")


                    Dim flag保留込み As Boolean = True
                    Dim qLink As IEnumerable(Of T_ItiranhyoList)
                    qLink = clsItiranhyoList.QueryKaisoSyori一括リンク(0, 0, 0, newMeisaiNo, qItiran,
                                                                      False, True, True,
                                                                      flag保留込み,
                                                                      flag保留込み)
                    qLink = qLink.Union(clsItiranhyoList.QueryKaisoSyori一括リンク(1, 0, 1, newMeisaiNo,
                                        qItiran,
                                        False,
                                        True,
                                        True,
                                        flag保留込み,
                                        flag保留込み))
                    Dim TestQItiran = qLink
                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("SentakuKeyword = " & SentakuKeyword, EventLogEntryType.Error, 0)
                    If String.IsNullOrWhiteSpace(SentakuKeyword) Then
                        ' Sorting by a.L002 = newMeisaiNo puts False before True, so the current
                        ' row, if it is listed, comes last.
                        qLink = qLink.Where(Function(a) a.区分 <> "A").OrderBy(Function(a) a.L002 = newMeisaiNo)
                    Else
                        qLink = qLink.Where(Function(a) a.FilterResult(SentakuKeyword)).OrderBy(Function(a) a.L002 = newMeisaiNo)
                    End If
                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1）", EventLogEntryType.Error, 0)
                    ' If the current row fails the kind check, the list is emptied. If the current
                    ' row is not found at all, only the kind filter is applied.
                    If flag_リンク対象明細種類 Then
                        Dim fstItiran = qItiran.Where(Function(a) a.L002 = newMeisaiNo).FirstOrDefault
                        If fstItiran IsNot Nothing AndAlso fstItiran.IsCheck明細種類(strリンク対象明細種類) = False Then
                            qLink = New T_ItiranhyoList() {}
                        Else
                            qLink = qLink.Where(Function(a) a.IsCheck明細種類(strリンク対象明細種類))
                        End If
                    End If
                    qLink = qLink.Where(Function(a) a.Is諸雑費() = False)
                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2）", EventLogEntryType.Error, 0)
                    frm = New ItiranhyoListView(qLink.ToArray, gdicPrm)
                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（3）", EventLogEntryType.Error, 0)
                    frm.CreatTreeViewModel(TestQItiran)
                    frm.ShowInTaskbar = True
                    frm.パラメータセンター設定 = strパラメータセンター設定
                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（4）" & qLink.ToArray.Count, EventLogEntryType.Error, 0)
                    frm.ControlConfigIntializeForm()
                    If frm.ShowDialog Then
                        ' A CopyMode of jump, in any letter case, is passed through as the whole
                        ' result. Otherwise each selected row becomes SentakuID_<id>=リンク;.
                        If frm.CopyMode IsNot Nothing AndAlso frm.CopyMode.ToLower = "jump" Then
                            sentakuresult = frm.CopyMode

                        Else
                            For Each lm As T_ItiranhyoList In frm._selected_T_ItiranhyoList
                                sentakuresult = sentakuresult & "SentakuID_" & lm.L002 & "="
                                sentakuresult = sentakuresult & "リンク" & ";"
                            Next
                        End If

                        skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                        rtnIDs = frm.SelectIDs
                    Else
                        rtnIDs = SentakuID_List.ToArray
                    End If

                Catch ex As Exception
                    If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 4)
                    If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 4)
                    rtnIDs = SentakuID_List.ToArray
                Finally
                    If frm IsNot Nothing Then
                        frm.Dispose()
                        frm = Nothing
                    End If
                End Try

            ' リンク一覧表示 shows only rows that share the current row's L005 value, without 諸雑費 rows.
            ' If the current row is not in the link set, the branch ends with an empty result and
            ' no window.
            Case "リンク一覧表示"
                Dim frm As ItiranhyoListView = Nothing
                Try
                    clsItiranhyoList.All_FillMode = True
                    clsItiranhyoList.KaisoSyoriMode = True
                    clsItiranhyoList.TeinyusatuBukakariMode = False
                    Dim qItiran As IEnumerable(Of T_ItiranhyoList)

                    qItiran = clsItiranhyoList.ItiranListYomikomi_Sekkeisyo(WorkSekkeisyoNo, WorkSekisanNo, 0, "")
                    Dim flagLink0 As Boolean = False
                    Dim qLink As IEnumerable(Of T_ItiranhyoList)
                    qLink = clsItiranhyoList.QueryKaisoSyori一括リンク(0, 0, 0, newMeisaiNo, qItiran,
                                                                      False,
                                                                      True,
                                                                      False,
                                                                      flagLink0,
                                                                      False)
                    qLink = qLink.Union(clsItiranhyoList.QueryKaisoSyori一括リンク(1, 0, 1,
                                                                        newMeisaiNo,
                                                                        qItiran,
                                                                        False,
                                                                        True,
                                                                        False,
                                                                        flagLink0,
                                                                        False))
                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1）", EventLogEntryType.Error, 0)
                    Dim TestQItiran2 = qLink
                    Dim fstItiran = qLink.Where(Function(a) a.L002 = newMeisaiNo).FirstOrDefault
                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2）", EventLogEntryType.Error, 0)
                    If fstItiran Is Nothing Then
                        rtnIDs = SentakuID_List.ToArray
                        Exit Select
                    End If
                    qLink = qLink.Where(Function(a) a.L005 = fstItiran.L005).Where(Function(a) a.Is諸雑費() = False)


                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（3）", EventLogEntryType.Error, 0)
                    frm = New ItiranhyoListView(qLink.ToArray, gdicPrm)
                    frm.CreatTreeViewModel(TestQItiran2)
                    frm.ShowInTaskbar = True
                    frm.パラメータセンター設定 = strパラメータセンター設定
                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（4）", EventLogEntryType.Error, 0)
                    frm.ControlConfigIntializeForm()
                    If frm.ShowDialog Then
                        If frm.CopyMode IsNot Nothing AndAlso frm.CopyMode.ToLower = "jump" Then
                            sentakuresult = frm.CopyMode

                        Else
                            ' Rows flagged 選択状態2 are reported as 解除; every other selected row is
                            ' reported as リンク.
                            For Each lm As T_ItiranhyoList In frm._selected_T_ItiranhyoList
                                If lm.選択状態2 Then
                                    sentakuresult = sentakuresult & "SentakuID_" & lm.L002 & "="
                                    sentakuresult = sentakuresult & "解除" & ";"
                                Else
                                    sentakuresult = sentakuresult & "SentakuID_" & lm.L002 & "="
                                    sentakuresult = sentakuresult & "リンク" & ";"
                                End If
                            Next
                        End If

                        skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                        rtnIDs = frm.SelectIDs
                    Else
                        rtnIDs = SentakuID_List.ToArray
                    End If

                Catch ex As Exception
                    If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 4)
                    If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 4)
                    rtnIDs = SentakuID_List.ToArray
                Finally
                    If frm IsNot Nothing Then
                        frm.Dispose()
                        frm = Nothing
                    End If
                End Try
            ' リンク一括 and リンク一括ALL compute their result without opening a window.
            Case "リンク一括", "リンク一括ALL"
                '特殊処理
                Try
                    clsItiranhyoList.All_FillMode = True
                    clsItiranhyoList.KaisoSyoriMode = True
                    Dim flag_対象特別単価表 As Boolean = True
                    Dim flag_対象特殊基礎単価 As Boolean = True
                    Dim flag_対象施工P単価表 As Boolean = False
                    Dim flag_対象標準単価表 As Boolean = False
                    ' Flag defaults: 特別単価表 and 特殊基礎単価 are on, unless either key is present; then
                    ' both start off and each is set only by its own 0/false or 1/true. 施工P and 標準
                    ' start on. 対象積上単価表 sets 標準, 対象施工P単価表 sets 施工P, and 対象標準単価表, read last,
                    ' overrides both. So 対象積上単価表=0 with 対象標準単価表=1 leaves both on. Values are
                    ' lowercased first, so TRUE counts as true.
                    If gdicPrm.ContainsKey("対象特別単価表") OrElse
                    gdicPrm.ContainsKey("対象特殊基礎単価") Then
                        flag_対象特別単価表 = False
                        flag_対象特殊基礎単価 = False
                    End If
                    Select Case skDic.ValueGet(gdicPrm, "対象特別単価表", "").ToLower
                        Case "0", "false"
                            flag_対象特別単価表 = False
                        Case "1", "true"
                            flag_対象特別単価表 = True
                    End Select
                    Select Case skDic.ValueGet(gdicPrm, "対象特殊基礎単価", "").ToLower
                        Case "0", "false"
                            flag_対象特殊基礎単価 = False
                        Case "1", "true"
                            flag_対象特殊基礎単価 = True
                    End Select
                    flag_対象施工P単価表 = True
                    flag_対象標準単価表 = True
                    '特殊単価表（標準積上単価表）
                    Select Case skDic.ValueGet(gdicPrm, "対象積上単価表", "").ToLower
                        Case "0", "false"
                            flag_対象標準単価表 = False
                        Case "1", "true"
                            flag_対象標準単価表 = True
                    End Select
                    '施工Ｐ単価表
                    Select Case skDic.ValueGet(gdicPrm, "対象施工P単価表", "").ToLower
                        Case "0", "false"
                            flag_対象施工P単価表 = False
                        Case "1", "true"
                            flag_対象施工P単価表 = True
                    End Select
                    Select Case skDic.ValueGet(gdicPrm, "対象標準単価表", "").ToLower
                        Case "0", "false"
                            flag_対象施工P単価表 = False
                            flag_対象標準単価表 = False
                        Case "1", "true"
                            flag_対象施工P単価表 = True
                            flag_対象標準単価表 = True
                    End Select
                    Select Case skDic.ValueGet(gdicPrm, "対象標準基礎単価", "").ToLower
                        Case "0", "false",
                             "1", "true"
                    End Select


                    Dim ary As IEnumerable(Of T_ItiranhyoList)
                    ary = clsItiranhyoList.ItiranListYomikomi_Sekkeisyo(WorkSekkeisyoNo, WorkSekisanNo, WorkMeisaiNo, "")

                    If ary.Count = 0 Then
                        rtnIDs = SentakuID_List.ToArray
                        Exit Select
                    End If

                    ''コピー、リンク元の選択時、親考慮の桁を除く→考慮すべき
                    Dim qItiran As IEnumerable(Of T_ItiranhyoList) = clsItiranhyoList.QueryKaisoSyori一括リンク(0, 0, 0, newMeisaiNo, ary,
                                                                            True, True,
                                                                            True,
                                                                            True,
                                                                            False)

                    qItiran = qItiran.Union(clsItiranhyoList.QueryKaisoSyori一括リンク(1, 0, 1, newMeisaiNo, ary,
                                                                             True, True,
                                                                            True,
                                                                                True,
                                                                                False))


                    ' リンク一括ALL passes the joined rows to GetItiranhyoLinkMeisaiAll, which relies
                    ' on _prokubu set earlier in this call. The 標準 flag goes to its bln標準積上単価表
                    ' parameter and the 施工P flag to bln施工P単価表.
                    If mode = "リンク一括ALL" Then
                        If flag_リンク対象明細種類 Then
                            rtnIDs = GetItiranhyoLinkMeisaiAll(qItiran, SentakuKeyword, sentakuresult, strリンク対象明細種類, flag_対象特別単価表, flag_対象特殊基礎単価, flag_対象標準単価表, flag_対象施工P単価表)
                        Else
                            rtnIDs = GetItiranhyoLinkMeisaiAll(qItiran, SentakuKeyword, sentakuresult, "", flag_対象特別単価表, flag_対象特殊基礎単価, flag_対象標準単価表, flag_対象施工P単価表)
                        End If
                    Else
                        '2018/09/28 一括リンク処理で同一規格リンクされるように修正

                        If String.IsNullOrWhiteSpace(SentakuKeyword) = False Then
                            ' リンク一括 links every row that passes the keyword, after dropping
                            ' quantity-1 式 rows for prokubu 3, 9, 15 and 18. Rows named in 上位階層ID
                            ' are also removed, as are rows of other kinds while 明細種類 filtering is
                            ' on.
                            Select Case _prokubu
                                Case 3, 9, 15, 18
                                    qItiran = qItiran.Where(Function(a) a.数量 <> 1 OrElse a.単位 Is Nothing OrElse a.単位.Trim <> "式")
                            End Select
                            qItiran = qItiran.Where(Function(a) a.FilterResult(SentakuKeyword))
                        End If

                        If String.IsNullOrEmpty(clsItiranhyoList.上位階層ID) = False Then qItiran = qItiran.Where(Function(a) clsItiranhyoList.上位階層ID.Contains("," & a.L002) = False)
                        If flag_リンク対象明細種類 Then
                            qItiran = qItiran.Where(Function(a) a.IsCheck明細種類(strリンク対象明細種類))
                        End If
                        ' With no rows left, the loop adds nothing and the distinct ID array built
                        ' below is empty as well.
                        If qItiran.Count = 0 Then
                            rtnIDs = SentakuID_List.ToArray
                        End If
                        For Each lm As T_ItiranhyoList In qItiran
                            sentakuresult = sentakuresult & "SentakuID_" & lm.L002 & "="
                            sentakuresult = sentakuresult & "リンク" & ";"
                        Next
                        rtnIDs = qItiran.Select(Function(a) a.L002).Distinct.ToArray
                    End If
                    ' sentakuresult is written even when it is empty, so a run that linked nothing
                    ' leaves an empty result for the caller.
                    skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                Catch ex As Exception
                    If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 5)
                    If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 5)
                    rtnIDs = SentakuID_List.ToArray
                End Try
            ' In リンク先設定, step logging is switched on once setup has taken over 20 seconds. The
            ' work is then done by GetItiranhyoLinkMeisai_リンク先設定 with the same list builder.
            Case "リンク先設定"
                Try
                    time = Now() - Link_StartDateTime
                    If time.TotalSeconds > 20 Then _blnLogFileOn = True
                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（2-1）", EventLogEntryType.Error, 0)
                    rtnIDs = GetItiranhyoLinkMeisai_リンク先設定(WorkSekkeisyoNo, WorkSekisanNo, WorkMeisaiNo, newMeisaiNo, SentakuKeyword,
                                                              strパラメータセンター設定,
                                                              clsItiranhyoList, gdicPrm)

                Catch ex As Exception
                    If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 5)
                    If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 5)
                    rtnIDs = SentakuID_List.ToArray
                End Try
            ' For PDF読込後リンク設定 and リンク設定一覧表, candidates come from both hierarchy levels, with ary2
            ' keeping them all for the tree, and then from rows that pass 親区分Chk. With a keyword,
            ' GetItiranLinkGroupFilter keeps one row per linked L005 before FilterResult runs
            ' again. The current row is never listed, and a current row of kind A, or one that
            ' fails the kind check, empties the list.
            Case "PDF読込後リンク設定", "リンク設定一覧表"
                ''未確定は一覧表を対象にする場合、確定時に自動的に処理を終えるため除外する
                Try
                    time = Now() - Link_StartDateTime
                    If time.TotalSeconds > 30 Then _blnLogFileOn = True
                    clsItiranhyoList.All_FillMode = True
                    clsItiranhyoList.KaisoSyoriMode = True
                    Dim qItiran As IEnumerable(Of T_ItiranhyoList)
                    qItiran = clsItiranhyoList.ItiranListYomikomi_Sekkeisyo(WorkSekkeisyoNo, WorkSekisanNo, 0, "")

                    If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1-1）", EventLogEntryType.Error, 0)
                    If qItiran.Count = 0 Then
                        rtnIDs = SentakuID_List.ToArray
                    Else
                        Dim qLink As IEnumerable(Of T_ItiranhyoList)
                        If clsItiranhyoList.KaisoSyoriMode Then
                            '並び順は階層化＝＞リンク元がある
                            qLink = clsItiranhyoList.QueryKaisoSyori一括リンク(0, 0, 0, newMeisaiNo, qItiran, False, True, True, False, False)
                            qLink = qLink.Union(clsItiranhyoList.QueryKaisoSyori一括リンク(1, 0, 1, newMeisaiNo, qItiran, False, True, True, False, False))
                        Else
                            qLink = qItiran.Where(Function(a) a.A003 <> "")
                        End If
                        If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1-2）", EventLogEntryType.Error, 0)
                        Dim ary2 = qLink.ToArray
                        '**リンク確認用
                        qLink = qLink.Where(Function(a) a.親区分Chk)
                        If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1-3）", EventLogEntryType.Error, 0)
                        If String.IsNullOrWhiteSpace(SentakuKeyword) = False Then
                            qLink = GetItiranLinkGroupFilter(qLink, SentakuKeyword)
                            qLink = qLink.Where(Function(a) a.FilterResult(SentakuKeyword))

                        End If
                        If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1-4）", EventLogEntryType.Error, 0)
                        ''設計書No,積算No,明細IDが一致するもの
                        Dim oyaMeisaiTmp = qItiran.Where(Function(a) a.L002 = newMeisaiNo).FirstOrDefault
                        If flag_リンク対象明細種類 Then
                            If oyaMeisaiTmp IsNot Nothing AndAlso oyaMeisaiTmp.IsCheck明細種類(strリンク対象明細種類) = False Then
                                qLink = New T_ItiranhyoList() {}
                            Else
                                qLink = qLink.Where(Function(a) a.L002 <> newMeisaiNo AndAlso a.IsCheck明細種類(strリンク対象明細種類))
                            End If
                        ElseIf oyaMeisaiTmp IsNot Nothing AndAlso oyaMeisaiTmp.A006 = "A" Then
                            qLink = New T_ItiranhyoList() {}
                        Else
                            qLink = qLink.Where(Function(a) a.L002 <> newMeisaiNo AndAlso a.A006 <> "A")
                        End If

                        If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1-5）", EventLogEntryType.Error, 0)
                        If String.IsNullOrEmpty(clsItiranhyoList.上位階層ID) = False Then qLink = qLink.Where(Function(a) clsItiranhyoList.上位階層ID.Contains("," & a.L002) = False)

                        If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1-6）", EventLogEntryType.Error, 0)
                        If qLink.Count = 0 Then
                            rtnIDs = SentakuID_List.ToArray
                            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1-7）", EventLogEntryType.Error, 0)

                        Else
                            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1-8）", EventLogEntryType.Error, 0)
                            Dim frm As New ItiranhyoListView(qLink.ToArray, gdicPrm)
                            frm.CreatTreeViewModel(ary2)
                            frm.ShowInTaskbar = True
                            frm.パラメータセンター設定 = strパラメータセンター設定
                            If App_Properties.myFileLog Is Nothing = False AndAlso _blnLogFileOn Then App_Properties.myFileLog.Append("リンク一覧画面表示（1-9）", EventLogEntryType.Error, 0)
                            If frm.ShowDialog Then
                                Dim selected_T_ItiranhyoList = frm._selected_T_ItiranhyoList.Where(Function(a) a.選択状態 OrElse a.選択状態2).ToList
                                For Each lm As T_ItiranhyoList In selected_T_ItiranhyoList
                                    If lm.選択状態 = True Then
                                        sentakuresult = sentakuresult & "SentakuID_" & lm.L002 & "="
                                        sentakuresult = sentakuresult & "コピー" & ";"
                                    ElseIf lm.選択状態2 Then
                                        sentakuresult = sentakuresult & "SentakuID_" & lm.L002 & "="
                                        sentakuresult = sentakuresult & "リンク" & ";"
                                    End If
                                Next
                                skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                                rtnIDs = selected_T_ItiranhyoList.Select(Function(a) a.L002).Distinct.ToArray
                            Else
                                ' Cancel is reported as キャンセル, so the caller can tell it apart
                                ' from an OK with nothing selected, which leaves an empty string.
                                skDic.ValueSet(gdicPrm, "sentakuresult", "キャンセル")
                                rtnIDs = SentakuID_List.ToArray

                            End If

                        End If
                    End If
                Catch ex As Exception
                    If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 5)
                    If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 5)
                    rtnIDs = SentakuID_List.ToArray
                End Try


            ' PDF読込後直接取得 and リンク設定直接取得 compute IDs without a window. They keep rows that pass
            ' 親区分Chk and are not quantity-1 式 rows, excluding WorkMeisaiNo itself. A keyword
            ' containing フィールド名=付替コード; reads with WorkMeisaiNo; any other keyword reads with 0.
            Case "PDF読込後直接取得", "リンク設定直接取得"
                Dim qItiran As IEnumerable(Of T_ItiranhyoList)
                If SentakuKeyword.Contains("フィールド名=付替コード;") = True Then
                    qItiran = clsItiranhyoList.ItiranListYomikomi_Sekkeisyo(WorkSekkeisyoNo, WorkSekisanNo, WorkMeisaiNo, SentakuKeyword).Where(Function(a) a.親区分Chk)

                Else
                    qItiran = clsItiranhyoList.ItiranListYomikomi_Sekkeisyo(WorkSekkeisyoNo, WorkSekisanNo, 0, SentakuKeyword).Where(Function(a) a.親区分Chk)
                End If
                qItiran = qItiran.Where(Function(a) a.数量 <> 1 OrElse a.単位 Is Nothing OrElse a.単位.Trim <> "式")
                If qItiran.Count = 0 Then
                    rtnIDs = SentakuID_List.ToArray
                    Exit Select
                End If
                rtnIDs = qItiran.Where(Function(a) a.L002 <> WorkMeisaiNo).Select(Function(a) a.L002).Distinct.ToArray

                ' For the three 空白なし field names, a parent gives way to its children. An ID is
                ' removed when a matched row names it in L004 and that ID is either in the result
                ' or equal to WorkMeisaiNo. With result {10, 11, 12} and row 11 having L004 10,
                ' the result becomes {11, 12}. The comparison parses as (L004 = WorkMeisaiNo) =
                ' False.
                If rtnIDs.Length > 0 AndAlso (SentakuKeyword.Contains("フィールド名=コード名称規格空白なし;") OrElse SentakuKeyword.Contains("フィールド名=コード名称規格登録単価情報空白なし;") OrElse SentakuKeyword.Contains("フィールド名=コード名称規格登録単価情報労務一括割増補正空白なし;")) Then
                    Dim SelectedIDs_List As List(Of Integer) = rtnIDs.ToList
                    For Each lm In qItiran
                        If lm.L004.HasValue Then
                            If rtnIDs.Contains(lm.L004.Value) = False AndAlso lm.L004 = WorkMeisaiNo = False Then Continue For
                            SelectedIDs_List.Remove(lm.L004.Value)
                        End If
                    Next
                    If SelectedIDs_List.Count < rtnIDs.Length Then
                        rtnIDs = SelectedIDs_List.ToArray
                    End If
                End If

            ' For 単価契約リンク一覧 and 単価契約リンク確認, rows flagged 単価契約リンク are grouped by A004, and each
            ' group's parent ID is taken from its first row. The parent row is added to renkulist
            ' unless the group is marked by chk. Rows flagged 単価契約処分費単価表 whose I000 is not 0 are
            ' added directly. 確認 returns renkulist's IDs without a window; 一覧 shows renkulist and
            ' returns the window's selection.
            Case "単価契約リンク一覧", "単価契約リンク確認"

                Dim frm As ItiranhyoListView = Nothing
                Dim renkulist As List(Of T_ItiranhyoList) = Nothing
                Dim SentakuIDList As List(Of Integer) = Nothing
                Try
                    Dim OyaID As Integer
                    clsItiranhyoList.All_FillMode = True
                    clsItiranhyoList.KaisoSyoriMode = True
                    Dim ary = clsItiranhyoList.ItiranListYomikomi_Sekkeisyo(WorkSekkeisyoNo, WorkSekisanNo, WorkMeisaiNo, "")

                    If ary.Count = 0 Then
                        rtnIDs = SentakuID_List.ToArray
                        Exit Select
                    End If
                    ' Rows in this filter must carry L004, because the sort reads L004.Value. A
                    ' row without it throws InvalidOperationException, which the Catch turns into
                    ' an empty result.
                    Dim qItiran = ary.Where(Function(a) a.単価契約リンク).OrderBy(Function(a) a.L004.Value).ToArray


                    Dim MeisaiKIHON_LIST As New Dictionary(Of String, List(Of T_ItiranhyoList))
                    Dim strOyaItaku_unique As String
                    Dim MeisaiKIHON As List(Of T_ItiranhyoList)

                    Dim chk As New Dictionary(Of String, Boolean)
                    chk = New Dictionary(Of String, Boolean)
                    Dim oyaidtrue As New Dictionary(Of Integer, Boolean)
                    oyaidtrue.Clear()
                    Dim renkusentakuresult As New StringBuilder
                    renkusentakuresult.Clear()
                    Dim OyaIDHEADShutokuMode As Boolean
                    For Each Meisai As T_ItiranhyoList In qItiran
                        strOyaItaku_unique = Meisai.A004
                        If MeisaiKIHON_LIST.ContainsKey(strOyaItaku_unique) Then
                            MeisaiKIHON = MeisaiKIHON_LIST(strOyaItaku_unique)
                        Else
                            MeisaiKIHON = New List(Of T_ItiranhyoList)
                            MeisaiKIHON_LIST.Add(strOyaItaku_unique, MeisaiKIHON)
                        End If
                        If chk.ContainsKey(strOyaItaku_unique) = False Then chk.Add(strOyaItaku_unique, False)
                        ' A group is marked as soon as any of its rows has I000 = 0, regardless of
                        ' row order.
                        If Meisai.I000 = 0 Then chk(strOyaItaku_unique) = True

                        MeisaiKIHON.Add(Meisai)
                    Next

                    Dim RenkuOyaIDUnique = New SortedSet(Of Integer)
                    Dim RenkuOyaIDDuplication = New SortedSet(Of Integer)
                    Dim itmOya As T_ItiranhyoList
                    For Each itm In MeisaiKIHON_LIST
                        MeisaiKIHON = itm.Value
                        If MeisaiKIHON Is Nothing = False Then
                            itmOya = MeisaiKIHON.FirstOrDefault
                            If itmOya Is Nothing = False Then
                                OyaID = 0
                                ' The parent ID is ParentMeisai.L002 when a parent object exists,
                                ' otherwise L004, and 0 when neither is available.
                                If itmOya.ParentMeisai Is Nothing Then
                                    If itmOya.L004.HasValue Then
                                        OyaID = itmOya.L004.Value
                                    End If
                                Else
                                    OyaID = itmOya.ParentMeisai.L002
                                End If
                                ' A parent seen before goes into RenkuOyaIDDuplication. On first
                                ' sight, the parent is added to RenkuOyaIDUnique, its ID is
                                ' appended to renkusentakuresult, and oyaidtrue records whether
                                ' its group is marked. For a repeated parent, oyaidtrue is only
                                ' ever changed from True to False.
                                If OyaID > 0 Then
                                    If RenkuOyaIDUnique.Contains(OyaID) Then
                                        Try
                                            RenkuOyaIDDuplication.Add(OyaID)
                                        Catch ex As Exception
                                            If App_Properties.myFileLog IsNot Nothing Then App_Properties.myFileLog.Append(CStr(OyaID), EventLogEntryType.Warning, 5)
                                        End Try

                                        If chk.ContainsKey(itm.Key) Then
                                            If chk(itm.Key) Then
                                                OyaIDHEADShutokuMode = True
                                            Else
                                                OyaIDHEADShutokuMode = False
                                            End If
                                        Else
                                            OyaIDHEADShutokuMode = False
                                        End If


                                        If oyaidtrue.ContainsKey(OyaID) AndAlso oyaidtrue(OyaID) AndAlso OyaIDHEADShutokuMode = False Then
                                            oyaidtrue(OyaID) = OyaIDHEADShutokuMode
                                        End If
                                    Else
                                        RenkuOyaIDUnique.Add(OyaID)
                                        If renkulist Is Nothing Then
                                            renkulist = New List(Of T_ItiranhyoList)
                                            renkulist.Clear()
                                        End If
                                        renkusentakuresult.Append(OyaID)
                                        renkusentakuresult.Append("_")
                                        If chk.ContainsKey(itm.Key) Then
                                            If chk(itm.Key) Then
                                                OyaIDHEADShutokuMode = True
                                            Else
                                                OyaIDHEADShutokuMode = False
                                            End If
                                        Else
                                            OyaIDHEADShutokuMode = False
                                        End If

                                        If oyaidtrue.ContainsKey(OyaID) Then
                                            oyaidtrue(OyaID) = OyaIDHEADShutokuMode
                                        Else
                                            oyaidtrue.Add(OyaID, OyaIDHEADShutokuMode)
                                        End If
                                    End If
                                End If

                                ' OyaIDHEADShutokuMode is declared outside the loop, so for a
                                ' group whose OyaID is 0 it still holds the previous group's
                                ' value. A parent reached from several unmarked groups is added to
                                ' renkulist once for each such group.
                                Dim itmKihon = ary.Where(Function(a) a.L002 = OyaID).FirstOrDefault
                                If itmKihon Is Nothing = False AndAlso OyaIDHEADShutokuMode = False Then
                                    If renkulist Is Nothing Then
                                        renkulist = New List(Of T_ItiranhyoList)
                                        renkulist.Clear()
                                    End If
                                    renkulist.Add(itmKihon)

                                End If

                            End If
                        End If
                    Next
                    ' These rows are sorted by L004.Value as well, so they too need an L004 value.
                    Dim QItiran_Singolo = ary.Where(Function(a) a.単価契約処分費単価表).OrderBy(Function(a) a.L004.Value).ToArray
                    For Each itm As T_ItiranhyoList In QItiran_Singolo
                        If itm.I000 <> 0 Then
                            If renkulist Is Nothing Then
                                renkulist = New List(Of T_ItiranhyoList)
                                renkulist.Clear()
                            End If
                            renkulist.Add(itm)
                        End If
                    Next


                    ' If renkulist is empty or was never created, both modes return an empty array
                    ' without opening a window.
                    If renkulist Is Nothing = False AndAlso renkulist.Count > 0 Then
                        If mode = "単価契約リンク確認" Then
                            If SentakuIDList Is Nothing Then
                                SentakuIDList = New List(Of Integer)
                                SentakuIDList.Clear()
                            End If
                            For Each itm In renkulist
                                SentakuIDList.Add(itm.L002)
                            Next

                            rtnIDs = SentakuIDList.ToArray
                        Else
                            '** この条件以外のフィルタリングは行わない

                            frm = New ItiranhyoListView(renkulist, gdicPrm)

                            frm.ShowInTaskbar = True
                            frm.パラメータセンター設定 = strパラメータセンター設定
                            If frm.ShowDialog Then
                                sentakuresult = frm.CopyMode
                                skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                                skDic.ValueSet(gdicPrm, "selectedindex", frm._SelectedIndex)
                                rtnIDs = frm.SelectIDs
                            Else
                                ' Cancel is reported as キャンセル and returns a new empty array.
                                skDic.ValueSet(gdicPrm, "sentakuresult", "キャンセル")
                                rtnIDs = New Integer() {}
                            End If
                        End If
                    Else
                        rtnIDs = New Integer() {}
                    End If
                Catch ex As Exception
                    If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 5)
                    If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 5)
                    rtnIDs = SentakuID_List.ToArray
                Finally
                    If frm IsNot Nothing Then
                        frm.Dispose()
                        frm = Nothing
                    End If

                End Try
            Case Else
                ' An unknown mode is reported in sentakuresult with the mode text and returns an
                ' empty array, and the flag deletion below still runs.
                sentakuresult = "対応していない表示モード （" & mode & "）が指定されています。 [DORVEVIA.Sentaku.ItiranhyoYobidashi.GetItiranhyoLinkMeisai]"
                skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                rtnIDs = SentakuID_List.ToArray
        End Select

        Try
            ' The flag is deleted after every mode except リンク先設定, and only for the caller's own
            ' data (selectedindex 0), using a connection string rebuilt from the list builder's
            ' path. A failed delete is only logged. After リンク一括 the thread waits 5 seconds, and
            ' after 単価契約リンク一覧 it waits 0.5 seconds, before returning.
            If mode <> "リンク先設定" AndAlso tanoselectedindex = 0 Then
                Select Case clsItiranhyoList.DataTableName
                    Case "U040"
                        Global_Variable.CS_Sagyo = skDBAccess.Get_ConnectionString("Microsoft.ACE.OLEDB.12.0", clsItiranhyoList.ctSagyoMDBPath,
                         Global_Variable.Workgroup_FilePath, H2Classes.Model.Global_Const.CT_SAGYO_TBL.PASSWORD, "CTﾕｰｻﾞｰ")
                        Dim sagyodelete As Boolean = (New H2Classes.Model.DataManager_Sagyo(Global_Variable.CS_Sagyo)).VB6MDB更新排他Delete(sekkeisyono, sekisanno)
                        If sagyodelete = False Then
                            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append("排他Delete=False", EventLogEntryType.Information, 6)
                        End If
                    Case "T040"
                        Global_Variable.CS_Sekkeisyo = skDBAccess.Get_ConnectionString("Microsoft.ACE.OLEDB.12.0", clsItiranhyoList.ctSekkeisyoMDBPath,
                         Global_Variable.Workgroup_FilePath, H2Classes.Model.Global_Const.CT_SEKKEISYO_TBL.PASSWORD, "CTﾕｰｻﾞｰ")
                        Dim sekkeisyodelete As Boolean = (New H2Classes.Model.DataManager_Sekkeisyo(Global_Variable.CS_Sekkeisyo)).VB6MDB更新排他Delete(sekkeisyono, sekisanno)
                        If sekkeisyodelete = False Then
                            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append("排他Delete=False", EventLogEntryType.Information, 6)
                        End If

                End Select
                If mode = "リンク一括" Then
                    System.Threading.Thread.Sleep(5000)
                ElseIf mode = "単価契約リンク一覧" Then
                    System.Threading.Thread.Sleep(500)
                End If

            End If
        Catch ex As Exception
            If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 6)
            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 6)
            rtnIDs = SentakuID_List.ToArray
        Finally
            ' The list builder is disposed on every path that reaches this block, including an
            ' exception during the flag deletion.
            If clsItiranhyoList IsNot Nothing Then
                clsItiranhyoList.Dispose()
            End If
        End Try
        Return rtnIDs
    End Function

    ''' <summary>
    ''' Keeps keyword matches in input order but lets only the first row of each linked L005
    ''' through. Once a row with LinkExist is kept, its L005 blocks later rows with the same value.
    ''' Rows without LinkExist block nothing. For L005 values 7 (linked), 7, 8 (unlinked), 8, rows
    ''' 1, 3 and 4 are kept. The result is a new list, and qItiran itself is left unchanged.
    ''' </summary>
    Private Function GetItiranLinkGroupFilter(ByRef qItiran As IEnumerable(Of T_ItiranhyoList), ByVal SentakuKeyword As String) As IEnumerable(Of T_ItiranhyoList)
        Dim qItiran_Group As List(Of T_ItiranhyoList)
        Dim LinkUnique As SortedSet(Of Integer) = Nothing
        Try
            qItiran_Group = New List(Of T_ItiranhyoList)
            LinkUnique = New SortedSet(Of Integer)
            For Each itm In qItiran
                Dim linkID_Unique As Integer
                If itm.FilterResult(SentakuKeyword) = False Then Continue For
                linkID_Unique = itm.L005
                If LinkUnique.Contains(linkID_Unique) = False Then
                    If itm.LinkExist Then LinkUnique.Add(linkID_Unique)
                    qItiran_Group.Add(itm)
                End If
            Next
        Catch ex As Exception
            Throw
        Finally
            If LinkUnique IsNot Nothing Then
                LinkUnique.Clear()
                LinkUnique = Nothing
            End If
        End Try

        Return qItiran_Group
    End Function

    Public Function GetTankaTyosei(ByRef gdicPrm As Dictionary(Of String, Object)) As Integer
        ' sekkeisyono, sekisanno 主キーが関数へ渡されているはず
        Dim newMeisaiNoTemp As Integer
        Dim sentakuresult As String = ""
        Dim SentakuID_List As New List(Of Integer)
        Dim sekkeisyono As Integer
        Dim sekisanno As Integer

        Dim rootpath = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)

        Dim data As String
        Dim prokubu As Integer
        Dim mode As String

        ''データ
        Try
            sekkeisyono = skDic.ValueGet(gdicPrm, "sekkeisyono", 0)
            sekisanno = skDic.ValueGet(gdicPrm, "sekisanno", 0)
            mode = skDic.ValueGet(gdicPrm, "mode", "")
            data = skDic.ValueGet(gdicPrm, "data", "")
            ' sysdata is read into rootpath here, but rootpath is set back to the assembly folder
            ' before it is used.
            rootpath = skDic.ValueGet(gdicPrm, "sysdata", rootpath)
            Dim strprokubu As String = skDic.ValueGet(gdicPrm, "prokubu", 0)
            If Integer.TryParse(strprokubu, prokubu) = False Then
                prokubu = 0
            End If
        Catch ex As Exception
            If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 2)
            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 2)
            Return 0
        End Try

        rootpath = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)

        Dim clsItiranhyoList As MeisaiForTankaTyouseiListSakusei = Nothing
        clsItiranhyoList = New MeisaiForTankaTyouseiListSakusei(rootpath)
        clsItiranhyoList.ctDataMDBPath = data

        Dim dtt As Date = Now
        Try
            Global_Variable.Workgroup_FilePath = clsItiranhyoList.ctSysMDWPath
            ' The flag is checked against the data path itself, for whichever table the list
            ' builder reports.
            If CheckMDB排他(clsItiranhyoList.DataTableName, sekkeisyono, sekisanno, data) = False Then
                sentakuresult = "データの読み取りに失敗しました（タイムオーバー）。 "
                skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                Return 0
            End If
        Catch ex As Exception
            If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 3)
            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 3)
            sentakuresult = "データの読み取りに失敗しました。 [DORVEVIA.Sentaku.ItiranhyoYobidashi.GetTankaTyosei]" & vbCrLf & ex.Message
            skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
            Return 0
        End Try

        Select Case mode
            Case "広島低入札"
                '一括リンク処理が先に走る以外は同じ。。

                Try
                    clsItiranhyoList.All_FillMode = True
                    clsItiranhyoList.KaisoSyoriMode = True
                    Dim qItiran As IEnumerable(Of T_ItiranhyoList)

                    ' newMeisaiNoTemp is passed with its default value of 0.
                    qItiran = clsItiranhyoList.ItiranListYomikomi_Sekkeisyo(sekkeisyono, sekisanno, newMeisaiNoTemp, "")
                    If qItiran.Count = 0 Then
                        UpdateMDB排他Flag(clsItiranhyoList.DataTableName, sekkeisyono, sekisanno, data)
                        Return 0
                    End If
                    ''検索、それ以外でフィルタリング結果を移行する
                    Dim qMeisai As IEnumerable(Of T_MeisaiForTankaTyousei)
                    If clsItiranhyoList.KaisoSyoriMode = True Then
                        'コピー、リンク元の選択時、親考慮の桁を除く→考慮すべき
                        qMeisai = clsItiranhyoList.QueryKaisoSyori(0, 0, 0, qItiran)
                        qMeisai = qMeisai.Union(clsItiranhyoList.QueryKaisoSyori(1, 0, 1, qItiran))
                    Else

                        qMeisai = qItiran.Where(Function(a) a.A003 <> "")
                    End If


                    '**以下のデータを取得　Start
                    Dim KihonData_T031 As New T_KihonJoho_T031(clsItiranhyoList.GetT031Data(sekkeisyono, sekisanno))
                    clsItiranhyoList.KihonData_T031 = KihonData_T031

                    '前回選択単価
                    Dim T_SHITEITankas As New TankaTyosei.T_ShiteiTankas(sekkeisyono, clsItiranhyoList.GetT010DataTable(sekkeisyono), clsItiranhyoList.GetT020DataTable(sekkeisyono))
                    '**以下のデータを取得　End
                    Dim SekkeisyoKojiSubID As Integer = (From a In qMeisai Select SubID = a.SekkeisyoKojiSubID).Distinct.Max
                    ' Like [DEHI] keeps only rows whose A006 is exactly one of D, E, H or I. The
                    ' highest SekkeisyoKojiSubID was taken before this filter, from all hierarchy
                    ' rows. Max throws on an empty set, and the Catch then deletes the flag and
                    ' returns 0.
                    qMeisai = qMeisai.Where(Function(a) a.A006 Like "[DEHI]")
                    qMeisai = clsItiranhyoList.GetGroupItiranhyoList(qMeisai, T_SHITEITankas)

                    Dim qT_SYUKEI = clsItiranhyoList.GetSekkeisyoSyukeiData(sekkeisyono, sekisanno, SekkeisyoKojiSubID)
                    '選択表示メニューは、設計書、施工単価との関連があるため、直工との差異は排除

                    Dim frm As New TankaTyoseiView(qMeisai, gdicPrm, KihonData_T031)
                    frm.SyukeiDataList = qT_SYUKEI
                    ' On OK, the adjusted prices are written first, then the chosen-price table,
                    ' and only then is the flag deleted, so the flag stays set while the writes
                    ' run.
                    If frm.ShowDialog Then
                        '選択前単価の更新
                        clsItiranhyoList.TyoseiTankaUpdate(qMeisai)
                        clsItiranhyoList.SenyoTankaUpdate(T_SHITEITankas)

                        sentakuresult = frm.ResultMessage
                        skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)

                        UpdateMDB排他Flag(clsItiranhyoList.DataTableName, sekkeisyono, sekisanno, data)
                        Return 1
                    Else

                        sentakuresult = frm.ResultMessage
                        skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                        UpdateMDB排他Flag(clsItiranhyoList.DataTableName, sekkeisyono, sekisanno, data)
                        Return 0

                    End If


                Catch ex As Exception
                    If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 4)
                    If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 4)
                    skDic.ValueSet(gdicPrm, "sentakuresult", ex.Message)
                    UpdateMDB排他Flag(clsItiranhyoList.DataTableName, sekkeisyono, sekisanno, data)
                    Return 0
                End Try

            Case Else
                sentakuresult = "対応していない表示モード （" & mode & "）が指定されています。 [DORVEVIA.Sentaku.ItiranhyoYobidashi.GetTankaTyosei]"
                skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                Return 0
        End Select

    End Function

    ''' <summary>
    ''' Wraps GetTankaTyosei for COM without its own error handling. An exception from the
    ''' conversions or from GetTankaTyosei reaches the COM caller, and the converted-back dictionary
    ''' replaces sdicPrm only when the call succeeds.
    ''' </summary>
    Public Function GetTankaTyosei(ByRef sdicPrm As Scripting.Dictionary) As Integer
        Dim SentakuID_List As New List(Of Integer)
        Dim gdicPrm As Dictionary(Of String, Object)

        gdicPrm = skDic.ConvertFromScriptingDictionary(sdicPrm)
        Dim result = GetTankaTyosei(gdicPrm)
        sdicPrm = skDic.ConvertToScriptingDictionary(gdicPrm)
        Return result
    End Function

    ''' <summary>
    ''' Edits expense data in two modes. 広島低入札経費調整 checks the update flag and saves through
    ''' SekkeisyoKeihiDataUpDate. 経費区分編集 instead waits until KeihiMDBUpdateCompleteCheck succeeds,
    ''' uses sekisan number -9999, saves through KeihiDataUpDate and resets the completion flag.
    ''' Both show KeihiTyoseiView and return 1 after OK, 0 otherwise. In the first mode, every exit
    ''' after the flag check deletes the flag.
    ''' </summary>
    Public Function GetKeihiTyosei(ByRef gdicPrm As Dictionary(Of String, Object)) As Integer
        ' sekkeisyono, sekisanno 主キーが関数へ渡されているはず
        Dim sentakuresult As String = ""
        Dim Workgroup_Sekkeisyono As Integer
        Dim WorkSekisanNo As Integer
        Dim keihikubun As String
        Dim c経費区分 As String
        Dim Workgroup_MeisaiNo As Integer
        Dim 変更項目名 As String = ""

        Dim rootpath = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)

        Dim data As String
        Dim prokubu As Integer
        Dim mode As String

        ''データ
        Try
            Workgroup_Sekkeisyono = skDic.ValueGet(gdicPrm, "sekkeisyono", 0)
            WorkSekisanNo = skDic.ValueGet(gdicPrm, "sekisanno", 0)
            mode = skDic.ValueGet(gdicPrm, "mode", "")
            keihikubun = skDic.ValueGet(gdicPrm, "keihikubun", "")
            ' The second character of keihikubun selects the kind: "10" gives 標準 and "1Z" gives
            ' ﾕｰｻﾞｰ. Any other character, or a value shorter than two characters (Substring then
            ' throws), ends in the Catch with the message in sentakuresult and a return of 0.
            Select Case keihikubun.Substring(1, 1)
                Case "0"
                    c経費区分 = "標準"
                Case "Z"
                    c経費区分 = "ﾕｰｻﾞｰ"
                Case Else
                    Throw New ArgumentException("経費区分のIDが不正です。" & keihikubun)
            End Select
            data = skDic.ValueGet(gdicPrm, "data", "")
            rootpath = skDic.ValueGet(gdicPrm, "sysdata", rootpath)
            ' The id parameter is stored negated, so an id of 7 becomes -7.
            Workgroup_MeisaiNo = -skDic.ValueGet(gdicPrm, "id", 0)
            変更項目名 = skDic.ValueGet(gdicPrm, "hensuu", 0) '変更項目名
            Dim strprokubu As String = skDic.ValueGet(gdicPrm, "prokubu", 0)
            If Integer.TryParse(strprokubu, prokubu) = False Then
                prokubu = 0
            End If
        Catch ex As Exception
            If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 2)
            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 2)
            skDic.ValueSet(gdicPrm, "sentakuresult", ex.Message)
            Return 0
        End Try

        Dim clsKeihiTyouseiList As KeihiTyosei.T_KeihiSakusei = Nothing
        clsKeihiTyouseiList = New KeihiTyosei.T_KeihiSakusei With {
            .ctDataMDBPath = data
        }

        ' sysdata is treated as a database file when its extension is .mdb, as a folder when it
        ' has no extension, and as a file path for any other extension.
        If Path.GetExtension(rootpath).ToLower = ".mdb" Then
            clsKeihiTyouseiList.ctSysMDBPath = rootpath
        Else
            If String.IsNullOrEmpty(Path.GetExtension(rootpath)) Then
                clsKeihiTyouseiList.ctSysMDBDirectoryPath = rootpath
            Else
                clsKeihiTyouseiList.ctSysMDBPath = rootpath
            End If
        End If
        Dim i開始 = Now
        ' 経費区分編集 polls every 200 ms and gives up once more than 10 seconds have passed since i開始,
        ' which was taken before the first check. About 50 polls fit in that time.
        Dim wait As Integer = 200
        Dim waitMax As Double = 10
        Try
            Select Case mode
                Case "広島低入札経費調整"
                    ' A blank workgroup path is filled from the expense builder's setting before
                    ' the flag check. If that setting is blank too, the call ends with an
                    ' initialisation error.
                    If String.IsNullOrWhiteSpace(Global_Variable.Workgroup_FilePath) Then
                        If String.IsNullOrWhiteSpace(clsKeihiTyouseiList.CtSysMDWPath) Then
                            sentakuresult = "データの読み取りに失敗しました（設定初期化エラー）。 "
                            skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                            Return 0
                        Else
                            Global_Variable.Workgroup_FilePath = clsKeihiTyouseiList.CtSysMDWPath
                        End If
                    End If
                    If CheckMDB排他(clsKeihiTyouseiList.SekkeisyoDataTableName, Workgroup_Sekkeisyono, WorkSekisanNo, data) = False Then
                        sentakuresult = "データの読み取りに失敗しました（タイムオーバー）。 "
                        skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                        Return 0
                    End If
                Case "経費区分編集" '単価選択画面
                    Do Until clsKeihiTyouseiList.KeihiMDBUpdateCompleteCheck(Workgroup_Sekkeisyono, keihikubun, c経費区分)
                        Threading.Thread.Sleep(wait)
                        If (Now - i開始).TotalSeconds > waitMax Then
                            sentakuresult = "データの読み取りに失敗しました（タイムオーバー）。 "
                            skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                            Return 0
                        End If
                    Loop

            End Select
        Catch ex As Exception
            If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 3)
            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 3)
            sentakuresult = "データの読み取りに失敗しました。 " & vbCrLf & ex.Message
            skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
            Return 0
        End Try


        Select Case mode
            Case "広島低入札経費調整",
                "経費区分編集"
                Try
                    Dim KeihiData As KeihiTyoseiData
                    If mode = "経費区分編集" Then
                        ' 経費区分編集 reads and writes with sekisan number -9999 instead of the
                        ' caller's value.
                        WorkSekisanNo = -9999
                    End If
                    KeihiData = clsKeihiTyouseiList.GetKeihiDataList(Workgroup_Sekkeisyono, WorkSekisanNo, keihikubun, c経費区分, Workgroup_MeisaiNo, 変更項目名)
                    ' Nothing from GetKeihiDataList means there is no data. The flag checked in
                    ' 広島低入札経費調整 is deleted before 0 is returned.
                    If KeihiData Is Nothing Then
                        If mode = "広島低入札経費調整" Then UpdateMDB排他Flag(clsKeihiTyouseiList.SekkeisyoDataTableName, Workgroup_Sekkeisyono, WorkSekisanNo, data)
                        Return 0
                    End If
                    KeihiData.WorkSekkeisyoNo = Workgroup_Sekkeisyono
                    '選択表示メニューは、設計書、施工単価との関連があるため、直工との差異は排除

                    Dim frm As New KeihiTyoseiView(KeihiData, gdicPrm)
                    If frm.ShowDialog Then
                        ' 経費区分編集 saves by Workgroup_MeisaiNo, then resets the completion flag that
                        ' the wait loop above polls. 広島低入札経費調整 saves by estimate and sekisan
                        ' number, then deletes the update flag.
                        If mode = "経費区分編集" Then
                            clsKeihiTyouseiList.KeihiDataUpDate(KeihiData, Workgroup_MeisaiNo)
                            clsKeihiTyouseiList.KeihiMDBUpdateCompleteCheckFlagInitilize(Workgroup_Sekkeisyono, keihikubun, c経費区分)
                        Else
                            clsKeihiTyouseiList.SekkeisyoKeihiDataUpDate(Workgroup_Sekkeisyono, WorkSekisanNo, KeihiData)
                            UpdateMDB排他Flag(clsKeihiTyouseiList.SekkeisyoDataTableName, Workgroup_Sekkeisyono, WorkSekisanNo, data)
                        End If
                        Return 1
                    Else
                        ' 中止 saves nothing, but the lock taken for the estimate is released.
                        If mode = "広島低入札経費調整" Then
                            UpdateMDB排他Flag(clsKeihiTyouseiList.SekkeisyoDataTableName, Workgroup_Sekkeisyono, WorkSekisanNo, data)
                        End If
                        Return 0
                    End If


                Catch ex As Exception
                    ' A failure while loading, showing or saving is logged with event id 4, and
                    ' its message goes to sentakuresult. In 広島低入札経費調整 the flag is deleted before 0
                    ' is returned.
                    If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 4)
                    If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 4)
                    skDic.ValueSet(gdicPrm, "sentakuresult", ex.Message)
                    If mode = "広島低入札経費調整" Then UpdateMDB排他Flag(clsKeihiTyouseiList.SekkeisyoDataTableName, Workgroup_Sekkeisyono, WorkSekisanNo, data)
                    Return 0
                End Try

            Case Else
                sentakuresult = "対応していない表示モード （" & mode & "）が指定されています。 [DORVEVIA.Sentaku.ItiranhyoYobidashi.GetTankaTyosei]"
                skDic.ValueSet(gdicPrm, "sentakuresult", sentakuresult)
                Return 0
        End Select

    End Function
    ''' <summary>
    ''' Unlike the GetTankaTyosei wrapper, this one catches and logs any exception and returns 0.
    ''' sdicPrm is replaced only when both conversions and the call succeed.
    ''' </summary>
    Public Function GetKeihiTyosei(ByRef sdicPrm As Scripting.Dictionary) As Integer
        Dim rtn As Integer
        Try
            Dim gdicPrm As Dictionary(Of String, Object)

            gdicPrm = skDic.ConvertFromScriptingDictionary(sdicPrm)
            rtn = GetKeihiTyosei(gdicPrm)
            sdicPrm = skDic.ConvertToScriptingDictionary(gdicPrm)
        Catch ex As Exception
            If App_Properties.myEventlog Is Nothing = False Then App_Properties.myEventlog.WriteEntry(ex.ToString, EventLogEntryType.Warning, 4)
            If App_Properties.myFileLog Is Nothing = False Then App_Properties.myFileLog.Append(ex.ToString, EventLogEntryType.Warning, 4)
            Return 0
        End Try

        Return rtn
    End Function
End Class
