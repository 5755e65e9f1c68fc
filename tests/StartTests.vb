<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    ' Without a main form the program stops at once with NoStartupFormException.
    <Fact>
    Public Sub ProgramStaysOpenOnItsMainForm()
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & GetType(NAI_funkcje.Form1).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            Assert.False(program.WaitForExit(8000))
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
