Imports BCP5Control

Public Class BCP5UploadTests

    Private Shared ReadOnly Data() As String = {"id=MACH0001", "password=1234", "clock=2001/02/03 04:05:06",
        "2020/05/06 07:08:09,ABC123", "-2020/05/06 07:09:00,GONE", "2021/11/12 13:14:15,XYZ,9"}

    ''' <summary>
    ''' Asserts inside the helper, so a refused Open fails the calling test here and no later step
    ''' runs against a closed uploader.
    ''' </summary>
    Private Shared Function Opened(ByVal line As DeviceLine, ByVal pwd As String) As BCP5Upload
        Dim u As New BCP5Upload With {.PortName = line.PortName}
        Assert.True(u.Open(pwd))
        Return u
    End Function

    ' Sends the device's "R" frame itself and returns the clock it answers with.
    Private Shared Function DeviceClock(ByVal line As DeviceLine) As Date
        Using port As New IO.Ports.SerialPort(line.PortName, 19200)
            port.Open()
            ' The password field is eight characters wide, so "1234" is followed by four spaces
            ' before the command letter; six characters of code 16 follow as the payload.
            Dim fields As String = "1234    R" & New String(ChrW(16), 6) & vbCr
            ' The check character is the sum of the field character codes, masked with And 127 and
            ' then Or 32. For example, a sum of 200 gives 72, and 72 Or 32 is 104.
            Dim sum As Integer = 0
            For Each c As Char In fields
                sum += AscW(c)
            Next
            port.Write(ChrW(2) & fields & ChrW((sum And 127) Or 32) & ChrW(3))
            Dim reply As String = ""
            Dim started As Date = Now
            ' Reads until at least ten characters have arrived or five seconds have passed.
            Do While reply.Length < 10 AndAlso (Now - started).TotalSeconds < 5
                reply &= port.ReadExisting()
            Loop
            ' Subtracts 16 from the code of each reply character. A character of code 36 gives 20,
            ' which becomes the year 2020 below.
            Dim b = Function(i As Integer) AscW(reply(i)) - 16
            Return New Date(2000 + b(1), b(2), b(3), b(4), b(5), b(6))
        End Using
    End Function

    <Fact>
    Public Sub OpenTakesTheRightPasswordOnly()
        Using line As New DeviceLine(Data)
            Dim u As New BCP5Upload With {.PortName = line.PortName}
            ' A wrong password must leave isOpen False, so the right password can then open the
            ' same instance.
            Assert.False(u.Open("9999"))
            Assert.False(u.isOpen)
            Assert.True(u.Open("1234"))
            Assert.True(u.isOpen)
            u.Close()
            Assert.False(u.isOpen)
            ' After Close, commands report failure instead of reaching the device.
            Assert.False(u.EraseData())
        End Using
    End Sub

    <Fact>
    Public Sub OpenRefusesAShortPortName()
        ' The short name is refused before any port is tried, so no CommunicationError is
        ' expected.
        Dim u As New BCP5Upload With {.PortName = "COM"}
        Dim errors As Integer = 0
        AddHandler u.CommunicationError, Sub() errors += 1
        Assert.False(u.Open("1234"))
        Assert.Equal(0, errors)
    End Sub

    <Fact>
    Public Sub APortThatCannotOpenRaisesCommunicationError()
        ' A name long enough to be tried but unopenable must raise the event exactly once and
        ' leave the uploader closed.
        Dim u As New BCP5Upload With {.PortName = "/nonexistent/ttyBCP"}
        Dim errors As Integer = 0
        AddHandler u.CommunicationError, Sub() errors += 1
        Assert.False(u.Open("1234"))
        Assert.Equal(1, errors)
        Assert.False(u.isOpen)
    End Sub

    ''' <summary>
    ''' Covers both ends of the eight-character password field: an empty password and one that needs
    ''' no padding.
    ''' </summary>
    <Theory>
    <InlineData("")>
    <InlineData("ABCDEFGH")>
    Public Sub PasswordIsPaddedToEightAndSummedAsTheDeviceChecks(ByVal pwd As String)
        Using line As New DeviceLine("id=MACH0001", "password=" & pwd)
            Dim u As BCP5Upload = Opened(line, pwd)
            Assert.True(u.EraseData())
            u.Close()
        End Using
    End Sub

    <Fact>
    Public Sub UploadConvertsRecordsAndSkipsDeletedOnes()
        Using line As New DeviceLine(Data)
            Dim u As BCP5Upload = Opened(line, "1234")
            Dim completed As Integer = 0, errors As Integer = 0
            AddHandler u.UploadComplete, Sub() completed += 1
            AddHandler u.CommunicationError, Sub() errors += 1
            ' With both flags on, the output has the machine ID header and full timestamps. The
            ' "-" line in Data is not counted, so two of the three records remain.
            u.ShowMachineID = True
            u.ShowRTC = True
            Assert.True(u.ConvertRawData())
            Assert.Equal(1, completed)
            Assert.Equal(2, u.RecordsToGet)
            Assert.Equal("Machine ID: MACH0001" & vbCrLf & vbCrLf & "2 record(s) received" & vbCrLf & vbCrLf &
                         "2020/05/06 07:08:09,ABC123" & vbCrLf & "2021/11/12 13:14:15,XYZ,9" & vbCrLf, u.UploadRecords)
            u.ShowMachineID = False
            u.ShowRTC = False
            ' Converting a second time with the flags off must rebuild UploadRecords rather than
            ' append to it, and the record text loses its timestamp prefix.
            Assert.True(u.ConvertRawData())
            Assert.Equal("2 record(s) received" & vbCrLf & vbCrLf & "ABC123" & vbCrLf & "XYZ,9" & vbCrLf, u.UploadRecords)
            u.Close()
            Assert.False(u.isOpen)
            Assert.Equal(0, errors)
        End Using
    End Sub

    <Fact>
    Public Sub AnUploadThatGetsNoAnswerFails()
        ' Not in Using, because the device is stopped while the uploader is still open so that no
        ' answer comes back.
        Dim line As New DeviceLine(Data)
        Dim u As BCP5Upload = Opened(line, "1234")
        line.Dispose()
        u.ShowMachineID = False
        Assert.False(u.ConvertRawData())
        u.ShowMachineID = True
        Assert.False(u.ConvertRawData())
        Assert.Equal(0, u.RecordsToGet)
        u.Close()
    End Sub

    <Fact>
    Public Sub EraseLeavesNoRecords()
        Using line As New DeviceLine(Data)
            Dim u As BCP5Upload = Opened(line, "1234")
            Assert.True(u.EraseData())
            Assert.True(u.ConvertRawData())
            Assert.Equal(0, u.RecordsToGet)
            Assert.StartsWith("0 record(s) received", u.UploadRecords)
            u.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ChangePasswordToAShortOneKeepsCommandsWorking()
        Using line As New DeviceLine(Data)
            Dim u As BCP5Upload = Opened(line, "1234")
            ' A two-character password must still be padded correctly for later commands and for
            ' reopening.
            Assert.True(u.ChangePassword("77"))
            Assert.True(u.EraseData())
            u.Close()
            Assert.False(u.Open("1234"))
            Assert.True(u.Open("77"))
            u.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ACommandWithAStalePasswordIsRefused()
        Using line As New DeviceLine(Data)
            ' Two uploaders share one line. After u changes the password, commands from stale
            ' still carry the old one, and the device refuses them without touching the records.
            Dim stale As BCP5Upload = Opened(line, "1234")
            Dim u As BCP5Upload = Opened(line, "1234")
            Assert.True(u.ChangePassword("5678"))
            Assert.False(stale.EraseData())
            Assert.True(u.ConvertRawData())
            Assert.Equal(2, u.RecordsToGet)
            stale.Close()
            u.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SyncUpHostTimeSetsTheDeviceClock()
        Using line As New DeviceLine(Data)
            Dim u As BCP5Upload = Opened(line, "1234")
            Assert.True(u.SyncUpHostTime())
            u.Close()
            ' The clock is read only after Close, so the test's own port can open the line. Five
            ' seconds allows for the exchange time.
            Assert.InRange((DeviceClock(line) - Now).TotalSeconds, -5, 5)
        End Using
    End Sub

End Class
