''' <summary>
''' Transmit: sends the settings bytes M to the device through the port and password kept by
''' General Parameters.
''' </summary>
Public Class frmTransmit

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The frame: STX, the password padded to 8, "W", each byte of M as two hex digits, CR, the
        ' checksum ((sum of the characters after STX) And 127) Or 32, ETX.
        Dim CMD As New System.Text.StringBuilder(mPassword.PadRight(8) & "W")
        For Each b As Byte In M
            CMD.Append(b.ToString("X2"))
        Next
        CMD.Append(vbCr)
        Dim Chksum As Integer = 0
        For Each c As Char In CMD.ToString
            Chksum = Chksum + Asc(c)
        Next
        Dim ok As Boolean
        Try
            SerialPort1.PortName = mPortName
            SerialPort1.Open()
            SerialPort1.Write(Chr(2) & CMD.ToString & Chr((Chksum And 127) Or 32) & Chr(3))
            Dim TC As Integer = My.Computer.Clock.TickCount
            Do While SerialPort1.BytesToRead <= 0 And My.Computer.Clock.TickCount - TC <= 5000
                Application.DoEvents()
            Loop
            ok = SerialPort1.BytesToRead > 0 AndAlso SerialPort1.ReadExisting = Chr(6)
        Catch ex As Exception
            ok = False
        Finally
            SerialPort1.Close()
        End Try
        If ok Then
            Call MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Transmit")
        Else
            Call MsgBox("Transmitting failed ! ", MsgBoxStyle.Critical, "Transmit")
        End If
    End Sub

End Class
