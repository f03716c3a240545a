' Keeps the unit prices of one design document, L000, as two lists of row wrappers built over the
' T010 and T020 DataTables passed in, and finds a price by appending a suffix to the caller's
' A000. One base id can have a bare row, a row keyed with _TeinyusatuFlag for the current price
' and a row keyed with _TyoseiMaeFlag for the price before adjustment. The public setters first
' record ChangedItem, then update or add rows. Values go straight into the DataRows, and new rows
' enter the table at once. T010DataTableUpdate and T020DataTableUpdate then turn delete flags into
' row deletions.
Namespace TankaTyosei
Public Class T_ShiteiTankas
    Public Property T010DataTable As DataTable
    Public Property T020DataTable As DataTable

    ''' <summary>
    ''' Both tables must be non-null and have an A000 column. Each row becomes one wrapper whose
    ''' A000 is the stored key, suffix included, so loaded rows and rows added later are found the
    ''' same way. Wrappers keep table order, and FirstOrDefault returns the earliest when two share
    ''' a key.
    ''' </summary>
    Public Sub New(ByVal intL000 As Integer, ByVal tblT010 As DataTable, ByVal tblT020 As DataTable)
        L000 = intL000
        T010DataTable = tblT010
        T020DataTable = tblT020
        _lstT010 = New NotifiableObservableCollection(Of T_Tanka_T010)

        For Each r As DataRow In tblT010.Rows
            _lstT010.Add(New T_Tanka_T010() With {.L000 = intL000, .A000 = r("A000"), .T010Row = r})
        Next
        _lstT020 = New NotifiableObservableCollection(Of T_SonryoTanka_T020)
        For Each r As DataRow In tblT020.Rows
            _lstT020.Add(New T_SonryoTanka_T020 With {
                  .L000 = intL000,
                  .A000 = r("A000"),
                  .T020Row = r
                  })
        Next

    End Sub

#Region "基礎単価　標準"
    ''' <summary>
    ''' Suffix for the current-price row: base id "X" gives the key "X" &amp; vbCr &amp; "01".
    ''' </summary>
    Private _TeinyusatuFlag As String = vbCr & "01"
    ''' <summary>
    ''' Suffix for the pre-adjustment row, which the 調整前 getters read and the setters taking
    ''' OldTanka maintain.
    ''' </summary>
    Private _TyoseiMaeFlag As String = vbCr & "00"
    Private _lstT010 As NotifiableObservableCollection(Of T_Tanka_T010)

    ''' <summary>
    ''' Shared lookup: joins id and suffix, takes the first wrapper whose A000 equals the key, and
    ''' returns C010 through 単価. A missing row and a null C010 both give Nothing.
    ''' </summary>
    Private Function GetTankaT010単価(ByVal strA000 As String, ByVal Flag As String) As Decimal?
        Dim TargetA000 As String = strA000
        TargetA000 &= Flag
        If _lstT010 Is Nothing Then Return Nothing
        Dim row As T_Tanka_T010 = _lstT010.FirstOrDefault(Function(r) r.A000 = TargetA000)
        If row Is Nothing Then Return Nothing
        Return row.単価

    End Function
    ''' <summary>
    ''' 単価を取得する
    ''' </summary>
    Public Function GetTankaT010単価(ByVal strA000 As String) As Decimal?
        Return Me.GetTankaT010単価(strA000, _TeinyusatuFlag)

    End Function
    ''' <summary>
    ''' 専用単価を取得する
    ''' </summary>
    Public Function GetTankaT010専用単価(ByVal strA000 As String) As Decimal?
        ' An empty suffix looks up the bare id.
        Return Me.GetTankaT010単価(strA000, "")

    End Function
    ''' <summary>
    ''' 調整前単価を取得する
    ''' </summary>
    Public Function GetTankaT010調整前単価(ByVal strA000 As String) As Decimal?
        Return Me.GetTankaT010単価(strA000, _TyoseiMaeFlag)
    End Function
    ''' <summary>
    ''' 単価を新規に設定する
    ''' </summary>
    Private Sub NewT010Add(ByVal strA000 As String, ByVal NewTanka As Decimal?)
        ' The wrapper starts with IsDeleteState False even when NewTanka is Nothing, because C010
        ' is written directly and not through 単価.
        Dim dr As DataRow = T010DataTable.NewRow()
        With dr
            .Item("L000") = Me.L000
            .Item("A000") = strA000

            If NewTanka.HasValue Then
                .Item("C010") = NewTanka.Value

            Else
                .Item("C010") = DBNull.Value

            End If
        End With
        Dim obj As New T_Tanka_T010 With {.L000 = Me.L000,
           .A000 = strA000,
            .T010Row = dr
        }
        ' The row joins the table before the wrapper joins the list, so a failing Rows.Add leaves
        ' the list unchanged.
        T010DataTable.Rows.Add(dr)
        _lstT010.Add(obj)

    End Sub
    ''' <summary>
    ''' 単価を新規に設定する
    ''' </summary>
    Private Sub NewT020Add(ByVal strA000 As String, ByVal NewTanka As Decimal?, ByVal T020Tani As String)
        Dim dr As DataRow = T020DataTable.NewRow()
        With dr
            .Item("L000") = Me.L000
            .Item("A000") = strA000
            If NewTanka.HasValue Then
                .Item("C010") = NewTanka.Value
                ' Only the four spellings of "h" copy the price to C014, and only "供用日" and "日"
                ' copy it to C015. Any other unit sets C010 alone. A010 always stores the unit as
                ' given.
                Select Case T020Tani
                    Case "h", "ｈ", "H", "Ｈ"
                        .Item("C014") = NewTanka.Value
                    Case "供用日", "日"
                        .Item("C015") = NewTanka.Value
                End Select

            Else
                .Item("C010") = DBNull.Value
                .Item("C014") = DBNull.Value
                .Item("C015") = DBNull.Value

            End If
            .Item("A010") = T020Tani
        End With
        Dim obj As New T_SonryoTanka_T020 With {.L000 = Me.L000,
           .A000 = strA000,
            .T020Row = dr
        }
        T020DataTable.Rows.Add(dr)
        _lstT020.Add(obj)
    End Sub

    ''' <summary>
    ''' Holds the item passed to the latest public setter. It is assigned before the price update,
    ''' so it stays set even if the update throws.
    ''' </summary>
    Public Property ChangedItem As Object

    Public Sub SetTankaT010単価(ByVal strA000 As String, ByVal NewTanka As Decimal?, ByVal OldTanka As Decimal, ByVal TankaChangedItem As Object)
        Me.ChangedItem = TankaChangedItem
        Me.SetTankaT010単価(strA000, NewTanka, OldTanka)

    End Sub

    ''' <summary>
    ''' Writes only the current-price row. An existing row changes through 単価, which also keeps D010
    ''' and IsDeleteState in step; a missing row is created by NewT010Add.
    ''' </summary>
    Private Sub SetTankaT010単価(ByVal strA000 As String, ByVal NewTanka As Decimal?)
        Dim TargetA000 As String = strA000

        TargetA000 &= _TeinyusatuFlag

        If _lstT010 Is Nothing Then
            _lstT010 = New NotifiableObservableCollection(Of T_Tanka_T010)
            Me.NewT010Add(TargetA000, NewTanka)
            Exit Sub

        End If
        Dim row As T_Tanka_T010 = _lstT010.FirstOrDefault(Function(r) r.A000 = TargetA000)
        If row Is Nothing Then
            Me.NewT010Add(TargetA000, NewTanka)
            Exit Sub
        End If

        row.単価 = NewTanka
    End Sub

    ''' <summary>
    ''' 単価の標準単価の変更されたら呼び出し
    ''' </summary>
    Private Sub SetTankaT010単価(ByVal strA000 As String, ByVal NewTanka As Decimal?, ByVal OldTanka As Decimal)
        ' Example: the pre row holds 500, OldTanka is 600 and NewTanka is 650. The current row
        ' becomes 650 and the pre row becomes 600. A pre row already at 600 is left alone, and one
        ' with a null C010 stays null.
        Dim TargetA000 As String = strA000
        Dim YomikaeA000 As String = strA000 & _TyoseiMaeFlag

        TargetA000 &= _TeinyusatuFlag

        If _lstT010 Is Nothing Then
            _lstT010 = New NotifiableObservableCollection(Of T_Tanka_T010)

            ' OldTanka always has a value here, so even 0 is stored; the clearing rule below
            ' applies only to an existing pre row.
            Me.NewT010Add(TargetA000, NewTanka)
            Me.NewT010Add(YomikaeA000, OldTanka)
            Exit Sub

        End If
        Dim row As T_Tanka_T010 = _lstT010.FirstOrDefault(Function(r) r.A000 = TargetA000)
        If row Is Nothing Then
            Me.NewT010Add(TargetA000, NewTanka)
        Else
            row.単価 = NewTanka
        End If
        Dim YomikaeRow As T_Tanka_T010 = _lstT010.FirstOrDefault(Function(r) r.A000 = YomikaeA000)
        If YomikaeRow Is Nothing Then
            Me.NewT010Add(YomikaeA000, OldTanka)
            Exit Sub
        Else
            Dim Tanka As Decimal?
            Tanka = YomikaeRow.単価
            If Tanka.HasValue Then
                Tanka = YomikaeRow.単価
                If Tanka.Value <> OldTanka Then
                    ' OldTanka 0 clears the pre row instead of storing 0. The 単価 setter flags the
                    ' row, but the lines below reset that flag from NewTanka.
                    If OldTanka = 0 Then
                        YomikaeRow.単価 = Nothing
                    Else
                        YomikaeRow.単価 = OldTanka
                    End If
                End If
            End If
        End If
        ' The pre row follows the new price: a NewTanka of Nothing flags it for deletion, just as
        ' 単価 has already flagged the current row.
        If NewTanka.HasValue Then
            YomikaeRow.IsDeleteState = False
        Else
            YomikaeRow.IsDeleteState = True
        End If

    End Sub
#End Region

#Region "送料単価"
    Private _lstT020 As NotifiableObservableCollection(Of T_SonryoTanka_T020)
    ''' <summary>
    ''' 標準単価から指定単価を取得する
    ''' </summary>
    Public Function GetSonryoTankaT020指定単価(ByVal strA000 As String) As Decimal?
        Dim TargetA000 As String = strA000

        TargetA000 &= _TeinyusatuFlag
        If _lstT020 Is Nothing Then Return Nothing
        Dim row As T_SonryoTanka_T020 = _lstT020.FirstOrDefault(Function(r) r.A000 = TargetA000)
        If row Is Nothing Then Return Nothing
        Return row.指定単価
    End Function
    ''' <summary>
    ''' 標準単価から指定単価を取得する
    ''' </summary>
    Public Function GetSonryoTankaT020指定単価(ByVal strA000 As String, ByVal strTani As String) As Decimal?
        Return Me.GetSonryoTankaT020指定単価(strA000, strTani, _TeinyusatuFlag)

    End Function
    ''' <summary>
    ''' 標準単価から専用単価を取得する
    ''' </summary>
    Public Function GEtSonryoTankaT020専用単価(ByVal strA000 As String, ByVal strTani As String) As Decimal?
        Return Me.GetSonryoTankaT020指定単価(strA000, strTani, "")

    End Function

    ''' <summary>
    ''' 標準単価から指定単価を取得する
    ''' </summary>
    Public Function GetSonryoTankaT020指定単価(ByVal strA000 As String, ByVal strTani As String, ByVal strFlag As String) As Decimal?
        Dim TargetA000 As String = strA000

        TargetA000 &= strFlag
        If _lstT020 Is Nothing Then Return Nothing
        Dim row As T_SonryoTanka_T020 = _lstT020.FirstOrDefault(Function(r) r.A000 = TargetA000)
        If row Is Nothing Then Return Nothing
        Return row.TankaFromTani(strTani)
    End Function
    ''' <summary>
    ''' 調整前単価を取得する
    ''' </summary>
    Public Function GetSonryoTankaT020調整前単価(ByVal strA000 As String) As Decimal?
        Dim TargetA000 As String = strA000

        TargetA000 &= _TyoseiMaeFlag
        If _lstT020 Is Nothing Then Return Nothing
        Dim row As T_SonryoTanka_T020 = _lstT020.Where(Function(r) r.A000 = TargetA000).FirstOrDefault
        If row Is Nothing Then Return Nothing
        Return row.指定単価

    End Function

    ''' <summary>
    ''' 調整前単価を取得する
    ''' </summary>
    Public Function GetSonryoTankaT020調整前単価(ByVal strA000 As String, ByVal Tani As String) As Decimal?
        Dim TargetA000 As String = strA000

        TargetA000 &= _TyoseiMaeFlag
        If _lstT020 Is Nothing Then Return Nothing
        Dim row As T_SonryoTanka_T020 = _lstT020.Where(Function(r) r.A000 = TargetA000).FirstOrDefault
        If row Is Nothing Then Return Nothing
        Return row.TankaFromTani(Tani)
    End Function

    ''' <summary>
    ''' 指定単価を設定する
    ''' </summary>
    Private Sub SetSonryoTankaT020指定単価(ByVal strA000 As String, ByVal NewTanka As Decimal?, ByVal Tani As String)
        ' Sets C010 through 指定単価, whatever Tani is. Tani matters only for a new row, where
        ' NewT020Add uses it. Example: Tani "h" and 300 on a missing row give C010 = C014 = 300.
        ' On an existing row, only C010 becomes 300.
        Dim TargetA000 As String = strA000
        Dim YomikaeA000 As String = strA000 & _TyoseiMaeFlag

        TargetA000 &= _TeinyusatuFlag
        If _lstT020 Is Nothing Then
            _lstT020 = New NotifiableObservableCollection(Of T_SonryoTanka_T020)
            Me.NewT020Add(TargetA000, NewTanka, Tani)
            Return
        End If
        Dim row As T_SonryoTanka_T020 = _lstT020.FirstOrDefault(Function(r) r.A000 = TargetA000)

#Disable Warning BC42016 ' 暗黙的な型変換です。
        Dim YomikaeRow As T_SonryoTanka_T020 = _lstT020.Where(Function(r) r.A000 = YomikaeA000).FirstOrDefault
#Enable Warning BC42016 ' 暗黙的な型変換です。
        If row Is Nothing Then
            Me.NewT020Add(TargetA000, NewTanka, Tani)
        Else
            row.指定単価 = NewTanka
        End If
        ' row is the wrapper found before any insert, so only an existing row gets its flag set
        ' here.
        If Not row Is Nothing Then

            If NewTanka.HasValue Then
                row.IsDeleteState = False
            Else
                row.IsDeleteState = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' 単価の標準単価の変更されたら呼び出し
    ''' </summary>
    Private Sub SetSonryoTankaT020指定単価(ByVal strA000 As String, ByVal NewTanka As Decimal?, ByVal OldTanka As Decimal, ByVal Tani As String)
        ' An existing current row is written through SetTankaValue, so the column follows Tani.
        ' For a unit SetTankaValue has no case for, such as "Ｈ", nothing is written, yet the flag
        ' below still follows NewTanka.
        Dim TargetA000 As String = strA000
        Dim YomikaeA000 As String = strA000 & _TyoseiMaeFlag

        TargetA000 &= _TeinyusatuFlag

        If _lstT020 Is Nothing Then
            _lstT020 = New NotifiableObservableCollection(Of T_SonryoTanka_T020)

            Me.NewT020Add(TargetA000, NewTanka, Tani)
            Me.NewT020Add(YomikaeA000, OldTanka, Tani)
            Exit Sub

        End If
        Dim row As T_SonryoTanka_T020 = _lstT020.FirstOrDefault(Function(r) r.A000 = TargetA000)

#Disable Warning BC42016 ' 暗黙的な型変換です。
        Dim YomikaeRow As T_SonryoTanka_T020 = _lstT020.Where(Function(r) r.A000 = YomikaeA000).FirstOrDefault
#Enable Warning BC42016 ' 暗黙的な型変換です。
        If row Is Nothing Then
            Me.NewT020Add(TargetA000, NewTanka, Tani)
        Else
            row.SetTankaValue(Tani, NewTanka)
        End If
        If Not row Is Nothing Then

            row.IsDeleteState = Not NewTanka.HasValue
        End If
        If YomikaeRow Is Nothing Then
            Me.NewT020Add(YomikaeA000, OldTanka, Tani)
        Else
            Dim Tanka As Decimal?
            ' The check reads the column selected by Tani, the same column the write below goes
            ' to; 供用日 is read as 日, as the callers read it.
            Tanka = YomikaeRow.TankaFromTani(If(Tani = "供用日", "日", Tani))
            If Tanka.HasValue Then
                Tanka = YomikaeRow.TankaFromTani(If(Tani = "供用日", "日", Tani))
                ' Example with Tani "h": the pre row's C014 is 400 and OldTanka is 450, so C014
                ' becomes 450. With OldTanka 0, C014 is cleared instead.
                If Tanka.Value <> OldTanka Then
                    If OldTanka = 0 Then
                        YomikaeRow.SetTankaValue(Tani, Nothing)

                    Else
                        YomikaeRow.SetTankaValue(Tani, OldTanka)
                    End If
                End If
            End If
        End If
        ' YomikaeRow is still Nothing when the pre row was just created, so a new pre row keeps a
        ' clear flag.
        If Not YomikaeRow Is Nothing Then

            YomikaeRow.IsDeleteState = Not NewTanka.HasValue

        End If

    End Sub

    Public Sub SetSonryoTankaT020指定単価(ByVal strA000 As String, ByVal NewTanka As Decimal?, ByVal Tani As String, ByVal TankaChangedItem As Object)
        Me.ChangedItem = TankaChangedItem
        Me.SetSonryoTankaT020指定単価(strA000, NewTanka, Tani)

    End Sub

    Public Sub SetSonryoTankaT020指定単価(ByVal strA000 As String, ByVal NewTanka As Decimal?, ByVal OldTanka As Decimal, ByVal Tani As String, ByVal TankaChangedItem As Object)
        Me.ChangedItem = TankaChangedItem
        Me.SetSonryoTankaT020指定単価(strA000, NewTanka, OldTanka, Tani)

    End Sub
#End Region
#Region "登録処理"
    ''' <summary>
    ''' 単価標準のデータテーブルに対してデータを追加、更新、削除をする 
    ''' </summary>
    Public Sub T010DataTableUpdate()
        ' Setters have already written values and added rows, so this pass only applies deletions.
        ' Delete removes a row added since the last AcceptChanges and marks a loaded row as
        ' Deleted. The wrappers stay in the list.
        For Each vItem In _lstT010
            '追加削除されたデータを、データテーブルに反映
            If vItem.IsDeleteState Then
                vItem.T010Row.Delete()
            End If
        Next
    End Sub
    ''' <summary>
    ''' 単価標準のデータテーブルに対してデータを追加、更新、削除をする 
    ''' </summary>
    Public Sub T020DataTableUpdate()
        ' A row whose price was cleared through any T020 price setter is deleted here, whatever
        ' its other price columns still hold.
        For Each vItem In _lstT020
            '追加削除されたデータを、データテーブルに反映
            If vItem.IsDeleteState Then
                vItem.T020Row.Delete()
            End If
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Design document id written into every row and wrapper this class creates.
    ''' </summary>
    Public Property L000 As Integer
End Class

End Namespace
