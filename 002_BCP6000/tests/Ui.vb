Imports ClassOutlookBarLibrary

''' <summary>
''' Drives the program as a person would: shows the main window, clicks the bar's icons, and
''' answers the modal dialogs that a click shows.
''' </summary>
Public Class Ui
    Implements IDisposable

    Public ReadOnly Menu As frmMenu

    ''' <summary>Shows the main window with the factory defaults loaded, as Sub Main does.</summary>
    Public Sub New()
        Assert.True(SetDefaultVal())
        nModified = False
        mC = 0
        Menu = Forms.frmMenu
        Menu.Show()
        Settle()
    End Sub

    ''' <summary>
    ''' Lets the screen catch up, then finalizes what closed forms left while this thread waits:
    ''' Mono's libgdiplus can crash when its finalizer frees fonts while this thread makes them.
    ''' </summary>
    Public Shared Sub Settle()
        Application.DoEvents()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Friend Shared ReadOnly Property Forms As Global.BCP6000.My.MyProject.MyForms
        Get
            Return Global.BCP6000.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Selects the icon's band and clicks the icon.</summary>
    Public Sub ClickIcon(ByVal caption As String)
        Dim bar As OutlookBar = Menu.Controls.OfType(Of OutlookBar)().Single()
        For Each panel As IconPanel In bar.Controls.OfType(Of IconPanel)()
            Dim icon As Button = panel.Controls.OfType(Of Button)().SingleOrDefault(Function(b) b.Text = caption)
            If icon Is Nothing Then Continue For
            DirectCast(bar.Controls(bar.Controls.IndexOf(panel) - 1), Button).PerformClick()
            icon.PerformClick()
            Settle()
            Return
        Next
        Throw New ArgumentException("no icon " & caption)
    End Sub

    ''' <summary>The form embedded in Panel2 and shown.</summary>
    Public Function Shown() As Form
        Return Menu.Panel2.Controls.OfType(Of Form)().Single(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Runs the action while a timer answers each modal dialog it shows, in order: a message box
    ''' with the button of that text, a file dialog with that file name, the keypad with "pad:"
    ''' and the digits to key in before OK ("pad:" alone cancels). Returns the messages shown.
    ''' </summary>
    Public Shared Function Answering(ByVal action As Action, ByVal ParamArray answers() As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim queue As New Queue(Of String)(answers)
        ' Each dialog answered, with the ticks since; one still open 2 s after its answer is closed.
        Dim handled As New Dictionary(Of Form, Integer)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                Dim open As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToArray()
                For Each f As Form In handled.Keys.ToArray()
                    handled(f) += 1
                    If Not open.Contains(f) Then
                        handled.Remove(f)
                    ElseIf handled(f) = 40 Then
                        shown.Add("(unexpected: still open)")
                        f.Close()
                    End If
                Next
                For Each f As Form In open.Where(Function(x) Not handled.ContainsKey(x))
                    Dim kind As String = f.GetType().Name
                    If kind <> "MessageBoxForm" AndAlso kind <> "DialogForm" AndAlso kind <> "sfrmPad" Then Continue For
                    handled.Add(f, 0)
                    Dim answer As String = If(queue.Count > 0, queue.Dequeue(), Nothing)
                    If kind = "MessageBoxForm" Then
                        shown.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                        Dim buttons = f.Controls.OfType(Of Button)()
                        If answer Is Nothing Then shown.Add("(unexpected)") : answer = buttons.First().Text
                        buttons.Single(Function(b) b.Text = answer).PerformClick()
                    ElseIf kind = "DialogForm" Then
                        If answer Is Nothing Then shown.Add("(unexpected file dialog)") : f.Close() : Continue For
                        f.Controls.OfType(Of ComboBox)().Single(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = answer
                        f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                    Else
                        Dim pad As sfrmPad = DirectCast(f, sfrmPad)
                        If answer Is Nothing OrElse answer = "pad:" Then
                            If answer Is Nothing Then shown.Add("(unexpected keypad)")
                            pad.ButtonCancel.PerformClick()
                            Continue For
                        End If
                        For Each c As Char In answer.Substring(4)
                            DirectCast(pad.Controls("Button" & c), Button).PerformClick()
                        Next
                        pad.ButtonOK.PerformClick()
                    End If
                Next
            End Sub
        t.Start()
        Try
            action()
            Settle()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Assert.Empty(queue)
        Assert.DoesNotContain(shown, Function(s) s.StartsWith("(unexpected"))
        Return shown
    End Function

    ''' <summary>Clicks the button while Answering answers the dialogs it shows.</summary>
    Public Shared Function Click(ByVal b As Button, ByVal ParamArray answers() As String) As List(Of String)
        Return Answering(AddressOf b.PerformClick, answers)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Menu.Close()
        Settle()
    End Sub
End Class
