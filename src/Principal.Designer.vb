<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButDiagnostico = New System.Windows.Forms.Button()
        Me.ButPrincipais = New System.Windows.Forms.Button()
        Me.ButCorrespondentes = New System.Windows.Forms.Button()
        Me.ButNovoCadastro = New System.Windows.Forms.Button()
        Me.ButEditaCadastro = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ButDiagnostico
        '
        Me.ButDiagnostico.Location = New System.Drawing.Point(16, 16)
        Me.ButDiagnostico.Name = "ButDiagnostico"
        Me.ButDiagnostico.Size = New System.Drawing.Size(200, 32)
        Me.ButDiagnostico.TabIndex = 0
        Me.ButDiagnostico.Text = "Diagnóstico"
        Me.ButDiagnostico.UseVisualStyleBackColor = True
        '
        'ButPrincipais
        '
        Me.ButPrincipais.Location = New System.Drawing.Point(16, 56)
        Me.ButPrincipais.Name = "ButPrincipais"
        Me.ButPrincipais.Size = New System.Drawing.Size(200, 32)
        Me.ButPrincipais.TabIndex = 1
        Me.ButPrincipais.Text = "Atlas Principais"
        Me.ButPrincipais.UseVisualStyleBackColor = True
        '
        'ButCorrespondentes
        '
        Me.ButCorrespondentes.Location = New System.Drawing.Point(16, 96)
        Me.ButCorrespondentes.Name = "ButCorrespondentes"
        Me.ButCorrespondentes.Size = New System.Drawing.Size(200, 32)
        Me.ButCorrespondentes.TabIndex = 2
        Me.ButCorrespondentes.Text = "Atlas Correspondentes"
        Me.ButCorrespondentes.UseVisualStyleBackColor = True
        '
        'ButNovoCadastro
        '
        Me.ButNovoCadastro.Location = New System.Drawing.Point(16, 136)
        Me.ButNovoCadastro.Name = "ButNovoCadastro"
        Me.ButNovoCadastro.Size = New System.Drawing.Size(200, 32)
        Me.ButNovoCadastro.TabIndex = 3
        Me.ButNovoCadastro.Text = "Novo Cadastro"
        Me.ButNovoCadastro.UseVisualStyleBackColor = True
        '
        'ButEditaCadastro
        '
        Me.ButEditaCadastro.Location = New System.Drawing.Point(16, 176)
        Me.ButEditaCadastro.Name = "ButEditaCadastro"
        Me.ButEditaCadastro.Size = New System.Drawing.Size(200, 32)
        Me.ButEditaCadastro.TabIndex = 4
        Me.ButEditaCadastro.Text = "Edita Cadastro"
        Me.ButEditaCadastro.UseVisualStyleBackColor = True
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(232, 224)
        Me.Controls.Add(Me.ButEditaCadastro)
        Me.Controls.Add(Me.ButNovoCadastro)
        Me.Controls.Add(Me.ButCorrespondentes)
        Me.Controls.Add(Me.ButPrincipais)
        Me.Controls.Add(Me.ButDiagnostico)
        Me.Name = "Principal"
        Me.Text = "ATLAS"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButDiagnostico As System.Windows.Forms.Button
    Friend WithEvents ButPrincipais As System.Windows.Forms.Button
    Friend WithEvents ButCorrespondentes As System.Windows.Forms.Button
    Friend WithEvents ButNovoCadastro As System.Windows.Forms.Button
    Friend WithEvents ButEditaCadastro As System.Windows.Forms.Button
End Class
