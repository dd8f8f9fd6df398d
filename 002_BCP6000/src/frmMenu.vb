' Builds a four-band OutlookBar down the left edge of the form; each icon either runs a file
' action (factory default, open, save, exit) or embeds a settings form inside Panel2. The shared
' variable mC records which embedded form is showing: 1 barcode, 3 job mode, 4 general parameters,
' 5 transmit, 6 upload, and 0 for none. Each embedding handler does nothing if its own form is
' already showing; otherwise it calls CloseFRM and then shows its form. The file actions call
' CloseFRM and reset mC to 0. The settings forms set nModified, which is cleared after a
' successful open or save and decides whether Exit asks to save.
Imports ClassOutlookBarLibrary
Public Class frmMenu

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim panelFile, panelSetting, panelTransmit, panelUpload As IconPanel
        Dim outlookBar As OutlookBar = New OutlookBar
        With outlookBar
            .Location = New Point(0, 0)
            ' The width is fixed at 161 and the height is taken from the client area at load time,
            ' so the bar fills the left edge.
            .Size = New Size(161, Me.ClientSize.Height)
            .BorderStyle = BorderStyle.Fixed3D
            .ButtonHeight = 35

            Me.Controls.Add(outlookBar)
            .Initialize()

            panelFile = New IconPanel      ' Band 1 (File)
            panelSetting = New IconPanel   ' Band 2 (Setting)
            panelTransmit = New IconPanel   ' Band 3 (Transmit)
            panelUpload = New IconPanel   ' Band 4 (Upload)

            .AddBand("File", panelFile)
            .AddBand("Setting", panelSetting)
            .AddBand("Transmit", panelTransmit)
            .AddBand("Upload", panelUpload)

            ' Icons take images 0 to 8 of IconList in band order, so IconList needs at least nine
            ' images or these indexes fail.
            panelFile.AddIcon("Default", IconList.Images(0), AddressOf PanelEventDefault)
            panelFile.AddIcon("Open", IconList.Images(1), AddressOf PanelEventOpen)
            panelFile.AddIcon("Save", IconList.Images(2), AddressOf PanelEventSave)
            panelFile.AddIcon("Exit", IconList.Images(3), AddressOf PanelEventExit)

            panelSetting.AddIcon("Barcode", IconList.Images(4), AddressOf PanelEventBarcode)
            panelSetting.AddIcon("General Parameters", IconList.Images(5), AddressOf PanelEventGParameters)
            panelSetting.AddIcon("Job Mode", IconList.Images(6), AddressOf PanelEventJobMode)

            panelTransmit.AddIcon("Transmit", IconList.Images(7), AddressOf PanelEventTransmit)

            panelUpload.AddIcon("Upload Data", IconList.Images(8), AddressOf PanelEventUpload)

            ' No settings form is embedded yet, so mC starts at 0 and the first settings icon
            ' clicked will always show its form.
            .SelectBand(0)
            mC = 0

        End With
    End Sub

    Private Sub PanelEventDefault(ByVal sender As Object, ByVal e As EventArgs)
        Dim ret As Boolean

        ' CloseFRM runs before the prompt, even when the user then answers No, so mC is reset to 0
        ' at the end in every path that reaches it.
        Call CloseFRM()
        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", MsgBoxStyle.YesNo, "New") = vbYes Then
            ret = SetDefaultVal()
            If Not ret Then
                Call MsgBox("Cannot Open file 'Default.mag', Program terminate ! ", MsgBoxStyle.Critical, "New")
            Else
                Call MsgBox("All data has been changed to factory default value ! ", MsgBoxStyle.OkOnly, "New")
            End If
        End If
        mC = 0

    End Sub

    Private Sub PanelEventOpen(ByVal sender As Object, ByVal e As EventArgs)
        Dim ret As Boolean

        Call CloseFRM()
        OpenFileDialog1.Filter = "(*.bcp)|*.bcp"
        ' Clearing FileName opens the dialog with no file preselected from a previous open.
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then Exit Sub
            ret = LoadVal(OpenFileDialog1.FileName)
            If ret = True Then
                Call MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Open")
                ' nModified is cleared only when the load succeeds, so after a failed open Exit
                ' still asks to save.
                nModified = False
            Else
                Call MsgBox("Can't open file ! ", MsgBoxStyle.Critical, "Open")
            End If
        End If
        mC = 0

    End Sub

    Private Sub PanelEventSave(ByVal sender As Object, ByVal e As EventArgs)
        Dim ret As Boolean

        Call CloseFRM()
        SaveFileDialog1.Filter = "(*.bcp)|*.bcp"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If SaveFileDialog1.FileName = "" Then Exit Sub
            ret = SaveCurrentVal(SaveFileDialog1.FileName)
            If ret = True Then
                Call MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Save")
                nModified = False
            Else
                Call MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
            End If
        End If
        mC = 0

    End Sub

    Private Sub PanelEventExit(ByVal sender As Object, ByVal e As EventArgs)
        Dim ok As Boolean
        Dim answer As MsgBoxResult

        ' With no unsaved changes, End quits at once, with no prompt and no CloseFRM.
        If Not nModified Then
            End
        End If
        Call CloseFRM()
        answer = MsgBox("Do you want to save your setting ?(Y/N) ", MsgBoxStyle.Information Or MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore)
        ok = answer = vbYes
        ' On Yes the program ends only after a successful save; a cancelled dialog or a failed
        ' save leaves it running.
        If ok = True Then
            SaveFileDialog1.Filter = "(*.bcp)|*.bcp"
            ' ok is reused here to hold whether the save dialog was confirmed.
            ok = SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK
            If ok = True Then
                If SaveFileDialog1.FileName = "" Then Exit Sub
                ok = SaveCurrentVal(SaveFileDialog1.FileName)
                If ok = True Then
                    Call MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Save")
                    nModified = False
                    End
                Else
                    Call MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
                End If
            End If
        ElseIf answer = vbNo Then
            ' No ends the program without saving; Cancel goes back to it.
            Call MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
            End
        End If
        ' Reached after a cancelled or failed save or any answer other than Yes or No; mC is reset
        ' so the next settings icon shows its form again.
        mC = 0

    End Sub

    Private Sub PanelEventBarcode(ByVal sender As Object, ByVal e As EventArgs)
        ' A second click on the icon of the form already showing is ignored, so the form is not
        ' closed and shown again.
        If mC = 1 Then Exit Sub
        Call CloseFRM()
        ' A form must stop being top-level before it can be parented to a control such as Panel2;
        ' setting Parent first would raise an exception.
        frmBarcode.TopLevel = False
        frmBarcode.Parent = Panel2
        frmBarcode.Show()
        mC = 1
    End Sub

    Private Sub PanelEventJobMode(ByVal sender As Object, ByVal e As EventArgs)
        If mC = 3 Then Exit Sub
        Call CloseFRM()
        frmJob.TopLevel = False
        frmJob.Parent = Panel2
        frmJob.Show()
        mC = 3
    End Sub

    Private Sub PanelEventGParameters(ByVal sender As Object, ByVal e As EventArgs)
        If mC = 4 Then Exit Sub
        Call CloseFRM()
        frmParameter.TopLevel = False
        frmParameter.Parent = Panel2
        frmParameter.Show()
        mC = 4
    End Sub

    Private Sub PanelEventTransmit(ByVal sender As Object, ByVal e As EventArgs)
        If mC = 5 Then Exit Sub
        Call CloseFRM()
        frmTransmit.TopLevel = False
        frmTransmit.Parent = Panel2
        frmTransmit.Show()
        mC = 5
    End Sub

    Private Sub PanelEventUpload(ByVal sender As Object, ByVal e As EventArgs)
        If mC = 6 Then Exit Sub
        Call CloseFRM()
        frmUpload.TopLevel = False
        frmUpload.Parent = Panel2
        frmUpload.Show()
        mC = 6
    End Sub

End Class
