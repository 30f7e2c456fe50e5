<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Atlas_Correspondentes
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Corresp_L = New System.Windows.Forms.Button()
        Me.Corresp_K = New System.Windows.Forms.Button()
        Me.Corresp_H = New System.Windows.Forms.Button()
        Me.Corresp_G = New System.Windows.Forms.Button()
        Me.Corresp_D = New System.Windows.Forms.Button()
        Me.Corresp_C = New System.Windows.Forms.Button()
        Me.FECHAR_Correspondente = New System.Windows.Forms.Button()
        Me.Corresp_M = New System.Windows.Forms.Button()
        Me.Corresp_N = New System.Windows.Forms.Button()
        Me.Corresp_F = New System.Windows.Forms.Button()
        Me.Corresp_J = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Corresp_I = New System.Windows.Forms.Button()
        Me.Corresp_E = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButTranspNO = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButTranspOK = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Corresp_L)
        Me.GroupBox1.Controls.Add(Me.Corresp_K)
        Me.GroupBox1.Controls.Add(Me.Corresp_H)
        Me.GroupBox1.Controls.Add(Me.Corresp_G)
        Me.GroupBox1.Controls.Add(Me.Corresp_D)
        Me.GroupBox1.Controls.Add(Me.Corresp_C)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(24, 137)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 152)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Membro Superior"
        '
        'Corresp_L
        '
        Me.Corresp_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_L.Location = New System.Drawing.Point(104, 72)
        Me.Corresp_L.Name = "Corresp_L"
        Me.Corresp_L.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_L.TabIndex = 6
        Me.Corresp_L.Text = "TA"
        Me.Corresp_L.UseVisualStyleBackColor = True
        '
        'Corresp_K
        '
        Me.Corresp_K.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_K.Location = New System.Drawing.Point(16, 72)
        Me.Corresp_K.Name = "Corresp_K"
        Me.Corresp_K.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_K.TabIndex = 5
        Me.Corresp_K.Text = "PC"
        Me.Corresp_K.UseVisualStyleBackColor = True
        '
        'Corresp_H
        '
        Me.Corresp_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_H.Location = New System.Drawing.Point(104, 40)
        Me.Corresp_H.Name = "Corresp_H"
        Me.Corresp_H.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_H.TabIndex = 4
        Me.Corresp_H.Text = "ID"
        Me.Corresp_H.UseVisualStyleBackColor = True
        '
        'Corresp_G
        '
        Me.Corresp_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_G.Location = New System.Drawing.Point(16, 40)
        Me.Corresp_G.Name = "Corresp_G"
        Me.Corresp_G.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_G.TabIndex = 3
        Me.Corresp_G.Text = "Cor"
        Me.Corresp_G.UseVisualStyleBackColor = True
        '
        'Corresp_D
        '
        Me.Corresp_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_D.Location = New System.Drawing.Point(104, 105)
        Me.Corresp_D.Name = "Corresp_D"
        Me.Corresp_D.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_D.TabIndex = 3
        Me.Corresp_D.Text = "IG"
        Me.Corresp_D.UseVisualStyleBackColor = True
        '
        'Corresp_C
        '
        Me.Corresp_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_C.Location = New System.Drawing.Point(16, 104)
        Me.Corresp_C.Name = "Corresp_C"
        Me.Corresp_C.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_C.TabIndex = 2
        Me.Corresp_C.Text = "Pul"
        Me.Corresp_C.UseVisualStyleBackColor = True
        '
        'FECHAR_Correspondente
        '
        Me.FECHAR_Correspondente.BackColor = System.Drawing.Color.Yellow
        Me.FECHAR_Correspondente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FECHAR_Correspondente.Location = New System.Drawing.Point(72, 485)
        Me.FECHAR_Correspondente.Name = "FECHAR_Correspondente"
        Me.FECHAR_Correspondente.Size = New System.Drawing.Size(88, 43)
        Me.FECHAR_Correspondente.TabIndex = 9
        Me.FECHAR_Correspondente.Text = "Fechar"
        Me.FECHAR_Correspondente.UseVisualStyleBackColor = False
        '
        'Corresp_M
        '
        Me.Corresp_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_M.Location = New System.Drawing.Point(104, 40)
        Me.Corresp_M.Name = "Corresp_M"
        Me.Corresp_M.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_M.TabIndex = 6
        Me.Corresp_M.Text = "VB"
        Me.Corresp_M.UseVisualStyleBackColor = True
        '
        'Corresp_N
        '
        Me.Corresp_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_N.Location = New System.Drawing.Point(17, 40)
        Me.Corresp_N.Name = "Corresp_N"
        Me.Corresp_N.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_N.TabIndex = 5
        Me.Corresp_N.Text = "Fig"
        Me.Corresp_N.UseVisualStyleBackColor = True
        '
        'Corresp_F
        '
        Me.Corresp_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_F.Location = New System.Drawing.Point(17, 73)
        Me.Corresp_F.Name = "Corresp_F"
        Me.Corresp_F.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_F.TabIndex = 3
        Me.Corresp_F.Text = "BP"
        Me.Corresp_F.UseVisualStyleBackColor = True
        '
        'Corresp_J
        '
        Me.Corresp_J.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_J.Location = New System.Drawing.Point(17, 104)
        Me.Corresp_J.Name = "Corresp_J"
        Me.Corresp_J.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_J.TabIndex = 3
        Me.Corresp_J.Text = "Rim"
        Me.Corresp_J.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Corresp_M)
        Me.GroupBox2.Controls.Add(Me.Corresp_N)
        Me.GroupBox2.Controls.Add(Me.Corresp_I)
        Me.GroupBox2.Controls.Add(Me.Corresp_F)
        Me.GroupBox2.Controls.Add(Me.Corresp_E)
        Me.GroupBox2.Controls.Add(Me.Corresp_J)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(24, 310)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(184, 152)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Membro Inferior"
        '
        'Corresp_I
        '
        Me.Corresp_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_I.Location = New System.Drawing.Point(104, 104)
        Me.Corresp_I.Name = "Corresp_I"
        Me.Corresp_I.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_I.TabIndex = 4
        Me.Corresp_I.Text = "B"
        Me.Corresp_I.UseVisualStyleBackColor = True
        '
        'Corresp_E
        '
        Me.Corresp_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corresp_E.Location = New System.Drawing.Point(104, 72)
        Me.Corresp_E.Name = "Corresp_E"
        Me.Corresp_E.Size = New System.Drawing.Size(64, 24)
        Me.Corresp_E.TabIndex = 2
        Me.Corresp_E.Text = "Est"
        Me.Corresp_E.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(233, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(635, 493)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ButTranspNO
        '
        Me.ButTranspNO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButTranspNO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButTranspNO.ForeColor = System.Drawing.Color.Red
        Me.ButTranspNO.Location = New System.Drawing.Point(120, 75)
        Me.ButTranspNO.Name = "ButTranspNO"
        Me.ButTranspNO.Size = New System.Drawing.Size(49, 24)
        Me.ButTranspNO.TabIndex = 230
        Me.ButTranspNO.Text = "NÃO"
        Me.ButTranspNO.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(44, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 28)
        Me.Label2.TabIndex = 229
        Me.Label2.Text = "TRANSPARÊNCIA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButTranspOK
        '
        Me.ButTranspOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButTranspOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButTranspOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButTranspOK.Location = New System.Drawing.Point(65, 75)
        Me.ButTranspOK.Name = "ButTranspOK"
        Me.ButTranspOK.Size = New System.Drawing.Size(49, 24)
        Me.ButTranspOK.TabIndex = 228
        Me.ButTranspOK.Text = "SIM"
        Me.ButTranspOK.UseVisualStyleBackColor = False
        '
        'Atlas_Correspondentes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(884, 553)
        Me.Controls.Add(Me.ButTranspNO)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButTranspOK)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.FECHAR_Correspondente)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Location = New System.Drawing.Point(100, 80)
        Me.Name = "Atlas_Correspondentes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CORRESPONDENTES"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Corresp_L As System.Windows.Forms.Button
    Friend WithEvents Corresp_K As System.Windows.Forms.Button
    Friend WithEvents Corresp_H As System.Windows.Forms.Button
    Friend WithEvents Corresp_G As System.Windows.Forms.Button
    Friend WithEvents Corresp_D As System.Windows.Forms.Button
    Friend WithEvents Corresp_C As System.Windows.Forms.Button
    Friend WithEvents FECHAR_Correspondente As System.Windows.Forms.Button
    Friend WithEvents Corresp_M As System.Windows.Forms.Button
    Friend WithEvents Corresp_N As System.Windows.Forms.Button
    Friend WithEvents Corresp_F As System.Windows.Forms.Button
    Friend WithEvents Corresp_J As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Corresp_I As System.Windows.Forms.Button
    Friend WithEvents Corresp_E As System.Windows.Forms.Button
    Friend WithEvents ButTranspNO As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButTranspOK As System.Windows.Forms.Button
End Class
