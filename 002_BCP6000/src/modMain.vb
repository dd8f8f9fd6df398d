Module modMain

    ''' <summary>
    ''' The device's settings bytes; the screens use M(2) to M(93).
    ''' </summary>
    Public M(127) As Byte
    ' Set by the screens when a setting changes; Exit asks to save while it is set.
    Public nModified As Boolean
    ' Which form is embedded in frmMenu's Panel2 (the values are listed in frmMenu).
    Public mC As Integer
    ' The hex digits entered on the keypad sfrmPad; empty when nothing was entered.
    Public mKeyC As String = ""
    ' The serial port and password that Transmit and Upload use, kept by General Parameters.
    Public mPortName As String = "COM1"
    Public mPassword As String = ""

    Public Sub Main()
        If Not SetDefaultVal() Then
            Call MsgBox("Cannot Open file 'Default.mag', Program terminate ! ", MsgBoxStyle.Critical, "New")
            End
        End If
        Application.Run(frmMenu)
    End Sub

    ''' <summary>
    ''' Loads the factory defaults from Default.mag in the program's folder.
    ''' </summary>
    Public Function SetDefaultVal() As Boolean
        Return LoadVal(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Default.mag"))
    End Function

    ''' <summary>
    ''' Reads a settings file into M; False when it cannot be read or its length is not M's.
    ''' </summary>
    Public Function LoadVal(ByVal FileName As String) As Boolean
        Dim b() As Byte
        Try
            b = IO.File.ReadAllBytes(FileName)
        Catch ex As Exception
            Return False
        End Try
        If b.Length <> M.Length Then Return False
        b.CopyTo(M, 0)
        frmBarcode.RefreshMe()
        Return True
    End Function

    ''' <summary>
    ''' Writes M's bytes to a settings file.
    ''' </summary>
    Public Function SaveCurrentVal(ByVal FileName As String) As Boolean
        Try
            IO.File.WriteAllBytes(FileName, M)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Takes the form that mC names out of Panel2. An embedded form gets no Activated event, so
    ''' the others are closed and read M again in their Load; frmBarcode is only hidden and keeps
    ''' what its tabs show.
    ''' </summary>
    Public Sub CloseFRM()
        Select Case mC
            Case 1
                frmBarcode.Hide()
            Case 3
                frmJob.Close()
            Case 4
                frmParameter.Close()
            Case 5
                frmTransmit.Close()
            Case 6
                frmUpload.Close()
        End Select
    End Sub

End Module
