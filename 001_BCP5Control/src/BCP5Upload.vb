' Drives a serial-connected data-collection device from a user control: it opens the port and logs
' in with a password, then downloads, erases, re-passwords or sets the clock on the device,
' showing progress in a docked bar. Each command is sent as STX, password, a command letter, an
' argument, CR, a one-character checksum and ETX, and the device answers with a single ACK. Open
' must succeed first, because every other command checks mOpen. ConvertRawData calls GetRawData
' itself unless a download is already held, then parses the buffer S into UploadRecords with a
' header naming the record count.
Imports System.Text
Public Class BCP5Upload
    ''' <summary>
    ''' Raw bytes from the last download. GetRawData sets this, and it stays Nothing until then, so
    ''' RawData has nothing to read before a download.
    ''' </summary>
    Private S As StringBuilder
    Private mPortName As String
    ''' <summary>
    ''' Header text that ConvertRawData puts in front of the parsed records.
    ''' </summary>
    Private Head As String
    ''' <summary>
    ''' PwdSum pads this in place during Open, so after a login with fewer than eight characters it
    ''' holds eight characters.
    ''' </summary>
    Private mPassword As String
    Private mRTCEnable As Boolean
    Private mShowMachineID As Boolean
    Private mShowRTC As Boolean
    Private mOpen As Boolean
    Private mSyncUpHostTime As Boolean
    ''' <summary>
    ''' Tells ConvertRawData whether S already holds a download; Close clears it.
    ''' </summary>
    Private mIsRawDataUploaded As Boolean
    Private Const ACK As String = Chr(6)
    Private Const STX As String = Chr(2)
    Private Const ETX As String = Chr(3)
    Private Const CR As String = Chr(13)
    Private mUploadRecords As StringBuilder
    ''' <summary>
    ''' Count of deleted records found during parsing; it is subtracted from the device's reported
    ''' total.
    ''' </summary>
    Private mRE As Long = 0
    ''' <summary>
    ''' Read position in S, shared by the For and While loops of ConvertRawData.
    ''' </summary>
    Private mI As Long = 0
    Private i As Long
    Private mRecordsToGet As Long
    Private mBytesToRead As Long
    Private mEnd As Boolean = False

    Public Event UploadComplete()

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.ProgressBar1.Maximum = 100
        ' The bar starts full and Open resets it to zero once the login succeeds.
        ProgressBar1.Value = 100
        mPassword = ""
    End Sub

    ''' <summary>
    ''' Keeps the progress bar covering the whole control.
    ''' </summary>
    Private Sub BCP5Upload_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ProgressBar1.Top = 0
        ProgressBar1.Left = 0
        ProgressBar1.Size = Me.Size
    End Sub

    Public ReadOnly Property isOpen() As Boolean
        Get
            Return mOpen
        End Get
    End Property

    Public Property PortName() As String
        Get
            Return mPortName
        End Get
        Set(ByVal value As String)
            mPortName = value
        End Set
    End Property

    Public Property ProgressBarValue() As Integer
        Get
            Return ProgressBar1.Value
        End Get
        Set(ByVal value As Integer)
            ' Only values above 100 are clamped; a negative value goes straight to the
            ' ProgressBar.
            If value > 100 Then
                ProgressBar1.Value = 100
            Else
                ProgressBar1.Value = value
            End If
        End Set
    End Property

    Public Property ShowMachineID() As Boolean
        Get
            Return mShowMachineID
        End Get
        Set(ByVal value As Boolean)
            mShowMachineID = value
        End Set
    End Property

    Public Property ShowRTC() As Boolean
        Get
            Return mShowRTC
        End Get
        Set(ByVal value As Boolean)
            mShowRTC = value
        End Set
    End Property

    Public ReadOnly Property RawData() As String
        Get
            Return S.ToString
        End Get
    End Property

    Public ReadOnly Property RecordsToGet() As Long
        Get
            Return mRecordsToGet
        End Get
    End Property

    Public ReadOnly Property UploadRecords() As String
        Get
            Return mUploadRecords.ToString
        End Get
    End Property

    ''' <summary>
    ''' Opens the port at 19200 baud, 8N1, then sends the "P" login frame and waits up to five
    ''' seconds for a reply. The login succeeds only if the whole reply is exactly one ACK. If it is
    ''' already open, it returns True without sending anything.
    ''' </summary>
    Public Function Open(ByVal mPswd As String) As Boolean
        Dim i As Integer
        Dim mOC As String
        If mOpen Then
            Return True
        End If
        ' Requires a port name longer than three characters, such as "COM1".
        If Len(mPortName) > 3 Then
            Try
                With SerialPort1
                    If .IsOpen Then .Close()
                    .PortName = mPortName
                    .BaudRate = 19200
                    .Parity = IO.Ports.Parity.None
                    .DataBits = 8
                    .StopBits = IO.Ports.StopBits.One
                    .ReadBufferSize = 4096
                    .Open()
                End With
            Catch ex As Exception
                RaiseEvent CommunicationError()
                mOpen = False
                Return False
            End Try
        Else
            mOpen = False
            Return False
        End If
        i = 0
        mPassword = mPswd
        ' mPassword is passed ByRef, so PwdSum pads the stored password and every later command
        ' reuses the padded form.
        PwdSum(mPassword, i)
        ' Adding 93, the sum of "P" (80) and CR (13), gives the checksum over the whole frame
        ' body. For "ABC", PwdSum gives 102, so (195 And 127) Or 32 = 99, the character "c".
        i = ((i + 93) And 127) Or 32

        mOC = STX & "P" & IIf(mPassword = "", "        ", mPassword) & CR & Chr(i) & ETX
        Try
            SerialPort1.Write(mOC)
            Dim TC As Integer = My.Computer.Clock.TickCount
            ' This is a polling wait that keeps the UI alive with DoEvents. TickCount is in
            ' milliseconds.
            Do While SerialPort1.BytesToRead <= 0
                Application.DoEvents()
                If My.Computer.Clock.TickCount - TC > 5000 Then
                    SerialPort1.Close()
                    Return False
                End If
            Loop
            mOC = SerialPort1.ReadExisting
            If mOC = ACK Then
                mOpen = True
                ProgressBar1.Value = 0
                ProgressBar1.Refresh()
                Return True
            Else
                SerialPort1.Close()
                Return False
            End If
        Catch ex As Exception
            RaiseEvent CommunicationError()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes the port and fills the bar. Clearing mIsRawDataUploaded makes the next conversion
    ''' download again.
    ''' </summary>
    Public Sub Close()
        If mOpen Then
            Try
                mOpen = False
                SerialPort1.Close()
                ProgressBar1.Value = ProgressBar1.Maximum
                ProgressBar1.Refresh()
            Catch ex As Exception
                RaiseEvent CommunicationError()
            End Try
            mIsRawDataUploaded = False
        End If

    End Sub

    ''' <summary>
    ''' Sends the "E" erase command, whose checksum constant is 82, the sum of "E" and CR. On ACK it
    ''' zeroes the record count kept here.
    ''' </summary>
    Public Function EraseData() As Boolean
        Dim MSG As String
        Dim CMD As Long
        If Not mOpen Then
            Return False
        End If
        MSG = STX & IIf(mPassword = "", "        ", mPassword) & "E" & CR
        CMD = 0
        PwdSum(mPassword, CMD)
        CMD = ((CMD + 82) And 127) Or 32
        MSG = MSG & Chr(CMD) & ETX
        Try
            SerialPort1.Write(MSG)

            Dim TC As Integer = My.Computer.Clock.TickCount
            Do While SerialPort1.BytesToRead() <= 0
                Application.DoEvents()
                If My.Computer.Clock.TickCount - TC > 5000 Then
                    Return False
                End If
            Loop

            MSG = SerialPort1.ReadExisting

            If MSG = ACK Then
                mRecordsToGet = 0
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            RaiseEvent CommunicationError()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends "C" followed by the new password, padded to eight characters, and stores that password
    ''' only after the device acknowledges it.
    ''' </summary>
    Public Function ChangePassword(ByVal NewPassword As String) As Boolean
        If Not mOpen Then
            Return False
        End If
        Dim pCMD, CMD, Pwd As String, Chksum As Long, i As Integer
        Pwd = NewPassword
        ' This call is made only to pad Pwd; the checksum it returns is discarded on the next line
        ' but one.
        PwdSum(Pwd, Chksum)
        CMD = STX & mPassword & "C" & Pwd & CR
        Chksum = 0
        ' Starts at character 2 so that STX is left out of the sum, and the checksum covers the
        ' old password, "C", the new password and CR.
        For i = 2 To Len(CMD)
            Chksum = Chksum + Asc(Mid(CMD, i, 1))
        Next
        Chksum = (Chksum And 127) Or 32
        pCMD = CMD & Chr(Chksum) & ETX
        Try
            SerialPort1.Write(pCMD)

            Dim TC As Integer = My.Computer.Clock.TickCount
            Do While SerialPort1.BytesToRead() <= 0
                Application.DoEvents()
                If My.Computer.Clock.TickCount - TC > 3000 Then
                    Return False
                End If
            Loop

            CMD = SerialPort1.ReadExisting()
            If CMD = ACK Then
                mPassword = Pwd
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            RaiseEvent CommunicationError()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends "D" (checksum constant 81, the sum of "D" and CR) and collects the reply into a new S.
    ''' The first byte must arrive within five seconds; after that, reading stops once five seconds
    ''' pass with no new chunk.
    ''' </summary>
    Public Function GetRawData() As Boolean
        If Not mOpen Then
            MsgBox("Device did not open.  ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Get Raw Data")
            Return False
        End If
        S = New StringBuilder()
        ProgressBar1.Value = 0
        ProgressBar1.Refresh()
        Dim pCMD As String, CHKSum As Long
        pCMD = STX & IIf(mPassword = "", "        ", mPassword) & "D" & CR
        CHKSum = 0
        PwdSum(mPassword, CHKSum)
        CHKSum = ((CHKSum + 81) And 127) Or 32
        pCMD = pCMD & Chr(CHKSum) & ETX
        ProgressBar1.Maximum = 100
        Try
            SerialPort1.Write(pCMD)

            Dim TC As Integer = My.Computer.Clock.TickCount
            ' This first wait does not call DoEvents, so the UI is blocked until data starts or
            ' the wait times out.
            Do While SerialPort1.BytesToRead() <= 0
                If My.Computer.Clock.TickCount - TC > 5000 Then
                    RaiseEvent CommunicationError()
                    mIsRawDataUploaded = False
                    Return False
                End If
            Loop

            TC = My.Computer.Clock.TickCount
            Do While My.Computer.Clock.TickCount - TC <= 5000
                Application.DoEvents()
                ' Data is pulled only when more than 300 bytes are buffered, and each pull resets
                ' the idle timer. The bar cycles from 0 to 100 to show activity, since the total
                ' size is not known here.
                If SerialPort1.BytesToRead > 300 Then
                    ProgressBar1.Value = IIf(ProgressBar1.Value < 100, ProgressBar1.Value + 1, 0)
                    S.Append(SerialPort1.ReadExisting)
                    TC = My.Computer.Clock.TickCount
                End If
            Loop

            ' Picks up the last chunk of fewer than 300 bytes that was left after the idle
            ' timeout.
            S.Append(SerialPort1.ReadExisting)
            mIsRawDataUploaded = True
            ProgressBar1.Value = ProgressBar1.Maximum
            Application.DoEvents()
            RaiseEvent UploadComplete()
            Return True
        Catch ex As Exception
            mIsRawDataUploaded = False
            RaiseEvent CommunicationError()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds the character codes of the password to ChkSum and pads the password in place to eight
    ''' characters. Each padding space adds 32 and masks to 7 bits. For "ABC", 198 becomes 102, 6,
    ''' 38, 70 and then 102. Strings of eight characters or more are summed without masking, which
    ''' is how SyncUpHostTime uses it on a whole frame body.
    ''' </summary>
    Private Sub PwdSum(ByRef NewPwd As String, ByRef ChkSum As Integer)
        Dim Pwdlen As Integer = Len(NewPwd)
        Dim ix As Integer
        If Pwdlen > 0 Then
            For ix = 1 To Pwdlen
                ChkSum = ChkSum + Asc(Mid(NewPwd, ix, 1))
            Next
            If Pwdlen < 8 Then
                For ix = 1 To 8 - Pwdlen
                    ChkSum = (ChkSum + 32) And 127
                    NewPwd = NewPwd & " "
                Next
            End If
        Else
            ' An empty password gives eight spaces and a fixed sum of 256.
            ChkSum = 256
            NewPwd = Space(8)
        End If
    End Sub

    ''' <summary>
    ''' Each byte arrives offset by 16, so byte 19 means 3, and the result is formatted as a
    ''' zero-padded yyyy/MM/dd HH:mm:ss string.
    ''' </summary>
    Private Function DTConvert(ByVal mY As Byte, ByVal mM As Byte, ByVal mD As Byte, ByVal mHH As Byte, ByVal mMM As Byte, ByVal mSS As Byte) As String
        ' A byte below 16 makes the subtraction overflow Byte. That error and any other jump to
        ' Err, which returns the same fallback as an invalid date.
        On Error GoTo Err
        mY = mY - 16
        mM = mM - 16
        mD = mD - 16
        mHH = mHH - 16
        mMM = mMM - 16
        mSS = mSS - 16

        ' Rejects values out of range and any year later than the current one.
        If mM > 12 Or mD > 31 Or mHH > 24 Or mMM > 59 Or mSS > 59 Or mY + 2000 > Year(Now) Then
            Return "2000/01/01 00:00:00"
        Else
            Return "20" & IIf(mY < 10, "0", "") & LTrim(Str(mY)) & "/" & _
            IIf(mM < 10, "0", "") & LTrim(Str(mM)) & "/" & _
            IIf(mD < 10, "0", "") & LTrim(Str(mD)) & " " & _
            IIf(mHH < 10, "0", "") & LTrim(Str(mHH)) & ":" & _
            IIf(mMM < 10, "0", "") & LTrim(Str(mMM)) & ":" & _
            IIf(mSS < 10, "0", "") & LTrim(Str(mSS))
        End If
Err:
        Return "2000/01/01 00:00:00"
    End Function

    ''' <summary>
    ''' Parses S into text lines. The layout is: byte 0 is the frame start, bytes 1–8 are the
    ''' machine ID, bytes 9–13 give the record count in decimal, and records begin at byte 14. Each
    ''' record is a six-byte timestamp followed by fields and then CR.
    ''' </summary>
    Public Function ConvertRawData() As Boolean
        If Not mOpen Then
            MsgBox("Device did not open.  ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Get Raw Data")
            Return False
        End If
        Dim RTC As String
        Dim afterPercent, afterComma, deleted As Boolean
        mRecordsToGet = 0
        mUploadRecords = New StringBuilder
        ' Downloads only if no raw data is held since the last Open.
        If Not mIsRawDataUploaded Then
            If Not GetRawData() Then
                Head = If(mShowMachineID, "Machine ID: " & Mid(S.ToString, 2, 8) & vbCrLf + vbCrLf, "") _
                & "0 record(s) received" & vbCr & vbLf
                Return False
            End If
        End If
        ' Fewer than 14 bytes means there is only a header or nothing, so the result reports zero
        ' records.
        If S.Length < 14 Then
            Head = If(mShowMachineID, "Machine ID: " & Mid(S.ToString, 2, 8) & vbCrLf + vbCrLf, "") _
            & "0 record(s) received" & vbCr & vbLf
            Return True
        End If
        Head = IIf(mShowMachineID, "Machine ID: " & S.ToString(1, 8) & vbCrLf + vbCrLf, "")
        mRE = 0
        mI = 14
        afterPercent = False
        afterComma = False
        deleted = False
        ' The device's own record count becomes the bar maximum and the base for the final count.
        ProgressBar1.Maximum = Val(S.ToString(9, 5))
        ProgressBar1.Value = 0
        For mI = 14 To S.Length - 1
            ' Stops when fewer than six bytes remain for a timestamp.
            If mI + 5 >= S.Length Then
                Exit For
            End If
            RTC = DTConvert(Asc(S.Chars(mI)), Asc(S.Chars(mI + 1)), Asc(S.Chars(mI + 2)), Asc(S.Chars(mI + 3)), Asc(S.Chars(mI + 4)), Asc(S.Chars(mI + 5))) & ","
            mI = mI + 6
            While (mI < S.Length)
                ' The character after "%" starts the record's data. Chr(0) marks a deleted record,
                ' and the whole record is then suppressed until its CR.
                If afterPercent Then
                    If S.Chars(mI) = Chr(0) Then
                        deleted = True
                        mRE = mRE + 1
                    Else
                        ' When ShowRTC is set, the timestamp and a comma go in front of the first
                        ' data character.
                        If mShowRTC Then
                            mUploadRecords.Append(RTC & S.Chars(mI))
                        Else
                            mUploadRecords.Append(S.Chars(mI))
                        End If
                        ProgressBar1.Value = IIf(ProgressBar1.Value < ProgressBar1.Maximum, ProgressBar1.Value + 1, ProgressBar1.Value)
                    End If
                ElseIf afterComma Then
                    ' CR ends the record. Exit While hands control back to the For loop, whose
                    ' Next steps past the CR to the next timestamp.
                    If S.Chars(mI) = CR Then
                        If Not deleted Then
                            mUploadRecords.Append(vbCrLf)
                        End If
                        afterPercent = False
                        afterComma = False
                        deleted = False
                        Exit While
                    Else
                        If Not deleted Then
                            ' Separators are not copied when first seen, so the comma is added
                            ' again in front of the character that follows it.
                            mUploadRecords.Append("," & S.Chars(mI))
                        End If
                    End If

                Else
                    If Not deleted Then
                        If Not (S.Chars(mI) = "%" Or S.Chars(mI) = ",") Then
                            mUploadRecords.Append(S.Chars(mI))
                        End If
                    End If
                End If
                ' The flags describe the previous character, so only the character right after "%"
                ' or "," is treated specially.
                afterPercent = IIf(S.Chars(mI) = "%", True, False)
                afterComma = IIf(S.Chars(mI) = ",", True, False)
                mI = mI + 1
            End While
        Next
        ' For example, with a header count of 10 and 2 deleted records, the result reports 8
        ' records.
        mRecordsToGet = ProgressBar1.Maximum - mRE
        mUploadRecords = mUploadRecords.Insert(0, Head & mRecordsToGet.ToString & " record(s) received" + vbCrLf + vbCrLf)
        Return True
    End Function

    ''' <summary>
    ''' Writes the host's date and time with "T", waits one second, then reads it back with "R" and
    ''' checks that the returned date is today's date and the time fields are in range.
    ''' </summary>
    Public Function SyncUpHostTime() As Boolean
        If Not mOpen Then
            MsgBox("Device did not open.  ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Get Raw Data")
            Return False
        End If

        Dim TC, Y As Integer, M As Integer, D As Integer, HH As Integer, MM As Integer, SS As Integer
        Dim RC As Long
        Dim pCMD, DT As String
        Dim NC As String
        ' The year is taken as an offset from 2000, and every field is shifted by 16 to match what
        ' DTConvert decodes.
        DT = Chr(Today.Year - 2000 + 16) & Chr(Today.Month + 16) & _
            Chr(Today.Day + 16)
        DT = DT & Chr(Date.Now.Hour + 16) & Chr(Date.Now.Minute + 16) & Chr(Date.Now.Second + 16)
        pCMD = IIf(mPassword = "", "        ", mPassword) & _
           "T" & DT & CR
        RC = 0
        ' The body is longer than eight characters, so PwdSum only sums it, with no padding; STX
        ' is added after the sum.
        PwdSum(pCMD, RC)
        RC = (RC And 127) Or 32
        pCMD = STX & pCMD & Chr(RC) & ETX
        Try
            SerialPort1.Write(pCMD)

            TC = My.Computer.Clock.TickCount
            Do While SerialPort1.BytesToRead() <= 0
                Application.DoEvents()
                If My.Computer.Clock.TickCount - TC > 3000 Then
                    RaiseEvent CommunicationError()
                    Return False
                End If
            Loop

            NC = SerialPort1.ReadExisting()
            If NC = ACK Then
                TC = My.Computer.Clock.TickCount
' A busy-wait of one second before the read-back, with no DoEvents.
RxData2:        If My.Computer.Clock.TickCount - TC <= 1000 Then
                    GoTo RxData2
                End If
                pCMD = IIf(mPassword = "", "        ", mPassword) & _
                   "R" & DT & CR
                RC = 0
                PwdSum(pCMD, RC)
                RC = (RC And 127) Or 32
                pCMD = STX & pCMD & Chr(RC) & ETX
                SerialPort1.Write(pCMD)

                TC = My.Computer.Clock.TickCount
                ' Waits until more than nine bytes are buffered, enough for the reply's date and
                ' time bytes.
                Do While SerialPort1.BytesToRead() <= 9
                    If My.Computer.Clock.TickCount - TC > 3000 Then
                        MsgBox("Communications failed to establish.   " & vbCrLf & "Check physical connections and  " & vbCrLf & "make sure BCP5000 is powered up.", MsgBoxStyle.Critical)
                        RaiseEvent CommunicationError()
                        Return False
                    End If
                Loop

                NC = SerialPort1.ReadExisting()
                ' The reply's bytes 2–7 carry the year, month, day, hour, minute and second, each
                ' offset by 16.
                Y = Asc(Mid(NC, 2, 1)) - 16 + 2000
                M = Asc(Mid(NC, 3, 1)) - 16

                D = Asc(Mid(NC, 4, 1)) - 16
                HH = Asc(Mid(NC, 5, 1)) - 16
                MM = Asc(Mid(NC, 6, 1)) - 16
                SS = Asc(Mid(NC, 7, 1)) - 16
                If Y <> Date.Today.Year Or _
                   M <> Date.Today.Month Or _
                   D <> Date.Today.Day Then
                    Return False
                End If
                If HH > 24 Or MM > 60 Or SS > 60 Then
                    Return False
                End If

            End If
            Return True
        Catch ex As Exception
            RaiseEvent CommunicationError()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Raised on port exceptions and on some timeouts; callers get False as well.
    ''' </summary>
    Public Event CommunicationError()

End Class
