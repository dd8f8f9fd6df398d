' Maps bit flags and bytes held in M onto this form's controls and back. RefreshMe only reads M:
' it tests single bits with And masks to set check boxes and radio buttons, and formats bytes as
' hexadecimal text. Button1_Click writes back only the Code 128 check boxes, into bits of M(2) and
' M(5), and sets nModified. Button2_Click sets those same check boxes to a fixed default state, so
' the defaults reach M only when Button1 is clicked afterwards. CheckBox10 controls whether
' CheckBox9 can be edited.
Partial Public Class frmBarcode
    Inherits System.Windows.Forms.Form

    Public Sub RefreshMe()
        ' Code 128 options
        CheckBox1.Checked = IIf((M(2) And 1) = 1, True, False)
        CheckBox2.Checked = IIf((M(5) And 1) = 1, True, False)
        CheckBox3.Checked = IIf((M(5) And 2) = 2, True, False)
        CheckBox4.Checked = IIf((M(5) And 8) = 8, True, False)
        CheckBox5.Checked = IIf((M(5) And 4) = 4, True, False)
        CheckBox10.Checked = IIf((M(5) And 64) = 64, True, False)
        CheckBox9.Checked = IIf((M(5) And 128) = 128, True, False)
        CheckBox6.Checked = IIf((M(2) And 2) = 2, True, False)
        CheckBox7.Checked = IIf((M(7) And 2) = 2, True, False)
        CheckBox8.Checked = IIf((M(7) And 1) = 1, True, False)
        ' Bit 4 clear checks RadioButton1, set checks its partner RadioButton2.
        RadioButton1.Checked = IIf((M(7) And 4) = 0, True, False)
        RadioButton2.Checked = IIf((M(7) And 4) = 4, True, False)
        ' Each byte is padded to two hex digits: M(16) = 10 and M(17) = 255 give "0AFF". TextBox1
        ' shows the first two of the three bytes that TextBox2 shows.
        TextBox1.Text = IIf(M(16) < 16, "0", "") + Hex(M(16)) + IIf(M(17) < 16, "0", "") + Hex(M(17))
        TextBox2.Text = IIf(M(16) < 16, "0", "") + Hex(M(16)) + IIf(M(17) < 16, "0", "") + Hex(M(17)) + IIf(M(18) < 16, "0", "") + Hex(M(18))

        ' Code 39
        CheckBox13.Checked = IIf((M(2) And 4) = 4, True, False)
        CheckBox12.Checked = IIf((M(7) And 16) = 16, True, False)
        CheckBox11.Checked = IIf((M(7) And 8) = 8, True, False)
        CheckBox14.Checked = IIf((M(4) And 4) = 4, True, False)
        RadioButton4.Checked = IIf((M(7) And 32) = 0, True, False)
        RadioButton3.Checked = IIf((M(7) And 32) = 32, True, False)
        TextBox4.Text = IIf(M(19) < 16, "0", "") + Hex(M(19)) + IIf(M(20) < 16, "0", "") + Hex(M(20))
        TextBox3.Text = IIf(M(19) < 16, "0", "") + Hex(M(19)) + IIf(M(20) < 16, "0", "") + Hex(M(20)) + IIf(M(21) < 16, "0", "") + Hex(M(21))

        ' Code 93
        CheckBox17.Checked = IIf((M(2) And 8) = 8, True, False)
        CheckBox16.Checked = IIf((M(7) And 128) = 128, True, False)
        CheckBox15.Checked = IIf((M(7) And 64) = 64, True, False)
        RadioButton6.Checked = IIf((M(8) And 1) = 0, True, False)
        RadioButton5.Checked = IIf((M(8) And 1) = 1, True, False)
        TextBox6.Text = IIf(M(22) < 16, "0", "") + Hex(M(22)) + IIf(M(23) < 16, "0", "") + Hex(M(23))
        TextBox5.Text = IIf(M(22) < 16, "0", "") + Hex(M(22)) + IIf(M(23) < 16, "0", "") + Hex(M(23)) + IIf(M(24) < 16, "0", "") + Hex(M(24))

        ' Codabar
        CheckBox20.Checked = IIf((M(3) And 32) = 32, True, False)
        CheckBox19.Checked = IIf((M(8) And 4) = 4, True, False)
        CheckBox18.Checked = IIf((M(8) And 2) = 2, True, False)
        RadioButton8.Checked = IIf((M(8) And 8) = 0, True, False)
        RadioButton7.Checked = IIf((M(8) And 8) = 8, True, False)
        TextBox8.Text = IIf(M(25) < 16, "0", "") + Hex(M(25)) + IIf(M(26) < 16, "0", "") + Hex(M(26))
        TextBox7.Text = IIf(M(25) < 16, "0", "") + Hex(M(25)) + IIf(M(26) < 16, "0", "") + Hex(M(26)) + IIf(M(27) < 16, "0", "") + Hex(M(27))

        ' I 2 of 5
        CheckBox23.Checked = IIf((M(3) And 2) = 2, True, False)
        CheckBox22.Checked = IIf((M(30) And 16) = 16, False, True)
        CheckBox21.Checked = IIf((M(11) And 1) = 1, True, False)

        ' UPC-EAN&
        CheckBox26.Checked = IIf((M(3) And 8) = 8, True, False)
        RadioButton9.Checked = IIf((M(6) And 1) = 1, True, False)
        RadioButton10.Checked = IIf((M(6) And 1) = 0, True, False)
        CheckBox25.Checked = IIf((M(6) And 2) = 2, True, False)
        CheckBox24.Checked = IIf((M(30) And 4) = 4, True, False)

        ' Others
        CheckBox28.Checked = IIf((M(3) And 4) = 4, True, False)
        CheckBox27.Checked = IIf((M(30) And 8) = 8, False, True)
        CheckBox30.Checked = IIf((M(3) And 16) = 16, True, False)
        CheckBox29.Checked = IIf((M(30) And 1) = 1, True, False)
        ' Only 0, 16 and 32 are handled. If the masked value is 48, the three radio buttons keep
        ' whatever state they already had.
        Select Case M(29) And 48 ' 00110000
            Case 0
                RadioButton11.Checked = True
            Case 16
                RadioButton12.Checked = True
            Case 32
                RadioButton13.Checked = True
        End Select

        ' Only 0, 64 and 192 are handled. If the masked value is 128, this group is left
        ' unchanged.
        Select Case M(29) And 192 ' 11000000
            Case 0
                RadioButton15.Checked = True
            Case 64
                RadioButton16.Checked = True
            Case 192
                RadioButton14.Checked = True
        End Select
        CheckBox32.Checked = IIf((M(2) And 16) = 16, True, False)

        ' Code 16K
        CheckBox31.Checked = IIf((M(10) And 192) = 192, True, False)
        ' The low two bits select one of four radio buttons, and every value from 0 to 3 is
        ' covered. CheckBox31 above needs both bits 64 and 128 set, because the test compares
        ' against 192.
        Select Case M(10) And 3
            Case 0
                RadioButton20.Checked = True
            Case 1
                RadioButton18.Checked = True
            Case 2
                RadioButton17.Checked = True
            Case 3
                RadioButton19.Checked = True
        End Select

        ' Coupon Code
        CheckBox34.Checked = IIf((M(2) And 32) = 32, True, False)
        CheckBox36.Checked = IIf((M(3) And 1) = 1, True, False)
        CheckBox38.Checked = IIf((M(12) And 4) = 4, True, False)
        CheckBox39.Checked = IIf((M(12) And 1) = 1, False, True)
        CheckBox35.Checked = IIf((M(12) And 2) = 2, False, True)
        CheckBox37.Checked = IIf((M(30) And 2) = 2, False, True)

        ' Code 11
        CheckBox45.Checked = IIf((M(2) And 32) = 32, True, False)
        ' These read the same bits as CheckBox34 and CheckBox36, so the Coupon and Code 11 boxes
        ' always show matching states.
        CheckBox43.Checked = IIf((M(3) And 1) = 1, True, False)
        CheckBox41.Checked = IIf((M(12) And 32) = 32, True, False)
        CheckBox40.Checked = IIf((M(12) And 16) = 16, False, True)
        CheckBox44.Checked = IIf((M(12) And 8) = 8, True, False)

        ' Code ITF
        CheckBox48.Checked = IIf((M(2) And 64) = 64, True, False)
        ' Bit 1 of M(3) also drives CheckBox36, CheckBox43 and CheckBox51.
        CheckBox47.Checked = IIf((M(3) And 1) = 1, True, False)
        CheckBox46.Checked = IIf((M(12) And 128) = 128, True, False)
        CheckBox42.Checked = IIf((M(12) And 64) = 64, False, True)

        ' Code 32
        If (M(11) And 2) = 2 Then
            ' This branch wins whenever bit 2 of M(11) is set, whatever M(13) holds. RadioButton22
            ' needs that bit clear and bit 8 of M(13) set. RadioButton21 is checked in all other
            ' cases.
            RadioButton23.Checked = True
        ElseIf (M(13) And 8) = 8 Then
            RadioButton22.Checked = True
        Else
            RadioButton21.Checked = True
        End If
        CheckBox53.Checked = IIf((M(2) And 128) = 128, True, False)
        CheckBox51.Checked = IIf((M(3) And 1) = 1, True, False)
        CheckBox50.Checked = IIf((M(13) And 2) = 2, True, False)
        CheckBox49.Checked = IIf((M(13) And 1) = 1, False, True)
        CheckBox52.Checked = IIf((M(13) And 4) = 4, True, False)
        ' This is an equality test on the whole byte, not a bit test, so any other value of M(14)
        ' unchecks the box.
        CheckBox54.Checked = IIf(M(14) = 102, True, False)

        ' Prefix Suffix
        TextBox9.Text = IIf(M(67) = 0, "", Hex(M(67)))
        ' Unlike the padded fields above, these show Hex without a leading zero (13 gives "D"),
        ' and a zero byte gives an empty box.
        TextBox14.Text = IIf(M(70) = 0, "", Hex(M(70)))
        TextBox17.Text = IIf(M(76) = 0, "", Hex(M(76)))
        TextBox20.Text = IIf(M(73) = 0, "", Hex(M(73)))
        TextBox23.Text = IIf(M(75) = 0, "", Hex(M(75)))

        TextBox10.Text = IIf(M(64) = 0, "", Hex(M(64)))
        TextBox13.Text = IIf(M(66) = 0, "", Hex(M(66)))
        TextBox19.Text = IIf(M(71) = 0, "", Hex(M(71)))
        TextBox22.Text = IIf(M(69) = 0, "", Hex(M(69)))

        TextBox11.Text = IIf(M(72) = 0, "", Hex(M(72)))
        TextBox12.Text = IIf(M(74) = 0, "", Hex(M(74)))

        TextBox15.Text = IIf(M(68) = 0, "", Hex(M(68)))
        TextBox18.Text = IIf(M(65) = 0, "", Hex(M(65)))
        TextBox21.Text = IIf(M(15) = 0, "", Hex(M(15)))

        ' Each box is checked exactly when its matching byte, shown in the text boxes above, is
        ' non-zero.
        CheckBox55.Checked = IIf(M(67) = 0, False, True)
        CheckBox60.Checked = IIf(M(70) = 0, False, True)
        CheckBox63.Checked = IIf(M(76) = 0, False, True)
        CheckBox66.Checked = IIf(M(73) = 0, False, True)
        CheckBox69.Checked = IIf(M(75) = 0, False, True)
        CheckBox56.Checked = IIf(M(64) = 0, False, True)
        CheckBox59.Checked = IIf(M(66) = 0, False, True)
        CheckBox65.Checked = IIf(M(71) = 0, False, True)
        CheckBox68.Checked = IIf(M(69) = 0, False, True)
        CheckBox57.Checked = IIf(M(72) = 0, False, True)
        CheckBox58.Checked = IIf(M(74) = 0, False, True)
        CheckBox61.Checked = IIf(M(68) = 0, False, True)
        CheckBox64.Checked = IIf(M(65) = 0, False, True)
        CheckBox67.Checked = IIf(M(15) = 0, False, True)

        ' Allow ISBT 128
        CheckBox72.Checked = IIf((M(32) And 128) = 128, True, False)
        ' Bits 128, 64 and 32 of M(32) each drive one box.
        CheckBox71.Checked = IIf((M(32) And 64) = 64, True, False)
        CheckBox70.Checked = IIf((M(32) And 32) = 32, True, False)
    End Sub

    ' Code 128
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This flag is raised before the bits are written, and it is raised on every click.
        nModified = True

        ' Setting a bit uses Or and clearing it uses And with the inverted mask, so the other bits
        ' are kept. For example, M(2) = 7 with CheckBox1 unchecked gives 7 And 254 = 6.
        M(2) = IIf(CheckBox1.Checked = True, M(2) Or 1, M(2) And 254)
        ' Each of these lines reads the M(5) written by the line before it, so the six single-bit
        ' edits build up rather than overwrite one another.
        M(5) = IIf(CheckBox2.Checked = True, M(5) Or 1, M(5) And 254)
        M(5) = IIf(CheckBox3.Checked = True, M(5) Or 2, M(5) And 253)
        M(5) = IIf(CheckBox4.Checked = True, M(5) Or 8, M(5) And 247)
        M(5) = IIf(CheckBox5.Checked = True, M(5) Or 4, M(5) And 251)
        M(5) = IIf(CheckBox10.Checked = True, M(5) Or 64, M(5) And 191)
        M(5) = IIf(CheckBox9.Checked = True, M(5) Or 128, M(5) And 127)
        ' The confirmation is shown after M has been updated.
        MsgBox("OK ", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only a Yes answer changes anything. No leaves both the controls and M as they were.
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Only the check boxes change here. M keeps its old bits until Button1_Click copies
            ' them in.
            nModified = True
            CheckBox1.Checked = True
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = True
            CheckBox5.Checked = False
            ' If CheckBox10 was checked, unchecking it raises CheckBox10_CheckedChanged, which
            ' disables CheckBox9.
            CheckBox10.Checked = False
            CheckBox9.Checked = False
        End If
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        ' CheckBox9 is editable only while CheckBox10 is checked. Disabling it does not change
        ' CheckBox9.Checked, so Button1_Click still writes bit 128 of M(5) from the box's current
        ' state.
        If CheckBox10.Checked Then CheckBox9.Enabled = True Else CheckBox9.Enabled = False
    End Sub

End Class
