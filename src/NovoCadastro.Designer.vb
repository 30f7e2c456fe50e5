<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NovoCadastro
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
        Me.LabelD = New System.Windows.Forms.Label()
        Me.LabelE = New System.Windows.Forms.Label()
        Me.LabelSug1 = New System.Windows.Forms.Label()
        Me.LabelSug2 = New System.Windows.Forms.Label()
        Me.LabelSug3 = New System.Windows.Forms.Label()
        Me.LabelDiag = New System.Windows.Forms.Label()
        Me.SugD_1Label1 = New System.Windows.Forms.Label()
        Me.SugD_2Label1 = New System.Windows.Forms.Label()
        Me.SugD_3Label1 = New System.Windows.Forms.Label()
        Me.DiagD_1Label1 = New System.Windows.Forms.Label()
        Me.SugE_1Label1 = New System.Windows.Forms.Label()
        Me.SugE_2Label1 = New System.Windows.Forms.Label()
        Me.SugE_3Label1 = New System.Windows.Forms.Label()
        Me.DiagE_1Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelD
        '
        Me.LabelD.Location = New System.Drawing.Point(120, 8)
        Me.LabelD.Name = "LabelD"
        Me.LabelD.Size = New System.Drawing.Size(220, 20)
        Me.LabelD.TabIndex = 0
        Me.LabelD.Text = "D"
        '
        'LabelE
        '
        Me.LabelE.Location = New System.Drawing.Point(360, 8)
        Me.LabelE.Name = "LabelE"
        Me.LabelE.Size = New System.Drawing.Size(220, 20)
        Me.LabelE.TabIndex = 1
        Me.LabelE.Text = "E"
        '
        'LabelSug1
        '
        Me.LabelSug1.Location = New System.Drawing.Point(8, 32)
        Me.LabelSug1.Name = "LabelSug1"
        Me.LabelSug1.Size = New System.Drawing.Size(104, 32)
        Me.LabelSug1.TabIndex = 2
        Me.LabelSug1.Text = "1ª sugestão"
        '
        'LabelSug2
        '
        Me.LabelSug2.Location = New System.Drawing.Point(8, 72)
        Me.LabelSug2.Name = "LabelSug2"
        Me.LabelSug2.Size = New System.Drawing.Size(104, 32)
        Me.LabelSug2.TabIndex = 3
        Me.LabelSug2.Text = "2ª sugestão"
        '
        'LabelSug3
        '
        Me.LabelSug3.Location = New System.Drawing.Point(8, 112)
        Me.LabelSug3.Name = "LabelSug3"
        Me.LabelSug3.Size = New System.Drawing.Size(104, 32)
        Me.LabelSug3.TabIndex = 4
        Me.LabelSug3.Text = "3ª sugestão"
        '
        'LabelDiag
        '
        Me.LabelDiag.Location = New System.Drawing.Point(8, 152)
        Me.LabelDiag.Name = "LabelDiag"
        Me.LabelDiag.Size = New System.Drawing.Size(104, 56)
        Me.LabelDiag.TabIndex = 5
        Me.LabelDiag.Text = "Diagnóstico"
        '
        'SugD_1Label1
        '
        Me.SugD_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SugD_1Label1.Location = New System.Drawing.Point(120, 32)
        Me.SugD_1Label1.Name = "SugD_1Label1"
        Me.SugD_1Label1.Size = New System.Drawing.Size(220, 32)
        Me.SugD_1Label1.TabIndex = 6
        Me.SugD_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SugD_2Label1
        '
        Me.SugD_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SugD_2Label1.Location = New System.Drawing.Point(120, 72)
        Me.SugD_2Label1.Name = "SugD_2Label1"
        Me.SugD_2Label1.Size = New System.Drawing.Size(220, 32)
        Me.SugD_2Label1.TabIndex = 7
        Me.SugD_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SugD_3Label1
        '
        Me.SugD_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SugD_3Label1.Location = New System.Drawing.Point(120, 112)
        Me.SugD_3Label1.Name = "SugD_3Label1"
        Me.SugD_3Label1.Size = New System.Drawing.Size(220, 32)
        Me.SugD_3Label1.TabIndex = 8
        Me.SugD_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiagD_1Label1
        '
        Me.DiagD_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DiagD_1Label1.Location = New System.Drawing.Point(120, 152)
        Me.DiagD_1Label1.Name = "DiagD_1Label1"
        Me.DiagD_1Label1.Size = New System.Drawing.Size(220, 56)
        Me.DiagD_1Label1.TabIndex = 9
        Me.DiagD_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SugE_1Label1
        '
        Me.SugE_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SugE_1Label1.Location = New System.Drawing.Point(360, 32)
        Me.SugE_1Label1.Name = "SugE_1Label1"
        Me.SugE_1Label1.Size = New System.Drawing.Size(220, 32)
        Me.SugE_1Label1.TabIndex = 10
        Me.SugE_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SugE_2Label1
        '
        Me.SugE_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SugE_2Label1.Location = New System.Drawing.Point(360, 72)
        Me.SugE_2Label1.Name = "SugE_2Label1"
        Me.SugE_2Label1.Size = New System.Drawing.Size(220, 32)
        Me.SugE_2Label1.TabIndex = 11
        Me.SugE_2Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SugE_3Label1
        '
        Me.SugE_3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SugE_3Label1.Location = New System.Drawing.Point(360, 112)
        Me.SugE_3Label1.Name = "SugE_3Label1"
        Me.SugE_3Label1.Size = New System.Drawing.Size(220, 32)
        Me.SugE_3Label1.TabIndex = 12
        Me.SugE_3Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiagE_1Label1
        '
        Me.DiagE_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DiagE_1Label1.Location = New System.Drawing.Point(360, 152)
        Me.DiagE_1Label1.Name = "DiagE_1Label1"
        Me.DiagE_1Label1.Size = New System.Drawing.Size(220, 56)
        Me.DiagE_1Label1.TabIndex = 13
        Me.DiagE_1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NovoCadastro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 220)
        Me.Controls.Add(Me.DiagE_1Label1)
        Me.Controls.Add(Me.SugE_3Label1)
        Me.Controls.Add(Me.SugE_2Label1)
        Me.Controls.Add(Me.SugE_1Label1)
        Me.Controls.Add(Me.DiagD_1Label1)
        Me.Controls.Add(Me.SugD_3Label1)
        Me.Controls.Add(Me.SugD_2Label1)
        Me.Controls.Add(Me.SugD_1Label1)
        Me.Controls.Add(Me.LabelDiag)
        Me.Controls.Add(Me.LabelSug3)
        Me.Controls.Add(Me.LabelSug2)
        Me.Controls.Add(Me.LabelSug1)
        Me.Controls.Add(Me.LabelE)
        Me.Controls.Add(Me.LabelD)
        Me.Name = "NovoCadastro"
        Me.Text = "Novo Cadastro"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelD As System.Windows.Forms.Label
    Friend WithEvents LabelE As System.Windows.Forms.Label
    Friend WithEvents LabelSug1 As System.Windows.Forms.Label
    Friend WithEvents LabelSug2 As System.Windows.Forms.Label
    Friend WithEvents LabelSug3 As System.Windows.Forms.Label
    Friend WithEvents LabelDiag As System.Windows.Forms.Label
    Friend WithEvents SugD_1Label1 As System.Windows.Forms.Label
    Friend WithEvents SugD_2Label1 As System.Windows.Forms.Label
    Friend WithEvents SugD_3Label1 As System.Windows.Forms.Label
    Friend WithEvents DiagD_1Label1 As System.Windows.Forms.Label
    Friend WithEvents SugE_1Label1 As System.Windows.Forms.Label
    Friend WithEvents SugE_2Label1 As System.Windows.Forms.Label
    Friend WithEvents SugE_3Label1 As System.Windows.Forms.Label
    Friend WithEvents DiagE_1Label1 As System.Windows.Forms.Label
End Class
