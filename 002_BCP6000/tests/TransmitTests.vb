''' <summary>
''' Drives the program against a DeviceLine to check three things: the port and password entered
''' under General Parameters are still there when the page is opened again, Transmit sends settings
''' that match M, and a wrong password or an unreachable port gives a failure message and no
''' settings file. Each test opens its Ui inside the DeviceLine's Using block, so the program closes
''' before the line does. UploadTests reuses SetParameters.
''' </summary>
Public Class TransmitTests

    ' Enters the port and password in Setting > General Parameters and accepts them.
    Friend Shared Sub SetParameters(ByVal program As Ui, ByVal port As String, ByVal pwd As String)
        program.ClickIcon("General Parameters")
        Dim f As frmParameter = Ui.Forms.frmParameter
        f.TextBox1.Text = port
        f.TextBox2.Text = pwd
        ' Button17 accepts both entries, and the tests rely on this for every later click that
        ' talks to the device.
        f.Button17.PerformClick()
    End Sub

    <Fact>
    Public Sub GeneralParametersKeepsThePortAndPassword()
        Using program As New Ui()
            SetParameters(program, "/tmp/ttyKept", "4321")
            ' Going to another page and back means the assertions read the text boxes after the
            ' page is shown again, not just as they were typed.
            program.ClickIcon("Job Mode")
            program.ClickIcon("General Parameters")
            Assert.Equal("/tmp/ttyKept", Ui.Forms.frmParameter.TextBox1.Text)
            Assert.Equal("4321", Ui.Forms.frmParameter.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TransmitSendsMByteForByte()
        Using line As New DeviceLine("id=MACH0001", "password=12")
            Using program As New Ui()
                SetParameters(program, line.PortName, "12")
                Dim f As frmBarcode = Ui.Forms.frmBarcode
                program.ClickIcon("Barcode")
                f.TabControl1.SelectedTab = f.TabControl1.TabPages("tbCode93")
                ' Ticking one Code93 option moves the settings away from the defaults that Ui
                ' loads, so the comparison with M covers a changed value.
                f.CheckBox28.Checked = True
                Ui.Click(f.Button10, "OK")
                program.ClickIcon("Transmit")
                ' Answering fails the test if there is any other dialog or an unused answer, so
                ' Transmit must show exactly this one message box.
                Assert.Equal({"O.K. "}, Ui.Click(Ui.Forms.frmTransmit.Button1, "OK"))
                Assert.Equal(M, File.ReadAllBytes(line.SettingsFile))
            End Using
        End Using
    End Sub

    <Theory>
    <InlineData("wrong")>
    <InlineData("no port")>
    Public Sub TransmitSaysItFailedWhenRefusedOrUnreachable(ByVal fault As String)
        Using line As New DeviceLine("id=MACH0001", "password=12")
            Using program As New Ui()
                ' "wrong" reaches the line with password 13 while it holds 12; "no port" names a
                ' path that does not exist; both must end in the same single message.
                If fault = "wrong" Then SetParameters(program, line.PortName, "13") Else SetParameters(program, "/nonexistent/ttyBCP", "12")
                program.ClickIcon("Transmit")
                Assert.Equal({"Transmitting failed ! "}, Ui.Click(Ui.Forms.frmTransmit.Button1, "OK"))
                ' The file must not exist afterwards, which shows that no settings reached the
                ' line before the failure.
                Assert.False(File.Exists(line.SettingsFile))
            End Using
        End Using
    End Sub

End Class
