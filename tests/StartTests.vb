Imports System.IO
Imports Xunit

Public Class StartTests
    ' Started as the README does: the built program, with the shipped card folder as its working directory.
    <Fact>
    Public Sub ProgramStaysUpWithItsWindow()
        Dim exe As String = GetType(Tarot_and_the_Tree_of_Life.CardEditorForm).Assembly.Location
        Dim start As New ProcessStartInfo("mono", """" + exe + """")
        start.WorkingDirectory = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "cards")
        start.UseShellExecute = False
        Using program As Process = Process.Start(start)
            Dim exited As Boolean = program.WaitForExit(5000)
            If Not exited Then program.Kill()
            Assert.False(exited, "the program ended at start")
        End Using
    End Sub
End Class
