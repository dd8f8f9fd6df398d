''' <summary>
''' Checks that Upload Data shows a DeviceLine's records in the form the ticked options choose, and
''' that an unreachable port gives two error messages. SetParameters from TransmitTests points the
''' program at the line first.
''' </summary>
Public Class UploadTests

    <Fact>
    Public Sub UploadShowsTheRecordsWithTheOptionsTicked()
        Using line As New DeviceLine("id=MACH0001", "password=1234", "2020/05/06 07:08:09,ABC123",
                                     "-2020/05/06 07:09:00,GONE", "2021/11/12 13:14:15,XYZ")
            Using program As New Ui()
                TransmitTests.SetParameters(program, line.PortName, "1234")
                program.ClickIcon("Upload Data")
                Dim f As frmUpload = Ui.Forms.frmUpload
                ' With both options ticked, the text starts with the machine ID and each record
                ' keeps its timestamp. The record starting with "-" is marked deleted and never
                ' appears, so 3 lines give 2 records.
                f.CheckBox1.Checked = True
                f.CheckBox2.Checked = True
                Assert.Empty(Ui.Click(f.Button1))
                Assert.Equal("Machine ID: MACH0001" & vbCrLf & vbCrLf & "2 record(s) received" & vbCrLf & vbCrLf &
                             "2020/05/06 07:08:09,ABC123" & vbCrLf & "2021/11/12 13:14:15,XYZ" & vbCrLf, f.TextBox1.Text)
                f.CheckBox1.Checked = False
                f.CheckBox2.Checked = False
                ' Clicking again runs a new upload, so the second text checks that the header and
                ' timestamps are dropped.
                Ui.Click(f.Button1)
                Assert.Equal("2 record(s) received" & vbCrLf & vbCrLf & "ABC123" & vbCrLf & "XYZ" & vbCrLf, f.TextBox1.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub UploadSaysWhenTheDeviceCannotBeReached()
        Using program As New Ui()
            TransmitTests.SetParameters(program, "/nonexistent/ttyBCP", "1234")
            program.ClickIcon("Upload Data")
            ' One click shows both messages in this order, and each is answered with OK.
            Assert.Equal({"Communication error ! ", "The device could not be reached ! "},
                         Ui.Click(Ui.Forms.frmUpload.Button1, "OK", "OK"))
        End Using
    End Sub

End Class
