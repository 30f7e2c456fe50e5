' Asks whether to apply the suggestions. On Yes, it copies the six suggestion labels and two
' combined diagnosis texts into both NovoCadastro and EditaCadastro, then closes the form.
Partial Public Class Diagnóstico

    Private Sub ButSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButSair.Click

        'Messagebox para o usuário decidir se ira usar as sugestões ou não
        ' Only Yes copies anything; No leaves both record screens exactly as they were.
        If MsgBox("Deseja usar as sugestões?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
            NovoCadastro.SugD_1Label1.Text = LbSugD1.Text
            NovoCadastro.SugD_2Label1.Text = LbSugD2.Text
            NovoCadastro.SugD_3Label1.Text = LbSugD3.Text

            NovoCadastro.SugE_1Label1.Text = LbSugE1.Text
            NovoCadastro.SugE_2Label1.Text = LbSugE2.Text
            NovoCadastro.SugE_3Label1.Text = LbSugE3.Text

            ' The three labels are joined with CRLF, so the diagnosis field shows three lines. An
            ' empty label still leaves its blank line in place.
            NovoCadastro.DiagD_1Label1.Text = LbPlenD.Text & vbCrLf & LbPulsoD.Text & vbCrLf & LbMOD1.Text
            NovoCadastro.DiagE_1Label1.Text = LbPlenE.Text & vbCrLf & LbPulsoE.Text & vbCrLf & LbMOE1.Text

            ' The same values are written to EditaCadastro, so both record screens receive
            ' identical text.
            EditaCadastro.SugD_1Label1.Text = LbSugD1.Text
            EditaCadastro.SugD_2Label1.Text = LbSugD2.Text
            EditaCadastro.SugD_3Label1.Text = LbSugD3.Text

            EditaCadastro.SugE_1Label1.Text = LbSugE1.Text
            EditaCadastro.SugE_2Label1.Text = LbSugE2.Text
            EditaCadastro.SugE_3Label1.Text = LbSugE3.Text

            EditaCadastro.DiagD_1Label1.Text = LbPlenD.Text & vbCrLf & LbPulsoD.Text & vbCrLf & LbMOD1.Text
            EditaCadastro.DiagE_1Label1.Text = LbPlenE.Text & vbCrLf & LbPulsoE.Text & vbCrLf & LbMOE1.Text

        Else

        End If
        ' This runs after either answer, so the form always closes.
        Me.Close()
    End Sub


End Class
