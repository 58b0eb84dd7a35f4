Partial Public Class frmVerlauDo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cb54b_1 = New System.Windows.Forms.CheckBox
        Me.cb54b_2 = New System.Windows.Forms.CheckBox
        Me.cb54b_4 = New System.Windows.Forms.CheckBox
        Me.cb54b_5 = New System.Windows.Forms.CheckBox
        Me.cb54b_6 = New System.Windows.Forms.CheckBox
        Me.cb54b_7 = New System.Windows.Forms.CheckBox
        Me.cb54b_8 = New System.Windows.Forms.CheckBox
        Me.cb54b_8a = New System.Windows.Forms.CheckBox
        Me.cb54b_9 = New System.Windows.Forms.CheckBox
        Me.cb54b_10 = New System.Windows.Forms.CheckBox
        Me.cb54e_10 = New System.Windows.Forms.CheckBox
        Me.cb54e_9 = New System.Windows.Forms.CheckBox
        Me.cb54e_8a = New System.Windows.Forms.CheckBox
        Me.cb54e_8 = New System.Windows.Forms.CheckBox
        Me.cb54e_7 = New System.Windows.Forms.CheckBox
        Me.cb54e_6 = New System.Windows.Forms.CheckBox
        Me.cb54e_5 = New System.Windows.Forms.CheckBox
        Me.cb54e_4 = New System.Windows.Forms.CheckBox
        Me.cb54e_2 = New System.Windows.Forms.CheckBox
        Me.cb54e_1 = New System.Windows.Forms.CheckBox
        Me.cmd54bsetNE = New System.Windows.Forms.Button
        Me.cmd54esetNE = New System.Windows.Forms.Button
        Me.cmd54bsetE = New System.Windows.Forms.Button
        Me.cmd54esetE = New System.Windows.Forms.Button
        Me.cb55b_6 = New System.Windows.Forms.CheckBox
        Me.cb55b_1 = New System.Windows.Forms.CheckBox
        Me.cb55b_2 = New System.Windows.Forms.CheckBox
        Me.cb55b_3 = New System.Windows.Forms.CheckBox
        Me.cb55b_4 = New System.Windows.Forms.CheckBox
        Me.cb55b_5 = New System.Windows.Forms.CheckBox
        Me.cb55e_5 = New System.Windows.Forms.CheckBox
        Me.cb55e_4 = New System.Windows.Forms.CheckBox
        Me.cb55e_3 = New System.Windows.Forms.CheckBox
        Me.cb55e_2 = New System.Windows.Forms.CheckBox
        Me.cb55e_1 = New System.Windows.Forms.CheckBox
        Me.cb55e_6 = New System.Windows.Forms.CheckBox
        Me.cmd55bsetE = New System.Windows.Forms.Button
        Me.cmd55bsetNE = New System.Windows.Forms.Button
        Me.cmd55esetE = New System.Windows.Forms.Button
        Me.cmd55esetNE = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblNameKlient = New System.Windows.Forms.Label
        Me.cmdSpaltenKopieren_2 = New System.Windows.Forms.Button
        Me.cmdSpaltenKopieren_1 = New System.Windows.Forms.Button
        Me.tb56b = New System.Windows.Forms.TextBox
        Me.tb56e = New System.Windows.Forms.TextBox
        Me.rb56b_keineHaft = New System.Windows.Forms.RadioButton
        Me.rb56e_keineHaft = New System.Windows.Forms.RadioButton
        Me.rb56b_NE = New System.Windows.Forms.RadioButton
        Me.rb56e_NE = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.combo52e = New System.Windows.Forms.ComboBox
        Me.combo49e = New System.Windows.Forms.ComboBox
        Me.combo53e_1 = New System.Windows.Forms.ComboBox
        Me.combo53e = New System.Windows.Forms.ComboBox
        Me.combo51e = New System.Windows.Forms.ComboBox
        Me.combo50e = New System.Windows.Forms.ComboBox
        Me.combo48e = New System.Windows.Forms.ComboBox
        Me.combo47e = New System.Windows.Forms.ComboBox
        Me.combo46e = New System.Windows.Forms.ComboBox
        Me.tb39b_4 = New System.Windows.Forms.TextBox
        Me.tb39b_3 = New System.Windows.Forms.TextBox
        Me.tb39b_2 = New System.Windows.Forms.TextBox
        Me.cb43b_1 = New System.Windows.Forms.CheckBox
        Me.cb43b = New System.Windows.Forms.CheckBox
        Me.cb42b = New System.Windows.Forms.CheckBox
        Me.combo49b = New System.Windows.Forms.ComboBox
        Me.combo44b = New System.Windows.Forms.ComboBox
        Me.combo53b_1 = New System.Windows.Forms.ComboBox
        Me.combo53b = New System.Windows.Forms.ComboBox
        Me.combo52b = New System.Windows.Forms.ComboBox
        Me.combo51b = New System.Windows.Forms.ComboBox
        Me.combo50b = New System.Windows.Forms.ComboBox
        Me.combo48b = New System.Windows.Forms.ComboBox
        Me.combo47b = New System.Windows.Forms.ComboBox
        Me.combo46b = New System.Windows.Forms.ComboBox
        Me.combo41b_1 = New System.Windows.Forms.ComboBox
        Me.combo41b = New System.Windows.Forms.ComboBox
        Me.combo40b = New System.Windows.Forms.ComboBox
        Me.combo39b_1 = New System.Windows.Forms.ComboBox
        Me.combo39b = New System.Windows.Forms.ComboBox
        Me.combo38b = New System.Windows.Forms.ComboBox
        Me.combo37b = New System.Windows.Forms.ComboBox
        Me.lbl39_3 = New System.Windows.Forms.Label
        Me.cb39b_4 = New System.Windows.Forms.CheckBox
        Me.cb39b_3 = New System.Windows.Forms.CheckBox
        Me.cb39b_2 = New System.Windows.Forms.CheckBox
        Me.tb39e_4 = New System.Windows.Forms.TextBox
        Me.tb39e_3 = New System.Windows.Forms.TextBox
        Me.tb39e_2 = New System.Windows.Forms.TextBox
        Me.cb43e_1 = New System.Windows.Forms.CheckBox
        Me.cb43e = New System.Windows.Forms.CheckBox
        Me.cb42e = New System.Windows.Forms.CheckBox
        Me.tb43e_1 = New System.Windows.Forms.TextBox
        Me.tb43e = New System.Windows.Forms.TextBox
        Me.tb42e = New System.Windows.Forms.TextBox
        Me.combo44e = New System.Windows.Forms.ComboBox
        Me.combo41e_1 = New System.Windows.Forms.ComboBox
        Me.combo41e = New System.Windows.Forms.ComboBox
        Me.combo40e = New System.Windows.Forms.ComboBox
        Me.combo39e = New System.Windows.Forms.ComboBox
        Me.combo38e = New System.Windows.Forms.ComboBox
        Me.combo37e = New System.Windows.Forms.ComboBox
        Me.combo39e_1 = New System.Windows.Forms.ComboBox
        Me.cb39e_4 = New System.Windows.Forms.CheckBox
        Me.cb39e_3 = New System.Windows.Forms.CheckBox
        Me.cb39e_2 = New System.Windows.Forms.CheckBox
        Me.tb43b_1 = New System.Windows.Forms.TextBox
        Me.tb43b = New System.Windows.Forms.TextBox
        Me.tb42b = New System.Windows.Forms.TextBox
        Me.lbl44 = New System.Windows.Forms.Label
        Me.lbl53_1 = New System.Windows.Forms.Label
        Me.lbl52 = New System.Windows.Forms.Label
        Me.lbl51 = New System.Windows.Forms.Label
        Me.lbl50 = New System.Windows.Forms.Label
        Me.lbl49 = New System.Windows.Forms.Label
        Me.lbl48 = New System.Windows.Forms.Label
        Me.lbl47 = New System.Windows.Forms.Label
        Me.lbl46 = New System.Windows.Forms.Label
        Me.lbl43_1 = New System.Windows.Forms.Label
        Me.lbl43 = New System.Windows.Forms.Label
        Me.lbl42 = New System.Windows.Forms.Label
        Me.lbl41_1 = New System.Windows.Forms.Label
        Me.lbl41 = New System.Windows.Forms.Label
        Me.lbl40 = New System.Windows.Forms.Label
        Me.lbl39_4 = New System.Windows.Forms.Label
        Me.lbl39_2 = New System.Windows.Forms.Label
        Me.lbl39_1 = New System.Windows.Forms.Label
        Me.lbl39 = New System.Windows.Forms.Label
        Me.lbl38 = New System.Windows.Forms.Label
        Me.lbl37 = New System.Windows.Forms.Label
        Me.lbl53 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblLupe = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Label32.Location = New System.Drawing.Point(164, 321)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(87, 15)
        Me.Label32.TabIndex = 107
        Me.Label32.Text = "Verurteilungen"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Label30.Location = New System.Drawing.Point(139, 6)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(136, 15)
        Me.Label30.TabIndex = 105
        Me.Label30.Text = "Probleme mit der Justiz"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Label34.Location = New System.Drawing.Point(102, 541)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(211, 15)
        Me.Label34.TabIndex = 109
        Me.Label34.Text = "Dauer der Strafhaft/U-Haft in Monaten"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(100, 15, 25)
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(855, 700)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 88
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(50, 50, 100)
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(936, 700)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 89
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.Label16.Location = New System.Drawing.Point(275, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 13)
        Me.Label16.TabIndex = 295
        Me.Label16.Text = "Beginn"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.Label17.Location = New System.Drawing.Point(470, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 13)
        Me.Label17.TabIndex = 296
        Me.Label17.Text = "Aktuell"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.Label18.Location = New System.Drawing.Point(907, 46)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 13)
        Me.Label18.TabIndex = 298
        Me.Label18.Text = "Aktuell"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.Label19.Location = New System.Drawing.Point(667, 46)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 297
        Me.Label19.Text = "Beginn"
        '
        'cb54b_1
        '
        Me.cb54b_1.AutoSize = True
        Me.cb54b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54b_1.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.cb54b_1.Location = New System.Drawing.Point(4, 39)
        Me.cb54b_1.Name = "cb54b_1"
        Me.cb54b_1.Size = New System.Drawing.Size(56, 19)
        Me.cb54b_1.TabIndex = 23
        Me.cb54b_1.Text = "keine"
        Me.cb54b_1.UseVisualStyleBackColor = True
        '
        'cb54b_2
        '
        Me.cb54b_2.AutoSize = True
        Me.cb54b_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54b_2.ForeColor = System.Drawing.Color.White
        Me.cb54b_2.Location = New System.Drawing.Point(4, 60)
        Me.cb54b_2.Name = "cb54b_2"
        Me.cb54b_2.Size = New System.Drawing.Size(136, 34)
        Me.cb54b_2.TabIndex = 24
        Me.cb54b_2.Text = "BtMG § 35/37:" & vbCrLf & "Therapie statt Strafe"
        Me.cb54b_2.UseVisualStyleBackColor = True
        '
        'cb54b_4
        '
        Me.cb54b_4.AutoSize = True
        Me.cb54b_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54b_4.ForeColor = System.Drawing.Color.White
        Me.cb54b_4.Location = New System.Drawing.Point(4, 96)
        Me.cb54b_4.Name = "cb54b_4"
        Me.cb54b_4.Size = New System.Drawing.Size(139, 19)
        Me.cb54b_4.TabIndex = 25
        Me.cb54b_4.Text = "einfache Bewährung"
        Me.cb54b_4.UseVisualStyleBackColor = True
        '
        'cb54b_5
        '
        Me.cb54b_5.AutoSize = True
        Me.cb54b_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54b_5.ForeColor = System.Drawing.Color.White
        Me.cb54b_5.Location = New System.Drawing.Point(4, 117)
        Me.cb54b_5.Name = "cb54b_5"
        Me.cb54b_5.Size = New System.Drawing.Size(146, 34)
        Me.cb54b_5.TabIndex = 26
        Me.cb54b_5.Text = "Bewährung mit" & vbCrLf & "Weisung bzw. Auflage"
        Me.cb54b_5.UseVisualStyleBackColor = True
        '
        'cb54b_6
        '
        Me.cb54b_6.AutoSize = True
        Me.cb54b_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54b_6.ForeColor = System.Drawing.Color.White
        Me.cb54b_6.Location = New System.Drawing.Point(4, 153)
        Me.cb54b_6.Name = "cb54b_6"
        Me.cb54b_6.Size = New System.Drawing.Size(167, 34)
        Me.cb54b_6.TabIndex = 27
        Me.cb54b_6.Text = "laufendes bzw." & vbCrLf & "offenes Gerichtsverfahren"
        Me.cb54b_6.UseVisualStyleBackColor = True
        '
        'cb54b_7
        '
        Me.cb54b_7.AutoSize = True
        Me.cb54b_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54b_7.ForeColor = System.Drawing.Color.White
        Me.cb54b_7.Location = New System.Drawing.Point(4, 189)
        Me.cb54b_7.Name = "cb54b_7"
        Me.cb54b_7.Size = New System.Drawing.Size(74, 19)
        Me.cb54b_7.TabIndex = 28
        Me.cb54b_7.Text = "in U-Haft"
        Me.cb54b_7.UseVisualStyleBackColor = True
        '
        'cb54b_8
        '
        Me.cb54b_8.AutoSize = True
        Me.cb54b_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54b_8.ForeColor = System.Drawing.Color.White
        Me.cb54b_8.Location = New System.Drawing.Point(4, 210)
        Me.cb54b_8.Name = "cb54b_8"
        Me.cb54b_8.Size = New System.Drawing.Size(84, 19)
        Me.cb54b_8.TabIndex = 29
        Me.cb54b_8.Text = "in Strafhaft"
        Me.cb54b_8.UseVisualStyleBackColor = True
        '
        'cb54b_8a
        '
        Me.cb54b_8a.AutoSize = True
        Me.cb54b_8a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54b_8a.ForeColor = System.Drawing.Color.White
        Me.cb54b_8a.Location = New System.Drawing.Point(4, 231)
        Me.cb54b_8a.Name = "cb54b_8a"
        Me.cb54b_8a.Size = New System.Drawing.Size(183, 19)
        Me.cb54b_8a.TabIndex = 30
        Me.cb54b_8a.Text = "in Jugendhaft/Jugend-U-Haft"
        Me.cb54b_8a.UseVisualStyleBackColor = True
        '
        'cb54b_9
        '
        Me.cb54b_9.AutoSize = True
        Me.cb54b_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54b_9.ForeColor = System.Drawing.Color.White
        Me.cb54b_9.Location = New System.Drawing.Point(4, 252)
        Me.cb54b_9.Name = "cb54b_9"
        Me.cb54b_9.Size = New System.Drawing.Size(167, 34)
        Me.cb54b_9.TabIndex = 31
        Me.cb54b_9.Text = "sonstiges (z.B. Führungs-" & vbCrLf & "aufsicht §63/§64 StGB)"
        Me.cb54b_9.UseVisualStyleBackColor = True
        '
        'cb54b_10
        '
        Me.cb54b_10.AutoSize = True
        Me.cb54b_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54b_10.ForeColor = System.Drawing.Color.White
        Me.cb54b_10.Location = New System.Drawing.Point(4, 288)
        Me.cb54b_10.Name = "cb54b_10"
        Me.cb54b_10.Size = New System.Drawing.Size(135, 19)
        Me.cb54b_10.TabIndex = 32
        Me.cb54b_10.Text = "Führerscheinentzug"
        Me.cb54b_10.UseVisualStyleBackColor = True
        '
        'cb54e_10
        '
        Me.cb54e_10.AutoSize = True
        Me.cb54e_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54e_10.ForeColor = System.Drawing.Color.White
        Me.cb54e_10.Location = New System.Drawing.Point(217, 288)
        Me.cb54e_10.Name = "cb54e_10"
        Me.cb54e_10.Size = New System.Drawing.Size(135, 19)
        Me.cb54e_10.TabIndex = 76
        Me.cb54e_10.Text = "Führerscheinentzug"
        Me.cb54e_10.UseVisualStyleBackColor = True
        '
        'cb54e_9
        '
        Me.cb54e_9.AutoSize = True
        Me.cb54e_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54e_9.ForeColor = System.Drawing.Color.White
        Me.cb54e_9.Location = New System.Drawing.Point(216, 252)
        Me.cb54e_9.Name = "cb54e_9"
        Me.cb54e_9.Size = New System.Drawing.Size(167, 34)
        Me.cb54e_9.TabIndex = 75
        Me.cb54e_9.Text = "sonstiges (z.B. Führungs-" & vbCrLf & "aufsicht §63/§64 StGB)"
        Me.cb54e_9.UseVisualStyleBackColor = True
        '
        'cb54e_8a
        '
        Me.cb54e_8a.AutoSize = True
        Me.cb54e_8a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54e_8a.ForeColor = System.Drawing.Color.White
        Me.cb54e_8a.Location = New System.Drawing.Point(216, 235)
        Me.cb54e_8a.Name = "cb54e_8a"
        Me.cb54e_8a.Size = New System.Drawing.Size(183, 19)
        Me.cb54e_8a.TabIndex = 74
        Me.cb54e_8a.Text = "in Jugendhaft/Jugend-U-Haft"
        Me.cb54e_8a.UseVisualStyleBackColor = True
        '
        'cb54e_8
        '
        Me.cb54e_8.AutoSize = True
        Me.cb54e_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54e_8.ForeColor = System.Drawing.Color.White
        Me.cb54e_8.Location = New System.Drawing.Point(216, 210)
        Me.cb54e_8.Name = "cb54e_8"
        Me.cb54e_8.Size = New System.Drawing.Size(84, 19)
        Me.cb54e_8.TabIndex = 73
        Me.cb54e_8.Text = "in Strafhaft"
        Me.cb54e_8.UseVisualStyleBackColor = True
        '
        'cb54e_7
        '
        Me.cb54e_7.AutoSize = True
        Me.cb54e_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54e_7.ForeColor = System.Drawing.Color.White
        Me.cb54e_7.Location = New System.Drawing.Point(216, 189)
        Me.cb54e_7.Name = "cb54e_7"
        Me.cb54e_7.Size = New System.Drawing.Size(74, 19)
        Me.cb54e_7.TabIndex = 72
        Me.cb54e_7.Text = "in U-Haft"
        Me.cb54e_7.UseVisualStyleBackColor = True
        '
        'cb54e_6
        '
        Me.cb54e_6.AutoSize = True
        Me.cb54e_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54e_6.ForeColor = System.Drawing.Color.White
        Me.cb54e_6.Location = New System.Drawing.Point(216, 153)
        Me.cb54e_6.Name = "cb54e_6"
        Me.cb54e_6.Size = New System.Drawing.Size(167, 34)
        Me.cb54e_6.TabIndex = 71
        Me.cb54e_6.Text = "laufendes bzw." & vbCrLf & "offenes Gerichtsverfahren"
        Me.cb54e_6.UseVisualStyleBackColor = True
        '
        'cb54e_5
        '
        Me.cb54e_5.AutoSize = True
        Me.cb54e_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54e_5.ForeColor = System.Drawing.Color.White
        Me.cb54e_5.Location = New System.Drawing.Point(216, 117)
        Me.cb54e_5.Name = "cb54e_5"
        Me.cb54e_5.Size = New System.Drawing.Size(146, 34)
        Me.cb54e_5.TabIndex = 70
        Me.cb54e_5.Text = "Bewährung mit" & vbCrLf & "Weisung bzw. Auflage"
        Me.cb54e_5.UseVisualStyleBackColor = True
        '
        'cb54e_4
        '
        Me.cb54e_4.AutoSize = True
        Me.cb54e_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54e_4.ForeColor = System.Drawing.Color.White
        Me.cb54e_4.Location = New System.Drawing.Point(216, 96)
        Me.cb54e_4.Name = "cb54e_4"
        Me.cb54e_4.Size = New System.Drawing.Size(139, 19)
        Me.cb54e_4.TabIndex = 69
        Me.cb54e_4.Text = "einfache Bewährung"
        Me.cb54e_4.UseVisualStyleBackColor = True
        '
        'cb54e_2
        '
        Me.cb54e_2.AutoSize = True
        Me.cb54e_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54e_2.ForeColor = System.Drawing.Color.White
        Me.cb54e_2.Location = New System.Drawing.Point(216, 60)
        Me.cb54e_2.Name = "cb54e_2"
        Me.cb54e_2.Size = New System.Drawing.Size(136, 34)
        Me.cb54e_2.TabIndex = 68
        Me.cb54e_2.Text = "BtMG § 35/37:" & vbCrLf & "Therapie statt Strafe"
        Me.cb54e_2.UseVisualStyleBackColor = True
        '
        'cb54e_1
        '
        Me.cb54e_1.AutoSize = True
        Me.cb54e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb54e_1.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.cb54e_1.Location = New System.Drawing.Point(216, 39)
        Me.cb54e_1.Name = "cb54e_1"
        Me.cb54e_1.Size = New System.Drawing.Size(56, 19)
        Me.cb54e_1.TabIndex = 67
        Me.cb54e_1.Text = "keine"
        Me.cb54e_1.UseVisualStyleBackColor = True
        '
        'cmd54bsetNE
        '
        Me.cmd54bsetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd54bsetNE.ForeColor = System.Drawing.Color.White
        Me.cmd54bsetNE.Location = New System.Drawing.Point(87, 32)
        Me.cmd54bsetNE.Name = "cmd54bsetNE"
        Me.cmd54bsetNE.Size = New System.Drawing.Size(100, 25)
        Me.cmd54bsetNE.TabIndex = 33
        Me.cmd54bsetNE.Text = "nicht erhoben"
        Me.cmd54bsetNE.UseVisualStyleBackColor = False
        '
        'cmd54esetNE
        '
        Me.cmd54esetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd54esetNE.ForeColor = System.Drawing.Color.White
        Me.cmd54esetNE.Location = New System.Drawing.Point(294, 32)
        Me.cmd54esetNE.Name = "cmd54esetNE"
        Me.cmd54esetNE.Size = New System.Drawing.Size(100, 25)
        Me.cmd54esetNE.TabIndex = 77
        Me.cmd54esetNE.Text = "nicht erhoben"
        Me.cmd54esetNE.UseVisualStyleBackColor = False
        '
        'cmd54bsetE
        '
        Me.cmd54bsetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd54bsetE.ForeColor = System.Drawing.Color.White
        Me.cmd54bsetE.Location = New System.Drawing.Point(4, 32)
        Me.cmd54bsetE.Name = "cmd54bsetE"
        Me.cmd54bsetE.Size = New System.Drawing.Size(189, 275)
        Me.cmd54bsetE.TabIndex = 34
        Me.cmd54bsetE.Text = "nicht erhoben" & vbCrLf & vbCrLf & "(zum Erheben bitte klicken)"
        Me.cmd54bsetE.UseVisualStyleBackColor = False
        '
        'cmd54esetE
        '
        Me.cmd54esetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd54esetE.ForeColor = System.Drawing.Color.White
        Me.cmd54esetE.Location = New System.Drawing.Point(207, 32)
        Me.cmd54esetE.Name = "cmd54esetE"
        Me.cmd54esetE.Size = New System.Drawing.Size(189, 275)
        Me.cmd54esetE.TabIndex = 78
        Me.cmd54esetE.Text = "nicht erhoben" & vbCrLf & vbCrLf & "(zum Erheben bitte klicken)"
        Me.cmd54esetE.UseVisualStyleBackColor = False
        '
        'cb55b_6
        '
        Me.cb55b_6.AutoSize = True
        Me.cb55b_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55b_6.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.cb55b_6.Location = New System.Drawing.Point(4, 354)
        Me.cb55b_6.Name = "cb55b_6"
        Me.cb55b_6.Size = New System.Drawing.Size(56, 19)
        Me.cb55b_6.TabIndex = 35
        Me.cb55b_6.Text = "keine"
        Me.cb55b_6.UseVisualStyleBackColor = True
        '
        'cb55b_1
        '
        Me.cb55b_1.AutoSize = True
        Me.cb55b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55b_1.ForeColor = System.Drawing.Color.White
        Me.cb55b_1.Location = New System.Drawing.Point(4, 381)
        Me.cb55b_1.Name = "cb55b_1"
        Me.cb55b_1.Size = New System.Drawing.Size(182, 19)
        Me.cb55b_1.TabIndex = 36
        Me.cb55b_1.Text = "BTM-Delikte (Handel, Besitz)"
        Me.cb55b_1.UseVisualStyleBackColor = True
        '
        'cb55b_2
        '
        Me.cb55b_2.AutoSize = True
        Me.cb55b_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55b_2.ForeColor = System.Drawing.Color.White
        Me.cb55b_2.Location = New System.Drawing.Point(4, 408)
        Me.cb55b_2.Name = "cb55b_2"
        Me.cb55b_2.Size = New System.Drawing.Size(132, 19)
        Me.cb55b_2.TabIndex = 37
        Me.cb55b_2.Text = "Körperverletzungen"
        Me.cb55b_2.UseVisualStyleBackColor = True
        '
        'cb55b_3
        '
        Me.cb55b_3.AutoSize = True
        Me.cb55b_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55b_3.ForeColor = System.Drawing.Color.White
        Me.cb55b_3.Location = New System.Drawing.Point(4, 434)
        Me.cb55b_3.Name = "cb55b_3"
        Me.cb55b_3.Size = New System.Drawing.Size(106, 19)
        Me.cb55b_3.TabIndex = 38
        Me.cb55b_3.Text = "andere Delikte"
        Me.cb55b_3.UseVisualStyleBackColor = True
        '
        'cb55b_4
        '
        Me.cb55b_4.AutoSize = True
        Me.cb55b_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55b_4.ForeColor = System.Drawing.Color.White
        Me.cb55b_4.Location = New System.Drawing.Point(4, 461)
        Me.cb55b_4.Name = "cb55b_4"
        Me.cb55b_4.Size = New System.Drawing.Size(149, 34)
        Me.cb55b_4.TabIndex = 39
        Me.cb55b_4.Text = "Alkohol-/ oder Drogen-" & vbCrLf & "einfluß am Steuer"
        Me.cb55b_4.UseVisualStyleBackColor = True
        '
        'cb55b_5
        '
        Me.cb55b_5.AutoSize = True
        Me.cb55b_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55b_5.ForeColor = System.Drawing.Color.White
        Me.cb55b_5.Location = New System.Drawing.Point(4, 501)
        Me.cb55b_5.Name = "cb55b_5"
        Me.cb55b_5.Size = New System.Drawing.Size(162, 19)
        Me.cb55b_5.TabIndex = 40
        Me.cb55b_5.Text = "Beschaffungskriminalität"
        Me.cb55b_5.UseVisualStyleBackColor = True
        '
        'cb55e_5
        '
        Me.cb55e_5.AutoSize = True
        Me.cb55e_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55e_5.ForeColor = System.Drawing.Color.White
        Me.cb55e_5.Location = New System.Drawing.Point(216, 501)
        Me.cb55e_5.Name = "cb55e_5"
        Me.cb55e_5.Size = New System.Drawing.Size(162, 19)
        Me.cb55e_5.TabIndex = 84
        Me.cb55e_5.Text = "Beschaffungskriminalität"
        Me.cb55e_5.UseVisualStyleBackColor = True
        '
        'cb55e_4
        '
        Me.cb55e_4.AutoSize = True
        Me.cb55e_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55e_4.ForeColor = System.Drawing.Color.White
        Me.cb55e_4.Location = New System.Drawing.Point(216, 461)
        Me.cb55e_4.Name = "cb55e_4"
        Me.cb55e_4.Size = New System.Drawing.Size(149, 34)
        Me.cb55e_4.TabIndex = 83
        Me.cb55e_4.Text = "Alkohol-/ oder Drogen-" & vbCrLf & "einfluß am Steuer"
        Me.cb55e_4.UseVisualStyleBackColor = True
        '
        'cb55e_3
        '
        Me.cb55e_3.AutoSize = True
        Me.cb55e_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55e_3.ForeColor = System.Drawing.Color.White
        Me.cb55e_3.Location = New System.Drawing.Point(216, 434)
        Me.cb55e_3.Name = "cb55e_3"
        Me.cb55e_3.Size = New System.Drawing.Size(106, 19)
        Me.cb55e_3.TabIndex = 82
        Me.cb55e_3.Text = "andere Delikte"
        Me.cb55e_3.UseVisualStyleBackColor = True
        '
        'cb55e_2
        '
        Me.cb55e_2.AutoSize = True
        Me.cb55e_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55e_2.ForeColor = System.Drawing.Color.White
        Me.cb55e_2.Location = New System.Drawing.Point(216, 408)
        Me.cb55e_2.Name = "cb55e_2"
        Me.cb55e_2.Size = New System.Drawing.Size(132, 19)
        Me.cb55e_2.TabIndex = 81
        Me.cb55e_2.Text = "Körperverletzungen"
        Me.cb55e_2.UseVisualStyleBackColor = True
        '
        'cb55e_1
        '
        Me.cb55e_1.AutoSize = True
        Me.cb55e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55e_1.ForeColor = System.Drawing.Color.White
        Me.cb55e_1.Location = New System.Drawing.Point(216, 381)
        Me.cb55e_1.Name = "cb55e_1"
        Me.cb55e_1.Size = New System.Drawing.Size(182, 19)
        Me.cb55e_1.TabIndex = 80
        Me.cb55e_1.Text = "BTM-Delikte (Handel, Besitz)"
        Me.cb55e_1.UseVisualStyleBackColor = True
        '
        'cb55e_6
        '
        Me.cb55e_6.AutoSize = True
        Me.cb55e_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb55e_6.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.cb55e_6.Location = New System.Drawing.Point(216, 354)
        Me.cb55e_6.Name = "cb55e_6"
        Me.cb55e_6.Size = New System.Drawing.Size(56, 19)
        Me.cb55e_6.TabIndex = 79
        Me.cb55e_6.Text = "keine"
        Me.cb55e_6.UseVisualStyleBackColor = True
        '
        'cmd55bsetE
        '
        Me.cmd55bsetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd55bsetE.ForeColor = System.Drawing.Color.White
        Me.cmd55bsetE.Location = New System.Drawing.Point(4, 345)
        Me.cmd55bsetE.Name = "cmd55bsetE"
        Me.cmd55bsetE.Size = New System.Drawing.Size(189, 174)
        Me.cmd55bsetE.TabIndex = 42
        Me.cmd55bsetE.Text = "nicht erhoben" & vbCrLf & vbCrLf & "(zum Erheben bitte klicken)"
        Me.cmd55bsetE.UseVisualStyleBackColor = False
        '
        'cmd55bsetNE
        '
        Me.cmd55bsetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd55bsetNE.ForeColor = System.Drawing.Color.White
        Me.cmd55bsetNE.Location = New System.Drawing.Point(86, 345)
        Me.cmd55bsetNE.Name = "cmd55bsetNE"
        Me.cmd55bsetNE.Size = New System.Drawing.Size(100, 25)
        Me.cmd55bsetNE.TabIndex = 41
        Me.cmd55bsetNE.Text = "nicht erhoben"
        Me.cmd55bsetNE.UseVisualStyleBackColor = False
        '
        'cmd55esetE
        '
        Me.cmd55esetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd55esetE.ForeColor = System.Drawing.Color.White
        Me.cmd55esetE.Location = New System.Drawing.Point(204, 345)
        Me.cmd55esetE.Name = "cmd55esetE"
        Me.cmd55esetE.Size = New System.Drawing.Size(189, 174)
        Me.cmd55esetE.TabIndex = 86
        Me.cmd55esetE.Text = "nicht erhoben" & vbCrLf & vbCrLf & "(zum Erheben bitte klicken)"
        Me.cmd55esetE.UseVisualStyleBackColor = False
        '
        'cmd55esetNE
        '
        Me.cmd55esetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd55esetNE.ForeColor = System.Drawing.Color.White
        Me.cmd55esetNE.Location = New System.Drawing.Point(289, 345)
        Me.cmd55esetNE.Name = "cmd55esetNE"
        Me.cmd55esetNE.Size = New System.Drawing.Size(100, 25)
        Me.cmd55esetNE.TabIndex = 85
        Me.cmd55esetNE.Text = "nicht erhoben"
        Me.cmd55esetNE.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.Label21.Location = New System.Drawing.Point(828, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(183, 24)
        Me.Label21.TabIndex = 369
        Me.Label21.Text = "Verlaudo Biographie"
        '
        'lblNameKlient
        '
        Me.lblNameKlient.AutoSize = True
        Me.lblNameKlient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameKlient.ForeColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.lblNameKlient.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNameKlient.Location = New System.Drawing.Point(14, 9)
        Me.lblNameKlient.Name = "lblNameKlient"
        Me.lblNameKlient.Size = New System.Drawing.Size(0, 15)
        Me.lblNameKlient.TabIndex = 370
        '
        'cmdSpaltenKopieren_2
        '
        Me.cmdSpaltenKopieren_2.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.cmdSpaltenKopieren_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSpaltenKopieren_2.Location = New System.Drawing.Point(760, 40)
        Me.cmdSpaltenKopieren_2.Name = "cmdSpaltenKopieren_2"
        Me.cmdSpaltenKopieren_2.Size = New System.Drawing.Size(118, 23)
        Me.cmdSpaltenKopieren_2.TabIndex = 373
        Me.cmdSpaltenKopieren_2.Text = "Spalte kopieren =>"
        Me.cmdSpaltenKopieren_2.UseVisualStyleBackColor = False
        '
        'cmdSpaltenKopieren_1
        '
        Me.cmdSpaltenKopieren_1.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.cmdSpaltenKopieren_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSpaltenKopieren_1.Location = New System.Drawing.Point(343, 10)
        Me.cmdSpaltenKopieren_1.Name = "cmdSpaltenKopieren_1"
        Me.cmdSpaltenKopieren_1.Size = New System.Drawing.Size(119, 23)
        Me.cmdSpaltenKopieren_1.TabIndex = 387
        Me.cmdSpaltenKopieren_1.Text = "Spalte kopieren =>"
        Me.cmdSpaltenKopieren_1.UseVisualStyleBackColor = False
        '
        'tb56b
        '
        Me.tb56b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb56b.ForeColor = System.Drawing.Color.Black
        Me.tb56b.Location = New System.Drawing.Point(9, 11)
        Me.tb56b.Name = "tb56b"
        Me.tb56b.Size = New System.Drawing.Size(48, 21)
        Me.tb56b.TabIndex = 388
        Me.tb56b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb56e
        '
        Me.tb56e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb56e.ForeColor = System.Drawing.Color.Black
        Me.tb56e.Location = New System.Drawing.Point(11, 11)
        Me.tb56e.Name = "tb56e"
        Me.tb56e.Size = New System.Drawing.Size(48, 21)
        Me.tb56e.TabIndex = 389
        Me.tb56e.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rb56b_keineHaft
        '
        Me.rb56b_keineHaft.AutoSize = True
        Me.rb56b_keineHaft.Location = New System.Drawing.Point(66, 3)
        Me.rb56b_keineHaft.Name = "rb56b_keineHaft"
        Me.rb56b_keineHaft.Size = New System.Drawing.Size(118, 19)
        Me.rb56b_keineHaft.TabIndex = 390
        Me.rb56b_keineHaft.TabStop = True
        Me.rb56b_keineHaft.Text = "keine Haft bisher"
        Me.rb56b_keineHaft.UseVisualStyleBackColor = True
        '
        'rb56e_keineHaft
        '
        Me.rb56e_keineHaft.AutoSize = True
        Me.rb56e_keineHaft.Location = New System.Drawing.Point(67, 3)
        Me.rb56e_keineHaft.Name = "rb56e_keineHaft"
        Me.rb56e_keineHaft.Size = New System.Drawing.Size(118, 19)
        Me.rb56e_keineHaft.TabIndex = 391
        Me.rb56e_keineHaft.TabStop = True
        Me.rb56e_keineHaft.Text = "keine Haft bisher"
        Me.rb56e_keineHaft.UseVisualStyleBackColor = True
        '
        'rb56b_NE
        '
        Me.rb56b_NE.AutoSize = True
        Me.rb56b_NE.Location = New System.Drawing.Point(66, 24)
        Me.rb56b_NE.Name = "rb56b_NE"
        Me.rb56b_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb56b_NE.TabIndex = 392
        Me.rb56b_NE.TabStop = True
        Me.rb56b_NE.Text = "nicht erhoben"
        Me.rb56b_NE.UseVisualStyleBackColor = True
        '
        'rb56e_NE
        '
        Me.rb56e_NE.AutoSize = True
        Me.rb56e_NE.Location = New System.Drawing.Point(67, 23)
        Me.rb56e_NE.Name = "rb56e_NE"
        Me.rb56e_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb56e_NE.TabIndex = 393
        Me.rb56e_NE.TabStop = True
        Me.rb56e_NE.Text = "nicht erhoben"
        Me.rb56e_NE.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.tb56b)
        Me.Panel1.Controls.Add(Me.rb56b_keineHaft)
        Me.Panel1.Controls.Add(Me.rb56b_NE)
        Me.Panel1.Location = New System.Drawing.Point(4, 570)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(189, 43)
        Me.Panel1.TabIndex = 394
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.tb56e)
        Me.Panel2.Controls.Add(Me.rb56e_keineHaft)
        Me.Panel2.Controls.Add(Me.rb56e_NE)
        Me.Panel2.Location = New System.Drawing.Point(204, 570)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(190, 43)
        Me.Panel2.TabIndex = 395
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.cmd55bsetE)
        Me.Panel4.Controls.Add(Me.cmd55esetE)
        Me.Panel4.Controls.Add(Me.cmd54bsetE)
        Me.Panel4.Controls.Add(Me.cmd54esetE)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.cmd55esetNE)
        Me.Panel4.Controls.Add(Me.cmd55bsetNE)
        Me.Panel4.Controls.Add(Me.cmd54esetNE)
        Me.Panel4.Controls.Add(Me.cb55e_5)
        Me.Panel4.Controls.Add(Me.cb55e_4)
        Me.Panel4.Controls.Add(Me.cb55e_3)
        Me.Panel4.Controls.Add(Me.cb55e_2)
        Me.Panel4.Controls.Add(Me.cb55e_1)
        Me.Panel4.Controls.Add(Me.cb55e_6)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.cb55b_5)
        Me.Panel4.Controls.Add(Me.cb55b_4)
        Me.Panel4.Controls.Add(Me.cb55b_3)
        Me.Panel4.Controls.Add(Me.cb55b_2)
        Me.Panel4.Controls.Add(Me.cb55b_1)
        Me.Panel4.Controls.Add(Me.cb55b_6)
        Me.Panel4.Controls.Add(Me.cmd54bsetNE)
        Me.Panel4.Controls.Add(Me.cb54e_10)
        Me.Panel4.Controls.Add(Me.cb54e_9)
        Me.Panel4.Controls.Add(Me.cb54e_8)
        Me.Panel4.Controls.Add(Me.cb54e_7)
        Me.Panel4.Controls.Add(Me.cb54e_6)
        Me.Panel4.Controls.Add(Me.cb54e_5)
        Me.Panel4.Controls.Add(Me.cb54e_4)
        Me.Panel4.Controls.Add(Me.cb54e_2)
        Me.Panel4.Controls.Add(Me.cb54e_1)
        Me.Panel4.Controls.Add(Me.cb54b_10)
        Me.Panel4.Controls.Add(Me.cb54b_9)
        Me.Panel4.Controls.Add(Me.cb54b_8a)
        Me.Panel4.Controls.Add(Me.cb54b_8)
        Me.Panel4.Controls.Add(Me.cb54b_7)
        Me.Panel4.Controls.Add(Me.cb54b_6)
        Me.Panel4.Controls.Add(Me.cb54b_5)
        Me.Panel4.Controls.Add(Me.cb54b_4)
        Me.Panel4.Controls.Add(Me.cb54b_2)
        Me.Panel4.Controls.Add(Me.cb54b_1)
        Me.Panel4.Controls.Add(Me.Label34)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.cb54e_8a)
        Me.Panel4.Location = New System.Drawing.Point(613, 69)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(398, 624)
        Me.Panel4.TabIndex = 397
        '
        'combo52e
        '
        Me.combo52e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo52e.DropDownWidth = 190
        Me.combo52e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo52e.ForeColor = System.Drawing.Color.Black
        Me.combo52e.FormattingEnabled = True
        Me.combo52e.Location = New System.Drawing.Point(397, 603)
        Me.combo52e.MaxDropDownItems = 16
        Me.combo52e.Name = "combo52e"
        Me.combo52e.Size = New System.Drawing.Size(190, 23)
        Me.combo52e.TabIndex = 442
        '
        'combo49e
        '
        Me.combo49e.DropDownWidth = 190
        Me.combo49e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo49e.ForeColor = System.Drawing.Color.Black
        Me.combo49e.FormattingEnabled = True
        Me.combo49e.Location = New System.Drawing.Point(397, 517)
        Me.combo49e.MaxDropDownItems = 16
        Me.combo49e.Name = "combo49e"
        Me.combo49e.Size = New System.Drawing.Size(190, 23)
        Me.combo49e.TabIndex = 439
        '
        'combo53e_1
        '
        Me.combo53e_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo53e_1.DropDownWidth = 350
        Me.combo53e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo53e_1.ForeColor = System.Drawing.Color.Black
        Me.combo53e_1.FormattingEnabled = True
        Me.combo53e_1.Location = New System.Drawing.Point(397, 659)
        Me.combo53e_1.MaxDropDownItems = 16
        Me.combo53e_1.Name = "combo53e_1"
        Me.combo53e_1.Size = New System.Drawing.Size(190, 23)
        Me.combo53e_1.TabIndex = 444
        '
        'combo53e
        '
        Me.combo53e.DropDownWidth = 250
        Me.combo53e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo53e.ForeColor = System.Drawing.Color.Black
        Me.combo53e.FormattingEnabled = True
        Me.combo53e.Location = New System.Drawing.Point(397, 630)
        Me.combo53e.MaxDropDownItems = 16
        Me.combo53e.Name = "combo53e"
        Me.combo53e.Size = New System.Drawing.Size(190, 23)
        Me.combo53e.TabIndex = 443
        '
        'combo51e
        '
        Me.combo51e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo51e.DropDownWidth = 190
        Me.combo51e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo51e.ForeColor = System.Drawing.Color.Black
        Me.combo51e.FormattingEnabled = True
        Me.combo51e.Location = New System.Drawing.Point(397, 574)
        Me.combo51e.MaxDropDownItems = 16
        Me.combo51e.Name = "combo51e"
        Me.combo51e.Size = New System.Drawing.Size(190, 23)
        Me.combo51e.TabIndex = 441
        '
        'combo50e
        '
        Me.combo50e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo50e.DropDownWidth = 350
        Me.combo50e.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo50e.ForeColor = System.Drawing.Color.Black
        Me.combo50e.FormattingEnabled = True
        Me.combo50e.Location = New System.Drawing.Point(397, 546)
        Me.combo50e.MaxDropDownItems = 16
        Me.combo50e.Name = "combo50e"
        Me.combo50e.Size = New System.Drawing.Size(190, 22)
        Me.combo50e.TabIndex = 440
        '
        'combo48e
        '
        Me.combo48e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo48e.DropDownWidth = 350
        Me.combo48e.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo48e.ForeColor = System.Drawing.Color.Black
        Me.combo48e.FormattingEnabled = True
        Me.combo48e.Location = New System.Drawing.Point(397, 489)
        Me.combo48e.MaxDropDownItems = 16
        Me.combo48e.Name = "combo48e"
        Me.combo48e.Size = New System.Drawing.Size(190, 22)
        Me.combo48e.TabIndex = 438
        '
        'combo47e
        '
        Me.combo47e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo47e.DropDownWidth = 190
        Me.combo47e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo47e.ForeColor = System.Drawing.Color.Black
        Me.combo47e.FormattingEnabled = True
        Me.combo47e.Location = New System.Drawing.Point(397, 460)
        Me.combo47e.MaxDropDownItems = 16
        Me.combo47e.Name = "combo47e"
        Me.combo47e.Size = New System.Drawing.Size(190, 23)
        Me.combo47e.TabIndex = 437
        '
        'combo46e
        '
        Me.combo46e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo46e.DropDownWidth = 350
        Me.combo46e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo46e.ForeColor = System.Drawing.Color.Black
        Me.combo46e.FormattingEnabled = True
        Me.combo46e.Location = New System.Drawing.Point(397, 431)
        Me.combo46e.MaxDropDownItems = 16
        Me.combo46e.Name = "combo46e"
        Me.combo46e.Size = New System.Drawing.Size(190, 23)
        Me.combo46e.TabIndex = 436
        '
        'tb39b_4
        '
        Me.tb39b_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb39b_4.ForeColor = System.Drawing.Color.Black
        Me.tb39b_4.Location = New System.Drawing.Point(329, 183)
        Me.tb39b_4.Name = "tb39b_4"
        Me.tb39b_4.Size = New System.Drawing.Size(48, 21)
        Me.tb39b_4.TabIndex = 469
        Me.tb39b_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb39b_3
        '
        Me.tb39b_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb39b_3.ForeColor = System.Drawing.Color.Black
        Me.tb39b_3.Location = New System.Drawing.Point(329, 156)
        Me.tb39b_3.Name = "tb39b_3"
        Me.tb39b_3.Size = New System.Drawing.Size(48, 21)
        Me.tb39b_3.TabIndex = 468
        Me.tb39b_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb39b_2
        '
        Me.tb39b_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb39b_2.ForeColor = System.Drawing.Color.Black
        Me.tb39b_2.Location = New System.Drawing.Point(329, 129)
        Me.tb39b_2.Name = "tb39b_2"
        Me.tb39b_2.Size = New System.Drawing.Size(48, 21)
        Me.tb39b_2.TabIndex = 467
        Me.tb39b_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cb43b_1
        '
        Me.cb43b_1.AutoSize = True
        Me.cb43b_1.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb43b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb43b_1.ForeColor = System.Drawing.Color.White
        Me.cb43b_1.Location = New System.Drawing.Point(295, 361)
        Me.cb43b_1.Name = "cb43b_1"
        Me.cb43b_1.Size = New System.Drawing.Size(60, 19)
        Me.cb43b_1.TabIndex = 423
        Me.cb43b_1.Text = "n. erh."
        Me.cb43b_1.UseVisualStyleBackColor = False
        '
        'cb43b
        '
        Me.cb43b.AutoSize = True
        Me.cb43b.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb43b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb43b.ForeColor = System.Drawing.Color.White
        Me.cb43b.Location = New System.Drawing.Point(295, 334)
        Me.cb43b.Name = "cb43b"
        Me.cb43b.Size = New System.Drawing.Size(60, 19)
        Me.cb43b.TabIndex = 421
        Me.cb43b.Text = "n. erh."
        Me.cb43b.UseVisualStyleBackColor = False
        '
        'cb42b
        '
        Me.cb42b.AutoSize = True
        Me.cb42b.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb42b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb42b.ForeColor = System.Drawing.Color.White
        Me.cb42b.Location = New System.Drawing.Point(295, 307)
        Me.cb42b.Name = "cb42b"
        Me.cb42b.Size = New System.Drawing.Size(60, 19)
        Me.cb42b.TabIndex = 417
        Me.cb42b.Text = "n. erh."
        Me.cb42b.UseVisualStyleBackColor = False
        '
        'combo49b
        '
        Me.combo49b.DropDownWidth = 190
        Me.combo49b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo49b.ForeColor = System.Drawing.Color.Black
        Me.combo49b.FormattingEnabled = True
        Me.combo49b.Location = New System.Drawing.Point(198, 517)
        Me.combo49b.MaxDropDownItems = 16
        Me.combo49b.Name = "combo49b"
        Me.combo49b.Size = New System.Drawing.Size(190, 23)
        Me.combo49b.TabIndex = 413
        '
        'combo44b
        '
        Me.combo44b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo44b.DropDownWidth = 190
        Me.combo44b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo44b.ForeColor = System.Drawing.Color.Black
        Me.combo44b.FormattingEnabled = True
        Me.combo44b.Location = New System.Drawing.Point(198, 391)
        Me.combo44b.MaxDropDownItems = 16
        Me.combo44b.Name = "combo44b"
        Me.combo44b.Size = New System.Drawing.Size(190, 23)
        Me.combo44b.TabIndex = 409
        '
        'combo53b_1
        '
        Me.combo53b_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo53b_1.DropDownWidth = 350
        Me.combo53b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo53b_1.ForeColor = System.Drawing.Color.Black
        Me.combo53b_1.FormattingEnabled = True
        Me.combo53b_1.Location = New System.Drawing.Point(198, 659)
        Me.combo53b_1.MaxDropDownItems = 16
        Me.combo53b_1.Name = "combo53b_1"
        Me.combo53b_1.Size = New System.Drawing.Size(190, 23)
        Me.combo53b_1.TabIndex = 419
        '
        'combo53b
        '
        Me.combo53b.DropDownWidth = 250
        Me.combo53b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo53b.ForeColor = System.Drawing.Color.Black
        Me.combo53b.FormattingEnabled = True
        Me.combo53b.Location = New System.Drawing.Point(198, 630)
        Me.combo53b.MaxDropDownItems = 16
        Me.combo53b.Name = "combo53b"
        Me.combo53b.Size = New System.Drawing.Size(190, 23)
        Me.combo53b.TabIndex = 418
        '
        'combo52b
        '
        Me.combo52b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo52b.DropDownWidth = 190
        Me.combo52b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo52b.ForeColor = System.Drawing.Color.Black
        Me.combo52b.FormattingEnabled = True
        Me.combo52b.Location = New System.Drawing.Point(198, 603)
        Me.combo52b.MaxDropDownItems = 16
        Me.combo52b.Name = "combo52b"
        Me.combo52b.Size = New System.Drawing.Size(190, 23)
        Me.combo52b.TabIndex = 416
        '
        'combo51b
        '
        Me.combo51b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo51b.DropDownWidth = 190
        Me.combo51b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo51b.ForeColor = System.Drawing.Color.Black
        Me.combo51b.FormattingEnabled = True
        Me.combo51b.Location = New System.Drawing.Point(198, 574)
        Me.combo51b.MaxDropDownItems = 16
        Me.combo51b.Name = "combo51b"
        Me.combo51b.Size = New System.Drawing.Size(190, 23)
        Me.combo51b.TabIndex = 415
        '
        'combo50b
        '
        Me.combo50b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo50b.DropDownWidth = 350
        Me.combo50b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo50b.ForeColor = System.Drawing.Color.Black
        Me.combo50b.FormattingEnabled = True
        Me.combo50b.Location = New System.Drawing.Point(198, 546)
        Me.combo50b.MaxDropDownItems = 16
        Me.combo50b.Name = "combo50b"
        Me.combo50b.Size = New System.Drawing.Size(190, 22)
        Me.combo50b.TabIndex = 414
        '
        'combo48b
        '
        Me.combo48b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo48b.DropDownWidth = 350
        Me.combo48b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo48b.ForeColor = System.Drawing.Color.Black
        Me.combo48b.FormattingEnabled = True
        Me.combo48b.Location = New System.Drawing.Point(198, 489)
        Me.combo48b.MaxDropDownItems = 16
        Me.combo48b.Name = "combo48b"
        Me.combo48b.Size = New System.Drawing.Size(190, 22)
        Me.combo48b.TabIndex = 412
        '
        'combo47b
        '
        Me.combo47b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo47b.DropDownWidth = 190
        Me.combo47b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo47b.ForeColor = System.Drawing.Color.Black
        Me.combo47b.FormattingEnabled = True
        Me.combo47b.Location = New System.Drawing.Point(198, 460)
        Me.combo47b.MaxDropDownItems = 16
        Me.combo47b.Name = "combo47b"
        Me.combo47b.Size = New System.Drawing.Size(190, 23)
        Me.combo47b.TabIndex = 411
        '
        'combo46b
        '
        Me.combo46b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo46b.DropDownWidth = 350
        Me.combo46b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo46b.ForeColor = System.Drawing.Color.Black
        Me.combo46b.FormattingEnabled = True
        Me.combo46b.Location = New System.Drawing.Point(198, 431)
        Me.combo46b.MaxDropDownItems = 16
        Me.combo46b.Name = "combo46b"
        Me.combo46b.Size = New System.Drawing.Size(190, 23)
        Me.combo46b.TabIndex = 410
        '
        'combo41b_1
        '
        Me.combo41b_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo41b_1.DropDownWidth = 190
        Me.combo41b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo41b_1.ForeColor = System.Drawing.Color.Black
        Me.combo41b_1.FormattingEnabled = True
        Me.combo41b_1.Location = New System.Drawing.Point(198, 271)
        Me.combo41b_1.MaxDropDownItems = 16
        Me.combo41b_1.Name = "combo41b_1"
        Me.combo41b_1.Size = New System.Drawing.Size(190, 23)
        Me.combo41b_1.TabIndex = 405
        '
        'combo41b
        '
        Me.combo41b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo41b.DropDownWidth = 350
        Me.combo41b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo41b.ForeColor = System.Drawing.Color.Black
        Me.combo41b.FormattingEnabled = True
        Me.combo41b.Location = New System.Drawing.Point(198, 244)
        Me.combo41b.MaxDropDownItems = 16
        Me.combo41b.Name = "combo41b"
        Me.combo41b.Size = New System.Drawing.Size(190, 22)
        Me.combo41b.TabIndex = 404
        '
        'combo40b
        '
        Me.combo40b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo40b.DropDownWidth = 190
        Me.combo40b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo40b.ForeColor = System.Drawing.Color.Black
        Me.combo40b.FormattingEnabled = True
        Me.combo40b.Location = New System.Drawing.Point(198, 215)
        Me.combo40b.MaxDropDownItems = 16
        Me.combo40b.Name = "combo40b"
        Me.combo40b.Size = New System.Drawing.Size(190, 23)
        Me.combo40b.TabIndex = 403
        '
        'combo39b_1
        '
        Me.combo39b_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo39b_1.DropDownWidth = 190
        Me.combo39b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo39b_1.ForeColor = System.Drawing.Color.Black
        Me.combo39b_1.FormattingEnabled = True
        Me.combo39b_1.Location = New System.Drawing.Point(198, 93)
        Me.combo39b_1.MaxDropDownItems = 16
        Me.combo39b_1.Name = "combo39b_1"
        Me.combo39b_1.Size = New System.Drawing.Size(190, 23)
        Me.combo39b_1.TabIndex = 402
        '
        'combo39b
        '
        Me.combo39b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo39b.DropDownWidth = 190
        Me.combo39b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo39b.ForeColor = System.Drawing.Color.Black
        Me.combo39b.FormattingEnabled = True
        Me.combo39b.Location = New System.Drawing.Point(198, 62)
        Me.combo39b.MaxDropDownItems = 16
        Me.combo39b.Name = "combo39b"
        Me.combo39b.Size = New System.Drawing.Size(190, 23)
        Me.combo39b.TabIndex = 401
        '
        'combo38b
        '
        Me.combo38b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo38b.DropDownWidth = 220
        Me.combo38b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo38b.ForeColor = System.Drawing.Color.Black
        Me.combo38b.FormattingEnabled = True
        Me.combo38b.Location = New System.Drawing.Point(198, 33)
        Me.combo38b.MaxDropDownItems = 16
        Me.combo38b.Name = "combo38b"
        Me.combo38b.Size = New System.Drawing.Size(190, 23)
        Me.combo38b.TabIndex = 400
        '
        'combo37b
        '
        Me.combo37b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo37b.DropDownWidth = 190
        Me.combo37b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo37b.ForeColor = System.Drawing.Color.Black
        Me.combo37b.FormattingEnabled = True
        Me.combo37b.Location = New System.Drawing.Point(198, 4)
        Me.combo37b.MaxDropDownItems = 16
        Me.combo37b.Name = "combo37b"
        Me.combo37b.Size = New System.Drawing.Size(190, 23)
        Me.combo37b.TabIndex = 399
        '
        'lbl39_3
        '
        Me.lbl39_3.AutoSize = True
        Me.lbl39_3.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl39_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl39_3.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl39_3.Location = New System.Drawing.Point(4, 156)
        Me.lbl39_3.Name = "lbl39_3"
        Me.lbl39_3.Size = New System.Drawing.Size(326, 15)
        Me.lbl39_3.TabIndex = 450
        Me.lbl39_3.Text = "Tage mit Freizeitaktivitäten/Hobbys in den letzten 30 Tagen"
        '
        'cb39b_4
        '
        Me.cb39b_4.AutoSize = True
        Me.cb39b_4.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb39b_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb39b_4.ForeColor = System.Drawing.Color.White
        Me.cb39b_4.Location = New System.Drawing.Point(383, 187)
        Me.cb39b_4.Name = "cb39b_4"
        Me.cb39b_4.Size = New System.Drawing.Size(60, 19)
        Me.cb39b_4.TabIndex = 474
        Me.cb39b_4.Text = "n. erh."
        Me.cb39b_4.UseVisualStyleBackColor = False
        '
        'cb39b_3
        '
        Me.cb39b_3.AutoSize = True
        Me.cb39b_3.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb39b_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb39b_3.ForeColor = System.Drawing.Color.White
        Me.cb39b_3.Location = New System.Drawing.Point(383, 158)
        Me.cb39b_3.Name = "cb39b_3"
        Me.cb39b_3.Size = New System.Drawing.Size(60, 19)
        Me.cb39b_3.TabIndex = 472
        Me.cb39b_3.Text = "n. erh."
        Me.cb39b_3.UseVisualStyleBackColor = False
        '
        'cb39b_2
        '
        Me.cb39b_2.AutoSize = True
        Me.cb39b_2.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb39b_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb39b_2.ForeColor = System.Drawing.Color.White
        Me.cb39b_2.Location = New System.Drawing.Point(383, 131)
        Me.cb39b_2.Name = "cb39b_2"
        Me.cb39b_2.Size = New System.Drawing.Size(60, 19)
        Me.cb39b_2.TabIndex = 470
        Me.cb39b_2.Text = "n. erh."
        Me.cb39b_2.UseVisualStyleBackColor = False
        '
        'tb39e_4
        '
        Me.tb39e_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb39e_4.ForeColor = System.Drawing.Color.Black
        Me.tb39e_4.Location = New System.Drawing.Point(475, 183)
        Me.tb39e_4.Name = "tb39e_4"
        Me.tb39e_4.Size = New System.Drawing.Size(48, 21)
        Me.tb39e_4.TabIndex = 478
        Me.tb39e_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb39e_3
        '
        Me.tb39e_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb39e_3.ForeColor = System.Drawing.Color.Black
        Me.tb39e_3.Location = New System.Drawing.Point(475, 156)
        Me.tb39e_3.Name = "tb39e_3"
        Me.tb39e_3.Size = New System.Drawing.Size(48, 21)
        Me.tb39e_3.TabIndex = 477
        Me.tb39e_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb39e_2
        '
        Me.tb39e_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb39e_2.ForeColor = System.Drawing.Color.Black
        Me.tb39e_2.Location = New System.Drawing.Point(475, 129)
        Me.tb39e_2.Name = "tb39e_2"
        Me.tb39e_2.Size = New System.Drawing.Size(48, 21)
        Me.tb39e_2.TabIndex = 476
        Me.tb39e_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cb43e_1
        '
        Me.cb43e_1.AutoSize = True
        Me.cb43e_1.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb43e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb43e_1.ForeColor = System.Drawing.Color.White
        Me.cb43e_1.Location = New System.Drawing.Point(475, 361)
        Me.cb43e_1.Name = "cb43e_1"
        Me.cb43e_1.Size = New System.Drawing.Size(60, 19)
        Me.cb43e_1.TabIndex = 424
        Me.cb43e_1.Text = "n. erh."
        Me.cb43e_1.UseVisualStyleBackColor = False
        '
        'cb43e
        '
        Me.cb43e.AutoSize = True
        Me.cb43e.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb43e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb43e.ForeColor = System.Drawing.Color.White
        Me.cb43e.Location = New System.Drawing.Point(475, 334)
        Me.cb43e.Name = "cb43e"
        Me.cb43e.Size = New System.Drawing.Size(60, 19)
        Me.cb43e.TabIndex = 422
        Me.cb43e.Text = "n. erh."
        Me.cb43e.UseVisualStyleBackColor = False
        '
        'cb42e
        '
        Me.cb42e.AutoSize = True
        Me.cb42e.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb42e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb42e.ForeColor = System.Drawing.Color.White
        Me.cb42e.Location = New System.Drawing.Point(475, 307)
        Me.cb42e.Name = "cb42e"
        Me.cb42e.Size = New System.Drawing.Size(60, 19)
        Me.cb42e.TabIndex = 420
        Me.cb42e.Text = "n. erh."
        Me.cb42e.UseVisualStyleBackColor = False
        '
        'tb43e_1
        '
        Me.tb43e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb43e_1.ForeColor = System.Drawing.Color.Black
        Me.tb43e_1.Location = New System.Drawing.Point(421, 359)
        Me.tb43e_1.Name = "tb43e_1"
        Me.tb43e_1.Size = New System.Drawing.Size(48, 21)
        Me.tb43e_1.TabIndex = 434
        Me.tb43e_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb43e
        '
        Me.tb43e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb43e.ForeColor = System.Drawing.Color.Black
        Me.tb43e.Location = New System.Drawing.Point(421, 332)
        Me.tb43e.Name = "tb43e"
        Me.tb43e.Size = New System.Drawing.Size(48, 21)
        Me.tb43e.TabIndex = 433
        Me.tb43e.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb42e
        '
        Me.tb42e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb42e.ForeColor = System.Drawing.Color.Black
        Me.tb42e.Location = New System.Drawing.Point(421, 305)
        Me.tb42e.Name = "tb42e"
        Me.tb42e.Size = New System.Drawing.Size(48, 21)
        Me.tb42e.TabIndex = 432
        Me.tb42e.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'combo44e
        '
        Me.combo44e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo44e.DropDownWidth = 190
        Me.combo44e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo44e.ForeColor = System.Drawing.Color.Black
        Me.combo44e.FormattingEnabled = True
        Me.combo44e.Location = New System.Drawing.Point(394, 391)
        Me.combo44e.MaxDropDownItems = 16
        Me.combo44e.Name = "combo44e"
        Me.combo44e.Size = New System.Drawing.Size(190, 23)
        Me.combo44e.TabIndex = 435
        '
        'combo41e_1
        '
        Me.combo41e_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo41e_1.DropDownWidth = 190
        Me.combo41e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo41e_1.ForeColor = System.Drawing.Color.Black
        Me.combo41e_1.FormattingEnabled = True
        Me.combo41e_1.Location = New System.Drawing.Point(397, 271)
        Me.combo41e_1.MaxDropDownItems = 16
        Me.combo41e_1.Name = "combo41e_1"
        Me.combo41e_1.Size = New System.Drawing.Size(190, 23)
        Me.combo41e_1.TabIndex = 431
        '
        'combo41e
        '
        Me.combo41e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo41e.DropDownWidth = 350
        Me.combo41e.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo41e.ForeColor = System.Drawing.Color.Black
        Me.combo41e.FormattingEnabled = True
        Me.combo41e.Location = New System.Drawing.Point(397, 243)
        Me.combo41e.MaxDropDownItems = 16
        Me.combo41e.Name = "combo41e"
        Me.combo41e.Size = New System.Drawing.Size(190, 22)
        Me.combo41e.TabIndex = 430
        '
        'combo40e
        '
        Me.combo40e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo40e.DropDownWidth = 190
        Me.combo40e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo40e.ForeColor = System.Drawing.Color.Black
        Me.combo40e.FormattingEnabled = True
        Me.combo40e.Location = New System.Drawing.Point(397, 215)
        Me.combo40e.MaxDropDownItems = 16
        Me.combo40e.Name = "combo40e"
        Me.combo40e.Size = New System.Drawing.Size(190, 23)
        Me.combo40e.TabIndex = 429
        '
        'combo39e
        '
        Me.combo39e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo39e.DropDownWidth = 190
        Me.combo39e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo39e.ForeColor = System.Drawing.Color.Black
        Me.combo39e.FormattingEnabled = True
        Me.combo39e.Location = New System.Drawing.Point(397, 62)
        Me.combo39e.MaxDropDownItems = 16
        Me.combo39e.Name = "combo39e"
        Me.combo39e.Size = New System.Drawing.Size(190, 23)
        Me.combo39e.TabIndex = 427
        '
        'combo38e
        '
        Me.combo38e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo38e.DropDownWidth = 220
        Me.combo38e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo38e.ForeColor = System.Drawing.Color.Black
        Me.combo38e.FormattingEnabled = True
        Me.combo38e.Location = New System.Drawing.Point(397, 33)
        Me.combo38e.MaxDropDownItems = 16
        Me.combo38e.Name = "combo38e"
        Me.combo38e.Size = New System.Drawing.Size(190, 23)
        Me.combo38e.TabIndex = 426
        '
        'combo37e
        '
        Me.combo37e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo37e.DropDownWidth = 190
        Me.combo37e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo37e.ForeColor = System.Drawing.Color.Black
        Me.combo37e.FormattingEnabled = True
        Me.combo37e.Location = New System.Drawing.Point(397, 4)
        Me.combo37e.MaxDropDownItems = 16
        Me.combo37e.Name = "combo37e"
        Me.combo37e.Size = New System.Drawing.Size(190, 23)
        Me.combo37e.TabIndex = 425
        '
        'combo39e_1
        '
        Me.combo39e_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo39e_1.DropDownWidth = 190
        Me.combo39e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo39e_1.ForeColor = System.Drawing.Color.Black
        Me.combo39e_1.FormattingEnabled = True
        Me.combo39e_1.Location = New System.Drawing.Point(397, 93)
        Me.combo39e_1.MaxDropDownItems = 16
        Me.combo39e_1.Name = "combo39e_1"
        Me.combo39e_1.Size = New System.Drawing.Size(190, 23)
        Me.combo39e_1.TabIndex = 428
        '
        'cb39e_4
        '
        Me.cb39e_4.AutoSize = True
        Me.cb39e_4.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb39e_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb39e_4.ForeColor = System.Drawing.Color.White
        Me.cb39e_4.Location = New System.Drawing.Point(529, 185)
        Me.cb39e_4.Name = "cb39e_4"
        Me.cb39e_4.Size = New System.Drawing.Size(60, 19)
        Me.cb39e_4.TabIndex = 475
        Me.cb39e_4.Text = "n. erh."
        Me.cb39e_4.UseVisualStyleBackColor = False
        '
        'cb39e_3
        '
        Me.cb39e_3.AutoSize = True
        Me.cb39e_3.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb39e_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb39e_3.ForeColor = System.Drawing.Color.White
        Me.cb39e_3.Location = New System.Drawing.Point(529, 160)
        Me.cb39e_3.Name = "cb39e_3"
        Me.cb39e_3.Size = New System.Drawing.Size(60, 19)
        Me.cb39e_3.TabIndex = 473
        Me.cb39e_3.Text = "n. erh."
        Me.cb39e_3.UseVisualStyleBackColor = False
        '
        'cb39e_2
        '
        Me.cb39e_2.AutoSize = True
        Me.cb39e_2.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.cb39e_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb39e_2.ForeColor = System.Drawing.Color.White
        Me.cb39e_2.Location = New System.Drawing.Point(529, 131)
        Me.cb39e_2.Name = "cb39e_2"
        Me.cb39e_2.Size = New System.Drawing.Size(60, 19)
        Me.cb39e_2.TabIndex = 471
        Me.cb39e_2.Text = "n. erh."
        Me.cb39e_2.UseVisualStyleBackColor = False
        '
        'tb43b_1
        '
        Me.tb43b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb43b_1.ForeColor = System.Drawing.Color.Black
        Me.tb43b_1.Location = New System.Drawing.Point(241, 359)
        Me.tb43b_1.Name = "tb43b_1"
        Me.tb43b_1.Size = New System.Drawing.Size(48, 21)
        Me.tb43b_1.TabIndex = 408
        Me.tb43b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb43b
        '
        Me.tb43b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb43b.ForeColor = System.Drawing.Color.Black
        Me.tb43b.Location = New System.Drawing.Point(241, 332)
        Me.tb43b.Name = "tb43b"
        Me.tb43b.Size = New System.Drawing.Size(48, 21)
        Me.tb43b.TabIndex = 407
        Me.tb43b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb42b
        '
        Me.tb42b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb42b.ForeColor = System.Drawing.Color.Black
        Me.tb42b.Location = New System.Drawing.Point(241, 305)
        Me.tb42b.Name = "tb42b"
        Me.tb42b.Size = New System.Drawing.Size(48, 21)
        Me.tb42b.TabIndex = 406
        Me.tb42b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl44
        '
        Me.lbl44.AutoSize = True
        Me.lbl44.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl44.Location = New System.Drawing.Point(4, 387)
        Me.lbl44.Name = "lbl44"
        Me.lbl44.Size = New System.Drawing.Size(185, 45)
        Me.lbl44.TabIndex = 466
        Me.lbl44.Text = "Aufenthaltsort der eigenen, nicht" & vbCrLf & "im Haushalt des/der Klienten/in" & vbCrLf & "lebenden minderjährigen Kinder"
        '
        'lbl53_1
        '
        Me.lbl53_1.AutoSize = True
        Me.lbl53_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl53_1.ForeColor = System.Drawing.Color.White
        Me.lbl53_1.Location = New System.Drawing.Point(3, 662)
        Me.lbl53_1.Name = "lbl53_1"
        Me.lbl53_1.Size = New System.Drawing.Size(122, 15)
        Me.lbl53_1.TabIndex = 465
        Me.lbl53_1.Text = "Schuldenregulierung"
        '
        'lbl52
        '
        Me.lbl52.AutoSize = True
        Me.lbl52.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl52.ForeColor = System.Drawing.Color.White
        Me.lbl52.Location = New System.Drawing.Point(3, 609)
        Me.lbl52.Name = "lbl52"
        Me.lbl52.Size = New System.Drawing.Size(101, 15)
        Me.lbl52.TabIndex = 464
        Me.lbl52.Text = "Illegale Einkünfte"
        '
        'lbl51
        '
        Me.lbl51.AutoSize = True
        Me.lbl51.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl51.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl51.Location = New System.Drawing.Point(3, 577)
        Me.lbl51.Name = "lbl51"
        Me.lbl51.Size = New System.Drawing.Size(173, 15)
        Me.lbl51.TabIndex = 463
        Me.lbl51.Text = "Einkommen durch Prostitution"
        '
        'lbl50
        '
        Me.lbl50.AutoSize = True
        Me.lbl50.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50.ForeColor = System.Drawing.Color.White
        Me.lbl50.Location = New System.Drawing.Point(4, 548)
        Me.lbl50.Name = "lbl50"
        Me.lbl50.Size = New System.Drawing.Size(106, 15)
        Me.lbl50.TabIndex = 462
        Me.lbl50.Text = "Haupteinkommen"
        '
        'lbl49
        '
        Me.lbl49.AutoSize = True
        Me.lbl49.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl49.Location = New System.Drawing.Point(3, 513)
        Me.lbl49.Name = "lbl49"
        Me.lbl49.Size = New System.Drawing.Size(154, 30)
        Me.lbl49.TabIndex = 461
        Me.lbl49.Text = "Dauer der Erwerbs-/" & vbCrLf & "Arbeitslosigkeit in Monaten"
        '
        'lbl48
        '
        Me.lbl48.AutoSize = True
        Me.lbl48.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48.ForeColor = System.Drawing.Color.White
        Me.lbl48.Location = New System.Drawing.Point(5, 491)
        Me.lbl48.Name = "lbl48"
        Me.lbl48.Size = New System.Drawing.Size(192, 15)
        Me.lbl48.TabIndex = 460
        Me.lbl48.Text = "Arbeits- und Ausbildungssituation"
        '
        'lbl47
        '
        Me.lbl47.AutoSize = True
        Me.lbl47.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl47.Location = New System.Drawing.Point(5, 463)
        Me.lbl47.Name = "lbl47"
        Me.lbl47.Size = New System.Drawing.Size(105, 15)
        Me.lbl47.TabIndex = 459
        Me.lbl47.Text = "Berufsausbildung"
        '
        'lbl46
        '
        Me.lbl46.AutoSize = True
        Me.lbl46.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46.ForeColor = System.Drawing.Color.White
        Me.lbl46.Location = New System.Drawing.Point(4, 434)
        Me.lbl46.Name = "lbl46"
        Me.lbl46.Size = New System.Drawing.Size(143, 15)
        Me.lbl46.TabIndex = 458
        Me.lbl46.Text = "Höchster Schulabschluß"
        '
        'lbl43_1
        '
        Me.lbl43_1.AutoSize = True
        Me.lbl43_1.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl43_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43_1.ForeColor = System.Drawing.Color.White
        Me.lbl43_1.Location = New System.Drawing.Point(3, 355)
        Me.lbl43_1.Name = "lbl43_1"
        Me.lbl43_1.Size = New System.Drawing.Size(193, 30)
        Me.lbl43_1.TabIndex = 457
        Me.lbl43_1.Text = "Anzahl aller minderjähriger Kinder" & vbCrLf & "im Haushalt des/der Klienten/in"
        '
        'lbl43
        '
        Me.lbl43.AutoSize = True
        Me.lbl43.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl43.Location = New System.Drawing.Point(3, 333)
        Me.lbl43.Name = "lbl43"
        Me.lbl43.Size = New System.Drawing.Size(211, 15)
        Me.lbl43.TabIndex = 456
        Me.lbl43.Text = "Anzahl eigener minderjähriger Kinder"
        '
        'lbl42
        '
        Me.lbl42.AutoSize = True
        Me.lbl42.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl42.ForeColor = System.Drawing.Color.White
        Me.lbl42.Location = New System.Drawing.Point(3, 308)
        Me.lbl42.Name = "lbl42"
        Me.lbl42.Size = New System.Drawing.Size(127, 15)
        Me.lbl42.TabIndex = 455
        Me.lbl42.Text = "Anzahl eigener Kinder"
        '
        'lbl41_1
        '
        Me.lbl41_1.AutoSize = True
        Me.lbl41_1.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl41_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl41_1.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl41_1.Location = New System.Drawing.Point(3, 274)
        Me.lbl41_1.Name = "lbl41_1"
        Me.lbl41_1.Size = New System.Drawing.Size(174, 15)
        Me.lbl41_1.TabIndex = 454
        Me.lbl41_1.Text = "eigener Wohnraum vorhanden"
        '
        'lbl41
        '
        Me.lbl41.AutoSize = True
        Me.lbl41.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl41.ForeColor = System.Drawing.Color.White
        Me.lbl41.Location = New System.Drawing.Point(3, 246)
        Me.lbl41.Name = "lbl41"
        Me.lbl41.Size = New System.Drawing.Size(124, 15)
        Me.lbl41.TabIndex = 453
        Me.lbl41.Text = "Aufenthaltsort (Klient)"
        '
        'lbl40
        '
        Me.lbl40.AutoSize = True
        Me.lbl40.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl40.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl40.Location = New System.Drawing.Point(4, 223)
        Me.lbl40.Name = "lbl40"
        Me.lbl40.Size = New System.Drawing.Size(96, 15)
        Me.lbl40.TabIndex = 452
        Me.lbl40.Text = "Lebenssituation"
        '
        'lbl39_4
        '
        Me.lbl39_4.AutoSize = True
        Me.lbl39_4.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl39_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl39_4.ForeColor = System.Drawing.Color.White
        Me.lbl39_4.Location = New System.Drawing.Point(4, 176)
        Me.lbl39_4.Name = "lbl39_4"
        Me.lbl39_4.Size = New System.Drawing.Size(288, 30)
        Me.lbl39_4.TabIndex = 451
        Me.lbl39_4.Text = "Tage mit Besuch kultureller, politischer oder" & vbCrLf & "sportlicher Veranstaltungen in den letzten 30 Tagen"
        '
        'lbl39_2
        '
        Me.lbl39_2.AutoSize = True
        Me.lbl39_2.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl39_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl39_2.ForeColor = System.Drawing.Color.White
        Me.lbl39_2.Location = New System.Drawing.Point(3, 135)
        Me.lbl39_2.Name = "lbl39_2"
        Me.lbl39_2.Size = New System.Drawing.Size(280, 15)
        Me.lbl39_2.TabIndex = 449
        Me.lbl39_2.Text = "Tage mit Clean-Kontakten in den letzten 30 Tagen"
        '
        'lbl39_1
        '
        Me.lbl39_1.AutoSize = True
        Me.lbl39_1.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl39_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl39_1.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl39_1.Location = New System.Drawing.Point(3, 86)
        Me.lbl39_1.Name = "lbl39_1"
        Me.lbl39_1.Size = New System.Drawing.Size(161, 45)
        Me.lbl39_1.TabIndex = 448
        Me.lbl39_1.Text = "Angehörige oder Freunde" & vbCrLf & "von denen verlässliche Hilfe" & vbCrLf & "erwartet werden kann"
        '
        'lbl39
        '
        Me.lbl39.AutoSize = True
        Me.lbl39.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl39.ForeColor = System.Drawing.Color.White
        Me.lbl39.Location = New System.Drawing.Point(3, 62)
        Me.lbl39.Name = "lbl39"
        Me.lbl39.Size = New System.Drawing.Size(161, 15)
        Me.lbl39.TabIndex = 447
        Me.lbl39.Text = "Partner mit Suchtproblemen"
        '
        'lbl38
        '
        Me.lbl38.AutoSize = True
        Me.lbl38.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl38.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl38.Location = New System.Drawing.Point(3, 38)
        Me.lbl38.Name = "lbl38"
        Me.lbl38.Size = New System.Drawing.Size(104, 15)
        Me.lbl38.TabIndex = 446
        Me.lbl38.Text = "Partnerbeziehung"
        '
        'lbl37
        '
        Me.lbl37.AutoSize = True
        Me.lbl37.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl37.ForeColor = System.Drawing.Color.White
        Me.lbl37.Location = New System.Drawing.Point(3, 14)
        Me.lbl37.Name = "lbl37"
        Me.lbl37.Size = New System.Drawing.Size(86, 15)
        Me.lbl37.TabIndex = 445
        Me.lbl37.Text = "Familienstand"
        '
        'lbl53
        '
        Me.lbl53.AutoSize = True
        Me.lbl53.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.lbl53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl53.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.lbl53.Location = New System.Drawing.Point(3, 644)
        Me.lbl53.Name = "lbl53"
        Me.lbl53.Size = New System.Drawing.Size(59, 15)
        Me.lbl53.TabIndex = 479
        Me.lbl53.Text = "Schulden"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.combo44e)
        Me.Panel3.Controls.Add(Me.combo37e)
        Me.Panel3.Controls.Add(Me.combo52e)
        Me.Panel3.Controls.Add(Me.combo49e)
        Me.Panel3.Controls.Add(Me.combo53e_1)
        Me.Panel3.Controls.Add(Me.combo53e)
        Me.Panel3.Controls.Add(Me.combo51e)
        Me.Panel3.Controls.Add(Me.combo50e)
        Me.Panel3.Controls.Add(Me.combo48e)
        Me.Panel3.Controls.Add(Me.combo47e)
        Me.Panel3.Controls.Add(Me.combo46e)
        Me.Panel3.Controls.Add(Me.combo41e_1)
        Me.Panel3.Controls.Add(Me.combo41e)
        Me.Panel3.Controls.Add(Me.combo40e)
        Me.Panel3.Controls.Add(Me.combo39e)
        Me.Panel3.Controls.Add(Me.combo38e)
        Me.Panel3.Controls.Add(Me.combo39e_1)
        Me.Panel3.Controls.Add(Me.combo37b)
        Me.Panel3.Controls.Add(Me.combo49b)
        Me.Panel3.Controls.Add(Me.combo44b)
        Me.Panel3.Controls.Add(Me.combo53b_1)
        Me.Panel3.Controls.Add(Me.combo53b)
        Me.Panel3.Controls.Add(Me.combo52b)
        Me.Panel3.Controls.Add(Me.combo51b)
        Me.Panel3.Controls.Add(Me.combo50b)
        Me.Panel3.Controls.Add(Me.combo48b)
        Me.Panel3.Controls.Add(Me.combo47b)
        Me.Panel3.Controls.Add(Me.combo46b)
        Me.Panel3.Controls.Add(Me.combo41b_1)
        Me.Panel3.Controls.Add(Me.combo41b)
        Me.Panel3.Controls.Add(Me.combo40b)
        Me.Panel3.Controls.Add(Me.combo39b_1)
        Me.Panel3.Controls.Add(Me.combo39b)
        Me.Panel3.Controls.Add(Me.combo38b)
        Me.Panel3.Controls.Add(Me.lbl53)
        Me.Panel3.Controls.Add(Me.tb39b_4)
        Me.Panel3.Controls.Add(Me.tb39b_3)
        Me.Panel3.Controls.Add(Me.tb39b_2)
        Me.Panel3.Controls.Add(Me.cb43b_1)
        Me.Panel3.Controls.Add(Me.cb43b)
        Me.Panel3.Controls.Add(Me.cb42b)
        Me.Panel3.Controls.Add(Me.lbl39_3)
        Me.Panel3.Controls.Add(Me.cb39b_4)
        Me.Panel3.Controls.Add(Me.cb39b_3)
        Me.Panel3.Controls.Add(Me.cb39b_2)
        Me.Panel3.Controls.Add(Me.tb39e_4)
        Me.Panel3.Controls.Add(Me.tb39e_3)
        Me.Panel3.Controls.Add(Me.tb39e_2)
        Me.Panel3.Controls.Add(Me.cb43e_1)
        Me.Panel3.Controls.Add(Me.cb43e)
        Me.Panel3.Controls.Add(Me.cb42e)
        Me.Panel3.Controls.Add(Me.tb43e_1)
        Me.Panel3.Controls.Add(Me.tb43e)
        Me.Panel3.Controls.Add(Me.tb42e)
        Me.Panel3.Controls.Add(Me.cb39e_4)
        Me.Panel3.Controls.Add(Me.cb39e_3)
        Me.Panel3.Controls.Add(Me.cb39e_2)
        Me.Panel3.Controls.Add(Me.tb43b_1)
        Me.Panel3.Controls.Add(Me.tb43b)
        Me.Panel3.Controls.Add(Me.tb42b)
        Me.Panel3.Controls.Add(Me.lbl44)
        Me.Panel3.Controls.Add(Me.lbl53_1)
        Me.Panel3.Controls.Add(Me.lbl52)
        Me.Panel3.Controls.Add(Me.lbl51)
        Me.Panel3.Controls.Add(Me.lbl50)
        Me.Panel3.Controls.Add(Me.lbl49)
        Me.Panel3.Controls.Add(Me.lbl48)
        Me.Panel3.Controls.Add(Me.lbl47)
        Me.Panel3.Controls.Add(Me.lbl46)
        Me.Panel3.Controls.Add(Me.lbl43_1)
        Me.Panel3.Controls.Add(Me.lbl43)
        Me.Panel3.Controls.Add(Me.lbl42)
        Me.Panel3.Controls.Add(Me.lbl41_1)
        Me.Panel3.Controls.Add(Me.lbl41)
        Me.Panel3.Controls.Add(Me.lbl40)
        Me.Panel3.Controls.Add(Me.lbl39_4)
        Me.Panel3.Controls.Add(Me.lbl39_2)
        Me.Panel3.Controls.Add(Me.lbl39_1)
        Me.Panel3.Controls.Add(Me.lbl39)
        Me.Panel3.Controls.Add(Me.lbl38)
        Me.Panel3.Controls.Add(Me.lbl37)
        Me.Panel3.Location = New System.Drawing.Point(13, 30)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(594, 688)
        Me.Panel3.TabIndex = 480
        '
        'lblLupe
        '
        Me.lblLupe.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.lblLupe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLupe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLupe.ForeColor = System.Drawing.Color.Black
        Me.lblLupe.Location = New System.Drawing.Point(212, 721)
        Me.lblLupe.Name = "lblLupe"
        Me.lblLupe.Size = New System.Drawing.Size(391, 21)
        Me.lblLupe.TabIndex = 480
        Me.lblLupe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(0, 50, 50)
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(18, 724)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 15)
        Me.Label1.TabIndex = 481
        Me.Label1.Text = "Auswahlbox-Text unter Mauspfeil:"
        '
        'frmVerlauDo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(0, 50, 50)
        Me.ClientSize = New System.Drawing.Size(1018, 743)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lblLupe)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cmdSpaltenKopieren_1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.cmdSpaltenKopieren_2)
        Me.Controls.Add(Me.lblNameKlient)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdExit)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmVerlauDo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVerlauDo"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
