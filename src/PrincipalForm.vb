Public Class PrincipalForm

    Private Sub VerificarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerificarButton.Click
        ' Fills the serial field for drive C through ObterNumeroDoSerieHd, which returns -1 when
        ' the drive isn't ready.
        NoSerieHDTextBox.Text = ObterNumeroDoSerieHd("C")
        NmComputadorTextBox.Text = My.Computer.Name
    End Sub

    Function ObterNumeroDoSerieHd(ByVal Drive As String) As String
        Dim Vfso As Object = Nothing, Vdrv As Object = Nothing
        Vfso = CreateObject("Scripting.FileSystemObject")
        Vdrv = If(Drive <> "", Vfso.GetDrive(Drive), Vfso.GetDrive(Vfso.GetDriveName))
        If Vdrv.IsReady Then
            ' The late-bound SerialNumber can be negative, so Math.Abs turns it non-negative
            ' before it becomes the String result.
            ObterNumeroDoSerieHd = Math.Abs(Vdrv.SerialNumber)
        Else
            ObterNumeroDoSerieHd = -1
        End If
        Vdrv = Nothing
    End Function

End Class
