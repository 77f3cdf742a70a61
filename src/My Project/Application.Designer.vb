Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.VerificarComputador.PrincipalForm
        End Sub
    End Class
End Namespace
