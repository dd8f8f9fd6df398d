' Edits a shared settings array M through panels of checkboxes, radio buttons and hex text boxes,
' and each panel has an Apply button and a factory-default button. Each Apply handler reads its
' panel's controls, writes them into chosen bits or whole bytes of M by masking, and then shows an
' OK box; most of them also set nModified. Each default handler asks Yes/No and then only moves
' the controls to their default states, so M keeps its old values until that panel's Apply button
' is pressed. The CheckedChanged handlers enable or disable a panel's dependent controls when its
' master checkbox changes, and the default handlers trigger them when they change that checkbox's
' Checked value. In this file M is only written, never loaded back into the controls.
Partial Public Class frmBarcode
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are declared WithEvents so the Handles clauses below can attach to their events; which
    ''' bit of M each control drives is set only by the handlers.
    ''' </summary>
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Writes bit 2 of M(3) from CheckBox28 and bit 3 of M(30) from CheckBox27. IIf evaluates both
    ''' candidate values before it chooses, which does no harm here because each one is a plain mask
    ''' of the current byte.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        nModified = True
        ' Or &H4 sets bit 2 and And &HFB clears only that bit, so the other seven bits stay as
        ' they were; for example, M(3)=&H31 becomes &H35 when checked and stays &H31 when not.
        M(3) = IIf(CheckBox28.Checked, M(3) Or &H4, M(3) And &HFB)

        ' The sense is inverted: checked clears bit 3 (And &HF7) and unchecked sets it. CheckBox27
        ' is read even while it is disabled, so its Checked state is stored whatever CheckBox28
        ' shows.
        M(30) = IIf(CheckBox27.Checked, M(30) And &HF7, M(30) Or &H8)

        MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Only the controls change here; M keeps its values until Button10 is pressed.
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' If CheckBox28 was checked, clearing it fires its CheckedChanged handler, which
            ' disables CheckBox27; the next line still sets CheckBox27's Checked state, because
            ' code can check a disabled checkbox.
            CheckBox28.Checked = False
            CheckBox27.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' CheckBox27 is usable only while CheckBox28 is checked. This handler runs only when the value
    ''' really changes, so assigning the same value again does not run it.
    ''' </summary>
    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        If CheckBox28.Checked = True Then
            CheckBox27.Enabled = True
        Else
            CheckBox27.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Writes two single bits and two 2-bit fields of M(29). In VB, And binds tighter than Or, so
    ''' each "M(29) And mask Or value" clears the field first and then sets the new code.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        nModified = True
        M(3) = IIf(CheckBox30.Checked, M(3) Or &H10, M(3) And &HEF)
        ' Normal sense: checked sets bit 0 of M(30). This is a different bit from the one Button10
        ' and Button18 write in that byte.
        M(30) = IIf(CheckBox29.Checked, M(30) Or &H1, M(30) And &HFE)
        ' Bits 4–5 of M(29): RadioButton11 gives 00, RadioButton12 gives 01, and any other choice
        ' gives 10. For example, M(29)=&HFF with RadioButton12 becomes (&HFF And &HCF) Or &H10 =
        ' &HDF.
        If RadioButton12.Checked = True Then
            M(29) = M(29) And &HCF Or &H10
        ElseIf RadioButton11.Checked = True Then
            M(29) = M(29) And &HCF
        Else
            M(29) = M(29) And &HCF Or &H20
        End If
        ' Bits 6–7 of M(29): RadioButton15 gives 00, RadioButton16 gives 01, and any other choice
        ' gives 11. For example, M(29)=&H5A with RadioButton16 becomes (&H1A) Or &H40 = &H5A.
        If RadioButton16.Checked = True Then
            M(29) = M(29) And &H3F Or &H40
        ElseIf RadioButton15.Checked = True Then
            M(29) = M(29) And &H3F
        Else
            M(29) = M(29) And &H3F Or &HC0
        End If

        MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Only the controls move. If CheckBox30 actually changes, its handler also re-enables
        ' CheckBox29 and both group boxes.
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            CheckBox30.Checked = True
            CheckBox29.Checked = False
            RadioButton11.Checked = True
            RadioButton15.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' CheckBox29, GroupBox8 and GroupBox9 can be used only while CheckBox30 is checked, but
    ''' Button12 writes their states into M either way.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = True Then
            CheckBox29.Enabled = True
            GroupBox8.Enabled = True
            GroupBox9.Enabled = True
        Else
            CheckBox29.Enabled = False
            GroupBox8.Enabled = False
            GroupBox9.Enabled = False
        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            CheckBox33.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Or &amp;HC0 sets bits 6 and 7 together and And &amp;H3F clears both, so CheckBox31 drives
    ''' that 2-bit field as a single switch.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        nModified = True
        ' Bit 4 of M(2), normal sense.
        M(2) = IIf(CheckBox32.Checked, M(2) Or &H10, M(2) And &HEF)
        M(10) = IIf(CheckBox31.Checked, M(10) Or &HC0, M(10) And &H3F)
        ' Clearing bits 0–1 first makes the additions below work like an Or on that field, with no
        ' carry into bit 2. For example, M(10)=&H47 with CheckBox31 checked gives &HC7, then &HC4,
        ' and RadioButton17 adds 2 to give &HC6.
        M(10) = M(10) And &HFC
        ' Codes for bits 0–1: RadioButton20 gives 0, RadioButton18 gives 1, RadioButton17 gives 2,
        ' and any other choice gives 3.
        If RadioButton20.Checked = True Then
            M(10) = M(10)
        ElseIf RadioButton18.Checked = True Then
            M(10) = M(10) + &H1
        ElseIf RadioButton17.Checked = True Then
            M(10) = M(10) + &H2
        Else
            M(10) = M(10) + &H3
        End If

        MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            CheckBox32.Checked = True
            CheckBox31.Checked = False
            ' RadioButton18 is the default, and Button14 stores it as code 1 in the low bits of
            ' M(10).
            RadioButton18.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' GroupBox10 disables all its radio buttons at once, but Button14 still reads whichever one is
    ''' checked.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox32.Checked = True Then
            CheckBox31.Enabled = True
            GroupBox10.Enabled = True
        Else
            CheckBox31.Enabled = False
            GroupBox10.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Bit 5 of M(2) and bit 0 of M(3) are also written by Button20, and bit 0 of M(3) also by
    ''' Button22 and Button24, so whichever of these Apply buttons is pressed last decides those
    ''' bits.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        nModified = True
        M(2) = IIf(CheckBox34.Checked, M(2) Or &H20, M(2) And &HDF)
        M(3) = IIf(CheckBox36.Checked, M(3) Or &H1, M(3) And &HFE)
        M(12) = IIf(CheckBox38.Checked, M(12) Or &H4, M(12) And &HFB)
        ' CheckBox39, CheckBox35 and CheckBox37 use inverted sense, so checked clears the bit. For
        ' example, M(12)=&H07 with CheckBox38, CheckBox39 and CheckBox35 all checked gives &H07,
        ' then &H06, then &H04.
        M(12) = IIf(CheckBox39.Checked, M(12) And &HFE, M(12) Or &H1)
        M(12) = IIf(CheckBox35.Checked, M(12) And &HFD, M(12) Or &H2)
        M(30) = IIf(CheckBox37.Checked, M(30) And &HFD, M(30) Or &H2)

        MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' With CheckBox39 and CheckBox35 unchecked by default, Button18 will then set bits 0
            ' and 1 of M(12), and CheckBox37 checked will clear bit 1 of M(30).
            CheckBox34.Checked = True
            CheckBox36.Checked = False
            CheckBox38.Checked = True
            CheckBox39.Checked = False
            CheckBox35.Checked = False
            CheckBox37.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' CheckBox34 is the master for the five controls below; their Checked states stay as they are
    ''' while they are disabled.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.Checked = True Then
            CheckBox36.Enabled = True
            CheckBox38.Enabled = True
            CheckBox39.Enabled = True
            CheckBox35.Enabled = True
            CheckBox37.Enabled = True
        Else
            CheckBox36.Enabled = False
            CheckBox38.Enabled = False
            CheckBox39.Enabled = False
            CheckBox35.Enabled = False
            CheckBox37.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shares bit 5 of M(2) and bit 0 of M(3) with Button18, but its M(12) bits are 3, 4 and 5,
    ''' which do not overlap Button18's bits 0–2. CheckBox40 is inverted: checked clears bit 4.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        nModified = True
        M(2) = IIf(CheckBox45.Checked, M(2) Or &H20, M(2) And &HDF)
        M(3) = IIf(CheckBox43.Checked, M(3) Or &H1, M(3) And &HFE)
        M(12) = IIf(CheckBox41.Checked, M(12) Or &H20, M(12) And &HDF)
        M(12) = IIf(CheckBox40.Checked, M(12) And &HEF, M(12) Or &H10)
        M(12) = IIf(CheckBox44.Checked, M(12) Or &H8, M(12) And &HF7)

        MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' The default leaves CheckBox40 unchecked, so Button20 will then set bit 4 of M(12).
            CheckBox45.Checked = True
            CheckBox43.Checked = False
            CheckBox41.Checked = True
            CheckBox40.Checked = False
            CheckBox44.Checked = True
        End If
    End Sub

    Private Sub CheckBox45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox45.CheckedChanged
        If CheckBox45.Checked = True Then
            CheckBox43.Enabled = True
            CheckBox41.Enabled = True
            CheckBox40.Enabled = True
            CheckBox44.Enabled = True
        Else
            CheckBox43.Enabled = False
            CheckBox41.Enabled = False
            CheckBox40.Enabled = False
            CheckBox44.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Writes bit 6 of M(2) and bits 6–7 of M(12); CheckBox42 is inverted, so checked clears bit 6.
    ''' For example, M(12)=&amp;H00 with CheckBox46 checked and CheckBox42 unchecked gives &amp;H80,
    ''' then &amp;HC0.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        nModified = True
        M(2) = IIf(CheckBox48.Checked, M(2) Or &H40, M(2) And &HBF)
        M(3) = IIf(CheckBox47.Checked, M(3) Or &H1, M(3) And &HFE)
        M(12) = IIf(CheckBox46.Checked, M(12) Or &H80, M(12) And &H7F)
        M(12) = IIf(CheckBox42.Checked, M(12) And &HBF, M(12) Or &H40)
        ' RadioButton23 is kept in bit 1 of M(11), RadioButton22 in bit 3 of M(13), and
        ' RadioButton21 clears both, as RefreshMe reads them.
        If RadioButton21.Checked = True Then
            M(11) = M(11) And &HFD
            M(13) = M(13) And &HF7
        ElseIf RadioButton23.Checked = True Then
            M(11) = M(11) Or &H2
            M(13) = M(13) And &HF7
        Else
            ' Reached when neither RadioButton21 nor RadioButton23 is checked, so exactly one of
            ' the two bits ends up set.
            M(11) = M(11) And &HFD
            M(13) = M(13) Or &H8
        End If

        MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            CheckBox48.Checked = True
            CheckBox47.Checked = False
            CheckBox46.Checked = True
            CheckBox42.Checked = False
            ' GroupBox11 is enabled directly because CheckBox48's handler runs only when its
            ' Checked value changes, and CheckBox48 may already be checked.
            GroupBox11.Enabled = True
            RadioButton21.Checked = True
        End If
    End Sub

    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        If CheckBox48.Checked = True Then
            CheckBox47.Enabled = True
            CheckBox46.Enabled = True
            CheckBox42.Enabled = True
            GroupBox11.Enabled = True
        Else
            CheckBox47.Enabled = False
            CheckBox46.Enabled = False
            CheckBox42.Enabled = False
            GroupBox11.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Writes bit 7 of M(2) and bits 0–2 of M(13); CheckBox49 is inverted, so checked clears bit 0.
    ''' Bit 3 of M(13), which Button22 writes, is untouched because every mask here covers only bits
    ''' 0–2.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        nModified = True
        M(2) = IIf(CheckBox53.Checked, M(2) Or &H80, M(2) And &H7F)
        M(3) = IIf(CheckBox51.Checked, M(3) Or &H1, M(3) And &HFE)
        ' For example, M(13)=&H08 with CheckBox50 checked and CheckBox49 and CheckBox52 unchecked
        ' gives &H0A, then &H0B, then stays &H0B.
        M(13) = IIf(CheckBox50.Checked, M(13) Or &H2, M(13) And &HFD)
        M(13) = IIf(CheckBox49.Checked, M(13) And &HFE, M(13) Or &H1)
        M(13) = IIf(CheckBox52.Checked, M(13) Or &H4, M(13) And &HFB)

        MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            CheckBox53.Checked = True
            CheckBox51.Checked = False
            CheckBox50.Checked = True
            CheckBox49.Checked = False
            CheckBox52.Checked = False
        End If
    End Sub

    Private Sub CheckBox53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox53.CheckedChanged
        If CheckBox53.Checked = True Then
            CheckBox51.Enabled = True
            CheckBox50.Enabled = True
            CheckBox49.Enabled = True
            CheckBox52.Enabled = True
        Else
            CheckBox51.Enabled = False
            CheckBox50.Enabled = False
            CheckBox49.Enabled = False
            CheckBox52.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Replaces the whole byte rather than one bit: &amp;H66 when checked and 0 otherwise, so any
    ''' earlier contents of M(14) are lost.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        nModified = True
        M(14) = IIf(CheckBox54.Checked, &H66, &H0)

        MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' No CheckedChanged handler in this file sets CheckBox54's enabled state, so it is set
            ' here directly.
            CheckBox54.Enabled = True
            CheckBox54.Checked = False
        End If
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' Each checked box copies its text box into one byte of M, and each unchecked box stores 0
        ' whatever its text. The block writes M(64) through M(76) plus M(15), not in index order.
        If CheckBox55.Checked = True Then
            ' The "&H" prefix makes Val read the text as hexadecimal, so "1B" gives 27. Val stops
            ' at the first character it cannot read, and an empty box gives 0. Each box takes at
            ' most two characters, so the value stays within 0 to FF for CByte.
            M(67) = CByte(Val("&H" & TextBox9.Text))
        Else
            M(67) = 0
        End If
        If CheckBox60.Checked = True Then
            M(70) = CByte(Val("&H" & TextBox14.Text))
        Else
            M(70) = 0
        End If
        If CheckBox63.Checked = True Then
            M(76) = CByte(Val("&H" & TextBox17.Text))
        Else
            M(76) = 0
        End If
        If CheckBox66.Checked = True Then
            M(73) = CByte(Val("&H" & TextBox20.Text))
        Else
            M(73) = 0
        End If
        If CheckBox69.Checked = True Then
            M(75) = CByte(Val("&H" & TextBox23.Text))
        Else
            M(75) = 0
        End If
        If CheckBox56.Checked = True Then
            M(64) = CByte(Val("&H" & TextBox10.Text))
        Else
            M(64) = 0
        End If
        If CheckBox59.Checked = True Then
            M(66) = CByte(Val("&H" & TextBox13.Text))
        Else
            M(66) = 0
        End If
        If CheckBox65.Checked = True Then
            M(71) = CByte(Val("&H" & TextBox19.Text))
        Else
            M(71) = 0
        End If
        If CheckBox68.Checked = True Then
            M(69) = CByte(Val("&H" & TextBox22.Text))
        Else
            M(69) = 0
        End If
        If CheckBox57.Checked = True Then
            M(72) = CByte(Val("&H" & TextBox11.Text))
        Else
            M(72) = 0
        End If
        If CheckBox58.Checked = True Then
            M(74) = CByte(Val("&H" & TextBox12.Text))
        Else
            M(74) = 0
        End If
        If CheckBox61.Checked = True Then
            M(68) = CByte(Val("&H" & TextBox15.Text))
        Else
            M(68) = 0
        End If
        If CheckBox64.Checked = True Then
            M(65) = CByte(Val("&H" & TextBox18.Text))
        Else
            M(65) = 0
        End If
        If CheckBox67.Checked = True Then
            ' M(15) sits apart from the 64–76 block but follows the same rule.
            M(15) = CByte(Val("&H" & TextBox21.Text))
        Else
            M(15) = 0
        End If


        MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' Clears every checkbox and text box that Button28 reads, so pressing Button28 afterwards
        ' writes 0 into every byte it covers.
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            CheckBox55.Checked = False
            TextBox9.Text = ""
            CheckBox60.Checked = False
            TextBox14.Text = ""
            CheckBox63.Checked = False
            TextBox17.Text = ""
            CheckBox66.Checked = False
            TextBox20.Text = ""
            CheckBox69.Checked = False
            TextBox23.Text = ""
            CheckBox56.Checked = False
            TextBox10.Text = ""
            CheckBox59.Checked = False
            TextBox13.Text = ""
            CheckBox62.Checked = False
            TextBox16.Text = ""
            CheckBox65.Checked = False
            TextBox19.Text = ""
            CheckBox68.Checked = False
            TextBox22.Text = ""
            CheckBox57.Checked = False
            TextBox11.Text = ""
            CheckBox58.Checked = False
            TextBox12.Text = ""
            CheckBox61.Checked = False
            TextBox15.Text = ""
            CheckBox64.Checked = False
            TextBox18.Text = ""
            CheckBox67.Checked = False
            TextBox21.Text = ""

        End If
    End Sub

End Class
