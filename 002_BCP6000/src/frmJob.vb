Public Class frmJob

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        PictureBox1.Image = My.Resources.j0
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        PictureBox1.Image = My.Resources.j2
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Only selects Mode 0 on screen; M(93) keeps its value until Accept.
        nModified = True
        RadioButton1.Checked = True
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        nModified = True
        ' Mode 0 is stored as 0 and Mode 1 as 2.
        M(93) = IIf(RadioButton1.Checked, 0, 2)
    End Sub

    ''' <summary>
    ''' Also runs on Activated, so the buttons re-read M(93) each time. Any value other than 0 or 2
    ''' leaves both unchecked.
    ''' </summary>
    Private Sub frmJob_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load, Me.Activated
        RadioButton1.Checked = IIf(M(93) = 0, True, False)
        RadioButton2.Checked = IIf(M(93) = 2, True, False)
    End Sub

End Class
