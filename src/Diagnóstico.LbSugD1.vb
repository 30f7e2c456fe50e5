' Handles clicks on LbSugD1 in Diagnóstico with an empty body, so a click has no effect.
Imports System.Data.OleDb
Partial Public Class Diagnóstico

    Private Sub LbSugD1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LbSugD1.Click
    End Sub
End Class
