''' <summary>
''' Setting > General Parameters: the serial port and password with which Transmit and Upload reach
''' the device.
''' </summary>
Public Class frmParameter

    Private Sub frmParameter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TextBox1.Text = mPortName
        TextBox2.Text = mPassword
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        mPortName = TextBox1.Text
        mPassword = TextBox2.Text
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Only puts the defaults on screen; they are kept on Accept.
        TextBox1.Text = "COM1"
        TextBox2.Text = ""
    End Sub

End Class
