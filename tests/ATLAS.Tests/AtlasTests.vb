Imports System.Drawing
Imports ATLAS.My

''' <summary>
''' These are tests for the two atlas screens, each run against the project's default form instance
''' of that screen.
''' </summary>
Public Class AtlasTests

    ''' <summary>
    ''' Disposing the default instance first makes the next access through MyProject.Forms build a
    ''' new form. Each test therefore starts with a shown window that no earlier test has changed,
    ''' in opacity or in the chart on display.
    ''' </summary>
    Private Shared Function Principais() As Atlas_Principais
        MyProject.Forms.Atlas_Principais.Dispose()
        MyProject.Forms.Atlas_Principais.Show()
        Return MyProject.Forms.Atlas_Principais
    End Function

    Private Shared Function Correspondentes() As Atlas_Correspondentes
        MyProject.Forms.Atlas_Correspondentes.Dispose()
        MyProject.Forms.Atlas_Correspondentes.Show()
        Return MyProject.Forms.Atlas_Correspondentes
    End Function

    ''' <summary>
    ''' The image is cleared before each click so a chart left by the previous button cannot satisfy
    ''' the check. Every chart on one screen must have the same pixel size, for example 768 by 570
    ''' on Principais.
    ''' </summary>
    Private Shared Sub AssertEachButtonShowsAChart(viewer As PictureBox, chartSize As Size, buttons As Button())
        For Each b In buttons
            viewer.Image = Nothing
            b.PerformClick()
            Assert.True(viewer.Image IsNot Nothing, b.Text)
            Assert.Equal(chartSize, viewer.Image.Size)
        Next
    End Sub

    ''' <summary>TRANSPARÊNCIA SIM makes the window 75 % opaque and NÃO makes it opaque again.</summary>
    Private Shared Sub AssertSimAndNao(f As Form, sim As Button, nao As Button)
        ' SIM must set Opacity to exactly 0.75. The form is disposed at the end here, so the
        ' callers do not dispose it themselves.
        sim.PerformClick()
        Assert.Equal(0.75, f.Opacity)
        nao.PerformClick()
        Assert.Equal(1.0, f.Opacity)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Principais_EachChartButtonShowsItsChart()
        Dim f = Principais()
        AssertEachButtonShowsAChart(f.PictureBox1, New Size(768, 570), {f.MO, f.EXTRA, f.NASCeFONTE, f.SHUantigo, f.SHUdorsais})
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Correspondentes_EachMembroButtonShowsItsChart()
        Dim f = Correspondentes()
        AssertEachButtonShowsAChart(f.PictureBox1, New Size(635, 493), {f.Corresp_C, f.Corresp_G, f.Corresp_K, f.Corresp_D, f.Corresp_H, f.Corresp_L,
                                                                     f.Corresp_E, f.Corresp_F, f.Corresp_N, f.Corresp_I, f.Corresp_J, f.Corresp_M})
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Principais_TransparenciaSimAndNao()
        Dim f = Principais()
        AssertSimAndNao(f, f.ButTranspOK, f.ButTranspNO)
    End Sub

    <Fact>
    Public Sub Correspondentes_TransparenciaSimAndNao()
        Dim f = Correspondentes()
        AssertSimAndNao(f, f.ButTranspOK, f.ButTranspNO)
    End Sub

    <Fact>
    Public Sub Principais_FecharClosesTheWindow()
        Dim f = Principais()
        ' Clicking FECHAR must leave the shown modeless form disposed, which Close does for such a
        ' form.
        f.FECHAR_AN.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Correspondentes_FecharClosesTheWindow()
        Dim f = Correspondentes()
        f.FECHAR_Correspondente.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
