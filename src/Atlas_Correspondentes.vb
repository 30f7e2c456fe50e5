' Works as a picture viewer: each letter button's Click handler loads one fixed image from
' My.Resources into the single PictureBox1 and replaces whatever was shown before. The handlers
' share no state besides that PictureBox and the form's Opacity, so buttons can be pressed in any
' order. Two buttons switch the form between partly see-through and opaque, and one closes it.
Option Explicit On
#Region "Imports"

#End Region
Public Class Atlas_Correspondentes


    ''' <summary>
    ''' Empty, so the form sets no image itself at load; PictureBox1 changes only when a letter
    ''' button is clicked.
    ''' </summary>
    Private Sub Atlas_Correspondentes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' The MS pictures go with the Membro Superior group, and the MI ones with Membro Inferior.
    ''' </summary>
    Private Sub Corresp_C_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_C.Click
        PictureBox1.Image = My.Resources._06_MS_ant_C
    End Sub
    Private Sub Corresp_E_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_E.Click
        PictureBox1.Image = My.Resources._06_MI_ant_E
    End Sub
    Private Sub FECHAR_Correspondente_Click(sender As System.Object, e As System.EventArgs) Handles FECHAR_Correspondente.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' C, G and K each load an MS "ant" image.
    ''' </summary>
    Private Sub Corresp_G_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_G.Click
        PictureBox1.Image = My.Resources._06_MS_ant_G
    End Sub
    Private Sub Corresp_K_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_K.Click
        PictureBox1.Image = My.Resources._06_MS_ant_K
    End Sub
    Private Sub Corresp_D_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_D.Click
        ' D, H and L each load an MS "post" image.
        PictureBox1.Image = My.Resources._06_MS_post_D
    End Sub
    Private Sub Corresp_H_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_H.Click
        PictureBox1.Image = My.Resources._06_MS_post_H
    End Sub
    Private Sub Corresp_L_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_L.Click
        PictureBox1.Image = My.Resources._06_MS_post_L
    End Sub
    Private Sub Corresp_F_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_F.Click
        ' E, F and N each load an MI "ant" image, while I, J and M load MI "post" ones.
        PictureBox1.Image = My.Resources._06_MI_ant_F
    End Sub
    Private Sub Corresp_N_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_N.Click
        PictureBox1.Image = My.Resources._06_MI_ant_N
    End Sub
    Private Sub Corresp_J_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_J.Click
        PictureBox1.Image = My.Resources._06_MI_post_J
    End Sub
    Private Sub Corresp_I_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_I.Click
        PictureBox1.Image = My.Resources._06_MI_post_I
    End Sub
    Private Sub Corresp_M_Click(sender As System.Object, e As System.EventArgs) Handles Corresp_M.Click
        PictureBox1.Image = My.Resources._06_MI_post_M
    End Sub


    Private Sub ButTranspOK_Click(sender As System.Object, e As System.EventArgs) Handles ButTranspOK.Click
        ' Opacity 0.75 leaves the form 75% opaque; ButTranspNO restores 1, fully opaque. Repeated
        ' clicks just set the same value again.
        Me.Opacity = 0.75
    End Sub

    Private Sub ButTranspNO_Click(sender As System.Object, e As System.EventArgs) Handles ButTranspNO.Click
        Me.Opacity = 1
    End Sub
End Class
