''' <summary>
''' The main window: each button shows the default instance of its screen, the same instance that
''' Diagnóstico writes its suggestions into.
''' </summary>
Public Class Principal

    Private Sub ButDiagnostico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButDiagnostico.Click
        Diagnóstico.Show()
    End Sub

    Private Sub ButPrincipais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPrincipais.Click
        Atlas_Principais.Show()
    End Sub

    Private Sub ButCorrespondentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCorrespondentes.Click
        Atlas_Correspondentes.Show()
    End Sub

    Private Sub ButNovoCadastro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButNovoCadastro.Click
        NovoCadastro.Show()
    End Sub

    Private Sub ButEditaCadastro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButEditaCadastro.Click
        EditaCadastro.Show()
    End Sub
End Class
