''' <summary>
''' Launches the built VarApp.exe under mono and passes only if it is still running after five
''' seconds.
''' </summary>
Public Class AvvioTest

    <Fact>
    Public Sub IlProgrammaApreLaFinestraERestaAperto()
        Dim exe As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VarApp.exe")
        ' The quotes keep a path with spaces as one argument.
        Using programma As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim uscito As Boolean = programma.WaitForExit(5000)
            If Not uscito Then programma.Kill()
            Assert.False(uscito, "VarApp.exe è uscito subito")
        End Using
    End Sub

End Class
