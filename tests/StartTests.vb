''' <summary>
''' Starts the built program as its own process under mono and passes only if it is still running
''' after five seconds; it is killed afterwards.
''' </summary>
Public Class StartTests
    <Fact>
    Sub Program_starts_and_its_window_stays_up()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        Dim prozess As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
        Try
            Assert.False(prozess.WaitForExit(5000), "the program ended on its own")
        Finally
            If Not prozess.HasExited Then prozess.Kill()
        End Try
    End Sub
End Class
