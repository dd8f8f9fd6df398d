''' <summary>
''' Upload > Upload Data: uploads, erases, sets the clock of, and changes the password of the
''' device through BCP5Upload, with the port and password kept by General Parameters. Each button
''' opens the port and closes it again.
''' </summary>
Public Class frmUpload

    Private Function OpenDevice() As Boolean
        BCP5Upload1.PortName = mPortName
        If BCP5Upload1.Open(mPassword) Then Return True
        Call MsgBox("The device could not be reached ! ", MsgBoxStyle.Critical, "Upload")
        Return False
    End Function

    Private Sub Report(ByVal ok As Boolean, ByVal title As String)
        BCP5Upload1.Close()
        If ok Then
            Call MsgBox("O.K. ", MsgBoxStyle.OkOnly, title)
        Else
            Call MsgBox(title & " failed ! ", MsgBoxStyle.Critical, title)
        End If
    End Sub

    Private Sub BCP5Upload1_CommunicationError() Handles BCP5Upload1.CommunicationError
        Call MsgBox("Communication error ! ", MsgBoxStyle.Critical, "Upload")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not OpenDevice() Then Exit Sub
        BCP5Upload1.ShowMachineID = CheckBox1.Checked
        BCP5Upload1.ShowRTC = CheckBox2.Checked
        BCP5Upload1.ConvertRawData()
        TextBox1.Text = BCP5Upload1.UploadRecords
        BCP5Upload1.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("All records in the device will be erased. Are you sure ?(Y/N) ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Erase") <> MsgBoxResult.Yes Then Exit Sub
        If Not OpenDevice() Then Exit Sub
        Report(BCP5Upload1.EraseData(), "Erase")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Not OpenDevice() Then Exit Sub
        Report(BCP5Upload1.SyncUpHostTime(), "Sync Time")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Not OpenDevice() Then Exit Sub
        Dim ok As Boolean = BCP5Upload1.ChangePassword(TextBox2.Text)
        ' The new password is kept for the next Upload and for Transmit.
        If ok Then mPassword = TextBox2.Text
        Report(ok, "Change Password")
    End Sub

End Class
