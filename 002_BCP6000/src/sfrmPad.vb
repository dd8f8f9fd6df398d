''' <summary>
''' The hex keypad that frmBarcode shows for prefixes and Code IDs. OK puts the digits shown into
''' mKeyC; Cancel closes with mKeyC as the caller left it (empty).
''' </summary>
Public Class sfrmPad

    Private Sub sfrmPad_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The dialog is hidden, not disposed, between uses, so each opening starts empty here.
        If Me.Visible Then TextBox1.Text = ""
    End Sub

    Private Sub Key_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, ButtonA.Click, ButtonB.Click, ButtonC.Click, ButtonD.Click, ButtonE.Click, ButtonF.Click
        TextBox1.Text &= CType(sender, Button).Text
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        TextBox1.Text = ""
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        mKeyC = TextBox1.Text
        Me.Close()
    End Sub

End Class
