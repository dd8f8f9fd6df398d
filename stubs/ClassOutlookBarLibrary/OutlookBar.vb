' Stand-in for the Outlook-style bar control library that frmMenu imports (no registry serves it):
' only what frmMenu calls. A button per band; the selected band's IconPanel shows below its button,
' the buttons of the bands after it stay at the bottom, and a click on any band button selects it.
Public Class OutlookBar
    Inherits Panel

    Private ReadOnly BandButtons As New List(Of Button)
    Private ReadOnly BandPanels As New List(Of IconPanel)
    Private mSelected As Integer = -1

    Public Property ButtonHeight As Integer = 25

    ''' <summary>Starts the bar with no bands.</summary>
    Public Sub Initialize()
        Controls.Clear()
        BandButtons.Clear()
        BandPanels.Clear()
        mSelected = -1
    End Sub

    Public Sub AddBand(ByVal caption As String, ByVal content As IconPanel)
        Dim b As New Button With {.Text = caption, .Height = ButtonHeight, .Tag = BandButtons.Count}
        AddHandler b.Click, Sub(sender As Object, e As EventArgs) SelectBand(CInt(DirectCast(sender, Control).Tag))
        content.Visible = False
        BandButtons.Add(b)
        BandPanels.Add(content)
        Controls.Add(b)
        Controls.Add(content)
        LayoutBands()
    End Sub

    Public Sub SelectBand(ByVal index As Integer)
        mSelected = index
        For i As Integer = 0 To BandPanels.Count - 1
            BandPanels(i).Visible = (i = index)
        Next
        LayoutBands()
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        LayoutBands()
    End Sub

    Private Sub LayoutBands()
        Dim w As Integer = ClientSize.Width
        Dim panelHeight As Integer = Math.Max(0, ClientSize.Height - ButtonHeight * BandButtons.Count)
        Dim y As Integer = 0
        For i As Integer = 0 To BandButtons.Count - 1
            BandButtons(i).SetBounds(0, y, w, ButtonHeight)
            y += ButtonHeight
            If i = mSelected Then
                BandPanels(i).SetBounds(0, y, w, panelHeight)
                y += panelHeight
            End If
        Next
    End Sub
End Class

Public Class IconPanel
    Inherits Panel

    Private Const IconHeight As Integer = 64

    Public Sub New()
        AutoScroll = True
        BackColor = SystemColors.ControlDark
    End Sub

    ''' <summary>Adds an icon, its image above its caption; a click on it calls onClick.</summary>
    Public Sub AddIcon(ByVal caption As String, ByVal image As Image, ByVal onClick As EventHandler)
        Dim b As New Button With {.Text = caption, .Image = image, .FlatStyle = FlatStyle.Flat,
            .TextImageRelation = TextImageRelation.ImageAboveText, .ForeColor = Color.White,
            .Location = New Point(0, Controls.Count * IconHeight), .Size = New Size(ClientSize.Width, IconHeight),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right}
        b.FlatAppearance.BorderSize = 0
        AddHandler b.Click, onClick
        Controls.Add(b)
    End Sub
End Class
