''' <summary>
''' A form that shows one picture at a time in PictureBox1, swapping it for an embedded resource
''' image when one of five buttons is clicked; two more buttons make the window partly see-through
''' or fully opaque again, and FECHAR_AN closes it.
''' </summary>
Public Class Atlas_Principais

 
    Private Sub FECHAR_AN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FECHAR_AN.Click
        Me.Close()
    End Sub

    Private Sub MO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MO.Click
        ' Each of these image handlers only replaces the picture and keeps no other state, so the
        ' last button clicked decides what is shown.
        Me.PictureBox1.Image = My.Resources._05_MO_Orgãos
    End Sub

    Private Sub EXTRA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXTRA.Click
        Me.PictureBox1.Image = My.Resources._05_Extraordinarios
    End Sub

    Private Sub NASCeFONTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NASCeFONTE.Click
        Me.PictureBox1.Image = My.Resources._05_NascenteFonte
    End Sub

    Private Sub SHUantigo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHUantigo.Click
        Me.PictureBox1.Image = My.Resources._05_ShuAntigo
    End Sub

    Private Sub SHUdorsais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHUdorsais.Click
        Me.PictureBox1.Image = My.Resources._05_ShuDorsais
    End Sub

    Private Sub Atlas_Principais_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

 
    Private Sub ButTranspOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButTranspOK.Click
        ' At 0.75 the whole form, picture included, is drawn 75% opaque so windows behind show
        ' through; it stays so until ButTranspNO resets it.
        Me.Opacity = 0.75
    End Sub

    Private Sub ButTranspNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButTranspNO.Click
        ' 1 means fully opaque, undoing ButTranspOK; clicking either button again changes nothing.
        Me.Opacity = 1
    End Sub
End Class
