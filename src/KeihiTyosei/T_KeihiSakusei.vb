' Builds in-memory trees of T_Keihi cost items from flat Keihi and Sekkeisyo data tables, and
' works out the database paths and Jet connection strings those tables are read through. Setting
' ctDataMDBPath picks a table name and a connection string from the file's extension and name, and
' hands validation and string building to SekkeisyoMDBPathChange, which needs the workgroup file
' path set by the constructor. The KaisoSortedKeihiData overloads follow a parent-key to child-key
' chain recursively, appending each item to a caller-owned list in depth-first pre-order and also
' linking it into its parent's ChildrenKeihiMeisai. The KaisoSortedKeihiDataForNewSekkeisyoKeihi
' overloads do the same walk but renumber ID and 親ID through a shared ByRef counter.
Option Strict On
Imports System.IO
Imports SkClasses
Imports SkClasses.Common
Imports System.Data.OleDb
Imports DORVEVIA.Sentaku.DataSet_Keihi
Imports DORVEVIA.Sentaku.DataSet_KeihiTableAdapters

Imports DORVEVIA.Sentaku.DataSet_Sekkeisyo
Imports DORVEVIA.Sentaku.DataSet_SekkeisyoTableAdapters
Imports DORVEVIA.Sentaku.DataSet_SagyoTableAdapters
Imports DORVEVIA.Sentaku.DataSet_Sagyo

Namespace KeihiTyosei
    Partial Public Class T_KeihiSakusei
        ''' <summary>
        ''' The running WPF application cast to this project's Application type in the constructor;
        ''' the cast throws if the current application is of another type.
        ''' </summary>
        Dim App_Properties As Application

        Dim ta_U163 As U163TableAdapter
        Dim ta_U263 As U263TableAdapter
        Dim ta_T163 As T163TableAdapter
        Dim ta_T263 As T263TableAdapter
        Dim ta_U000 As U000TableAdapter
        Dim ta_U040 As U040TableAdapter
        Dim ta_U042 As U042TableAdapter
        Dim ta_T000 As T000TableAdapter
        Dim ta_T040 As T040TableAdapter
        Dim ta_T042 As T042TableAdapter

        ''' <summary>
        ''' Filled by the ctDataMDBPath setter, which updates only one of these two per assignment,
        ''' so the other keeps whatever value it had before.
        ''' </summary>
        Private _SekkeisyoConnectionString As String
        Private _SagyoMdbConnectionString As String
        ''' <summary>
        ''' The workgroup file path is fixed in the constructor to ctsys.mdw beside the application
        ''' and is exposed read-only through CtSysMDWPath.
        ''' </summary>
        Private _sysMdwPath As String
        Private _ctDataMDBPath As String
        ''' <summary>
        ''' These two fields are kept in step by the ctSysMDBPath and ctSysMDBDirectoryPath setters,
        ''' each of which also writes the other field.
        ''' </summary>
        Private _ctSysMDBPath As String
        Private _ctSysMDBDirectoryPath As String

        Sub New()
            Try
                App_Properties = CType(System.Windows.Application.Current, Application)

                ' Both paths are based on the application's own directory rather than the working
                ' directory, so they hold wherever the program is started from.
                _sysMdwPath = System.IO.Path.Combine(My.MyWpfExtension.Application.Info.DirectoryPath, "ctsys.mdw")
                ' Assigning through the property instead of the field also sets ctSysMDBPath to
                ' ctsys.mdb in that directory, provided the directory exists.
                Me.ctSysMDBDirectoryPath = My.MyWpfExtension.Application.Info.DirectoryPath
            Catch ex As Exception
                ' Throw without an argument rethrows the same exception with its stack trace, so a
                ' failure here makes the construction fail.
                Throw
            End Try
        End Sub

        Public Property ctSysMDBPath As String
            Get
                Return _ctSysMDBPath
            End Get
            Set(value As String)
                _ctSysMDBPath = value
                ' Example: setting "C:\App\ctsys.mdb" makes the directory "C:\App"; a root path
                ' such as "C:\" gives Nothing as the directory.
                _ctSysMDBDirectoryPath = System.IO.Path.GetDirectoryName(value)
            End Set
        End Property

        Public Property ctSysMDBDirectoryPath As String
            Get
                Return _ctSysMDBDirectoryPath
            End Get
            Set(value As String)
                _ctSysMDBDirectoryPath = value
                ' If the directory does not exist, only the directory field changes and
                ' ctSysMDBPath keeps its earlier value, so the two can then disagree.
                If IO.Directory.Exists(value) Then
                    _ctSysMDBPath = System.IO.Path.Combine(value, "ctsys.mdb")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 設計書：作成中のMDBのパスから接続文字列を初期設定(ConnectionString)する
        ''' </summary>
        ''' <param name="MDBPath">MDBファイルフルパス</param>
        ''' <param name="password">パスワード</param>
        ''' <remarks></remarks>
        Private Function SekkeisyoMDBPathChange(MDBPath As String, password As String) As String
            Dim strConnectionString As String = ""
            Try
                ' Blank checks run before existence checks; each failure raises ArgumentException,
                ' and the existence messages append the offending path on a new line.
                If String.IsNullOrWhiteSpace(MDBPath) OrElse String.IsNullOrWhiteSpace(_sysMdwPath) Then
                    Throw New ArgumentException("データベースのパスが設定されていません。")
                ElseIf Not System.IO.File.Exists(MDBPath) Then
                    Throw New ArgumentException("データベースのパスが不正です。" & vbCrLf & " " & MDBPath)
                ElseIf Not System.IO.File.Exists(_sysMdwPath) Then
                    Throw New ArgumentException("データベースワークグループのパスが不正です。" & vbCrLf & " " & _sysMdwPath)
                End If
                ' The branch comes from SekkeisyoDataTableName, which callers must set before
                ' calling; any value other than U040 or T040 leaves the result as the empty string
                ' set above. The password argument is the database password, while the workgroup
                ' user name and its password are fixed.
                Dim access As New Access
                Select Case SekkeisyoDataTableName
                    Case "U040"
                        strConnectionString = access.ConnectionStringGet_Jet4(MDBPath, _sysMdwPath, password, "CTﾕｰｻﾞｰ", "<WORKGROUP_USER_PASSWORD>")
                    Case "T040"
                        strConnectionString = access.ConnectionStringGet_Jet4(MDBPath, _sysMdwPath, password, "CTﾕｰｻﾞｰ", "<WORKGROUP_USER_PASSWORD>")
                End Select
            Catch ex As Exception
                Throw
            End Try
            Return strConnectionString
        End Function

        ''' <summary>
        ''' 図面名に"作業"が含まれる場合 設計書の拡張子は"tmp"
        ''' "tmp"ファイル以外はMDBのdefault:SkDataに該当する。
        ''' </summary>
        ''' <param name="value">MDBファイルパス</param>
        ''' <remarks></remarks>
        Public Property ctDataMDBPath As String
            Get
                Return _ctDataMDBPath
            End Get
            Set(value As String)
                ' The path is stored before the Select, so the getter returns the new value even
                ' when building the connection string throws.
                _ctDataMDBPath = value
                ' Select Case True runs only the first case whose test is True, so the extension
                ' tests win over the name tests: "作業01.tmp" goes to T040, while "作業01.mdb" goes to
                ' U040 and only _SagyoMdbConnectionString changes. A Nothing value throws at
                ' ToLower, because GetExtension returns Nothing for it.
                Select Case True
                    Case IO.Path.GetExtension(value).ToLower = ".mdc"
                        ' SekkeisyoDataTableName is assigned before each call because
                        ' SekkeisyoMDBPathChange chooses its branch from it.
                        SekkeisyoDataTableName = "T040"
                        _SekkeisyoConnectionString = SekkeisyoMDBPathChange(_ctDataMDBPath, "<SKDATA_PASSWORD>")
                    Case IO.Path.GetExtension(value).ToLower = ".tmp"
                        SekkeisyoDataTableName = "T040"
                        _SekkeisyoConnectionString = SekkeisyoMDBPathChange(_ctDataMDBPath, "<SKDATA_PASSWORD>")
                    Case IO.Path.GetFileNameWithoutExtension(value).Contains("作業")
                        SekkeisyoDataTableName = "U040"
                        _SagyoMdbConnectionString = SekkeisyoMDBPathChange(_ctDataMDBPath, "<SKLINK_PASSWORD>")
                    ' The 設計書 case gives the same result as Case Else, so every path not caught by
                    ' the cases above ends on T040 and _SekkeisyoConnectionString.
                    Case IO.Path.GetFileNameWithoutExtension(value).Contains("設計書")
                        SekkeisyoDataTableName = "T040"
                        _SekkeisyoConnectionString = SekkeisyoMDBPathChange(_ctDataMDBPath, "<SKDATA_PASSWORD>")
                    Case Else
                        SekkeisyoDataTableName = "T040"
                        _SekkeisyoConnectionString = SekkeisyoMDBPathChange(_ctDataMDBPath, "<SKDATA_PASSWORD>")
                End Select
            End Set
        End Property

        Public ReadOnly Property CtSysMDWPath As String
            Get
                ' Set only in the constructor; this class has no setter for it.
                Return _sysMdwPath
            End Get
        End Property

        ''' <summary> 階層を下って階層を示すリストを入れ直す関数（数値型の入れ替えは、ﾕｰｻﾞｰｺｰﾄﾞの差し換えにも使われる）
        ''' </summary>
        ''' <param name="StartID">開始ID</param>
        ''' <param name="intLevel">開始レベル</param>
        ''' <param name="KojihiID">工事費ﾀﾃｯﾀﾞI&gt;D（０はﾒｯｾの工事費）</param>
        ''' <param name="intNewID">新ID（書き換え後の新IDを返す）</param>
        ''' <param name="intNew親ID">新親ID</param>
        ''' <param name="intGyo">行の挿入（未使用）‘’１２１元々はｺｰﾄﾞ用</param>
        ''' <param name="lstKeihi">見積リスト</param>
        ''' <remarks>差し戻し時のメッセージ用JOIN条件にIDを使うため、list確定後にIDを振る
        '''         リスト中のメッセージの親IDを使うためListへの追加をconnect時にも行っている
        '''         列挙中にListの項目を削除するのでListではなくCollectionを使う必要あり</remarks>
        Public Sub KaisoSortedKeihiDataForNewSekkeisyoKeihi(ByVal StartID As Integer, ByVal intLevel As Integer, ByVal KojihiID As Integer,
                            ByRef intNewID As Integer, ByVal intNew親ID As Integer, ByVal intGyo As Integer, ByVal ParentMeisai As T_Keihi, ByVal tblT163 As DORVEVIA.Sentaku.DataSet_Keihi.T163DataTable,
                            ByRef lstKeihi As List(Of T_Keihi))

            'レベル順にセットした費用データを検索
            Dim dt = From dr163 In tblT163 Where dr163.L010 = StartID Order By dr163.L003
            ' For StartID 0 the query is rebuilt with the same condition, so top-level rows here
            ' are still those whose L010 is 0.
            If StartID = 0 Then
                'IDが0の場合は１レベル目から取得　直行のOutOfMemoryを修正
                dt = From dr163 In tblT163 Where dr163.L010 = StartID Order By dr163.L003
            End If
            ' Worked example: entering with intNewID 10 and roots A (L011 5) and B, where C has
            ' L010 5. A gets ID 11, C gets 12 with 親ID 11, B gets 13 with 親ID intNew親ID. The list
            ' becomes A, C, B, and the caller gets intNewID 13 back.
            For Each dr163 As DORVEVIA.Sentaku.DataSet_Keihi.T163Row In dt
                Dim newMeisai As New T_Keihi(dr163) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai}
                ' intNewID is ByRef and shared with every recursive call, so IDs run in
                ' depth-first pre-order with no gaps or repeats within one walk.
                intNewID += 1       'IDの振り直し
                newMeisai.工事費ID = KojihiID 'タ゛ﾐｰｺｰﾄﾞがある場合対応 帳票印刷用に必要
                newMeisai.ID = intNewID '再採番IDをプロパティーにかく
                newMeisai.親ID = intNew親ID
                ' Only rows at the starting level can get 行, because the recursive call below
                ' always passes 0 for intGyo.
                If intGyo > 0 Then newMeisai.行 = intGyo '未使用121203ｺｰﾄﾞ用、２種類の挿入の場合使える IDと行コードはかならず１：１である必要あり
                ' The item is added before its subtree is walked, so the list holds a parent, then
                ' all its descendants, then its next sibling.
                lstKeihi.Add(newMeisai)
                Dim intID As Integer = dr163.L011
                ' Children are the rows whose L010 equals this row's L011, and they get the new ID
                ' as 親ID, not the row's own ID. The L010/L011 chain must not lead back to a row
                ' already being walked, or the recursion never ends.
                KaisoSortedKeihiDataForNewSekkeisyoKeihi(intID, intLevel + 1, KojihiID, intNewID, newMeisai.ID, 0, newMeisai, tblT163, lstKeihi)   '再帰処理
                ' The link is made after the subtree is built; siblings still join their parent in
                ' L003 order. Items at the start level with no ParentMeisai appear only in
                ' lstKeihi.
                If ParentMeisai IsNot Nothing Then
                    If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                        ' This code creates the child collection only when a parent gets its first
                        ' child.
                        ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                    End If
                    ParentMeisai.ChildrenKeihiMeisai.Add(newMeisai)
                End If
            Next
        End Sub

        ''' <summary> 階層を下って階層を示すリストを入れ直す関数（数値型の入れ替えは、ﾕｰｻﾞｰｺｰﾄﾞの差し換えにも使われる）
        ''' </summary>
        ''' <param name="StartID">開始ID</param>
        ''' <param name="intLevel">開始レベル</param>
        ''' <param name="KojihiID">工事費ﾀﾃｯﾀﾞI&gt;D（０はﾒｯｾの工事費）</param>
        ''' <param name="intNewID">新ID（書き換え後の新IDを返す）</param>
        ''' <param name="intNew親ID">新親ID</param>
        ''' <param name="intGyo">行の挿入（未使用）‘’１２１元々はｺｰﾄﾞ用</param>
        ''' <param name="lstKeihi">見積リスト</param>
        ''' <remarks>差し戻し時のメッセージ用JOIN条件にIDを使うため、list確定後にIDを振る
        '''         リスト中のメッセージの親IDを使うためListへの追加をconnect時にも行っている
        '''         列挙中にListの項目を削除するのでListではなくCollectionを使う必要あり</remarks>
        Public Sub KaisoSortedKeihiDataForNewSekkeisyoKeihi(ByVal StartID As Integer, ByVal intLevel As Integer, ByVal KojihiID As Integer,
                            ByRef intNewID As Integer, ByVal intNew親ID As Integer, ByVal intGyo As Integer, ByVal ParentMeisai As T_Keihi, ByVal tblT263 As DORVEVIA.Sentaku.DataSet_Keihi.T263DataTable,
                            ByRef lstKeihi As List(Of T_Keihi))

            'レベル順にセットした費用データを検索
            Dim dt = From dr263 In tblT263 Where dr263.L010 = StartID Order By dr263.L003
            ' As in the T163 overload, StartID 0 keeps the same condition, so roots are the rows
            ' whose L010 is 0.
            If StartID = 0 Then
                'IDが0の場合は１レベル目から取得　直行のOutOfMemoryを修正
                dt = From dr263 In tblT263 Where dr263.L010 = StartID Order By dr263.L003
            End If
            ' Same renumbering walk as the T163 overload, over T263 rows; the worked example there
            ' applies unchanged.
            For Each dr263 As DORVEVIA.Sentaku.DataSet_Keihi.T263Row In dt
                Dim newMeisai As New T_Keihi(dr263) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai}
                intNewID += 1       'IDの振り直し
                newMeisai.工事費ID = KojihiID 'タ゛ﾐｰｺｰﾄﾞがある場合対応 帳票印刷用に必要
                newMeisai.ID = intNewID '再採番IDをプロパティーにかく
                newMeisai.親ID = intNew親ID
                ' The recursive call passes 0, so only starting-level rows can get 行.
                If intGyo > 0 Then newMeisai.行 = intGyo '未使用121203ｺｰﾄﾞ用、２種類の挿入の場合使える IDと行コードはかならず１：１である必要あり
                lstKeihi.Add(newMeisai)
                Dim intID As Integer = dr263.L011
                ' The shared intNewID keeps numbering continuous across the whole subtree; the new
                ' ID becomes the children's 親ID.
                KaisoSortedKeihiDataForNewSekkeisyoKeihi(intID, intLevel + 1, KojihiID, intNewID, newMeisai.ID, 0, newMeisai, tblT263, lstKeihi)   '再帰処理
                If ParentMeisai IsNot Nothing Then
                    If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                        ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                    End If
                    ParentMeisai.ChildrenKeihiMeisai.Add(newMeisai)
                End If
            Next

        End Sub

        ''' <summary> レベル順に表示するためのデータを取得する関数（再帰処理で上のレベル→下の行の順にする）
        ''' </summary>
        ''' <param name="StartID">開始ID</param>
        ''' <param name="intLevel">開始レベル</param>
        ''' <param name="KojihiID">工事費I&gt;D</param>
        ''' <param name="ParentMeisai">親見積ロード用</param>
        ''' <param name="tblT163">見積テーブル</param>
        ''' <param name="lstKeihi">見積リスト</param>
        ''' <remarks></remarks>
        Public Sub KaisoSortedKeihiData(ByVal StartID As Integer, ByVal intLevel As Integer, ByVal KojihiID As Integer,
                                        ByVal ParentMeisai As T_Keihi, ByVal tblT163 As DORVEVIA.Sentaku.DataSet_Keihi.T163DataTable, ByRef lstKeihi As List(Of T_Keihi))

            'レベル順にセットした費用データを検索
            Dim dt = From dr In tblT163 Where dr.L010 = StartID Order By dr.L003
            ' For StartID 0 the condition stays L010 = 0, unlike the U163 overload.
            If StartID = 0 Then
                'IDが0の場合は１レベル目から取得　直行のOutOfMemoryを修正
                dt = From dr163 In tblT163 Where dr163.L010 = StartID Order By dr163.L003
            End If
            ' No renumbering here: items keep the IDs built from their rows, and the list is still
            ' in depth-first pre-order.
            For Each dr163 As DataSet_Keihi.T163Row In dt
                Dim newMeisai As New T_Keihi(dr163) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai}
                lstKeihi.Add(newMeisai)
                Dim intID As Integer = dr163.L011
                ' The chain runs from this row's L011 to its children's L010, and it must not
                ' loop.
                KaisoSortedKeihiData(intID, intLevel + 1, KojihiID, newMeisai, tblT163, lstKeihi)   '再帰処理
                ' Linking after recursion keeps each parent's children in L003 order.
                If ParentMeisai IsNot Nothing Then
                    If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                        ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                    End If
                    ParentMeisai.ChildrenKeihiMeisai.Add(newMeisai)
                End If
            Next
        End Sub

        ''' <summary> レベル順に表示するためのデータを取得する関数（再帰処理で上のレベル→下の行の順にする）
        ''' </summary>
        ''' <param name="StartID">開始ID</param>
        ''' <param name="intLevel">開始レベル</param>
        ''' <param name="KojihiID">工事費I&gt;D</param>
        ''' <param name="ParentMeisai">親見積ロード用</param>
        ''' <param name="tblT163">見積テーブル</param>
        ''' <param name="lstKeihi">見積リスト</param>
        ''' <remarks></remarks>
        Public Sub KaisoSortedKeihiData(ByVal StartID As Integer, ByVal intLevel As Integer, ByVal intKojihiID As Integer,
                                        ByVal ParentMeisai As T_Keihi, ByVal tblU163 As U163DataTable, ByRef lstKeihi As List(Of T_Keihi))

            'レベル順にセットした費用データを検索
            Dim dt = From dr In tblU163 Where dr.L010 = StartID Order By dr.L003
            ' For U163, StartID 0 takes the rows with a negative L010 as the top level, not those
            ' with L010 0. For the same reason no row may have L011 0, since recursing with 0
            ' would pick up the negative-L010 roots again.
            If StartID = 0 Then
                'IDが0の場合は１レベル目から取得　直行のOutOfMemoryを修正
                dt = From dr In tblU163 Where dr.L010 < 0 Order By dr.L003
            End If
            For Each dr As U163Row In dt
                ' Unlike the T163 overload, every item here gets 工事費ID from the parameter.
                Dim newMeisai As New T_Keihi(dr) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai, .工事費ID = intKojihiID}
                lstKeihi.Add(newMeisai)
                Dim intID As Integer = dr.L011
                ' The children are the rows whose L010 equals this row's L011.
                KaisoSortedKeihiData(intID, intLevel + 1, intKojihiID, newMeisai, tblU163, lstKeihi)   '再帰処理
                If ParentMeisai IsNot Nothing Then
                    If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                        ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                    End If
                    ParentMeisai.ChildrenKeihiMeisai.Add(newMeisai)
                End If
            Next
        End Sub

        ''' <summary> レベル順に表示するためのデータを取得する関数（再帰処理で上のレベル→下の行の順にする）
        ''' </summary>
        ''' <param name="StartID">開始ID</param>
        ''' <param name="intLevel">開始レベル</param>
        ''' <param name="ParentMeisai">親見積ロード用</param>
        ''' <param name="tblU163">見積テーブル</param>
        ''' <param name="lstKeihi">見積リスト</param>
        ''' <remarks></remarks>
        Public Sub KaisoSortedKeihiData(ByVal StartID As Integer, ByVal intLevel As Integer, ByVal ParentMeisai As T_Keihi,
                                        ByVal tblU163 As U163DataTable, ByRef lstKeihi As List(Of T_Keihi))

            ' Passes 0 as the cost ID, so every item in the tree gets 工事費ID 0.
            KaisoSortedKeihiData(StartID, intLevel, 0, ParentMeisai, tblU163, lstKeihi)
        End Sub

        ''' <summary> レベル順に表示するためのデータを取得する関数（再帰処理で上のレベル→下の行の順にする）
        ''' </summary>
        ''' <param name="StartID">開始ID</param>
        ''' <param name="intLevel">開始レベル</param>
        ''' <param name="KojihiID">工事費I&gt;D</param>
        ''' <param name="ParentMeisai">親見積ロード用</param>
        ''' <param name="tblT263">見積テーブル</param>
        ''' <param name="lstKeihi">見積リスト</param>
        ''' <remarks></remarks>
        Public Sub KaisoSortedKeihiData(ByVal StartID As Integer, ByVal intLevel As Integer, ByVal KojihiID As Integer,
                                        ByVal ParentMeisai As T_Keihi, ByVal tblT263 As DORVEVIA.Sentaku.DataSet_Keihi.T263DataTable, ByRef lstKeihi As List(Of T_Keihi))

            'レベル順にセットした費用データを検索
            Dim dt = From dr263 In tblT263 Where dr263.L010 = StartID Order By dr263.L003
            ' StartID 0 keeps the same condition, so roots are the rows whose L010 is 0.
            If StartID = 0 Then
                'IDが0の場合は１レベル目から取得　直行のOutOfMemoryを修正
                dt = From dr263 In tblT263 Where dr263.L010 = StartID Order By dr263.L003
            End If
            For Each dr263 As DORVEVIA.Sentaku.DataSet_Keihi.T263Row In dt
                ' 工事費ID is taken from KojihiID for every item in the tree.
                Dim newMeisai As New T_Keihi(dr263) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai, .工事費ID = KojihiID}
                lstKeihi.Add(newMeisai)
                Dim intID As Integer = dr263.L011
                ' Recursion follows L011 to the children's L010; the chain must not loop.
                KaisoSortedKeihiData(intID, intLevel + 1, KojihiID, newMeisai, tblT263, lstKeihi)   '再帰処理
                If ParentMeisai IsNot Nothing Then
                    If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                        ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                    End If
                    ParentMeisai.ChildrenKeihiMeisai.Add(newMeisai)
                End If
            Next

        End Sub

        ''' <summary> レベル順に表示するためのデータを取得する関数（再帰処理で上のレベル→下の行の順にする）
        ''' </summary>
        ''' <param name="StartID">開始ID</param>
        ''' <param name="intLevel">開始レベル</param>
        ''' <param name="KojihiID">工事費I&gt;D</param>
        ''' <param name="ParentMeisai">親見積ロード用</param>
        ''' <param name="tblU263">見積テーブル</param>
        ''' <param name="lstKeihi">見積リスト</param>
        ''' <remarks></remarks>
        Public Sub KaisoSortedKeihiData(ByVal StartID As Integer, ByVal intLevel As Integer, ByVal KojihiID As Integer,
                                        ByVal ParentMeisai As T_Keihi, ByVal tblU263 As DORVEVIA.Sentaku.DataSet_Keihi.U263DataTable,
                                        ByRef lstKeihi As List(Of T_Keihi))

            'レベル順にセットした費用データを検索
            Dim dt = From dr263 In tblU263 Where dr263.L010 = StartID Order By dr263.L003
            ' StartID 0 keeps the same condition, so roots are the rows whose L010 is 0.
            If StartID = 0 Then
                'IDが0の場合は１レベル目から取得　直行のOutOfMemoryを修正
                dt = From dr263 In tblU263 Where dr263.L010 = StartID Order By dr263.L003
            End If
            For Each dr263 As DORVEVIA.Sentaku.DataSet_Keihi.U263Row In dt
                ' Same walk as the T263 overload but over U263 rows; every item gets 工事費ID from
                ' KojihiID.
                Dim newMeisai As New T_Keihi(dr263) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai, .工事費ID = KojihiID}
                lstKeihi.Add(newMeisai)
                Dim intID As Integer = dr263.L011
                ' Each child level is one deeper, and each child's ParentKeihiMeisai is the item
                ' built just above.
                KaisoSortedKeihiData(intID, intLevel + 1, KojihiID, newMeisai, tblU263, lstKeihi)   '再帰処理
                If ParentMeisai IsNot Nothing Then
                    If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                        ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                    End If
                    ParentMeisai.ChildrenKeihiMeisai.Add(newMeisai)
                End If
            Next

        End Sub

        '帳票用 Version 1.0.76以降追加分
        ''' <summary> レベル順に表示するためのデータを取得する関数（再帰処理で上のレベル→下の行の順にする）
        ''' 費用項目は設計書データ（T040,T000）より作成
        ''' </summary>
        ''' <param name="StartID">開始ID</param>
        ''' <param name="intLevel">開始レベル</param>
        ''' <param name="ParentMeisai">親見積ロード用</param>
        ''' <param name="tblT040">設計明細テーブル</param>
        ''' <param name="lstKeihi">見積リスト</param>
        ''' <remarks></remarks>
        Public Sub KaisoSortedKeihiData(ByVal StartID As Integer, ByVal intLevel As Integer,
                                        ByVal ParentMeisai As T_Keihi, ByVal tblT040 As DataSet_Sekkeisyo.T040DataTable, ByVal tblT000 As DataSet_Sekkeisyo.T000DataTable,
                                        ByRef lstKeihi As List(Of T_Keihi))

            'レベル順にセットした費用データを検索
            Dim dt = From dr000 In tblT000 Join dr040 In tblT040 On dr000.L002 Equals dr040.L002 Where dr000.L004 = StartID Order By dr000.L003

            ' T000 holds the tree: L004 is the parent key and L002 is the row's own key. T000 is
            ' inner-joined to T040 on L002, so a T000 row with no matching T040 row is dropped
            ' together with all its descendants. Unlike the other overloads, StartID 0 gets no
            ' special case here.
            For Each dr In dt
                ' Each joined pair gives one item built from both its T040 row and its T000 row.
                Dim newMeisai As New T_Keihi(dr.dr040, dr.dr000) With {.Level = intLevel, .ParentKeihiMeisai = ParentMeisai}


                ' If T040 holds several rows with the same L002, the join yields that T000 row
                ' once per match, so the item and its whole subtree appear that many times.
                lstKeihi.Add(newMeisai)
                ' The children of this item are the T000 rows whose L004 equals its L002.
                Dim intID As Integer = dr.dr000.L002
                ' No cost ID is passed in this overload, so this code never sets 工事費ID on these
                ' items.
                KaisoSortedKeihiData(intID, intLevel + 1, newMeisai, tblT040, tblT000, lstKeihi)   '再帰処理
                ' Children are linked after their own subtrees are built, in T000 L003 order, and
                ' only when a parent exists.
                If ParentMeisai IsNot Nothing Then
                    If ParentMeisai.ChildrenKeihiMeisai Is Nothing Then
                        ParentMeisai.ChildrenKeihiMeisai = New NotifiableObservableCollection(Of T_Keihi)
                    End If
                    ParentMeisai.ChildrenKeihiMeisai.Add(newMeisai)
                End If
            Next
        End Sub

    End Class

End Namespace
