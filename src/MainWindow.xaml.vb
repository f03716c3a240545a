' Fills DataGrid1 with T_ItiranhyoList rows when the window loads and when Button1 is clicked, and
' Button2 lists the IDs matching the entered code in a message box. Both buttons read two integers
' from text boxes, falling back to 1 and 0, the same values the Loaded handler passes, and take
' txtTukekaeCode's text unchanged. Each load or lookup creates a new ItiranhyoListSakusei from a
' fixed folder path. The four-argument overload takes that path from the caller instead.
' Exceptions in the button handlers are shown in message boxes instead of propagating.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Data

''' <summary>
''' MainWindow.xaml の相互作用ロジック
''' </summary>
Class MainWindow
    Private Sub MainWindow_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        ItiranhyoListYomikomi(1, 0, "")
    End Sub

    Private Sub Button1_Click(sender As Object, e As RoutedEventArgs) Handles Button1.Click
        Try
            Dim intSekkeisyo As Integer

            ' When TryParse fails it sets the output to 0, so the fallback must be assigned
            ' afterwards; empty or non-numeric text such as "abc" becomes 1.
            If Not Integer.TryParse(txtSekkeisyoID.Text, intSekkeisyo) Then
                intSekkeisyo = 1
            End If


            Dim intSekisanno As Integer

            ' Unparsable text becomes 0, matching the second argument of the initial load.
            If Not Integer.TryParse(txtSekisanNo.Text, intSekisanno) Then
                intSekisanno = 0
            End If

            ItiranhyoListYomikomi(intSekkeisyo, intSekisanno, txtTukekaeCode.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ItiranhyoListYomikomi(SekkeisyoNo As Integer, SekisanNo As Integer, SentakuCode As String)
        Dim ItiranListSakusei As New ItiranhyoListSakusei("C:\Program Files\ct\sys")
        Dim ItiranhyoList As IEnumerable(Of T_ItiranhyoList) = ItiranListSakusei.ItiranListYomikomi(SekkeisyoNo, SekisanNo, SentakuCode)
        ' ToArray runs the query once, so the grid binds to a fixed array rather than a sequence
        ' that could be enumerated again.
        DataGrid1.ItemsSource = ItiranhyoList.ToArray

    End Sub
    Private Sub ItiranhyoListYomikomi(AppPath As String, SekkeisyoNo As Integer, SekisanNo As Integer, SentakuCode As String)
        Dim ItiranListSakusei As New ItiranhyoListSakusei(AppPath)
        Dim ItiranhyoList As IEnumerable(Of T_ItiranhyoList) = ItiranListSakusei.ItiranListYomikomi(SekkeisyoNo, SekisanNo, SentakuCode)
        DataGrid1.ItemsSource = ItiranhyoList.ToArray

    End Sub

    Private Sub Button2_Click(sender As Object, e As RoutedEventArgs) Handles Button2.Click
        Dim ItiranListSakusei As New ItiranhyoListSakusei("C:\Program Files\ct\sys")
        Try
            Dim intSekkeisyo As Integer

            If Not Integer.TryParse(txtSekkeisyoID.Text, intSekkeisyo) Then
                intSekkeisyo = 1
            End If


            Dim intSekisanno As Integer

            If Not Integer.TryParse(txtSekisanNo.Text, intSekisanno) Then
                intSekisanno = 0
            End If


            Dim AryID() As Integer = ItiranListSakusei.GetLinkID_ItiranhyoList(intSekkeisyo, intSekisanno, txtTukekaeCode.Text)
            ' For IDs {3, 7} the second message shows the heading, then " 3" and " 7" on separate
            ' lines.
            If AryID.Count = 0 Then
                MessageBox.Show(txtTukekaeCode.Text & "に該当するIDなし")
            Else
                MessageBox.Show("該当するID" & vbCrLf & " " & String.Join(vbCrLf & " ", AryID))
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As RoutedEventArgs) Handles Button3.Click
        Try
            Dim SelectedItiranshoList = From ItiranshoList As T_ItiranhyoList In DataGrid1.SelectedItems
            Dim View As CollectionView = System.Windows.Data.CollectionViewSource.GetDefaultView(SelectedItiranshoList)
            Dim ViewItiranshoList = From ItiranshoList As T_ItiranhyoList In View
            Stop
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try
    End Sub
End Class
