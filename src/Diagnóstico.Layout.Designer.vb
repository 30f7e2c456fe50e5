Partial Class Diagnóstico

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LbPlenitude = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ButPlenitude = New System.Windows.Forms.Button()
        Me.ButSugestão = New System.Windows.Forms.Button()
        Me.ButSair = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LbPlenD = New System.Windows.Forms.Label()
        Me.LbPlenE = New System.Windows.Forms.Label()
        Me.RadButPulCarD = New System.Windows.Forms.RadioButton()
        Me.RadButPulRadD = New System.Windows.Forms.RadioButton()
        Me.RadButPulIgualD = New System.Windows.Forms.RadioButton()
        Me.RadButPulCarE = New System.Windows.Forms.RadioButton()
        Me.RadButPulRadE = New System.Windows.Forms.RadioButton()
        Me.RadButPulIgualE = New System.Windows.Forms.RadioButton()
        Me.LbPulsoD = New System.Windows.Forms.Label()
        Me.LbPulsoE = New System.Windows.Forms.Label()
        Me.ComboBoxMOD = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMOE = New System.Windows.Forms.ComboBox()
        Me.LbMOD1 = New System.Windows.Forms.Label()
        Me.LbMOE1 = New System.Windows.Forms.Label()
        Me.LbMOD2 = New System.Windows.Forms.Label()
        Me.LbMOE2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LbSugD1 = New System.Windows.Forms.Label()
        Me.LbSugE1 = New System.Windows.Forms.Label()
        Me.LbSugD2 = New System.Windows.Forms.Label()
        Me.LbSugE2 = New System.Windows.Forms.Label()
        Me.LbSugD3 = New System.Windows.Forms.Label()
        Me.LbSugE3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ButSugestãoE = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'LbPlenitude
        '
        Me.LbPlenitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbPlenitude.ForeColor = System.Drawing.Color.Indigo
        Me.LbPlenitude.Location = New System.Drawing.Point(104, 8)
        Me.LbPlenitude.Name = "LbPlenitude"
        Me.LbPlenitude.Size = New System.Drawing.Size(123, 24)
        Me.LbPlenitude.TabIndex = 0
        Me.LbPlenitude.Text = "PLENITUDE"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Indigo
        Me.Label1.Location = New System.Drawing.Point(464, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "PULSO"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Indigo
        Me.Label2.Location = New System.Drawing.Point(480, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "MO"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(40, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 56)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "D"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(176, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 56)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "E"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(32, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 56)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "D"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(72, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 56)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "D"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(24, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 56)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "E"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(64, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 56)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "E"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(168, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 56)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "E"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(56, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 56)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "D"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButPlenitude
        '
        Me.ButPlenitude.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButPlenitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButPlenitude.ForeColor = System.Drawing.Color.White
        Me.ButPlenitude.Location = New System.Drawing.Point(88, 200)
        Me.ButPlenitude.Name = "ButPlenitude"
        Me.ButPlenitude.Size = New System.Drawing.Size(88, 32)
        Me.ButPlenitude.TabIndex = 11
        Me.ButPlenitude.Text = "Plenitude"
        Me.ButPlenitude.UseVisualStyleBackColor = False
        '
        'ButSugestão
        '
        Me.ButSugestão.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButSugestão.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButSugestão.Location = New System.Drawing.Point(272, 24)
        Me.ButSugestão.Name = "ButSugestão"
        Me.ButSugestão.Size = New System.Drawing.Size(96, 32)
        Me.ButSugestão.TabIndex = 12
        Me.ButSugestão.Text = "Sugestão"
        Me.ButSugestão.UseVisualStyleBackColor = False
        '
        'ButSair
        '
        Me.ButSair.BackColor = System.Drawing.Color.Goldenrod
        Me.ButSair.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButSair.ForeColor = System.Drawing.Color.Black
        Me.ButSair.Location = New System.Drawing.Point(555, 185)
        Me.ButSair.Name = "ButSair"
        Me.ButSair.Size = New System.Drawing.Size(77, 25)
        Me.ButSair.TabIndex = 13
        Me.ButSair.Text = "SAIR"
        Me.ButSair.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(24, 96)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 14
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(80, 96)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 15
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(128, 136)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 16
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(168, 96)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 17
        Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(224, 96)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 18
        Me.CheckBox5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 16)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "BP15"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(208, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 16)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "BP15"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(72, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 16)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "E25"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(160, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 16)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "E25"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(120, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 16)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "VC5"
        '
        'LbPlenD
        '
        Me.LbPlenD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LbPlenD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbPlenD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbPlenD.Location = New System.Drawing.Point(40, 288)
        Me.LbPlenD.Name = "LbPlenD"
        Me.LbPlenD.Size = New System.Drawing.Size(65, 22)
        Me.LbPlenD.TabIndex = 24
        Me.LbPlenD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbPlenE
        '
        Me.LbPlenE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LbPlenE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbPlenE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbPlenE.Location = New System.Drawing.Point(160, 288)
        Me.LbPlenE.Name = "LbPlenE"
        Me.LbPlenE.Size = New System.Drawing.Size(65, 22)
        Me.LbPlenE.TabIndex = 25
        Me.LbPlenE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadButPulCarD
        '
        Me.RadButPulCarD.AutoSize = True
        Me.RadButPulCarD.Location = New System.Drawing.Point(16, 56)
        Me.RadButPulCarD.Name = "RadButPulCarD"
        Me.RadButPulCarD.Size = New System.Drawing.Size(64, 17)
        Me.RadButPulCarD.TabIndex = 26
        Me.RadButPulCarD.TabStop = True
        Me.RadButPulCarD.Text = "Carótida"
        Me.RadButPulCarD.UseVisualStyleBackColor = True
        '
        'RadButPulRadD
        '
        Me.RadButPulRadD.AutoSize = True
        Me.RadButPulRadD.Location = New System.Drawing.Point(16, 80)
        Me.RadButPulRadD.Name = "RadButPulRadD"
        Me.RadButPulRadD.Size = New System.Drawing.Size(55, 17)
        Me.RadButPulRadD.TabIndex = 27
        Me.RadButPulRadD.TabStop = True
        Me.RadButPulRadD.Text = "Radial"
        Me.RadButPulRadD.UseVisualStyleBackColor = True
        '
        'RadButPulIgualD
        '
        Me.RadButPulIgualD.AutoSize = True
        Me.RadButPulIgualD.Location = New System.Drawing.Point(16, 104)
        Me.RadButPulIgualD.Name = "RadButPulIgualD"
        Me.RadButPulIgualD.Size = New System.Drawing.Size(48, 17)
        Me.RadButPulIgualD.TabIndex = 28
        Me.RadButPulIgualD.TabStop = True
        Me.RadButPulIgualD.Text = "Igual"
        Me.RadButPulIgualD.UseVisualStyleBackColor = True
        '
        'RadButPulCarE
        '
        Me.RadButPulCarE.AutoSize = True
        Me.RadButPulCarE.Location = New System.Drawing.Point(16, 56)
        Me.RadButPulCarE.Name = "RadButPulCarE"
        Me.RadButPulCarE.Size = New System.Drawing.Size(64, 17)
        Me.RadButPulCarE.TabIndex = 29
        Me.RadButPulCarE.TabStop = True
        Me.RadButPulCarE.Text = "Carótida"
        Me.RadButPulCarE.UseVisualStyleBackColor = True
        '
        'RadButPulRadE
        '
        Me.RadButPulRadE.AutoSize = True
        Me.RadButPulRadE.Location = New System.Drawing.Point(16, 80)
        Me.RadButPulRadE.Name = "RadButPulRadE"
        Me.RadButPulRadE.Size = New System.Drawing.Size(55, 17)
        Me.RadButPulRadE.TabIndex = 30
        Me.RadButPulRadE.TabStop = True
        Me.RadButPulRadE.Text = "Radial"
        Me.RadButPulRadE.UseVisualStyleBackColor = True
        '
        'RadButPulIgualE
        '
        Me.RadButPulIgualE.AutoSize = True
        Me.RadButPulIgualE.Location = New System.Drawing.Point(16, 104)
        Me.RadButPulIgualE.Name = "RadButPulIgualE"
        Me.RadButPulIgualE.Size = New System.Drawing.Size(48, 17)
        Me.RadButPulIgualE.TabIndex = 31
        Me.RadButPulIgualE.TabStop = True
        Me.RadButPulIgualE.Text = "Igual"
        Me.RadButPulIgualE.UseVisualStyleBackColor = True
        '
        'LbPulsoD
        '
        Me.LbPulsoD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LbPulsoD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbPulsoD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbPulsoD.Location = New System.Drawing.Point(16, 128)
        Me.LbPulsoD.Name = "LbPulsoD"
        Me.LbPulsoD.Size = New System.Drawing.Size(65, 22)
        Me.LbPulsoD.TabIndex = 32
        Me.LbPulsoD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbPulsoE
        '
        Me.LbPulsoE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LbPulsoE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbPulsoE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbPulsoE.Location = New System.Drawing.Point(16, 128)
        Me.LbPulsoE.Name = "LbPulsoE"
        Me.LbPulsoE.Size = New System.Drawing.Size(65, 22)
        Me.LbPulsoE.TabIndex = 33
        Me.LbPulsoE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxMOD
        '
        Me.ComboBoxMOD.DropDownWidth = 64
        Me.ComboBoxMOD.FormattingEnabled = True
        Me.ComboBoxMOD.Items.AddRange(New Object() {"(none)", "A3", "A5", "A6", "A12", "A16", "A18", "C1", "E22", "F19", "J23", "N17", "N18"})
        Me.ComboBoxMOD.Location = New System.Drawing.Point(56, 64)
        Me.ComboBoxMOD.Name = "ComboBoxMOD"
        Me.ComboBoxMOD.Size = New System.Drawing.Size(66, 21)
        Me.ComboBoxMOD.TabIndex = 34
        '
        'ComboBoxMOE
        '
        Me.ComboBoxMOE.DropDownWidth = 64
        Me.ComboBoxMOE.FormattingEnabled = True
        Me.ComboBoxMOE.Items.AddRange(New Object() {"(none)", "A3", "A5", "A6", "A12", "A16", "A18", "C1", "E22", "F19", "J23", "N17", "N18"})
        Me.ComboBoxMOE.Location = New System.Drawing.Point(56, 64)
        Me.ComboBoxMOE.Name = "ComboBoxMOE"
        Me.ComboBoxMOE.Size = New System.Drawing.Size(66, 21)
        Me.ComboBoxMOE.TabIndex = 35
        '
        'LbMOD1
        '
        Me.LbMOD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LbMOD1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbMOD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbMOD1.Location = New System.Drawing.Point(16, 88)
        Me.LbMOD1.Name = "LbMOD1"
        Me.LbMOD1.Size = New System.Drawing.Size(140, 22)
        Me.LbMOD1.TabIndex = 36
        Me.LbMOD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbMOE1
        '
        Me.LbMOE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LbMOE1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbMOE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbMOE1.Location = New System.Drawing.Point(16, 88)
        Me.LbMOE1.Name = "LbMOE1"
        Me.LbMOE1.Size = New System.Drawing.Size(140, 22)
        Me.LbMOE1.TabIndex = 37
        Me.LbMOE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbMOD2
        '
        Me.LbMOD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LbMOD2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbMOD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbMOD2.Location = New System.Drawing.Point(16, 112)
        Me.LbMOD2.Name = "LbMOD2"
        Me.LbMOD2.Size = New System.Drawing.Size(140, 22)
        Me.LbMOD2.TabIndex = 38
        Me.LbMOD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbMOE2
        '
        Me.LbMOE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LbMOE2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbMOE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbMOE2.Location = New System.Drawing.Point(16, 112)
        Me.LbMOE2.Name = "LbMOE2"
        Me.LbMOE2.Size = New System.Drawing.Size(140, 22)
        Me.LbMOE2.TabIndex = 39
        Me.LbMOE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(472, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 16)
        Me.Label17.TabIndex = 41
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(24, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 16)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "1ª sugestão"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(24, 112)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 16)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "2ª sugestão"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(24, 152)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 16)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "3ª sugestão"
        '
        'LbSugD1
        '
        Me.LbSugD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LbSugD1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbSugD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbSugD1.Location = New System.Drawing.Point(152, 64)
        Me.LbSugD1.Name = "LbSugD1"
        Me.LbSugD1.Size = New System.Drawing.Size(220, 32)
        Me.LbSugD1.TabIndex = 45
        Me.LbSugD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbSugE1
        '
        Me.LbSugE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LbSugE1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbSugE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbSugE1.Location = New System.Drawing.Point(416, 64)
        Me.LbSugE1.Name = "LbSugE1"
        Me.LbSugE1.Size = New System.Drawing.Size(220, 32)
        Me.LbSugE1.TabIndex = 46
        Me.LbSugE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbSugD2
        '
        Me.LbSugD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LbSugD2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbSugD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbSugD2.Location = New System.Drawing.Point(152, 104)
        Me.LbSugD2.Name = "LbSugD2"
        Me.LbSugD2.Size = New System.Drawing.Size(220, 32)
        Me.LbSugD2.TabIndex = 47
        Me.LbSugD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbSugE2
        '
        Me.LbSugE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LbSugE2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbSugE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbSugE2.Location = New System.Drawing.Point(416, 104)
        Me.LbSugE2.Name = "LbSugE2"
        Me.LbSugE2.Size = New System.Drawing.Size(220, 32)
        Me.LbSugE2.TabIndex = 48
        Me.LbSugE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbSugD3
        '
        Me.LbSugD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LbSugD3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbSugD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbSugD3.Location = New System.Drawing.Point(152, 144)
        Me.LbSugD3.Name = "LbSugD3"
        Me.LbSugD3.Size = New System.Drawing.Size(220, 32)
        Me.LbSugD3.TabIndex = 49
        Me.LbSugD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbSugE3
        '
        Me.LbSugE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LbSugE3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbSugE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbSugE3.Location = New System.Drawing.Point(416, 144)
        Me.LbSugE3.Name = "LbSugE3"
        Me.LbSugE3.Size = New System.Drawing.Size(220, 32)
        Me.LbSugE3.TabIndex = 50
        Me.LbSugE3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LbPlenE)
        Me.GroupBox1.Controls.Add(Me.LbPlenD)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.ButPlenitude)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 336)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LbPulsoD)
        Me.GroupBox2.Controls.Add(Me.RadButPulIgualD)
        Me.GroupBox2.Controls.Add(Me.RadButPulRadD)
        Me.GroupBox2.Controls.Add(Me.RadButPulCarD)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(392, 32)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(100, 160)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LbPulsoE)
        Me.GroupBox3.Controls.Add(Me.RadButPulIgualE)
        Me.GroupBox3.Controls.Add(Me.RadButPulRadE)
        Me.GroupBox3.Controls.Add(Me.RadButPulCarE)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(512, 32)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(100, 160)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LbMOD2)
        Me.GroupBox4.Controls.Add(Me.LbMOD1)
        Me.GroupBox4.Controls.Add(Me.ComboBoxMOD)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Location = New System.Drawing.Point(320, 224)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(176, 144)
        Me.GroupBox4.TabIndex = 54
        Me.GroupBox4.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LbMOE2)
        Me.GroupBox5.Controls.Add(Me.LbMOE1)
        Me.GroupBox5.Controls.Add(Me.ComboBoxMOE)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Location = New System.Drawing.Point(512, 224)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(176, 144)
        Me.GroupBox5.TabIndex = 55
        Me.GroupBox5.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.ButSugestãoE)
        Me.GroupBox6.Controls.Add(Me.LbSugE3)
        Me.GroupBox6.Controls.Add(Me.LbSugD3)
        Me.GroupBox6.Controls.Add(Me.LbSugE2)
        Me.GroupBox6.Controls.Add(Me.LbSugD2)
        Me.GroupBox6.Controls.Add(Me.LbSugE1)
        Me.GroupBox6.Controls.Add(Me.LbSugD1)
        Me.GroupBox6.Controls.Add(Me.ButSair)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.ButSugestão)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(24, 384)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(664, 216)
        Me.GroupBox6.TabIndex = 56
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Sugestões de Tratamentos"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(473, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 38)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "E"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Navy
        Me.Label16.Location = New System.Drawing.Point(216, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 38)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "D"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButSugestãoE
        '
        Me.ButSugestãoE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButSugestãoE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButSugestãoE.Location = New System.Drawing.Point(536, 24)
        Me.ButSugestãoE.Name = "ButSugestãoE"
        Me.ButSugestãoE.Size = New System.Drawing.Size(96, 32)
        Me.ButSugestãoE.TabIndex = 51
        Me.ButSugestãoE.Text = "Sugestão"
        Me.ButSugestãoE.UseVisualStyleBackColor = False
        '
        'Diagnóstico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(711, 622)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LbPlenitude)
        Me.Location = New System.Drawing.Point(150, 130)
        Me.Name = "Diagnóstico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Diagnóstico"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
