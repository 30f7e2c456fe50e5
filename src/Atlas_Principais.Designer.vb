<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Atlas_Principais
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
        Me.MO = New System.Windows.Forms.Button
        Me.EXTRA = New System.Windows.Forms.Button
        Me.NASCeFONTE = New System.Windows.Forms.Button
        Me.SHUantigo = New System.Windows.Forms.Button
        Me.SHUdorsais = New System.Windows.Forms.Button
        Me.FECHAR_AN = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ButTranspOK = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButTranspNO = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MO
        '
        Me.MO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MO.Location = New System.Drawing.Point(16, 147)
        Me.MO.Name = "MO"
        Me.MO.Size = New System.Drawing.Size(144, 24)
        Me.MO.TabIndex = 3
        Me.MO.Text = "MO"
        Me.MO.UseVisualStyleBackColor = True
        '
        'EXTRA
        '
        Me.EXTRA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EXTRA.Location = New System.Drawing.Point(16, 179)
        Me.EXTRA.Name = "EXTRA"
        Me.EXTRA.Size = New System.Drawing.Size(144, 24)
        Me.EXTRA.TabIndex = 4
        Me.EXTRA.Text = "EXTRA"
        Me.EXTRA.UseVisualStyleBackColor = True
        '
        'NASCeFONTE
        '
        Me.NASCeFONTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NASCeFONTE.Location = New System.Drawing.Point(16, 211)
        Me.NASCeFONTE.Name = "NASCeFONTE"
        Me.NASCeFONTE.Size = New System.Drawing.Size(144, 24)
        Me.NASCeFONTE.TabIndex = 5
        Me.NASCeFONTE.Text = "NASCENTE / FONTE"
        Me.NASCeFONTE.UseVisualStyleBackColor = True
        '
        'SHUantigo
        '
        Me.SHUantigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SHUantigo.Location = New System.Drawing.Point(16, 243)
        Me.SHUantigo.Name = "SHUantigo"
        Me.SHUantigo.Size = New System.Drawing.Size(144, 24)
        Me.SHUantigo.TabIndex = 6
        Me.SHUantigo.Text = "SHU antigo"
        Me.SHUantigo.UseVisualStyleBackColor = True
        '
        'SHUdorsais
        '
        Me.SHUdorsais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SHUdorsais.Location = New System.Drawing.Point(16, 275)
        Me.SHUdorsais.Name = "SHUdorsais"
        Me.SHUdorsais.Size = New System.Drawing.Size(144, 24)
        Me.SHUdorsais.TabIndex = 7
        Me.SHUdorsais.Text = "SHU dorsais"
        Me.SHUdorsais.UseVisualStyleBackColor = True
        '
        'FECHAR_AN
        '
        Me.FECHAR_AN.BackColor = System.Drawing.Color.Yellow
        Me.FECHAR_AN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FECHAR_AN.Location = New System.Drawing.Point(45, 531)
        Me.FECHAR_AN.Name = "FECHAR_AN"
        Me.FECHAR_AN.Size = New System.Drawing.Size(88, 43)
        Me.FECHAR_AN.TabIndex = 8
        Me.FECHAR_AN.Text = "Fechar"
        Me.FECHAR_AN.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(176, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(768, 570)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'ButTranspOK
        '
        Me.ButTranspOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButTranspOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButTranspOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButTranspOK.Location = New System.Drawing.Point(35, 72)
        Me.ButTranspOK.Name = "ButTranspOK"
        Me.ButTranspOK.Size = New System.Drawing.Size(49, 24)
        Me.ButTranspOK.TabIndex = 11
        Me.ButTranspOK.Text = "SIM"
        Me.ButTranspOK.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 28)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = "TRANSPARÊNCIA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButTranspNO
        '
        Me.ButTranspNO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButTranspNO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButTranspNO.ForeColor = System.Drawing.Color.Red
        Me.ButTranspNO.Location = New System.Drawing.Point(90, 72)
        Me.ButTranspNO.Name = "ButTranspNO"
        Me.ButTranspNO.Size = New System.Drawing.Size(49, 24)
        Me.ButTranspNO.TabIndex = 227
        Me.ButTranspNO.Text = "NÃO"
        Me.ButTranspNO.UseVisualStyleBackColor = False
        '
        'Atlas_Principais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(952, 608)
        Me.Controls.Add(Me.ButTranspNO)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButTranspOK)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.FECHAR_AN)
        Me.Controls.Add(Me.SHUdorsais)
        Me.Controls.Add(Me.SHUantigo)
        Me.Controls.Add(Me.NASCeFONTE)
        Me.Controls.Add(Me.EXTRA)
        Me.Controls.Add(Me.MO)
        Me.Location = New System.Drawing.Point(100, 80)
        Me.Name = "Atlas_Principais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pontos PRINCIPAIS"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MO As System.Windows.Forms.Button
    Friend WithEvents EXTRA As System.Windows.Forms.Button
    Friend WithEvents NASCeFONTE As System.Windows.Forms.Button
    Friend WithEvents SHUantigo As System.Windows.Forms.Button
    Friend WithEvents SHUdorsais As System.Windows.Forms.Button
    Friend WithEvents FECHAR_AN As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButTranspOK As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButTranspNO As System.Windows.Forms.Button
End Class
