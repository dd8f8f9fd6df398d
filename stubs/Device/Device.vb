' Stand-in for the barcode data collector at the other end of the serial line. It is no device:
' it answers, on its standard input and output (joined to a pseudo-terminal by socat), the frames
' that BCP5Upload and frmTransmit send, as the README describes.
' Usage: mono Device.exe DATAFILE [SETTINGSFILE]
' DATAFILE lines: "id=MACHINE1", "password=1234", "clock=yyyy/MM/dd HH:mm:ss" (its clock at start,
' else the host's), and one record a line as "yyyy/MM/dd HH:mm:ss,text"; a leading "-" marks the
' record deleted. A "W" frame writes the settings bytes it carries to SETTINGSFILE.

Module Device
    Const STX As Char = ChrW(2), ETX As Char = ChrW(3), ACK As Char = ChrW(6), NAK As Char = ChrW(21), CR As Char = ChrW(13)
    Const TimeFormat As String = "yyyy/MM/dd HH:mm:ss"

    Private MachineID As String = ""
    Private Password As String = ""
    Private ClockOffset As TimeSpan = TimeSpan.Zero
    Private Records As New List(Of String)  ' each: 6 clock bytes, "%", text
    Private SettingsFile As String = ""
    Private Output As Stream

    Sub Main(ByVal args() As String)
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: Device.exe DATAFILE [SETTINGSFILE]")
            Environment.Exit(2)
        End If
        If args.Length > 1 Then SettingsFile = args(1)
        For Each line As String In File.ReadAllLines(args(0))
            If line.StartsWith("id=") Then
                MachineID = line.Substring(3)
            ElseIf line.StartsWith("password=") Then
                Password = line.Substring(9)
            ElseIf line.StartsWith("clock=") Then
                ClockOffset = ParseTime(line.Substring(6)) - DateTime.Now
            ElseIf line.Trim() <> "" Then
                Dim deleted As Boolean = line.StartsWith("-")
                If deleted Then line = line.Substring(1)
                Dim comma As Integer = line.IndexOf(","c)
                Records.Add(ClockBytes(ParseTime(line.Substring(0, comma))) & "%" &
                            If(deleted, ChrW(0), "") & line.Substring(comma + 1))
            End If
        Next
        Dim input As Stream = Console.OpenStandardInput()
        Output = Console.OpenStandardOutput()
        Dim frame As New Text.StringBuilder
        Dim inFrame As Boolean = False
        Do
            Dim b As Integer = input.ReadByte()
            If b < 0 Then Exit Do
            Dim c As Char = ChrW(b)
            If c = STX Then
                frame.Clear()
                inFrame = True
            ElseIf c = ETX AndAlso inFrame Then
                inFrame = False
                Send(Answer(frame.ToString()))
            ElseIf inFrame Then
                frame.Append(c)
            End If
        Loop
    End Sub

    ' The frame is everything between STX and ETX: its fields, CR, and the checksum character.
    Function Answer(ByVal body As String) As String
        If body.Length < 3 OrElse body(body.Length - 2) <> CR Then Return NAK
        Dim fields As String = body.Substring(0, body.Length - 1)
        If body(body.Length - 1) <> Checksum(fields) Then Return NAK
        If fields(0) = "P"c Then
            Return If(fields.Length = 10 AndAlso fields.Substring(1, 8) = Pwd8(Password), ACK, NAK)
        End If
        If fields.Length < 10 OrElse fields.Substring(0, 8) <> Pwd8(Password) Then Return NAK
        Dim arg As String = fields.Substring(9, fields.Length - 10)
        Select Case fields(8)
            Case "E"c
                Records.Clear()
                Return ACK
            Case "C"c
                If arg.Length <> 8 Then Return NAK
                Password = arg
                Return ACK
            Case "D"c
                Dim data As New Text.StringBuilder(STX & Pwd8(MachineID) & Records.Count.ToString("00000"))
                For Each r As String In Records
                    data.Append(r).Append(",").Append(CR)
                Next
                Return data.ToString()
            Case "T"c
                If arg.Length <> 6 Then Return NAK
                Dim t As New DateTime(2000 + AscW(arg(0)) - 16, AscW(arg(1)) - 16, AscW(arg(2)) - 16,
                                      AscW(arg(3)) - 16, AscW(arg(4)) - 16, AscW(arg(5)) - 16)
                ClockOffset = t - DateTime.Now
                Return ACK
            Case "R"c
                Dim clock As String = ClockBytes(DateTime.Now + ClockOffset) & CR
                Return STX & clock & Checksum(clock) & ETX
            Case "W"c
                If arg.Length Mod 2 <> 0 Then Return NAK
                Dim bytes(arg.Length \ 2 - 1) As Byte
                For i As Integer = 0 To bytes.Length - 1
                    If Not Byte.TryParse(arg.Substring(2 * i, 2), NumberStyles.AllowHexSpecifier, Nothing, bytes(i)) Then Return NAK
                Next
                If SettingsFile <> "" Then File.WriteAllBytes(SettingsFile, bytes)
                Return ACK
        End Select
        Return NAK
    End Function

    Function Checksum(ByVal fields As String) As Char
        Dim sum As Integer = 0
        For Each c As Char In fields
            sum += AscW(c)
        Next
        Return ChrW((sum And 127) Or 32)
    End Function

    Function Pwd8(ByVal pwd As String) As String
        Return (pwd & Space(8)).Substring(0, 8)
    End Function

    Function ParseTime(ByVal s As String) As DateTime
        Return DateTime.ParseExact(s.Trim(), TimeFormat, CultureInfo.InvariantCulture)
    End Function

    Function ClockBytes(ByVal t As DateTime) As String
        Return ChrW(t.Year - 2000 + 16) & ChrW(t.Month + 16) & ChrW(t.Day + 16) &
               ChrW(t.Hour + 16) & ChrW(t.Minute + 16) & ChrW(t.Second + 16)
    End Function

    Sub Send(ByVal reply As String)
        Dim bytes(reply.Length - 1) As Byte
        For i As Integer = 0 To reply.Length - 1
            bytes(i) = CByte(AscW(reply(i)) And 255)
        Next
        Output.Write(bytes, 0, bytes.Length)
        Output.Flush()
    End Sub
End Module
