<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditaCadastro
    Inherits NovoCadastro

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'EditaCadastro
        '
        Me.Name = "EditaCadastro"
        Me.Text = "Edita Cadastro"
        Me.ResumeLayout(False)

    End Sub
End Class
