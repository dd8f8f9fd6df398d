''' <summary>
''' The test project's program, run as a child process by the Exit tests: shows the main window,
''' applies a Job Mode setting, prints M in hex, then clicks File > Exit answering its dialogs as
''' the arguments say. Exit ends the process; if it comes back, this prints what was shown and
''' whether something is still modified, and returns StillRunning.
''' </summary>
Module ExitHost
    Public Const StillRunning As Integer = 3

    Function Main(ByVal answers() As String) As Integer
        Dim program As New Ui()
        FileTests.SelectMode1(program)
        Console.WriteLine(BitConverter.ToString(M))
        For Each shown As String In Ui.Answering(Sub() program.ClickIcon("Exit"), answers)
            Console.WriteLine(shown)
        Next
        Console.WriteLine(nModified)
        Return StillRunning
    End Function
End Module
