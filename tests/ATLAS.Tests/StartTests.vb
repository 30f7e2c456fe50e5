Imports System.Reflection
Imports ATLAS.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub Start_OpensTheMainWindowWhoseButtonsShowEachScreen()
        Dim app As New MyApplication()
        ' OnCreateMainForm is protected, so reflection calls it the way application startup would.
        GetType(MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim principal = MyProject.Forms.Principal
        ' Asserts that startup makes the default Principal instance the main form.
        Assert.Same(principal, GetType(MyApplication).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app))

        principal.Show()
        Dim screens As New Dictionary(Of Button, Func(Of Form)) From {
            {principal.ButDiagnostico, Function() MyProject.Forms.Diagnóstico},
            {principal.ButPrincipais, Function() MyProject.Forms.Atlas_Principais},
            {principal.ButCorrespondentes, Function() MyProject.Forms.Atlas_Correspondentes},
            {principal.ButNovoCadastro, Function() MyProject.Forms.NovoCadastro},
            {principal.ButEditaCadastro, Function() MyProject.Forms.EditaCadastro}}
        ' Forms are shared default instances, which is why the assembly turns off parallel tests.
        For Each pair In screens
            ' Disposing first means a visible form must be the fresh one opened by the click, not
            ' one left over from earlier.
            pair.Value.Invoke().Dispose()
            pair.Key.PerformClick()
            ' The button text is the failure message, so it names the button that did not open its
            ' screen.
            Assert.True(pair.Value.Invoke().Visible, pair.Key.Text)
            pair.Value.Invoke().Dispose()
        Next
        principal.Dispose()
    End Sub
End Class
