' Applies skin settings from parameter strings to this window's controls. Each method reads named
' values with SkStringData.PrmGet and turns them into checkbox states, explanation text or visible
' buttons. ModeChange_Setumei and ModeChange_Button only ever set controls to Visible, so controls
' not named by a parameter keep their markup visibility. An unknown index or button text is
' reported in a message box.
Option Strict Off
Imports System.Windows
Imports System.Windows.Controls
Imports SkClasses
Imports SkClasses.Common.SkStringMath
Imports DORVEVIA.Sentaku.ViewModel
Imports H2Classes.ViewModel

Partial Public Class ItiranhyoListView
    Inherits Window

#Region "SkinChange系"

    ''' <summary>
    ''' The value is looked up under the checkbox's own Name and compared case-insensitively, so
    ''' "TRUE" checks the box, while any other value, including an empty one, unchecks it.
    ''' </summary>
    Private Sub ModeChange_Cbx(ByVal s As String, ByRef cbx As CheckBox)
        If LCase(New SkStringData().PrmGet(s, cbx.Name)) = LCase("True") Then
            cbx.IsChecked = True
        Else
            cbx.IsChecked = False
        End If
    End Sub

    Private Sub ModeChange_Setumei(ByVal strParams As String)
        Dim sprmData As New SkStringData

        ' Matching is exact string comparison, so "01" and "1" select different rows and "0" falls
        ' through to the error message.
        Select Case sprmData.PrmGet(strParams, "index")
            Case "00"
                ' The literal two-character sequence \n in the parameter becomes a real line
                ' break.
                TextBlock_Setumei00.Text = Replace(sprmData.PrmGet(strParams, "text"), "\n", vbCrLf)
                ' Empty text returns before the block is made visible, so it keeps its markup
                ' visibility.
                If TextBlock_Setumei00.Text = "" Then
                    Exit Sub
                End If
                TextBlock_Setumei00.Visibility = Visibility.Visible

            Case "01"
                TextBlock_Setumei01.Text = Replace(sprmData.PrmGet(strParams, "text"), "\n", vbCrLf)
                ' Unlike index 00, whitespace-only text also counts as empty here, and the control
                ' shown is chkSetumei rather than the text block.
                If (Trim(TextBlock_Setumei01.Text) = "") Then
                    Exit Sub
                End If
                chkSetumei.Visibility = Visibility.Visible

            Case "1"
                ' Rows 1 to 3 have no empty check, so the number image and help icon appear even
                ' when text or ToolTip is missing.
                imgNumber1.Visibility = Visibility.Visible
                TextBlock_Setumei1.Text = sprmData.PrmGet(strParams, "text")
                imgHelp1.Visibility = Visibility.Visible
                imgHelp1_ToolTip.Text = sprmData.PrmGet(strParams, "ToolTip")

            Case "2"
                imgNumber2.Visibility = Visibility.Visible
                TextBlock_Setumei2.Text = sprmData.PrmGet(strParams, "text")
                imgHelp2.Visibility = Visibility.Visible
                imgHelp2_ToolTip.Text = sprmData.PrmGet(strParams, "ToolTip")

            Case "3"
                imgNumber3.Visibility = Visibility.Visible
                TextBlock_Setumei3.Text = sprmData.PrmGet(strParams, "text")
                imgHelp3.Visibility = Visibility.Visible
                imgHelp3_ToolTip.Text = sprmData.PrmGet(strParams, "ToolTip")

            Case Else
                MessageBox.Show("説明で指定されたindexは[" _
                & sprmData.PrmGet(strParams, "index") _
                & "]正しくありません")
        End Select

    End Sub

    Private Sub ModeChange_Button(ByVal strParams As String)
        Dim sprmData As New SkStringData
        ' Lowercasing both sides only matters for the Latin label, so "ok" still selects btnOK.
        Select Case LCase(sprmData.PrmGet(strParams, "text"))
            Case LCase("コピー")
                btnCopy.Visibility = Visibility.Visible
                ' Copy and Link write tooltip text into separate TextBlock elements, whereas the
                ' other buttons assign the string straight to their ToolTip property.
                btnCopy_ToolTip.Text = sprmData.PrmGet(strParams, "ToolTip").Replace("\n", vbCrLf)
                btnCopy.Tag = sprmData.PrmGet(strParams, "value")

            Case LCase("リンク")
                btnLink.Visibility = Visibility.Visible
                btnLink_ToolTip.Text = sprmData.PrmGet(strParams, "ToolTip").Replace("\n", vbCrLf)
                btnLink.Tag = sprmData.PrmGet(strParams, "value")

            Case LCase("OK")
                btnOK.Visibility = Visibility.Visible
                btnOK.ToolTip = sprmData.PrmGet(strParams, "ToolTip").Replace("\n", vbCrLf)
                btnOK.Tag = sprmData.PrmGet(strParams, "value")

            ' Either label shows the same stop button.
            Case LCase("キャンセル"), LCase("中止")
                btnStop.Visibility = Visibility.Visible
                btnStop.ToolTip = sprmData.PrmGet(strParams, "ToolTip").Replace("\n", vbCrLf)
                btnStop.Tag = sprmData.PrmGet(strParams, "value")

            Case LCase("ジャンプ")
                btnJump.Visibility = Visibility.Visible
                btnJump.ToolTip = sprmData.PrmGet(strParams, "ToolTip").Replace("\n", vbCrLf)
                btnJump.Tag = sprmData.PrmGet(strParams, "value")

            Case LCase("ヘルプ")
                btnHelp.Visibility = Visibility.Visible
                btnHelp.ToolTip = sprmData.PrmGet(strParams, "ToolTip").Replace("\n", vbCrLf)
                btnHelp.Tag = sprmData.PrmGet(strParams, "value")

            Case LCase("再計算")
                btnSaiKeisan.Visibility = Visibility.Visible
                btnSaiKeisan.ToolTip = sprmData.PrmGet(strParams, "ToolTip").Replace("\n", vbCrLf)
                btnSaiKeisan.Tag = sprmData.PrmGet(strParams, "value")

            Case LCase("出力")
                ' This button only becomes visible, and neither its ToolTip nor its Tag is set
                ' from the parameters.
                btnOutPut.Visibility = Visibility.Visible

            Case Else
                MessageBox.Show("ボタンの指定が間違っています" & sprmData.PrmGet(strParams, "text"))
        End Select

    End Sub

#End Region

End Class
