Imports ATLAS.My

Public Class SairTests

    ''' <summary>Clicks the given button of the next message box once it opens.</summary>
    Private Shared Sub Answer(button As String)
        ' Each Tick runs on the UI thread, so the timer must be started before the caller's
        ' blocking click; it checks every 100 ms until the dialog appears.
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The open forms are copied into an array first because clicking a button can
                ' close a form and change Application.OpenForms while it is being looped over.
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    ' Mnemonic ampersands are removed before comparing, so a button shown as
                    ' "&Yes" matches "Yes".
                    For Each b In f.Controls.OfType(Of Button)().Where(Function(c) c.Text.Replace("&", "") = button)
                        ' The timer is stopped before the click so only one answer is given.
                        timer.Stop()
                        b.PerformClick()
                    Next
                Next
            End Sub
        timer.Start()
    End Sub

    Private Shared Function Diagnostico() As Diagnóstico
        ' Disposing the default instances makes the next My.Forms access create fresh forms, so
        ' every test starts from default screens.
        MyProject.Forms.Diagnóstico.Dispose()
        MyProject.Forms.NovoCadastro.Dispose()
        MyProject.Forms.EditaCadastro.Dispose()
        Dim d = MyProject.Forms.Diagnóstico
        d.Show()
        d.CheckBox2.Checked = True
        d.CheckBox5.Checked = True
        d.ButPlenitude.PerformClick()
        d.RadButPulRadD.Checked = True
        d.ComboBoxMOD.SelectedIndex = 7
        d.ButSugestão.PerformClick()
        d.RadButPulCarE.Checked = True
        d.ComboBoxMOE.SelectedIndex = 11
        d.ButSugestãoE.PerformClick()
        Return d
    End Function

    <Fact>
    Public Sub Sair_Yes_CopiesTheDiagnosisIntoBothRecordScreens()
        ' Answer is queued before ButSair is clicked because that click waits until the dialog is
        ' dismissed.
        Dim d = Diagnostico()
        Answer("Yes")
        d.ButSair.PerformClick()
        Assert.True(d.IsDisposed)

        Dim principal = MyProject.Forms.Principal
        principal.Show()
        principal.ButNovoCadastro.PerformClick()
        principal.ButEditaCadastro.PerformClick()
        ' EditaCadastro is looped over as NovoCadastro, so both screens are checked against the
        ' same expected labels.
        For Each record As NovoCadastro In {MyProject.Forms.NovoCadastro, MyProject.Forms.EditaCadastro}
            Assert.True(record.Visible)
            Assert.Equal({"Sedar IG", "Tonificar Pulmão", "Ton (F4) e Sed (K9)"},
                         {record.SugD_1Label1.Text, record.SugD_2Label1.Text, record.SugD_3Label1.Text})
            Assert.Equal({"Sedar Baço / Ton Rim", "Sedar Ves. Biliar", "Ton (L4) e Sed (M31)"},
                         {record.SugE_1Label1.Text, record.SugE_2Label1.Text, record.SugE_3Label1.Text})
            Assert.Equal("YANG" & vbCrLf & "YIN" & vbCrLf & "Pulmão", record.DiagD_1Label1.Text)
            Assert.Equal("YIN" & vbCrLf & "YANG" & vbCrLf & "Vesícula Biliar", record.DiagE_1Label1.Text)
            ' Each screen is disposed so later tests get fresh instances.
            record.Dispose()
        Next
        principal.Dispose()
    End Sub

    <Fact>
    Public Sub Sair_No_LeavesBothRecordScreensAsTheyWere()
        Dim d = Diagnostico()
        ' These marker texts are set before Sair, so answering No must leave them unchanged.
        MyProject.Forms.NovoCadastro.SugD_1Label1.Text = "kept"
        MyProject.Forms.EditaCadastro.DiagE_1Label1.Text = "kept"
        Answer("No")
        d.ButSair.PerformClick()
        Assert.True(d.IsDisposed)
        Assert.Equal("kept", MyProject.Forms.NovoCadastro.SugD_1Label1.Text)
        Assert.Equal("kept", MyProject.Forms.EditaCadastro.DiagE_1Label1.Text)
        MyProject.Forms.NovoCadastro.Dispose()
        MyProject.Forms.EditaCadastro.Dispose()
    End Sub
End Class
