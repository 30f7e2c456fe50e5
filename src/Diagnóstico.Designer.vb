<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Diagnóstico
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LbPlenitude As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ButPlenitude As System.Windows.Forms.Button
    Friend WithEvents ButSugestão As System.Windows.Forms.Button
    Friend WithEvents ButSair As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LbPlenD As System.Windows.Forms.Label
    Friend WithEvents LbPlenE As System.Windows.Forms.Label
    Friend WithEvents RadButPulCarD As System.Windows.Forms.RadioButton
    Friend WithEvents RadButPulRadD As System.Windows.Forms.RadioButton
    Friend WithEvents RadButPulIgualD As System.Windows.Forms.RadioButton
    Friend WithEvents RadButPulCarE As System.Windows.Forms.RadioButton
    Friend WithEvents RadButPulRadE As System.Windows.Forms.RadioButton
    Friend WithEvents RadButPulIgualE As System.Windows.Forms.RadioButton
    Friend WithEvents LbPulsoD As System.Windows.Forms.Label
    Friend WithEvents LbPulsoE As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMOD As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxMOE As System.Windows.Forms.ComboBox
    Friend WithEvents LbMOD1 As System.Windows.Forms.Label
    Friend WithEvents LbMOE1 As System.Windows.Forms.Label
    Friend WithEvents LbMOD2 As System.Windows.Forms.Label
    Friend WithEvents LbMOE2 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LbSugD1 As System.Windows.Forms.Label
    Friend WithEvents LbSugE1 As System.Windows.Forms.Label
    Friend WithEvents LbSugD2 As System.Windows.Forms.Label
    Friend WithEvents LbSugE2 As System.Windows.Forms.Label
    Friend WithEvents LbSugD3 As System.Windows.Forms.Label
    Friend WithEvents LbSugE3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ButSugestãoE As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
