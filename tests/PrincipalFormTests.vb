Imports Xunit

Public Class PrincipalFormTests

    <Fact>
    Public Sub ProgramStartsAndStaysOpen()
        ' The executable's path is wrapped in quotes so that a base folder containing spaces still
        ' reaches mono as one argument.
        Dim Programa = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VerificarComputador.exe") & """")
        Try
            ' WaitForExit returns False when the process is still running after five seconds,
            ' which is the pass condition here.
            Assert.False(Programa.WaitForExit(5000))
        Finally
            ' The process is killed only if it is still running, so the test leaves nothing
            ' behind.
            If Not Programa.HasExited Then Programa.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub VerificarFillsNameAndSerial()
        Using Form As New PrincipalForm
            Form.Show()
            Form.VerificarButton.PerformClick()
            Assert.Equal(Environment.MachineName, Form.NmComputadorTextBox.Text)
            ' The serial text must be one or more digits only, with no sign.
            Assert.Matches("^\d+$", Form.NoSerieHDTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SerialOfCurrentDriveAndOfMissingDrive()
        Using Form As New PrincipalForm
            Assert.Equal(Form.ObterNumeroDoSerieHd("C"), Form.ObterNumeroDoSerieHd(""))
            Assert.Equal("-1", Form.ObterNumeroDoSerieHd("/pasta/que/nao/existe"))
        End Using
    End Sub

End Class
