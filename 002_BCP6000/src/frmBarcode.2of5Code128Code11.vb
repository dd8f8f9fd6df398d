' Event handlers for a settings form that turn check boxes, radio buttons and hex text entries
' into bit flags and byte values in the shared M array. Four blocks follow the same pattern. A
' master check box enables its dependent controls. An apply button writes flag bits, checks that a
' four-character and a six-character text box have the right lengths, then stores two or three
' bytes parsed from the selected text box. A default button resets only the controls, so M changes
' only when the apply button is pressed afterwards. Pad buttons fill a text box from whatever the
' sfrmPad dialog leaves in mKeyC.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmBarcode
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables CheckBox2 to CheckBox5 only while CheckBox1 is checked. No handler here reads those
    ''' four boxes.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked Then
            Me.CheckBox2.Enabled = True
            Me.CheckBox3.Enabled = True
            Me.CheckBox4.Enabled = True
            Me.CheckBox5.Enabled = True
        Else
            Me.CheckBox2.Enabled = False
            Me.CheckBox3.Enabled = False
            Me.CheckBox4.Enabled = False
            Me.CheckBox5.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Applies the block governed by CheckBox6. It writes three flag bits, then validates both text
    ''' boxes, then stores the selected length bytes in M(16) to M(18) and the mode bit &amp;H4 of
    ''' M(7).
    ''' </summary>
    Private Sub Button4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button4.Click
        ' Each IIf either ORs in one bit or ANDs with its eight-bit complement. For example, with
        ' M(2) = &H0F and CheckBox6 cleared, &H0F And &HFD gives &H0D. Other bits are kept.
        M(2) = VB.IIf(Me.CheckBox6.Checked, M(2) Or &H2S, M(2) And &HFDS)
        M(7) = VB.IIf(Me.CheckBox7.Checked, M(7) Or &H2S, M(7) And &HFDS)
        M(7) = VB.IIf(Me.CheckBox8.Checked, M(7) Or &H1S, M(7) And &HFES)
        ' The flag bits above are already written when these checks run, so they stay changed even
        ' if a length check exits early. Both boxes are checked whichever radio button is
        ' selected. Only the length is tested, and the characters go straight to Val.
        If Me.TextBox1.TextLength <> 4 Then
            VB.MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
            Me.TextBox1.SelectionStart = 0
            Me.TextBox1.SelectionLength = Me.TextBox1.TextLength
            Me.TextBox1.Focus()
            Exit Sub
        End If

        ' The six-character box must be valid even when RadioButton1 selects the four-character
        ' one.
        If Me.TextBox2.TextLength <> 6 Then
            VB.MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
            Me.TextBox2.SelectionStart = 0
            Me.TextBox2.SelectionLength = Me.TextBox2.TextLength
            Me.TextBox2.Focus()
            Exit Sub
        End If

        ' If neither radio button is checked, M(16) to M(18) and the mode bit keep their old
        ' values, and the OK message still appears.
        If Me.RadioButton1.Checked Then
            ' Each pair of characters is read as one hex byte. For the default "0430", M(16) =
            ' &H04 = 4 and M(17) = &H30 = 48.
            M(16) = Val("&H" & TextBox1.Text.Substring(0, 2))
            M(17) = Val("&H" & TextBox1.Text.Substring(2, 2))
            ' In fixed-length mode the third byte is always zero. With "043000" in user-defined
            ' mode, the bytes come out as 4, 48 and 0, the same as the default fixed entry.
            M(18) = &H0S
            ' Clearing bit &H4 of M(7) records four-character mode. Setting it in the branch below
            ' records six-character mode.
            M(7) = M(7) And &HFBS
            ' ImageList1 index 1 marks the pad button of the active text box and index 0 marks the
            ' inactive one. Every handler in this form follows this convention.
            Button37.Image = ImageList1.Images(1)
            Button38.Image = ImageList1.Images(0)
        ElseIf Me.RadioButton2.Checked Then
            M(16) = Val("&H" & TextBox2.Text.Substring(0, 2))
            M(17) = Val("&H" & TextBox2.Text.Substring(2, 2))
            M(18) = Val("&H" & TextBox2.Text.Substring(4, 2))
            M(7) = M(7) Or &H4S
            Button37.Image = ImageList1.Images(0)
            Button38.Image = ImageList1.Images(1)
        End If

        ' Unlike Button6 and Button8, this handler does not set nModified.
        VB.MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Resets the CheckBox6 block's controls after a Yes confirmation. M is written only when
    ''' Button4 is pressed afterwards.
    ''' </summary>
    Private Sub Button3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' nModified is set before the controls change, and only when the user confirms.
            nModified = True
            Me.CheckBox6.Checked = False
            Me.CheckBox7.Checked = True
            Me.CheckBox8.Checked = False
            ' Setting Checked in code does not raise RadioButton1's Click event. For that reason
            ' the images and enabled states that RadioButton1_Click would set are assigned
            ' directly here.
            Me.RadioButton1.Checked = True
            Me.Button37.Image = ImageList1.Images(1)
            Me.Button38.Image = ImageList1.Images(0)

            ' The factory values "0430" and "043000" give the same bytes once Button4 parses them.
            Me.TextBox1.Text = "0430"
            Me.TextBox2.Text = "043000"
            ' These lines run after CheckBox6 has been cleared, and that handler has already
            ' disabled the text boxes and GroupBox3. TextBox1 is re-enabled here, so the final
            ' state differs from what CheckBox6_CheckedChanged alone leaves.
            Me.TextBox1.Enabled = True
            Me.TextBox2.Enabled = False
            Me.GroupBox3.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Cascades CheckBox6's state to CheckBox7, CheckBox8, GroupBox3, and the text box and pad
    ''' button chosen by the radio buttons. Unchecking disables all of them and gives both pad
    ''' buttons the inactive image.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBox6.CheckedChanged
        If Me.CheckBox6.Checked Then
            Me.CheckBox7.Enabled = True
            Me.CheckBox8.Enabled = True
            Me.GroupBox3.Enabled = True
            ' RadioButton1 decides which of the two entry paths is live. The other text box and
            ' its pad button are disabled so that only one can be edited.
            If Me.RadioButton1.Checked Then
                Me.TextBox1.Enabled = True
                Me.Button37.Enabled = True
                Me.Button37.Image = ImageList1.Images(1)
                Me.TextBox2.Enabled = False
                Me.Button38.Enabled = False
                Me.Button38.Image = ImageList1.Images(0)
            Else
                Me.TextBox1.Enabled = False
                Me.Button37.Enabled = False
                Me.Button37.Image = ImageList1.Images(0)
                Me.TextBox2.Enabled = True
                Me.Button38.Enabled = True
                Me.Button38.Image = ImageList1.Images(1)
            End If
        Else
            ' Once disabled, every dependent control ignores input until CheckBox6 is checked
            ' again. The apply button still reads their current values, though.
            Me.CheckBox7.Enabled = False
            Me.CheckBox8.Enabled = False
            Me.GroupBox3.Enabled = False
            Me.TextBox1.Enabled = False
            Me.Button37.Enabled = False
            Me.Button37.Image = ImageList1.Images(0)
            Me.TextBox2.Enabled = False
            Me.Button38.Enabled = False
            Me.Button38.Image = ImageList1.Images(0)
        End If

    End Sub

    ''' <summary>
    ''' Fills TextBox1 from the pad dialog. mKeyC is cleared first so that a value left over from an
    ''' earlier dialog is not reused.
    ''' </summary>
    Private Sub Button37_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button37.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        ' An empty mKeyC after the dialog leaves TextBox1 unchanged.
        If mKeyC = "" Then Exit Sub
        Me.TextBox1.Text = mKeyC

    End Sub

    Private Sub Button38_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button38.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        Me.TextBox2.Text = mKeyC

    End Sub
    ''' <summary>
    ''' Click fires only on user clicks, so this and the matching handlers below are not run by the
    ''' default buttons' code-side Checked changes.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton1.Click
        Me.TextBox1.Enabled = True
        Me.Button37.Enabled = True
        Me.TextBox2.Enabled = False
        Me.Button38.Enabled = False
        Me.Button37.Image = ImageList1.Images(1)
        Me.Button38.Image = ImageList1.Images(0)
    End Sub
    Private Sub RadioButton2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton2.Click
        Me.TextBox1.Enabled = False
        Me.Button37.Enabled = False
        Me.TextBox2.Enabled = True
        Me.Button38.Enabled = True
        Me.Button37.Image = ImageList1.Images(0)
        Me.Button38.Image = ImageList1.Images(1)
    End Sub

    ''' <summary>
    ''' Same pattern as Button4 for the CheckBox17 block. It writes bit &amp;H8 of M(2) and bits
    ''' &amp;H80 and &amp;H40 of M(7), then the length bytes in M(22) to M(24) and the mode bit
    ''' &amp;H1 of M(8).
    ''' </summary>
    Private Sub Button34_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button34.Click
        ' For example, with CheckBox17 checked and M(2) = &H02, the result is &H0A.
        M(2) = VB.IIf(Me.CheckBox17.Checked, M(2) Or &H8S, M(2) And &HF7S)
        M(7) = VB.IIf(Me.CheckBox16.Checked, M(7) Or &H80S, M(7) And &H7FS)
        M(7) = VB.IIf(Me.CheckBox15.Checked, M(7) Or &H40S, M(7) And &HBFS)

        If Me.TextBox6.TextLength <> 4 Then
            VB.MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
            Me.TextBox6.SelectionStart = 0
            Me.TextBox6.SelectionLength = Me.TextBox6.TextLength
            Me.TextBox6.Focus()
            Exit Sub
        End If

        If Me.TextBox5.TextLength <> 6 Then
            VB.MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
            Me.TextBox5.SelectionStart = 0
            Me.TextBox5.SelectionLength = Me.TextBox5.TextLength
            Me.TextBox5.Focus()
            Exit Sub
        End If

        ' RadioButton6 selects the four-character TextBox6 and RadioButton5 the six-character
        ' TextBox5. With the default "0228" this gives M(22) = 2 and M(23) = &H28 = 40.
        If Me.RadioButton6.Checked Then
            M(22) = Val("&H" & TextBox6.Text.Substring(0, 2))
            M(23) = Val("&H" & TextBox6.Text.Substring(2, 2))
            ' The zero third byte, together with bit &H1 of M(8) cleared, marks four-character
            ' mode for this block.
            M(24) = &H0S
            M(8) = M(8) And &HFES
            Button42.Image = ImageList1.Images(1)
            Button41.Image = ImageList1.Images(0)
        ElseIf Me.RadioButton5.Checked Then
            M(22) = Val("&H" & TextBox5.Text.Substring(0, 2))
            M(23) = Val("&H" & TextBox5.Text.Substring(2, 2))
            M(24) = Val("&H" & TextBox5.Text.Substring(4, 2))
            ' This block keeps its mode flag in M(8) bit &H1, while the Button4 block uses M(7)
            ' bit &H4.
            M(8) = M(8) Or &H1S
            Button42.Image = ImageList1.Images(0)
            Button41.Image = ImageList1.Images(1)
        End If

        VB.MsgBox("OK ", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Resets the CheckBox17 block's controls, with the same code-side Checked caveats as
    ''' Button3_Click. The defaults "0228" and "022800" parse to 2, 40 and 0.
    ''' </summary>
    Private Sub Button33_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button33.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            nModified = True
            Me.CheckBox17.Checked = False
            Me.CheckBox16.Checked = True
            Me.CheckBox15.Checked = False
            Me.RadioButton6.Checked = True
            Me.Button42.Image = ImageList1.Images(1)
            Me.Button41.Image = ImageList1.Images(0)

            ' The text boxes are filled after the check box changes, so the cascade handler's
            ' enable settings are overridden by the lines below.
            Me.TextBox6.Text = "0228"
            Me.TextBox5.Text = "022800"
            Me.TextBox6.Enabled = True
            Me.TextBox5.Enabled = False
            Me.GroupBox5.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Mirrors CheckBox6_CheckedChanged for CheckBox16, CheckBox15, GroupBox5 and the TextBox6 and
    ''' TextBox5 pair.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBox17.CheckedChanged
        If Me.CheckBox17.Checked Then
            Me.CheckBox16.Enabled = True
            Me.CheckBox15.Enabled = True
            Me.GroupBox5.Enabled = True
            If Me.RadioButton6.Checked Then
                Me.TextBox6.Enabled = True
                Me.Button42.Enabled = True
                Me.Button42.Image = ImageList1.Images(1)
                Me.TextBox5.Enabled = False
                Me.Button41.Enabled = False
                Me.Button41.Image = ImageList1.Images(0)
            Else
                Me.TextBox6.Enabled = False
                Me.Button42.Enabled = False
                Me.Button42.Image = ImageList1.Images(0)
                Me.TextBox5.Enabled = True
                Me.Button41.Enabled = True
                Me.Button41.Image = ImageList1.Images(1)
            End If
        Else
            Me.CheckBox16.Enabled = False
            Me.CheckBox15.Enabled = False
            Me.GroupBox5.Enabled = False
            Me.TextBox6.Enabled = False
            Me.Button42.Enabled = False
            Me.Button42.Image = ImageList1.Images(0)
            Me.TextBox5.Enabled = False
            Me.Button41.Enabled = False
            Me.Button41.Image = ImageList1.Images(0)
        End If

    End Sub

    ''' <summary>
    ''' Same pad flow as Button37, targeting TextBox6. Button41 below targets TextBox5.
    ''' </summary>
    Private Sub Button42_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button42.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        Me.TextBox6.Text = mKeyC

    End Sub

    Private Sub Button41_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button41.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        Me.TextBox5.Text = mKeyC

    End Sub

    ''' <summary>
    ''' Activates TextBox6 and Button42 and deactivates the six-character pair, matching what
    ''' Button34 expects when RadioButton6 is checked.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton6.Click
        Me.TextBox6.Enabled = True
        Me.Button42.Enabled = True
        Me.TextBox5.Enabled = False
        Me.Button41.Enabled = False
        Me.Button42.Image = ImageList1.Images(1)
        Me.Button41.Image = ImageList1.Images(0)
    End Sub

    Private Sub RadioButton5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton5.Click
        Me.TextBox6.Enabled = False
        Me.Button42.Enabled = False
        Me.TextBox5.Enabled = True
        Me.Button41.Enabled = True
        Me.Button42.Image = ImageList1.Images(0)
        Me.Button41.Image = ImageList1.Images(1)
    End Sub


    ''' <summary>
    ''' Same pattern for the CheckBox20 block. It writes bit &amp;H20 of M(3) and bits &amp;H4 and
    ''' &amp;H2 of M(8), then M(25) to M(27) and the mode bit &amp;H8 of M(8).
    ''' </summary>
    Private Sub Button36_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button36.Click
        M(3) = VB.IIf(Me.CheckBox20.Checked, M(3) Or &H20S, M(3) And &HDFS)
        M(8) = VB.IIf(Me.CheckBox19.Checked, M(8) Or &H4S, M(8) And &HFBS)
        M(8) = VB.IIf(Me.CheckBox18.Checked, M(8) Or &H2S, M(8) And &HFDS)

        If Me.TextBox8.TextLength <> 4 Then
            VB.MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
            Me.TextBox8.SelectionStart = 0
            Me.TextBox8.SelectionLength = Me.TextBox8.TextLength
            Me.TextBox8.Focus()
            Exit Sub
        End If

        If Me.TextBox7.TextLength <> 6 Then
            VB.MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
            Me.TextBox7.SelectionStart = 0
            Me.TextBox7.SelectionLength = Me.TextBox7.TextLength
            Me.TextBox7.Focus()
            Exit Sub
        End If

        ' M(8) is shared with the CheckBox17 block. Each apply handler changes only its own bits,
        ' so the two blocks can be applied in any order.
        If Me.RadioButton8.Checked Then
            M(25) = Val("&H" & TextBox8.Text.Substring(0, 2))
            M(26) = Val("&H" & TextBox8.Text.Substring(2, 2))
            M(27) = &H0S
            ' &HF7 clears only bit &H8. For example, M(8) = &H0F becomes &H07, and bits &H4, &H2
            ' and &H1 set by this block and the CheckBox17 block are kept.
            M(8) = M(8) And &HF7S
            Button44.Image = ImageList1.Images(1)
            Button43.Image = ImageList1.Images(0)
        ElseIf Me.RadioButton7.Checked Then
            M(25) = Val("&H" & TextBox7.Text.Substring(0, 2))
            M(26) = Val("&H" & TextBox7.Text.Substring(2, 2))
            M(27) = Val("&H" & TextBox7.Text.Substring(4, 2))
            ' In six-character mode, "043000" in TextBox7 stores 4, 48 and 0 and sets bit &H8.
            M(8) = M(8) Or &H8S
            Button44.Image = ImageList1.Images(0)
            Button43.Image = ImageList1.Images(1)
        End If

        VB.MsgBox("OK ", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Resets the CheckBox20 block to "0430" and "043000", with CheckBox19 checked, like the
    ''' Button4 block's defaults. The Button36 apply step is still needed to write M.
    ''' </summary>
    Private Sub Button35_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button35.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            nModified = True
            Me.CheckBox20.Checked = False
            Me.CheckBox19.Checked = True
            Me.CheckBox18.Checked = False
            Me.RadioButton8.Checked = True
            Me.Button44.Image = ImageList1.Images(1)
            Me.Button43.Image = ImageList1.Images(0)

            ' Text is assigned after RadioButton8 is checked, so the explicit Enabled lines below
            ' set the final state.
            Me.TextBox8.Text = "0430"
            Me.TextBox7.Text = "043000"
            Me.TextBox8.Enabled = True
            Me.TextBox7.Enabled = False
            Me.GroupBox6.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Mirrors the other cascade handlers for CheckBox19, CheckBox18, GroupBox6 and the TextBox8
    ''' and TextBox7 pair.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBox20.CheckedChanged
        If Me.CheckBox20.Checked Then
            Me.CheckBox19.Enabled = True
            Me.CheckBox18.Enabled = True
            Me.GroupBox6.Enabled = True
            If Me.RadioButton8.Checked Then
                Me.TextBox8.Enabled = True
                Me.Button44.Enabled = True
                Me.Button44.Image = ImageList1.Images(1)
                Me.TextBox7.Enabled = False
                Me.Button43.Enabled = False
                Me.Button43.Image = ImageList1.Images(0)
            Else
                Me.TextBox8.Enabled = False
                Me.Button44.Enabled = False
                Me.Button44.Image = ImageList1.Images(0)
                Me.TextBox7.Enabled = True
                Me.Button43.Enabled = True
                Me.Button43.Image = ImageList1.Images(1)
            End If
        Else
            Me.CheckBox19.Enabled = False
            Me.CheckBox18.Enabled = False
            Me.GroupBox6.Enabled = False
            Me.TextBox8.Enabled = False
            Me.Button44.Enabled = False
            Me.Button44.Image = ImageList1.Images(0)
            Me.TextBox7.Enabled = False
            Me.Button43.Enabled = False
            Me.Button43.Image = ImageList1.Images(0)
        End If

    End Sub

    ''' <summary>
    ''' The pad result is written without a length check. Button36 rejects it later if it is not
    ''' four characters.
    ''' </summary>
    Private Sub Button44_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button44.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        Me.TextBox8.Text = mKeyC

    End Sub

    Private Sub Button43_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button43.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        Me.TextBox7.Text = mKeyC

    End Sub

    ''' <summary>
    ''' Keeps the enabled pad button in step with the text box that Button36 will read.
    ''' </summary>
    Private Sub RadioButton8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton8.Click
        Me.TextBox8.Enabled = True
        Me.Button44.Enabled = True
        Me.TextBox7.Enabled = False
        Me.Button43.Enabled = False
        Me.Button44.Image = ImageList1.Images(1)
        Me.Button43.Image = ImageList1.Images(0)
    End Sub

    Private Sub RadioButton7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton7.Click
        Me.TextBox8.Enabled = False
        Me.Button44.Enabled = False
        Me.TextBox7.Enabled = True
        Me.Button43.Enabled = True
        Me.Button44.Image = ImageList1.Images(0)
        Me.Button43.Image = ImageList1.Images(1)
    End Sub


    ''' <summary>
    ''' Same pattern for the CheckBox13 block, with one extra flag. It writes bit &amp;H4 of M(2),
    ''' bits &amp;H10 and &amp;H8 of M(7), bit &amp;H4 of M(4), then M(19) to M(21) and the mode bit
    ''' &amp;H20 of M(7).
    ''' </summary>
    Private Sub Button32_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button32.Click
        M(2) = VB.IIf(Me.CheckBox13.Checked, M(2) Or &H4S, M(2) And &HFBS)
        M(7) = VB.IIf(Me.CheckBox12.Checked, M(7) Or &H10S, M(7) And &HEFS)
        M(7) = VB.IIf(Me.CheckBox11.Checked, M(7) Or &H8S, M(7) And &HF7S)

        ' CheckBox14 is the only flag in the four blocks stored in M(4). It is disabled together
        ' with the other dependants when CheckBox13 is cleared.
        M(4) = VB.IIf(Me.CheckBox14.Checked, M(4) Or &H4S, M(4) And &HFBS)

        If Me.TextBox4.TextLength <> 4 Then
            VB.MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
            Me.TextBox4.SelectionStart = 0
            Me.TextBox4.SelectionLength = Me.TextBox4.TextLength
            Me.TextBox4.Focus()
            Exit Sub
        End If

        If Me.TextBox3.TextLength <> 6 Then
            VB.MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
            Me.TextBox3.SelectionStart = 0
            Me.TextBox3.SelectionLength = Me.TextBox3.TextLength
            Me.TextBox3.Focus()
            Exit Sub
        End If


        ' With the default "0218", M(19) = 2 and M(20) = &H18 = 24.
        If Me.RadioButton4.Checked Then
            M(19) = Val("&H" & TextBox4.Text.Substring(0, 2))
            M(20) = Val("&H" & TextBox4.Text.Substring(2, 2))
            M(21) = &H0S
            M(7) = M(7) And &HDFS
            Button40.Image = ImageList1.Images(1)
            Button39.Image = ImageList1.Images(0)
        ElseIf Me.RadioButton3.Checked Then
            M(19) = Val("&H" & TextBox3.Text.Substring(0, 2))
            M(20) = Val("&H" & TextBox3.Text.Substring(2, 2))
            M(21) = Val("&H" & TextBox3.Text.Substring(4, 2))
            ' M(7) also carries this block's two flag bits and the Button4 block's bits. Bit &H20
            ' is separate from all of them, so none overwrite each other.
            M(7) = M(7) Or &H20S
            Button40.Image = ImageList1.Images(0)
            Button39.Image = ImageList1.Images(1)
        End If

        VB.MsgBox("OK ", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Resets the CheckBox13 block's controls after confirmation. This reset also clears
    ''' CheckBox14, the extra flag of this block.
    ''' </summary>
    Private Sub Button31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button31.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            nModified = True
            Me.CheckBox13.Checked = False
            Me.CheckBox12.Checked = True
            Me.CheckBox11.Checked = False
            ' CheckBox14 is reset here as well as disabled by the cascade, so it holds no stale
            ' value when the block is re-enabled.
            Me.CheckBox14.Checked = False
            Me.RadioButton4.Checked = True
            Me.Button40.Image = ImageList1.Images(1)
            Me.Button39.Image = ImageList1.Images(0)

            ' "0218" and "021800" parse to 2, 24 and 0 when Button32 is pressed.
            Me.TextBox4.Text = "0218"
            Me.TextBox3.Text = "021800"
            Me.TextBox4.Enabled = True
            Me.TextBox3.Enabled = False
            Me.GroupBox4.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Unlike the other cascade handlers, this one also enables and disables CheckBox14.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBox13.CheckedChanged
        If Me.CheckBox13.Checked Then
            Me.CheckBox12.Enabled = True
            Me.CheckBox11.Enabled = True
            Me.CheckBox14.Enabled = True
            Me.GroupBox4.Enabled = True
            If Me.RadioButton4.Checked Then
                Me.TextBox4.Enabled = True
                Me.Button40.Enabled = True
                Me.Button40.Image = ImageList1.Images(1)
                Me.TextBox3.Enabled = False
                Me.Button39.Enabled = False
                Me.Button39.Image = ImageList1.Images(0)
            Else
                Me.TextBox4.Enabled = False
                Me.Button40.Enabled = False
                Me.Button40.Image = ImageList1.Images(0)
                Me.TextBox3.Enabled = True
                Me.Button39.Enabled = True
                Me.Button39.Image = ImageList1.Images(1)
            End If
        Else
            Me.CheckBox12.Enabled = False
            Me.CheckBox11.Enabled = False
            Me.CheckBox14.Enabled = False
            Me.GroupBox4.Enabled = False
            Me.TextBox4.Enabled = False
            Me.Button40.Enabled = False
            Me.Button40.Image = ImageList1.Images(0)
            Me.TextBox3.Enabled = False
            Me.Button39.Enabled = False
            Me.Button39.Image = ImageList1.Images(0)
        End If

    End Sub

    ''' <summary>
    ''' Same pad flow, targeting TextBox4. Button39 below targets TextBox3.
    ''' </summary>
    Private Sub Button40_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button40.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        Me.TextBox4.Text = mKeyC

    End Sub

    Private Sub Button39_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button39.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        Me.TextBox3.Text = mKeyC

    End Sub

    ''' <summary>
    ''' RadioButton4 and RadioButton3 swap which of TextBox4 and TextBox3 Button32 parses.
    ''' </summary>
    Private Sub RadioButton4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton4.Click
        Me.TextBox4.Enabled = True
        Me.Button40.Enabled = True
        Me.TextBox3.Enabled = False
        Me.Button39.Enabled = False
        Me.Button40.Image = ImageList1.Images(1)
        Me.Button39.Image = ImageList1.Images(0)
    End Sub

    Private Sub RadioButton3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton3.Click
        Me.TextBox4.Enabled = False
        Me.Button40.Enabled = False
        Me.TextBox3.Enabled = True
        Me.Button39.Enabled = True
        Me.Button40.Image = ImageList1.Images(0)
        Me.Button39.Image = ImageList1.Images(1)
    End Sub

    ''' <summary>
    ''' Applies a block with no text entry. It sets nModified at once, before any bit is written,
    ''' and shows no validation message.
    ''' </summary>
    Private Sub Button6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button6.Click
        nModified = True
        M(3) = VB.IIf(Me.CheckBox23.Checked, M(3) Or &H2S, M(3) And &HFDS)
        ' This flag is inverted. A checked CheckBox22 clears bit &H10 of M(30) and an unchecked
        ' one sets it. For example, M(30) = &H10 becomes &H00 when checked.
        M(30) = VB.IIf(Me.CheckBox22.Checked, M(30) And &HEFS, M(30) Or &H10S)
        ' Bit &H1 of M(11) follows CheckBox21 directly.
        M(11) = VB.IIf(Me.CheckBox21.Checked, M(11) Or &H1S, M(11) And &HFES)
        VB.MsgBox("OK ", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Factory state checks CheckBox23 and CheckBox22, which after Button6 means bit &amp;H2 of
    ''' M(3) set and bit &amp;H10 of M(30) cleared.
    ''' </summary>
    Private Sub Button5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button5.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            nModified = True
            ' Checking CheckBox23 runs its cascade, which re-enables CheckBox22 and CheckBox21
            ' before they are set.
            Me.CheckBox23.Checked = True
            Me.CheckBox22.Checked = True
            Me.CheckBox21.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Only CheckBox22 and CheckBox21 depend on CheckBox23. Button6 still reads them while they are
    ''' disabled.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBox23.CheckedChanged
        If Me.CheckBox23.Checked Then
            Me.CheckBox22.Enabled = True
            Me.CheckBox21.Enabled = True
        Else
            Me.CheckBox22.Enabled = False
            Me.CheckBox21.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Applies the CheckBox26 block. Four flags go to bit &amp;H8 of M(3), bits &amp;H1 and &amp;H2
    ''' of M(6), and bit &amp;H4 of M(30).
    ''' </summary>
    Private Sub Button8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button8.Click
        nModified = True
        M(3) = VB.IIf(Me.CheckBox26.Checked, M(3) Or &H8S, M(3) And &HF7S)
        ' Only RadioButton9 is read. Any other selection, including the default RadioButton10,
        ' leaves bit &H1 of M(6) cleared.
        M(6) = VB.IIf(Me.RadioButton9.Checked, M(6) Or &H1S, M(6) And &HFES)
        M(6) = VB.IIf(Me.CheckBox25.Checked, M(6) Or &H2S, M(6) And &HFDS)

        ' Unlike the inverted M(30) flag in Button6, bit &H4 follows CheckBox24 directly.
        M(30) = VB.IIf(Me.CheckBox24.Checked, M(30) Or &H4S, M(30) And &HFBS)

        VB.MsgBox("OK ", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Resets the CheckBox26 block's controls after confirmation. This reset does not set
    ''' nModified, while Button8 does.
    ''' </summary>
    Private Sub Button7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button7.Click
        If MsgBox("Current settings will be changed to factory default. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Me.CheckBox26.Checked = True
            Me.CheckBox25.Checked = False
            Me.CheckBox24.Checked = False
            ' Setting RadioButton10 in code raises no Click event, and no handler for it is shown
            ' here. Only Button8 later turns this choice into a cleared bit &H1 of M(6).
            Me.RadioButton10.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' GroupBox7, CheckBox25 and CheckBox24 follow CheckBox26. GroupBox7 is disabled together with
    ''' them when CheckBox26 is cleared.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBox26.CheckedChanged
        If Me.CheckBox26.Checked Then
            Me.GroupBox7.Enabled = True
            Me.CheckBox25.Enabled = True
            Me.CheckBox24.Enabled = True
        Else
            Me.GroupBox7.Enabled = False
            Me.CheckBox25.Enabled = False
            Me.CheckBox24.Enabled = False
        End If
    End Sub

End Class
