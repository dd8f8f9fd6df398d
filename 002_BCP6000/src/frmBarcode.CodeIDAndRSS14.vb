' Handles the code-ID and flag settings pages of the barcode form. Fifteen check boxes each enable
' one button and its text box. Pressing one of those buttons opens the sfrmPad dialog and reads
' the entry back through the shared field mKeyC. It keeps at most two characters and rejects a
' value already present in any of the other fourteen boxes. A separate group of three check boxes
' is packed into bits of M(32) only when Button30 is pressed. The handlers pick their case from
' the two digits that end each control name, so those names must keep that form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmBarcode
    Inherits System.Windows.Forms.Form

    '當有 Code ID 設定, 一一檢查內容內是否已設定過此 CODE ID
    Private Sub ButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button48.Click, Button47.Click, Button51.Click, Button50.Click, Button49.Click, Button53.Click, Button52.Click, Button59.Click, Button58.Click, Button57.Click, Button56.Click, Button55.Click, Button54.Click, Button46.Click, Button45.Click
        ' Option Strict Off lets Name be read late-bound from the Object sender. Characters 6 and
        ' 7 of a name such as Button45 give "45", so every handled button must keep the six-letter
        ' prefix and a two-digit number.
        Dim buttonNo As String = sender.Name.Substring(6, 2)
        ' mKeyC is cleared before the dialog so that a stale value from an earlier entry is not
        ' reused. If the pad closes without writing it, the test below sees an empty string and no
        ' text box changes.
        mKeyC = ""
        ' ShowDialog blocks until sfrmPad closes, so mKeyC is read only after the user has
        ' finished entering.
        sfrmPad.ShowDialog()
        If mKeyC <> "" Then
            ' Each button number maps to the text box numbered 36 lower, for example Button45 to
            ' TextBox9 and Button59 to TextBox23. The same buttonNo is passed to CompareText so
            ' that the box just written is left out of its own duplicate test.
            Select Case buttonNo
                Case "45"
                    ' Input longer than two characters is cut to its first two, so entering "A1X"
                    ' stores "A1", while shorter input is kept as is. The check runs on the
                    ' truncated text, so two entries that differ only after the second character
                    ' count as duplicates.
                    TextBox9.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    ' A duplicate is cleared rather than restored, so the box's earlier value is
                    ' lost and the user must enter again. Focus is moved to that box for the new
                    ' entry.
                    If CompareText(buttonNo, TextBox9.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox9.Text = "" : TextBox9.Focus()
                Case "50"
                    TextBox14.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox14.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox14.Text = "" : TextBox14.Focus()
                Case "53"
                    TextBox17.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox17.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox17.Text = "" : TextBox17.Focus()
                Case "56"
                    TextBox20.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox20.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox20.Text = "" : TextBox20.Focus()
                Case "59"
                    TextBox23.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox23.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox23.Text = "" : TextBox23.Focus()

                Case "46"
                    TextBox10.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox10.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox10.Text = "" : TextBox10.Focus()
                Case "49"
                    TextBox13.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox13.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox13.Text = "" : TextBox13.Focus()
                Case "52"
                    TextBox16.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox16.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox16.Text = "" : TextBox16.Focus()
                Case "55"
                    TextBox19.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox19.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox19.Text = "" : TextBox19.Focus()
                Case "58"
                    TextBox22.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox22.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox22.Text = "" : TextBox22.Focus()

                Case "47"
                    TextBox11.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox11.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox11.Text = "" : TextBox11.Focus()
                Case "48"
                    TextBox12.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox12.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox12.Text = "" : TextBox12.Focus()
                Case "51"
                    TextBox15.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox15.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox15.Text = "" : TextBox15.Focus()
                Case "54"
                    TextBox18.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox18.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox18.Text = "" : TextBox18.Focus()
                Case "57"
                    TextBox21.Text = IIf(mKeyC.Length > 2, mKeyC.Substring(0, 2), mKeyC)
                    If CompareText(buttonNo, TextBox21.Text) = True Then MsgBox("Code ID may not duplicate !! ", MsgBoxStyle.Exclamation) : TextBox21.Text = "" : TextBox21.Focus()
            End Select
        End If
    End Sub
    '檢查內容內是否已設定過此 CODE ID
    Private Function CompareText(ByVal buttonNo As String, ByVal mTxt As String) As Boolean
        ' Returns True if any of the other fourteen boxes holds exactly mTxt. Each line skips only
        ' the box tied to buttonNo, whether that box is enabled or not. For example, with TextBox9
        ' holding "A1", a call for button 50 with "A1" matches on TextBox9 and returns True. Every
        ' comparison runs even after a match. ButtonX_Click only passes non-empty text, so blank
        ' boxes never count as matches.
        CompareText = False
        If buttonNo <> "45" Then If TextBox9.Text = mTxt Then CompareText = True
        If buttonNo <> "50" Then If TextBox14.Text = mTxt Then CompareText = True
        If buttonNo <> "53" Then If TextBox17.Text = mTxt Then CompareText = True
        If buttonNo <> "56" Then If TextBox20.Text = mTxt Then CompareText = True
        If buttonNo <> "59" Then If TextBox23.Text = mTxt Then CompareText = True
        If buttonNo <> "46" Then If TextBox10.Text = mTxt Then CompareText = True
        If buttonNo <> "49" Then If TextBox13.Text = mTxt Then CompareText = True
        If buttonNo <> "52" Then If TextBox16.Text = mTxt Then CompareText = True
        If buttonNo <> "55" Then If TextBox19.Text = mTxt Then CompareText = True
        If buttonNo <> "58" Then If TextBox22.Text = mTxt Then CompareText = True
        If buttonNo <> "47" Then If TextBox11.Text = mTxt Then CompareText = True
        If buttonNo <> "48" Then If TextBox12.Text = mTxt Then CompareText = True
        If buttonNo <> "51" Then If TextBox15.Text = mTxt Then CompareText = True
        If buttonNo <> "54" Then If TextBox18.Text = mTxt Then CompareText = True
        If buttonNo <> "57" Then If TextBox21.Text = mTxt Then CompareText = True
    End Function


    Private Sub CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox68.CheckedChanged, CheckBox67.CheckedChanged, CheckBox66.CheckedChanged, CheckBox65.CheckedChanged, CheckBox64.CheckedChanged, CheckBox63.CheckedChanged, CheckBox62.CheckedChanged, CheckBox61.CheckedChanged, CheckBox60.CheckedChanged, CheckBox59.CheckedChanged, CheckBox58.CheckedChanged, CheckBox57.CheckedChanged, CheckBox56.CheckedChanged, CheckBox55.CheckedChanged, CheckBox69.CheckedChanged
        ' Characters 8 and 9 of a name such as CheckBox55 give "55". Each check box n drives
        ' Button n-10 and TextBox n-46, so CheckBox55 drives Button45 and TextBox9, and CheckBox69
        ' drives Button59 and TextBox23.
        Dim boxNo As String = sender.Name.Substring(8, 2) '取最後二個英數字
        Select Case boxNo
            Case "55"
                Button45.Enabled = IIf(CheckBox55.Checked, True, False)
                ' Image index 1 is shown while the box is checked and index 0 while it is
                ' unchecked. Unchecking disables the text box but leaves its text, so a
                ' switched-off entry's code ID still takes part in CompareText's duplicate test.
                Button45.Image = IIf(CheckBox55.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox9.Enabled = IIf(CheckBox55.Checked, True, False)

            Case "60"
                Button50.Enabled = IIf(CheckBox60.Checked, True, False)
                Button50.Image = IIf(CheckBox60.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox14.Enabled = IIf(CheckBox60.Checked, True, False)

            Case "63"
                Button53.Enabled = IIf(CheckBox63.Checked, True, False)
                Button53.Image = IIf(CheckBox63.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox17.Enabled = IIf(CheckBox63.Checked, True, False)

            Case "66"
                Button56.Enabled = IIf(CheckBox66.Checked, True, False)
                Button56.Image = IIf(CheckBox66.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox20.Enabled = IIf(CheckBox66.Checked, True, False)

            Case "69"
                Button59.Enabled = IIf(CheckBox69.Checked, True, False)
                Button59.Image = IIf(CheckBox69.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox23.Enabled = IIf(CheckBox69.Checked, True, False)


            Case "56"
                Button46.Enabled = IIf(CheckBox56.Checked, True, False)
                Button46.Image = IIf(CheckBox56.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox10.Enabled = IIf(CheckBox56.Checked, True, False)

            Case "59"
                Button49.Enabled = IIf(CheckBox59.Checked, True, False)
                Button49.Image = IIf(CheckBox59.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox13.Enabled = IIf(CheckBox59.Checked, True, False)

            Case "62"
                Button52.Enabled = IIf(CheckBox62.Checked, True, False)
                Button52.Image = IIf(CheckBox62.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox16.Enabled = IIf(CheckBox62.Checked, True, False)

            Case "65"
                Button55.Enabled = IIf(CheckBox65.Checked, True, False)
                Button55.Image = IIf(CheckBox65.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox19.Enabled = IIf(CheckBox65.Checked, True, False)

            Case "68"
                Button58.Enabled = IIf(CheckBox68.Checked, True, False)
                Button58.Image = IIf(CheckBox68.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox22.Enabled = IIf(CheckBox68.Checked, True, False)

            Case "57"
                Button47.Enabled = IIf(CheckBox57.Checked, True, False)
                Button47.Image = IIf(CheckBox57.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox11.Enabled = IIf(CheckBox57.Checked, True, False)

            Case "58"
                Button48.Enabled = IIf(CheckBox58.Checked, True, False)
                Button48.Image = IIf(CheckBox58.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox12.Enabled = IIf(CheckBox58.Checked, True, False)

            Case "61"
                Button51.Enabled = IIf(CheckBox61.Checked, True, False)
                Button51.Image = IIf(CheckBox61.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox15.Enabled = IIf(CheckBox61.Checked, True, False)

            Case "64"
                Button54.Enabled = IIf(CheckBox64.Checked, True, False)
                Button54.Image = IIf(CheckBox64.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox18.Enabled = IIf(CheckBox64.Checked, True, False)

            Case "67"
                Button57.Enabled = IIf(CheckBox67.Checked, True, False)
                Button57.Image = IIf(CheckBox67.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox21.Enabled = IIf(CheckBox67.Checked, True, False)
        End Select
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' Packs the three boxes into the top three bits of M(32): CheckBox72 gives &H80,
        ' CheckBox71 &H40 and CheckBox70 &H20, and the low five bits stay zero. With 72 and 70
        ' checked the value is &HA0 (160). Only Checked is read, so 71 and 70 still count while
        ' CheckBox72 has them disabled.
        M(32) = IIf(CheckBox72.Checked, &H80, 0) + IIf(CheckBox71.Checked, &H40, 0) + IIf(CheckBox70.Checked, &H20, 0)
        MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' Only the check boxes are reset. M(32) keeps its previous value until Button30 is pressed
        ' again.
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", vbYesNo + MsgBoxStyle.Information) = vbYes Then
            ' Unchecking CheckBox72 first raises its CheckedChanged handler, which disables
            ' CheckBox71 and CheckBox70 before they are cleared here.
            CheckBox72.Checked = False
            CheckBox71.Checked = False
            CheckBox70.Checked = False
        End If
    End Sub

    Private Sub CheckBox72_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox72.CheckedChanged
        ' CheckBox71 and CheckBox70 can be changed by the user only while CheckBox72 is checked.
        ' Disabling them keeps whatever Checked state they already had.
        If CheckBox72.Checked Then
            CheckBox71.Enabled = True
            CheckBox70.Enabled = True
        Else
            CheckBox71.Enabled = False
            CheckBox70.Enabled = False
        End If
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' RefreshMe runs each time a tab becomes selected, including reselection after switching
        ' away.
        RefreshMe()
    End Sub

End Class
