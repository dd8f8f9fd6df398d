Imports ClassOutlookBarLibrary

''' <summary>
''' Starts the whole program through modMain.Main and checks the menu caption, the bar's buttons,
''' and the form that each icon shows.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub StartShowsTheBarAndEachIconItsScreen()
        Dim seen As New List(Of String)
        ' Main returns only after the menu closes, so the checks run from a tick on the program's
        ' own message loop. The tick stops the timer first, so the checks run once.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                t.Stop()
                Dim menu As frmMenu = Ui.Forms.frmMenu
                Dim bar As OutlookBar = menu.Controls.OfType(Of OutlookBar)().Single()
                seen.Add(menu.Text)
                seen.AddRange(bar.Controls.OfType(Of Button)().Select(Function(b) b.Text))
                Dim program As New Ui()
                For Each icon In {"Barcode", "General Parameters", "Job Mode", "Transmit", "Upload Data"}
                    program.ClickIcon(icon)
                    seen.Add(program.Shown().GetType().Name)
                Next
                ' Closing the menu ends Application.Run, so Main returns and the assertion below
                ' sees the collected list.
                menu.Close()
            End Sub
        t.Start()
        modMain.Main()
        Assert.Equal({"BCP6000 Setting Utility", "File", "Setting", "Transmit", "Upload",
                      "frmBarcode", "frmParameter", "frmJob", "frmTransmit", "frmUpload"}, seen)
    End Sub

End Class

''' <summary>
''' Covers File &gt; Default, Save, Open and Exit, and how the screens show M after a load. Each
''' file path comes from TempFile, so no two runs share a file.
''' </summary>
Public Class FileTests

    Private Shared Function TempFile(ByVal name As String) As String
        ' Each call makes a new folder named from a GUID but not the file itself, so a caller
        ' starts with nothing at that name.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "bcp-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return Path.Combine(dir, name)
    End Function

    ''' <summary>
    ''' ExitHost also uses this. Afterwards M(93) is expected to be 2, which the tests take as proof
    ''' that the Job Mode choice was applied.
    ''' </summary>
    Friend Shared Sub SelectMode1(ByVal program As Ui)
        program.ClickIcon("Job Mode")
        Dim job As frmJob = Ui.Forms.frmJob
        job.RadioButton2.Checked = True
        job.Button17.PerformClick()
    End Sub

    <Fact>
    Public Sub DefaultFillsMFromDefaultMag()
        Using program As New Ui()
            SelectMode1(program)
            Assert.Equal(2, M(93))
            Dim shown = Ui.Answering(Sub() program.ClickIcon("Default"), "Yes", "OK")
            Assert.Equal("All data has been changed to factory default value ! ", shown(1))
            Assert.Equal(File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Default.mag")), M)
            program.ClickIcon("Job Mode")
            Assert.True(Ui.Forms.frmJob.RadioButton1.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesM()
        Dim file As String = TempFile("saved.bcp")
        Using program As New Ui()
            SelectMode1(program)
            Dim shown = Ui.Answering(Sub() program.ClickIcon("Save"), file, "OK")
            Assert.Equal({"O.K. "}, shown)
            Assert.Equal(M, IO.File.ReadAllBytes(file))
            Assert.Equal(2, IO.File.ReadAllBytes(file)(93))
            ' Saving must leave nModified cleared, because Exit asks to save only while it is set.
            Assert.False(nModified)
        End Using
    End Sub

    <Fact>
    Public Sub OpenBringsTheFileBackAndTheScreensShowIt()
        Dim file As String = TempFile("loaded.bcp")
        ' Starting from a copy of M means only the two bytes changed below differ from what is
        ' loaded now.
        Dim bytes(127) As Byte
        M.CopyTo(bytes, 0)
        bytes(2) = &HF0   ' Code 39 off
        bytes(93) = 2     ' Mode 1
        IO.File.WriteAllBytes(file, bytes)
        Using program As New Ui()
            program.ClickIcon("Barcode")
            Assert.True(Ui.Forms.frmBarcode.CheckBox1.Checked)
            Dim shown = Ui.Answering(Sub() program.ClickIcon("Open"), file, "OK")
            Assert.Equal({"O.K. "}, shown)
            Assert.Equal(bytes, M)
            program.ClickIcon("Barcode")
            Assert.False(Ui.Forms.frmBarcode.CheckBox1.Checked)
            program.ClickIcon("Job Mode")
            Assert.True(Ui.Forms.frmJob.RadioButton2.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub OpenRefusesAFileOfAnotherLength()
        Dim file As String = TempFile("other.bcp")
        ' New Byte(126) has 127 elements, one fewer than M's 128, so LoadVal's length check
        ' refuses the file and M must stay unchanged.
        IO.File.WriteAllBytes(file, New Byte(126) {})
        Using program As New Ui()
            Dim before As Byte() = CType(M.Clone(), Byte())
            Dim shown = Ui.Answering(Sub() program.ClickIcon("Open"), file, "OK")
            Assert.Equal({"Can't open file ! "}, shown)
            Assert.Equal(before, M)
        End Using
    End Sub

    <Fact>
    Public Sub LoadValRefusesAMissingFile()
        ' Default.mag is loaded first so that M holds known bytes. TempFile makes only the folder,
        ' so reading missing.bcp throws and LoadVal returns False.
        Assert.True(SetDefaultVal())
        Dim before As Byte() = CType(M.Clone(), Byte())
        Assert.False(LoadVal(TempFile("missing.bcp")))
        Assert.Equal(before, M)
    End Sub

    ''' <summary>
    ''' File > Exit with something modified runs in a child process (ExitHost), as Exit ends the
    ''' process: Yes saves and ends, No ends without saving, Cancel goes back to the program.
    ''' </summary>
    <Theory>
    <InlineData(True, "Yes", "{0}", "OK")>
    <InlineData(True, "No", "OK")>
    <InlineData(False, "Cancel")>
    Public Sub ExitAsksToSaveWhenSomethingWasModified(ByVal ends As Boolean, ByVal ParamArray answers() As String)
        Dim file As String = TempFile("exit.bcp")
        ' Each answer is quoted, and "{0}" becomes the temporary path, so the Yes case passes that
        ' path as its second answer. The test executable runs under mono.
        Dim host As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BCP6000.Tests.exe") & """ " &
            String.Join(" ", answers.Select(Function(a) """" & String.Format(a, file) & """"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using child As Process = Process.Start(host)
            ' The output is read to the end before WaitForExit, so a child that fills the
            ' redirected pipe cannot block both processes.
            Dim output As String() = child.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            child.WaitForExit()
            ' A child that ended must give code 0; one that came back from Exit returns
            ' StillRunning, which is 3.
            Assert.Equal(If(ends, 0, ExitHost.StillRunning), child.ExitCode)
            Assert.Equal(answers(0) = "Yes", IO.File.Exists(file))
            If ends Then
                ' output(0) is M in hex, printed before Exit, so the saved file must hold exactly
                ' those bytes.
                If IO.File.Exists(file) Then Assert.Equal(output(0), BitConverter.ToString(IO.File.ReadAllBytes(file)))
            Else
                ' After Cancel, the lines after M's hex are the single question shown and
                ' nModified, which must still be True.
                Assert.Equal({"Do you want to save your setting ?(Y/N) ", "True"}, output.Skip(1))
            End If
        End Using
    End Sub

    <Fact>
    Public Sub LeavingAScreenKeepsBarcodeTabsAndRereadsTheOthers()
        Using program As New Ui()
            program.ClickIcon("Barcode")
            Ui.Forms.frmBarcode.CheckBox1.Checked = False
            program.ClickIcon("Job Mode")
            ' RadioButton2 is ticked without clicking Accept, so the change exists only on the
            ' form.
            Ui.Forms.frmJob.RadioButton2.Checked = True
            program.ClickIcon("Barcode")
            ' frmBarcode was only hidden, so its unapplied box is still unticked. frmJob reloads
            ' from M, so RadioButton1 shows again.
            Assert.False(Ui.Forms.frmBarcode.CheckBox1.Checked)
            program.ClickIcon("Job Mode")
            Assert.True(Ui.Forms.frmJob.RadioButton1.Checked)
        End Using
    End Sub

End Class
