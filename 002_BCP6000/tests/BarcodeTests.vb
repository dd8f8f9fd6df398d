''' <summary>
''' Checks how the tabs of Setting &gt; Barcode and the settings bytes M follow each other. Each
''' test opens the form on one tab, changes its controls, clicks that tab's apply or default button,
''' and compares M with a cloned copy or with bytes noted earlier. SwitchTabs then leaves the tab
''' and comes back, so a control that was changed without applying has to show M's value again. The
''' tests also cover bits shared by several boxes or tabs, inverted boxes, and keypad entries with
''' their length and duplicate rules.
''' </summary>
Public Class BarcodeTests

    ' Shows Setting > Barcode on the given tab.
    Private Shared Function OnTab(ByVal program As Ui, ByVal tab As String) As frmBarcode
        program.ClickIcon("Barcode")
        Dim f As frmBarcode = Ui.Forms.frmBarcode
        ' TabPages is looked up by page name, such as "tbCode93". DoEvents lets the selection
        ' change be handled before the test reads any control.
        f.TabControl1.SelectedTab = f.TabControl1.TabPages(tab)
        Application.DoEvents()
        Return f
    End Function

    ' Selects another tab and comes back, so RefreshMe shows M.
    Private Shared Sub SwitchTabs(ByVal f As frmBarcode)
        Dim tab As TabPage = f.TabControl1.SelectedTab
        ' From index 0 this goes to 1, and from any other index it goes to 0, so the selection
        ' always changes twice.
        f.TabControl1.SelectedIndex = If(f.TabControl1.SelectedIndex = 0, 1, 0)
        f.TabControl1.SelectedTab = tab
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ApplyWritesItsTabsBitsOnlyAndATabSwitchShowsM()
        Using program As New Ui()
            Dim f As frmBarcode = OnTab(program, "tbCode93")
            Dim expected As Byte() = CType(M.Clone(), Byte())
            ' Ticking CheckBox28 is expected to set bit &H4 of M(3), and unticking CheckBox27 to
            ' set bit &H8 of M(30); every other byte must stay as cloned.
            expected(3) = CByte(expected(3) Or &H4)
            expected(30) = CByte(expected(30) Or &H8)
            f.CheckBox28.Checked = True
            f.CheckBox27.Checked = False
            Assert.Equal({"OK "}, Ui.Click(f.Button10, "OK"))
            Assert.Equal(expected, M)
            Assert.True(nModified)
            ' The box is cleared without applying, so it can only be ticked again after the switch
            ' if the tab reads M.
            f.CheckBox28.Checked = False
            SwitchTabs(f)
            Assert.True(f.CheckBox28.Checked)
            Assert.False(f.CheckBox27.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub DefaultResetsTheTabsControlsOnly()
        Using program As New Ui()
            Dim f As frmBarcode = OnTab(program, "tbCode93")
            f.CheckBox28.Checked = True
            f.CheckBox27.Checked = False
            Dim before As Byte() = CType(M.Clone(), Byte())
            ' The default button changes only the boxes on screen; M has to stay equal to before,
            ' because no apply follows.
            Ui.Click(f.Button9, "Yes")
            Assert.False(f.CheckBox28.Checked)
            Assert.True(f.CheckBox27.Checked)
            f = OnTab(program, "tbISBN")
            f.CheckBox54.Checked = True
            Ui.Click(f.Button25, "Yes")
            Assert.False(f.CheckBox54.Checked)
            Assert.Equal(before, M)
        End Using
    End Sub

    <Fact>
    Public Sub PrefixFromTheKeypadIsAppliedOnlyAtItsLength()
        Using program As New Ui()
            Dim f As frmBarcode = OnTab(program, "tb2of5")
            f.CheckBox6.Checked = True
            Ui.Click(f.Button37, "pad:0431")
            Assert.Equal("0431", f.TextBox1.Text)
            ' An empty entry must leave the earlier prefix in place.
            Ui.Click(f.Button37, "pad:")
            Assert.Equal("0431", f.TextBox1.Text)
            Assert.Equal({"OK "}, Ui.Click(f.Button4, "OK"))
            ' "0431" is stored two hex digits per byte, as &H04 in M(16) and &H31 in M(17), and
            ' M(18) must be 0.
            Assert.Equal({&H4, &H31, 0}, {M(16), M(17), M(18)})
            Ui.Click(f.Button37, "pad:043")
            ' Three digits are refused with this message, and M keeps the bytes from the previous
            ' apply.
            Assert.Equal({"Barcode length must four characters. "}, Ui.Click(f.Button4, "OK"))
            Assert.Equal({&H4, &H31, 0}, {M(16), M(17), M(18)})
        End Using
    End Sub

    <Fact>
    Public Sub CodeIDFromTheKeypadIsCutToTwoAndMayNotDuplicate()
        Using program As New Ui()
            Dim f As frmBarcode = OnTab(program, "tbCodeID")
            f.CheckBox55.Checked = True
            f.CheckBox56.Checked = True
            Ui.Click(f.Button45, "pad:41")
            Assert.Equal("41", f.TextBox9.Text)
            Assert.Equal({"Code ID may not duplicate !! "}, Ui.Click(f.Button46, "pad:41", "OK"))
            Assert.Equal("", f.TextBox10.Text)
            ' Four digits are entered, but only the first two, "42", are kept.
            Ui.Click(f.Button46, "pad:4243")
            Assert.Equal("42", f.TextBox10.Text)
        End Using
    End Sub

    ' Types the text into the box one character at a time, as the keyboard does (WM_CHAR).
    Private Shared Sub TypeInto(ByVal box As TextBox, ByVal text As String)
        ' WndProc is protected, so it is reached through reflection. Characters sent this way go
        ' through the box's key handling, which setting Text would skip.
        Dim wndProc As MethodInfo = GetType(TextBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each c As Char In text
            wndProc.Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub CodeIDApplyWritesTickedFieldsAndZeroesTheOthers()
        Using program As New Ui()
            ' This is set before the form opens, so TextBox14 reads it from M. Unticking
            ' CheckBox60 must then turn the byte into 0.
            M(70) = &H55
            Dim f As frmBarcode = OnTab(program, "tbCodeID")
            Assert.Equal("55", f.TextBox14.Text)
            f.CheckBox60.Checked = False
            f.CheckBox55.Checked = True
            ' Three characters are typed, but M(67) is expected to get &H1B, so only the first two
            ' count.
            TypeInto(f.TextBox9, "1B0")
            f.CheckBox67.Checked = True
            f.TextBox21.Text = "7F"
            Ui.Click(f.Button28, "OK")
            Assert.Equal({&H1B, 0, &H7F}, {M(67), M(70), M(15)})
            Assert.All({64, 65, 66, 68, 69, 71, 72, 73, 74, 75, 76}, Sub(i) Assert.Equal(0, M(i)))
        End Using
    End Sub

    <Fact>
    Public Sub CheckBox29IsKeptApartFromCheckBox37()
        Using program As New Ui()
            Dim f As frmBarcode = OnTab(program, "tbMSI")
            ' Both boxes use M(30): CheckBox29 is bit &H1 and CheckBox37 is bit &H2. The second
            ' bit is noted first, to show that the MSI apply leaves it alone.
            Dim bit37 As Integer = M(30) And &H2
            f.CheckBox29.Checked = True
            Ui.Click(f.Button12, "OK")
            Assert.Equal(&H1, M(30) And &H1)
            Assert.Equal(bit37, M(30) And &H2)
            SwitchTabs(f)
            Assert.True(f.CheckBox29.Checked)
        End Using
    End Sub

    <Theory>
    <InlineData("RadioButton21")>
    <InlineData("RadioButton22")>
    <InlineData("RadioButton23")>
    Public Sub EachCode32ChoiceIsKept(ByVal choice As String)
        Using program As New Ui()
            Dim f As frmBarcode = OnTab(program, "tbEAN8")
            DirectCast(f.GroupBox11.Controls(choice), RadioButton).Checked = True
            Ui.Click(f.Button22, "OK")
            ' This moves the group off the applied choice. For RadioButton21 it unticks it; for
            ' the other choices it ticks RadioButton21, which unticks them.
            f.RadioButton21.Checked = choice <> "RadioButton21"
            SwitchTabs(f)
            Assert.True(DirectCast(f.GroupBox11.Controls(choice), RadioButton).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub AnInvertedBoxClearsItsBitWhenTicked()
        Using program As New Ui()
            Dim f As frmBarcode = OnTab(program, "tbCode128")
            ' Ticking this box must clear bit &H10 of M(30), and unticking it must set that bit.
            f.CheckBox22.Checked = True
            Ui.Click(f.Button6, "OK")
            Assert.Equal(0, M(30) And &H10)
            f.CheckBox22.Checked = False
            Ui.Click(f.Button6, "OK")
            Assert.Equal(&H10, M(30) And &H10)
            SwitchTabs(f)
            Assert.False(f.CheckBox22.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub TheSharedBitOfM3ShowsOnAllFourTabs()
        Using program As New Ui()
            Dim f As frmBarcode = OnTab(program, "tbEAN13")
            f.CheckBox36.Checked = True
            Ui.Click(f.Button18, "OK")
            Assert.Equal(1, M(3) And 1)
            ' CheckBox36, 43, 47 and 51 on the EAN13, UPCA, EAN8 and UPCE tabs all show bit 1 of
            ' M(3). Each tab is visited once so that it reads M.
            For Each page As String In {"tbUPCA", "tbEAN8", "tbUPCE"}
                f.TabControl1.SelectedTab = f.TabControl1.TabPages(page)
                Application.DoEvents()
            Next
            Assert.True(f.CheckBox43.Checked AndAlso f.CheckBox47.Checked AndAlso f.CheckBox51.Checked)
            f.CheckBox51.Checked = False
            Ui.Click(f.Button24, "OK")
            Assert.Equal(0, M(3) And 1)
            SwitchTabs(f)
            Assert.False(f.CheckBox36.Checked)
        End Using
    End Sub

End Class
