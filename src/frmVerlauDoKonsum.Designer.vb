Partial Class frmVerlauDoKonsum
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblSonstiges2 = New System.Windows.Forms.Label
        Me.lblSonstiges1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.combo19b_9 = New System.Windows.Forms.ComboBox
        Me.combo19b_4e = New System.Windows.Forms.ComboBox
        Me.combo19b_4d = New System.Windows.Forms.ComboBox
        Me.combo19b_4c = New System.Windows.Forms.ComboBox
        Me.combo19b_4b = New System.Windows.Forms.ComboBox
        Me.combo19b_4 = New System.Windows.Forms.ComboBox
        Me.combo20b_7 = New System.Windows.Forms.ComboBox
        Me.combo20b_6 = New System.Windows.Forms.ComboBox
        Me.combo20b_5 = New System.Windows.Forms.ComboBox
        Me.combo20b_4e = New System.Windows.Forms.ComboBox
        Me.combo20b_4d = New System.Windows.Forms.ComboBox
        Me.combo20b_4c = New System.Windows.Forms.ComboBox
        Me.combo20b_4b = New System.Windows.Forms.ComboBox
        Me.combo20b_4 = New System.Windows.Forms.ComboBox
        Me.combo20e_7 = New System.Windows.Forms.ComboBox
        Me.combo20e_6 = New System.Windows.Forms.ComboBox
        Me.combo20e_5 = New System.Windows.Forms.ComboBox
        Me.combo20e_4e = New System.Windows.Forms.ComboBox
        Me.combo20e_4d = New System.Windows.Forms.ComboBox
        Me.combo20e_4c = New System.Windows.Forms.ComboBox
        Me.combo20e_4b = New System.Windows.Forms.ComboBox
        Me.combo20e_4 = New System.Windows.Forms.ComboBox
        Me.combo19e_9 = New System.Windows.Forms.ComboBox
        Me.combo19e_4e = New System.Windows.Forms.ComboBox
        Me.combo19e_4d = New System.Windows.Forms.ComboBox
        Me.combo19e_4c = New System.Windows.Forms.ComboBox
        Me.combo19e_4b = New System.Windows.Forms.ComboBox
        Me.combo19e_4 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.tb20bm_1 = New System.Windows.Forms.TextBox
        Me.tb20b_2 = New System.Windows.Forms.TextBox
        Me.tb20bm_4 = New System.Windows.Forms.TextBox
        Me.tb20bm_3 = New System.Windows.Forms.TextBox
        Me.tb20bm_5 = New System.Windows.Forms.TextBox
        Me.tb20bm_4d = New System.Windows.Forms.TextBox
        Me.tb20bm_4c = New System.Windows.Forms.TextBox
        Me.tb20bm_4b = New System.Windows.Forms.TextBox
        Me.tb20bm_8 = New System.Windows.Forms.TextBox
        Me.tb20bm_7 = New System.Windows.Forms.TextBox
        Me.tb20bm_6 = New System.Windows.Forms.TextBox
        Me.tb20em_8 = New System.Windows.Forms.TextBox
        Me.tb20em_7 = New System.Windows.Forms.TextBox
        Me.tb20em_6 = New System.Windows.Forms.TextBox
        Me.tb20em_5 = New System.Windows.Forms.TextBox
        Me.tb20em_4d = New System.Windows.Forms.TextBox
        Me.tb20em_4c = New System.Windows.Forms.TextBox
        Me.tb20em_4b = New System.Windows.Forms.TextBox
        Me.tb20em_4 = New System.Windows.Forms.TextBox
        Me.tb20em_3 = New System.Windows.Forms.TextBox
        Me.tb20e_2 = New System.Windows.Forms.TextBox
        Me.tb20em_1 = New System.Windows.Forms.TextBox
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmd18bsetE = New System.Windows.Forms.Button
        Me.cmd18bsetNE = New System.Windows.Forms.Button
        Me.cmd19bsetE = New System.Windows.Forms.Button
        Me.cmd19bsetNE = New System.Windows.Forms.Button
        Me.cmd20bmsetE = New System.Windows.Forms.Button
        Me.cmd20bmsetNE = New System.Windows.Forms.Button
        Me.cmd20bsetE = New System.Windows.Forms.Button
        Me.cmd20bsetNE = New System.Windows.Forms.Button
        Me.cmd18esetE = New System.Windows.Forms.Button
        Me.cmd18esetNE = New System.Windows.Forms.Button
        Me.cmd19esetE = New System.Windows.Forms.Button
        Me.cmd19esetNE = New System.Windows.Forms.Button
        Me.cmd20emsetE = New System.Windows.Forms.Button
        Me.cmd20emsetNE = New System.Windows.Forms.Button
        Me.cmd20esetE = New System.Windows.Forms.Button
        Me.cmd20esetNE = New System.Windows.Forms.Button
        Me.cmdAlkBsetNE = New System.Windows.Forms.Button
        Me.cmdAlkEsetNE = New System.Windows.Forms.Button
        Me.tb18b_1 = New System.Windows.Forms.TextBox
        Me.tb18b_2 = New System.Windows.Forms.TextBox
        Me.tb18b_3 = New System.Windows.Forms.TextBox
        Me.tb18b_4 = New System.Windows.Forms.TextBox
        Me.tb18b_5 = New System.Windows.Forms.TextBox
        Me.tb18b_6 = New System.Windows.Forms.TextBox
        Me.tb18b_12 = New System.Windows.Forms.TextBox
        Me.tb18b_11 = New System.Windows.Forms.TextBox
        Me.tb18b_10 = New System.Windows.Forms.TextBox
        Me.tb18b_9 = New System.Windows.Forms.TextBox
        Me.tb18b_8 = New System.Windows.Forms.TextBox
        Me.tb18b_7 = New System.Windows.Forms.TextBox
        Me.tb18b_13 = New System.Windows.Forms.TextBox
        Me.tb18b_4e = New System.Windows.Forms.TextBox
        Me.tb18b_4d = New System.Windows.Forms.TextBox
        Me.tb18b_4c = New System.Windows.Forms.TextBox
        Me.tb18b_4b = New System.Windows.Forms.TextBox
        Me.tb18e_4d = New System.Windows.Forms.TextBox
        Me.tb18e_4c = New System.Windows.Forms.TextBox
        Me.tb18e_4b = New System.Windows.Forms.TextBox
        Me.tb18e_13 = New System.Windows.Forms.TextBox
        Me.tb18e_12 = New System.Windows.Forms.TextBox
        Me.tb18e_11 = New System.Windows.Forms.TextBox
        Me.tb18e_10 = New System.Windows.Forms.TextBox
        Me.tb18e_9 = New System.Windows.Forms.TextBox
        Me.tb18e_8 = New System.Windows.Forms.TextBox
        Me.tb18e_7 = New System.Windows.Forms.TextBox
        Me.tb18e_6 = New System.Windows.Forms.TextBox
        Me.tb18e_5 = New System.Windows.Forms.TextBox
        Me.tb18e_4e = New System.Windows.Forms.TextBox
        Me.tb18e_4 = New System.Windows.Forms.TextBox
        Me.tb18e_3 = New System.Windows.Forms.TextBox
        Me.tb18e_2 = New System.Windows.Forms.TextBox
        Me.tb18e_1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.tb18b_1_1 = New System.Windows.Forms.TextBox
        Me.rb18b_1_1 = New System.Windows.Forms.RadioButton
        Me.cmd18b_1_1setNE = New System.Windows.Forms.Button
        Me.cmd18b_1_1setE = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdSpaltenKopieren = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblNameKlient = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.lblSonstiges1_leer = New System.Windows.Forms.Label
        Me.lblSonstiges2_leer = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(9, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(155, 45)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "Waren die letzten 30 Tage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vor Betreuungsbeginn eine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "typische" & _
            " Konsumphase?"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(243, 68)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 38)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Konsum-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "häufigkeit"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(20, 175)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Nikotin"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(20, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 15)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Alkohol"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(20, 250)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 15)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Heroin"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(20, 225)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 15)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Cannabis"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(20, 350)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 15)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "andere Substitutionsmittel"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(20, 325)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 15)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "Buprenorphin"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(20, 300)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 15)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "Polamidon"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(20, 275)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 15)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "Methadon"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(20, 550)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 15)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "Essstörung"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSonstiges2
        '
        Me.lblSonstiges2.AutoSize = True
        Me.lblSonstiges2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonstiges2.ForeColor = System.Drawing.Color.White
        Me.lblSonstiges2.Location = New System.Drawing.Point(20, 525)
        Me.lblSonstiges2.Name = "lblSonstiges2"
        Me.lblSonstiges2.Size = New System.Drawing.Size(70, 15)
        Me.lblSonstiges2.TabIndex = 67
        Me.lblSonstiges2.Text = "Sonstiges2"
        Me.lblSonstiges2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSonstiges1
        '
        Me.lblSonstiges1.AutoSize = True
        Me.lblSonstiges1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblSonstiges1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonstiges1.ForeColor = System.Drawing.Color.White
        Me.lblSonstiges1.Location = New System.Drawing.Point(20, 500)
        Me.lblSonstiges1.Name = "lblSonstiges1"
        Me.lblSonstiges1.Size = New System.Drawing.Size(42, 15)
        Me.lblSonstiges1.TabIndex = 66
        Me.lblSonstiges1.Text = "- leer -"
        Me.lblSonstiges1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(20, 475)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(111, 15)
        Me.Label12.TabIndex = 65
        Me.Label12.Text = "Sedativa/Hypnotika"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(20, 450)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(191, 14)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "Amphetamine (Speed/MDMA/Ecstasy)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(20, 425)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(202, 15)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "Halluzinogene (LSD/Pilze/Meskalin)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(20, 400)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 15)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "Crack"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(20, 375)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 15)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "Kokain"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(20, 575)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(175, 15)
        Me.Label32.TabIndex = 69
        Me.Label32.Text = "Glücksspiel/PC-Spiele/Internet"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(365, 51)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(135, 13)
        Me.Label33.TabIndex = 70
        Me.Label33.Text = "Betreuungsbeginn"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(837, 51)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 13)
        Me.Label34.TabIndex = 71
        Me.Label34.Text = "Aktuell"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(321, 80)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(67, 15)
        Me.Label35.TabIndex = 72
        Me.Label35.Text = "Erwerbsart"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(415, 67)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(59, 40)
        Me.Label36.TabIndex = 73
        Me.Label36.Text = "Konsum-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "menge"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(523, 80)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(68, 15)
        Me.Label37.TabIndex = 74
        Me.Label37.Text = "Konsumart"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'combo19b_9
        '
        Me.combo19b_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19b_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19b_9.FormattingEnabled = True
        Me.combo19b_9.Location = New System.Drawing.Point(304, 472)
        Me.combo19b_9.Name = "combo19b_9"
        Me.combo19b_9.Size = New System.Drawing.Size(100, 22)
        Me.combo19b_9.TabIndex = 36
        '
        'combo19b_4e
        '
        Me.combo19b_4e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19b_4e.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19b_4e.FormattingEnabled = True
        Me.combo19b_4e.Location = New System.Drawing.Point(304, 347)
        Me.combo19b_4e.Name = "combo19b_4e"
        Me.combo19b_4e.Size = New System.Drawing.Size(100, 22)
        Me.combo19b_4e.TabIndex = 23
        '
        'combo19b_4d
        '
        Me.combo19b_4d.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19b_4d.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19b_4d.FormattingEnabled = True
        Me.combo19b_4d.Location = New System.Drawing.Point(304, 322)
        Me.combo19b_4d.Name = "combo19b_4d"
        Me.combo19b_4d.Size = New System.Drawing.Size(100, 22)
        Me.combo19b_4d.TabIndex = 19
        '
        'combo19b_4c
        '
        Me.combo19b_4c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19b_4c.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19b_4c.FormattingEnabled = True
        Me.combo19b_4c.Location = New System.Drawing.Point(304, 297)
        Me.combo19b_4c.Name = "combo19b_4c"
        Me.combo19b_4c.Size = New System.Drawing.Size(100, 22)
        Me.combo19b_4c.TabIndex = 15
        '
        'combo19b_4b
        '
        Me.combo19b_4b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19b_4b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19b_4b.FormattingEnabled = True
        Me.combo19b_4b.Location = New System.Drawing.Point(304, 272)
        Me.combo19b_4b.Name = "combo19b_4b"
        Me.combo19b_4b.Size = New System.Drawing.Size(100, 22)
        Me.combo19b_4b.TabIndex = 11
        '
        'combo19b_4
        '
        Me.combo19b_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19b_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19b_4.FormattingEnabled = True
        Me.combo19b_4.Location = New System.Drawing.Point(304, 247)
        Me.combo19b_4.Name = "combo19b_4"
        Me.combo19b_4.Size = New System.Drawing.Size(100, 22)
        Me.combo19b_4.TabIndex = 7
        '
        'combo20b_7
        '
        Me.combo20b_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20b_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20b_7.FormattingEnabled = True
        Me.combo20b_7.Location = New System.Drawing.Point(499, 472)
        Me.combo20b_7.Name = "combo20b_7"
        Me.combo20b_7.Size = New System.Drawing.Size(100, 23)
        Me.combo20b_7.TabIndex = 37
        '
        'combo20b_6
        '
        Me.combo20b_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20b_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20b_6.FormattingEnabled = True
        Me.combo20b_6.Location = New System.Drawing.Point(499, 397)
        Me.combo20b_6.Name = "combo20b_6"
        Me.combo20b_6.Size = New System.Drawing.Size(100, 23)
        Me.combo20b_6.TabIndex = 30
        '
        'combo20b_5
        '
        Me.combo20b_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20b_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20b_5.FormattingEnabled = True
        Me.combo20b_5.Location = New System.Drawing.Point(499, 372)
        Me.combo20b_5.Name = "combo20b_5"
        Me.combo20b_5.Size = New System.Drawing.Size(100, 23)
        Me.combo20b_5.TabIndex = 27
        '
        'combo20b_4e
        '
        Me.combo20b_4e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20b_4e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20b_4e.FormattingEnabled = True
        Me.combo20b_4e.Location = New System.Drawing.Point(499, 347)
        Me.combo20b_4e.Name = "combo20b_4e"
        Me.combo20b_4e.Size = New System.Drawing.Size(100, 23)
        Me.combo20b_4e.TabIndex = 24
        '
        'combo20b_4d
        '
        Me.combo20b_4d.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20b_4d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20b_4d.FormattingEnabled = True
        Me.combo20b_4d.Location = New System.Drawing.Point(499, 322)
        Me.combo20b_4d.Name = "combo20b_4d"
        Me.combo20b_4d.Size = New System.Drawing.Size(100, 23)
        Me.combo20b_4d.TabIndex = 21
        '
        'combo20b_4c
        '
        Me.combo20b_4c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20b_4c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20b_4c.FormattingEnabled = True
        Me.combo20b_4c.Location = New System.Drawing.Point(499, 297)
        Me.combo20b_4c.Name = "combo20b_4c"
        Me.combo20b_4c.Size = New System.Drawing.Size(100, 23)
        Me.combo20b_4c.TabIndex = 17
        '
        'combo20b_4b
        '
        Me.combo20b_4b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20b_4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20b_4b.FormattingEnabled = True
        Me.combo20b_4b.Location = New System.Drawing.Point(499, 272)
        Me.combo20b_4b.Name = "combo20b_4b"
        Me.combo20b_4b.Size = New System.Drawing.Size(100, 23)
        Me.combo20b_4b.TabIndex = 13
        '
        'combo20b_4
        '
        Me.combo20b_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20b_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20b_4.FormattingEnabled = True
        Me.combo20b_4.Location = New System.Drawing.Point(499, 247)
        Me.combo20b_4.Name = "combo20b_4"
        Me.combo20b_4.Size = New System.Drawing.Size(100, 23)
        Me.combo20b_4.TabIndex = 9
        '
        'combo20e_7
        '
        Me.combo20e_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20e_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20e_7.FormattingEnabled = True
        Me.combo20e_7.Location = New System.Drawing.Point(908, 472)
        Me.combo20e_7.Name = "combo20e_7"
        Me.combo20e_7.Size = New System.Drawing.Size(100, 23)
        Me.combo20e_7.TabIndex = 84
        '
        'combo20e_6
        '
        Me.combo20e_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20e_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20e_6.FormattingEnabled = True
        Me.combo20e_6.Location = New System.Drawing.Point(908, 397)
        Me.combo20e_6.Name = "combo20e_6"
        Me.combo20e_6.Size = New System.Drawing.Size(100, 23)
        Me.combo20e_6.TabIndex = 77
        '
        'combo20e_5
        '
        Me.combo20e_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20e_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20e_5.FormattingEnabled = True
        Me.combo20e_5.Location = New System.Drawing.Point(908, 372)
        Me.combo20e_5.Name = "combo20e_5"
        Me.combo20e_5.Size = New System.Drawing.Size(100, 23)
        Me.combo20e_5.TabIndex = 74
        '
        'combo20e_4e
        '
        Me.combo20e_4e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20e_4e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20e_4e.FormattingEnabled = True
        Me.combo20e_4e.Location = New System.Drawing.Point(908, 347)
        Me.combo20e_4e.Name = "combo20e_4e"
        Me.combo20e_4e.Size = New System.Drawing.Size(100, 23)
        Me.combo20e_4e.TabIndex = 71
        '
        'combo20e_4d
        '
        Me.combo20e_4d.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20e_4d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20e_4d.FormattingEnabled = True
        Me.combo20e_4d.Location = New System.Drawing.Point(908, 322)
        Me.combo20e_4d.Name = "combo20e_4d"
        Me.combo20e_4d.Size = New System.Drawing.Size(100, 23)
        Me.combo20e_4d.TabIndex = 68
        '
        'combo20e_4c
        '
        Me.combo20e_4c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20e_4c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20e_4c.FormattingEnabled = True
        Me.combo20e_4c.Location = New System.Drawing.Point(908, 297)
        Me.combo20e_4c.Name = "combo20e_4c"
        Me.combo20e_4c.Size = New System.Drawing.Size(100, 23)
        Me.combo20e_4c.TabIndex = 64
        '
        'combo20e_4b
        '
        Me.combo20e_4b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20e_4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20e_4b.FormattingEnabled = True
        Me.combo20e_4b.Location = New System.Drawing.Point(908, 272)
        Me.combo20e_4b.Name = "combo20e_4b"
        Me.combo20e_4b.Size = New System.Drawing.Size(100, 23)
        Me.combo20e_4b.TabIndex = 60
        '
        'combo20e_4
        '
        Me.combo20e_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo20e_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo20e_4.FormattingEnabled = True
        Me.combo20e_4.Location = New System.Drawing.Point(908, 247)
        Me.combo20e_4.Name = "combo20e_4"
        Me.combo20e_4.Size = New System.Drawing.Size(100, 23)
        Me.combo20e_4.TabIndex = 56
        '
        'combo19e_9
        '
        Me.combo19e_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19e_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19e_9.FormattingEnabled = True
        Me.combo19e_9.Location = New System.Drawing.Point(705, 472)
        Me.combo19e_9.Name = "combo19e_9"
        Me.combo19e_9.Size = New System.Drawing.Size(100, 22)
        Me.combo19e_9.TabIndex = 83
        '
        'combo19e_4e
        '
        Me.combo19e_4e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19e_4e.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19e_4e.FormattingEnabled = True
        Me.combo19e_4e.Location = New System.Drawing.Point(705, 347)
        Me.combo19e_4e.Name = "combo19e_4e"
        Me.combo19e_4e.Size = New System.Drawing.Size(100, 22)
        Me.combo19e_4e.TabIndex = 70
        '
        'combo19e_4d
        '
        Me.combo19e_4d.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19e_4d.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19e_4d.FormattingEnabled = True
        Me.combo19e_4d.Location = New System.Drawing.Point(705, 322)
        Me.combo19e_4d.Name = "combo19e_4d"
        Me.combo19e_4d.Size = New System.Drawing.Size(100, 22)
        Me.combo19e_4d.TabIndex = 66
        '
        'combo19e_4c
        '
        Me.combo19e_4c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19e_4c.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19e_4c.FormattingEnabled = True
        Me.combo19e_4c.Location = New System.Drawing.Point(705, 297)
        Me.combo19e_4c.Name = "combo19e_4c"
        Me.combo19e_4c.Size = New System.Drawing.Size(100, 22)
        Me.combo19e_4c.TabIndex = 62
        '
        'combo19e_4b
        '
        Me.combo19e_4b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19e_4b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19e_4b.FormattingEnabled = True
        Me.combo19e_4b.Location = New System.Drawing.Point(705, 272)
        Me.combo19e_4b.Name = "combo19e_4b"
        Me.combo19e_4b.Size = New System.Drawing.Size(100, 22)
        Me.combo19e_4b.TabIndex = 58
        '
        'combo19e_4
        '
        Me.combo19e_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo19e_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo19e_4.FormattingEnabled = True
        Me.combo19e_4.Location = New System.Drawing.Point(705, 247)
        Me.combo19e_4.Margin = New System.Windows.Forms.Padding(1)
        Me.combo19e_4.Name = "combo19e_4"
        Me.combo19e_4.Size = New System.Drawing.Size(100, 22)
        Me.combo19e_4.TabIndex = 54
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(925, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 15)
        Me.Label17.TabIndex = 133
        Me.Label17.Text = "Konsumart"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(818, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 40)
        Me.Label19.TabIndex = 132
        Me.Label19.Text = "Konsum-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "menge"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(719, 81)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 15)
        Me.Label20.TabIndex = 131
        Me.Label20.Text = "Erwerbsart"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(630, 69)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 38)
        Me.Label21.TabIndex = 130
        Me.Label21.Text = "Konsum-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "häufigkeit"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb20bm_1
        '
        Me.tb20bm_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20bm_1.Location = New System.Drawing.Point(418, 172)
        Me.tb20bm_1.Name = "tb20bm_1"
        Me.tb20bm_1.Size = New System.Drawing.Size(56, 21)
        Me.tb20bm_1.TabIndex = 1
        Me.tb20bm_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20b_2
        '
        Me.tb20b_2.BackColor = System.Drawing.Color.Silver
        Me.tb20b_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20b_2.Location = New System.Drawing.Point(418, 197)
        Me.tb20b_2.Name = "tb20b_2"
        Me.tb20b_2.Size = New System.Drawing.Size(56, 21)
        Me.tb20b_2.TabIndex = 3
        Me.tb20b_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20bm_4
        '
        Me.tb20bm_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20bm_4.Location = New System.Drawing.Point(418, 247)
        Me.tb20bm_4.Name = "tb20bm_4"
        Me.tb20bm_4.Size = New System.Drawing.Size(56, 21)
        Me.tb20bm_4.TabIndex = 8
        Me.tb20bm_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20bm_3
        '
        Me.tb20bm_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20bm_3.Location = New System.Drawing.Point(418, 222)
        Me.tb20bm_3.Name = "tb20bm_3"
        Me.tb20bm_3.Size = New System.Drawing.Size(56, 21)
        Me.tb20bm_3.TabIndex = 5
        Me.tb20bm_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20bm_5
        '
        Me.tb20bm_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20bm_5.Location = New System.Drawing.Point(418, 372)
        Me.tb20bm_5.Name = "tb20bm_5"
        Me.tb20bm_5.Size = New System.Drawing.Size(56, 21)
        Me.tb20bm_5.TabIndex = 26
        Me.tb20bm_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20bm_4d
        '
        Me.tb20bm_4d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20bm_4d.Location = New System.Drawing.Point(418, 322)
        Me.tb20bm_4d.Name = "tb20bm_4d"
        Me.tb20bm_4d.Size = New System.Drawing.Size(56, 21)
        Me.tb20bm_4d.TabIndex = 20
        Me.tb20bm_4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20bm_4c
        '
        Me.tb20bm_4c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20bm_4c.Location = New System.Drawing.Point(418, 297)
        Me.tb20bm_4c.Name = "tb20bm_4c"
        Me.tb20bm_4c.Size = New System.Drawing.Size(56, 21)
        Me.tb20bm_4c.TabIndex = 16
        Me.tb20bm_4c.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20bm_4b
        '
        Me.tb20bm_4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20bm_4b.Location = New System.Drawing.Point(418, 272)
        Me.tb20bm_4b.Name = "tb20bm_4b"
        Me.tb20bm_4b.Size = New System.Drawing.Size(56, 21)
        Me.tb20bm_4b.TabIndex = 12
        Me.tb20bm_4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20bm_8
        '
        Me.tb20bm_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20bm_8.Location = New System.Drawing.Point(418, 447)
        Me.tb20bm_8.Name = "tb20bm_8"
        Me.tb20bm_8.Size = New System.Drawing.Size(56, 21)
        Me.tb20bm_8.TabIndex = 34
        Me.tb20bm_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20bm_7
        '
        Me.tb20bm_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20bm_7.Location = New System.Drawing.Point(418, 422)
        Me.tb20bm_7.Name = "tb20bm_7"
        Me.tb20bm_7.Size = New System.Drawing.Size(56, 21)
        Me.tb20bm_7.TabIndex = 32
        Me.tb20bm_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20bm_6
        '
        Me.tb20bm_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20bm_6.Location = New System.Drawing.Point(418, 397)
        Me.tb20bm_6.Name = "tb20bm_6"
        Me.tb20bm_6.Size = New System.Drawing.Size(56, 21)
        Me.tb20bm_6.TabIndex = 29
        Me.tb20bm_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20em_8
        '
        Me.tb20em_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20em_8.Location = New System.Drawing.Point(824, 447)
        Me.tb20em_8.Name = "tb20em_8"
        Me.tb20em_8.Size = New System.Drawing.Size(56, 21)
        Me.tb20em_8.TabIndex = 81
        Me.tb20em_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20em_7
        '
        Me.tb20em_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20em_7.Location = New System.Drawing.Point(824, 422)
        Me.tb20em_7.Name = "tb20em_7"
        Me.tb20em_7.Size = New System.Drawing.Size(56, 21)
        Me.tb20em_7.TabIndex = 79
        Me.tb20em_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20em_6
        '
        Me.tb20em_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20em_6.Location = New System.Drawing.Point(824, 397)
        Me.tb20em_6.Name = "tb20em_6"
        Me.tb20em_6.Size = New System.Drawing.Size(56, 21)
        Me.tb20em_6.TabIndex = 76
        Me.tb20em_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20em_5
        '
        Me.tb20em_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20em_5.Location = New System.Drawing.Point(824, 372)
        Me.tb20em_5.Name = "tb20em_5"
        Me.tb20em_5.Size = New System.Drawing.Size(56, 21)
        Me.tb20em_5.TabIndex = 73
        Me.tb20em_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20em_4d
        '
        Me.tb20em_4d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20em_4d.Location = New System.Drawing.Point(824, 322)
        Me.tb20em_4d.Name = "tb20em_4d"
        Me.tb20em_4d.Size = New System.Drawing.Size(56, 21)
        Me.tb20em_4d.TabIndex = 67
        Me.tb20em_4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20em_4c
        '
        Me.tb20em_4c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20em_4c.Location = New System.Drawing.Point(824, 297)
        Me.tb20em_4c.Name = "tb20em_4c"
        Me.tb20em_4c.Size = New System.Drawing.Size(56, 21)
        Me.tb20em_4c.TabIndex = 63
        Me.tb20em_4c.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20em_4b
        '
        Me.tb20em_4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20em_4b.Location = New System.Drawing.Point(824, 272)
        Me.tb20em_4b.Name = "tb20em_4b"
        Me.tb20em_4b.Size = New System.Drawing.Size(56, 21)
        Me.tb20em_4b.TabIndex = 59
        Me.tb20em_4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20em_4
        '
        Me.tb20em_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20em_4.Location = New System.Drawing.Point(824, 247)
        Me.tb20em_4.Name = "tb20em_4"
        Me.tb20em_4.Size = New System.Drawing.Size(56, 21)
        Me.tb20em_4.TabIndex = 55
        Me.tb20em_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20em_3
        '
        Me.tb20em_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20em_3.Location = New System.Drawing.Point(824, 222)
        Me.tb20em_3.Name = "tb20em_3"
        Me.tb20em_3.Size = New System.Drawing.Size(56, 21)
        Me.tb20em_3.TabIndex = 52
        Me.tb20em_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20e_2
        '
        Me.tb20e_2.BackColor = System.Drawing.Color.Silver
        Me.tb20e_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20e_2.Location = New System.Drawing.Point(824, 197)
        Me.tb20e_2.Name = "tb20e_2"
        Me.tb20e_2.Size = New System.Drawing.Size(56, 21)
        Me.tb20e_2.TabIndex = 50
        Me.tb20e_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb20em_1
        '
        Me.tb20em_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20em_1.Location = New System.Drawing.Point(824, 172)
        Me.tb20em_1.Name = "tb20em_1"
        Me.tb20em_1.Size = New System.Drawing.Size(56, 21)
        Me.tb20em_1.TabIndex = 48
        Me.tb20em_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(931, 655)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 97
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(931, 696)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 98
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmd18bsetE
        '
        Me.cmd18bsetE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd18bsetE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd18bsetE.Location = New System.Drawing.Point(229, 172)
        Me.cmd18bsetE.Name = "cmd18bsetE"
        Me.cmd18bsetE.Size = New System.Drawing.Size(64, 421)
        Me.cmd18bsetE.TabIndex = 296
        Me.cmd18bsetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (zum Erheben bitte " & _
            "klicken)"
        Me.cmd18bsetE.UseVisualStyleBackColor = False
        '
        'cmd18bsetNE
        '
        Me.cmd18bsetNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd18bsetNE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd18bsetNE.Location = New System.Drawing.Point(246, 109)
        Me.cmd18bsetNE.Name = "cmd18bsetNE"
        Me.cmd18bsetNE.Size = New System.Drawing.Size(64, 25)
        Me.cmd18bsetNE.TabIndex = 42
        Me.cmd18bsetNE.Text = "n. erh."
        Me.cmd18bsetNE.UseVisualStyleBackColor = False
        '
        'cmd19bsetE
        '
        Me.cmd19bsetE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd19bsetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd19bsetE.Location = New System.Drawing.Point(304, 173)
        Me.cmd19bsetE.Name = "cmd19bsetE"
        Me.cmd19bsetE.Size = New System.Drawing.Size(100, 420)
        Me.cmd19bsetE.TabIndex = 298
        Me.cmd19bsetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.cmd19bsetE.UseVisualStyleBackColor = False
        '
        'cmd19bsetNE
        '
        Me.cmd19bsetNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd19bsetNE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd19bsetNE.Location = New System.Drawing.Point(314, 109)
        Me.cmd19bsetNE.Margin = New System.Windows.Forms.Padding(1)
        Me.cmd19bsetNE.Name = "cmd19bsetNE"
        Me.cmd19bsetNE.Size = New System.Drawing.Size(80, 25)
        Me.cmd19bsetNE.TabIndex = 43
        Me.cmd19bsetNE.Text = "n. erhoben"
        Me.cmd19bsetNE.UseVisualStyleBackColor = False
        '
        'cmd20bmsetE
        '
        Me.cmd20bmsetE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd20bmsetE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd20bmsetE.Location = New System.Drawing.Point(418, 172)
        Me.cmd20bmsetE.Name = "cmd20bmsetE"
        Me.cmd20bmsetE.Size = New System.Drawing.Size(56, 420)
        Me.cmd20bmsetE.TabIndex = 300
        Me.cmd20bmsetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd20bmsetE.UseVisualStyleBackColor = False
        '
        'cmd20bmsetNE
        '
        Me.cmd20bmsetNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd20bmsetNE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd20bmsetNE.Location = New System.Drawing.Point(405, 109)
        Me.cmd20bmsetNE.Name = "cmd20bmsetNE"
        Me.cmd20bmsetNE.Size = New System.Drawing.Size(80, 25)
        Me.cmd20bmsetNE.TabIndex = 44
        Me.cmd20bmsetNE.Text = "n. erhoben"
        Me.cmd20bmsetNE.UseVisualStyleBackColor = False
        '
        'cmd20bsetE
        '
        Me.cmd20bsetE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd20bsetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd20bsetE.Location = New System.Drawing.Point(499, 173)
        Me.cmd20bsetE.Name = "cmd20bsetE"
        Me.cmd20bsetE.Size = New System.Drawing.Size(100, 420)
        Me.cmd20bsetE.TabIndex = 302
        Me.cmd20bsetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd20bsetE.UseVisualStyleBackColor = False
        '
        'cmd20bsetNE
        '
        Me.cmd20bsetNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd20bsetNE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd20bsetNE.Location = New System.Drawing.Point(515, 109)
        Me.cmd20bsetNE.Margin = New System.Windows.Forms.Padding(0)
        Me.cmd20bsetNE.Name = "cmd20bsetNE"
        Me.cmd20bsetNE.Size = New System.Drawing.Size(80, 25)
        Me.cmd20bsetNE.TabIndex = 45
        Me.cmd20bsetNE.Text = "n. erhoben"
        Me.cmd20bsetNE.UseVisualStyleBackColor = False
        '
        'cmd18esetE
        '
        Me.cmd18esetE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd18esetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd18esetE.Location = New System.Drawing.Point(632, 172)
        Me.cmd18esetE.Name = "cmd18esetE"
        Me.cmd18esetE.Size = New System.Drawing.Size(64, 421)
        Me.cmd18esetE.TabIndex = 93
        Me.cmd18esetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicke" & _
            "n)"
        Me.cmd18esetE.UseVisualStyleBackColor = False
        '
        'cmd18esetNE
        '
        Me.cmd18esetNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd18esetNE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd18esetNE.Location = New System.Drawing.Point(632, 109)
        Me.cmd18esetNE.Name = "cmd18esetNE"
        Me.cmd18esetNE.Size = New System.Drawing.Size(64, 25)
        Me.cmd18esetNE.TabIndex = 89
        Me.cmd18esetNE.Text = "n. erh."
        Me.cmd18esetNE.UseVisualStyleBackColor = False
        '
        'cmd19esetE
        '
        Me.cmd19esetE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd19esetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd19esetE.Location = New System.Drawing.Point(705, 172)
        Me.cmd19esetE.Name = "cmd19esetE"
        Me.cmd19esetE.Size = New System.Drawing.Size(100, 421)
        Me.cmd19esetE.TabIndex = 94
        Me.cmd19esetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte kl" & _
            "icken)"
        Me.cmd19esetE.UseVisualStyleBackColor = False
        '
        'cmd19esetNE
        '
        Me.cmd19esetNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd19esetNE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd19esetNE.Location = New System.Drawing.Point(713, 109)
        Me.cmd19esetNE.Name = "cmd19esetNE"
        Me.cmd19esetNE.Size = New System.Drawing.Size(80, 25)
        Me.cmd19esetNE.TabIndex = 90
        Me.cmd19esetNE.Text = "n. erhoben"
        Me.cmd19esetNE.UseVisualStyleBackColor = False
        '
        'cmd20emsetE
        '
        Me.cmd20emsetE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd20emsetE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd20emsetE.Location = New System.Drawing.Point(824, 173)
        Me.cmd20emsetE.Name = "cmd20emsetE"
        Me.cmd20emsetE.Size = New System.Drawing.Size(56, 420)
        Me.cmd20emsetE.TabIndex = 95
        Me.cmd20emsetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd20emsetE.UseVisualStyleBackColor = False
        '
        'cmd20emsetNE
        '
        Me.cmd20emsetNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd20emsetNE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd20emsetNE.Location = New System.Drawing.Point(810, 109)
        Me.cmd20emsetNE.Name = "cmd20emsetNE"
        Me.cmd20emsetNE.Size = New System.Drawing.Size(80, 25)
        Me.cmd20emsetNE.TabIndex = 91
        Me.cmd20emsetNE.Text = "n. erhoben"
        Me.cmd20emsetNE.UseVisualStyleBackColor = False
        '
        'cmd20esetE
        '
        Me.cmd20esetE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd20esetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd20esetE.Location = New System.Drawing.Point(908, 172)
        Me.cmd20esetE.Name = "cmd20esetE"
        Me.cmd20esetE.Size = New System.Drawing.Size(100, 421)
        Me.cmd20esetE.TabIndex = 96
        Me.cmd20esetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd20esetE.UseVisualStyleBackColor = False
        '
        'cmd20esetNE
        '
        Me.cmd20esetNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd20esetNE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd20esetNE.Location = New System.Drawing.Point(920, 109)
        Me.cmd20esetNE.Name = "cmd20esetNE"
        Me.cmd20esetNE.Size = New System.Drawing.Size(80, 25)
        Me.cmd20esetNE.TabIndex = 92
        Me.cmd20esetNE.Text = "n. erhoben"
        Me.cmd20esetNE.UseVisualStyleBackColor = False
        '
        'cmdAlkBsetNE
        '
        Me.cmdAlkBsetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAlkBsetNE.Location = New System.Drawing.Point(405, 140)
        Me.cmdAlkBsetNE.Name = "cmdAlkBsetNE"
        Me.cmdAlkBsetNE.Size = New System.Drawing.Size(80, 25)
        Me.cmdAlkBsetNE.TabIndex = 311
        Me.cmdAlkBsetNE.Text = "Alk. n.erh."
        Me.cmdAlkBsetNE.UseVisualStyleBackColor = False
        '
        'cmdAlkEsetNE
        '
        Me.cmdAlkEsetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAlkEsetNE.Location = New System.Drawing.Point(810, 141)
        Me.cmdAlkEsetNE.Name = "cmdAlkEsetNE"
        Me.cmdAlkEsetNE.Size = New System.Drawing.Size(80, 25)
        Me.cmdAlkEsetNE.TabIndex = 312
        Me.cmdAlkEsetNE.Text = "Alk. n.erh."
        Me.cmdAlkEsetNE.UseVisualStyleBackColor = False
        '
        'tb18b_1
        '
        Me.tb18b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_1.Location = New System.Drawing.Point(259, 172)
        Me.tb18b_1.Name = "tb18b_1"
        Me.tb18b_1.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_1.TabIndex = 0
        Me.tb18b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_2
        '
        Me.tb18b_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_2.Location = New System.Drawing.Point(259, 197)
        Me.tb18b_2.Name = "tb18b_2"
        Me.tb18b_2.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_2.TabIndex = 2
        Me.tb18b_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_3
        '
        Me.tb18b_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_3.Location = New System.Drawing.Point(259, 222)
        Me.tb18b_3.Name = "tb18b_3"
        Me.tb18b_3.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_3.TabIndex = 4
        Me.tb18b_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_4
        '
        Me.tb18b_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_4.Location = New System.Drawing.Point(259, 247)
        Me.tb18b_4.Name = "tb18b_4"
        Me.tb18b_4.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_4.TabIndex = 6
        Me.tb18b_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_5
        '
        Me.tb18b_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_5.Location = New System.Drawing.Point(259, 372)
        Me.tb18b_5.Name = "tb18b_5"
        Me.tb18b_5.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_5.TabIndex = 25
        Me.tb18b_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_6
        '
        Me.tb18b_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_6.Location = New System.Drawing.Point(259, 397)
        Me.tb18b_6.Name = "tb18b_6"
        Me.tb18b_6.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_6.TabIndex = 28
        Me.tb18b_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_12
        '
        Me.tb18b_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_12.Location = New System.Drawing.Point(259, 547)
        Me.tb18b_12.Name = "tb18b_12"
        Me.tb18b_12.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_12.TabIndex = 40
        Me.tb18b_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_11
        '
        Me.tb18b_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_11.Location = New System.Drawing.Point(259, 522)
        Me.tb18b_11.Name = "tb18b_11"
        Me.tb18b_11.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_11.TabIndex = 39
        Me.tb18b_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_10
        '
        Me.tb18b_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_10.Location = New System.Drawing.Point(259, 497)
        Me.tb18b_10.Name = "tb18b_10"
        Me.tb18b_10.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_10.TabIndex = 38
        Me.tb18b_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_9
        '
        Me.tb18b_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_9.Location = New System.Drawing.Point(259, 472)
        Me.tb18b_9.Name = "tb18b_9"
        Me.tb18b_9.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_9.TabIndex = 35
        Me.tb18b_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_8
        '
        Me.tb18b_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_8.Location = New System.Drawing.Point(259, 447)
        Me.tb18b_8.Name = "tb18b_8"
        Me.tb18b_8.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_8.TabIndex = 33
        Me.tb18b_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_7
        '
        Me.tb18b_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_7.Location = New System.Drawing.Point(259, 422)
        Me.tb18b_7.Name = "tb18b_7"
        Me.tb18b_7.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_7.TabIndex = 31
        Me.tb18b_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_13
        '
        Me.tb18b_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_13.Location = New System.Drawing.Point(259, 572)
        Me.tb18b_13.Name = "tb18b_13"
        Me.tb18b_13.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_13.TabIndex = 41
        Me.tb18b_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_4e
        '
        Me.tb18b_4e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_4e.Location = New System.Drawing.Point(259, 347)
        Me.tb18b_4e.Name = "tb18b_4e"
        Me.tb18b_4e.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_4e.TabIndex = 22
        Me.tb18b_4e.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_4d
        '
        Me.tb18b_4d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_4d.Location = New System.Drawing.Point(259, 322)
        Me.tb18b_4d.Name = "tb18b_4d"
        Me.tb18b_4d.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_4d.TabIndex = 18
        Me.tb18b_4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_4c
        '
        Me.tb18b_4c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_4c.Location = New System.Drawing.Point(259, 297)
        Me.tb18b_4c.Name = "tb18b_4c"
        Me.tb18b_4c.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_4c.TabIndex = 14
        Me.tb18b_4c.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18b_4b
        '
        Me.tb18b_4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18b_4b.Location = New System.Drawing.Point(259, 272)
        Me.tb18b_4b.Name = "tb18b_4b"
        Me.tb18b_4b.Size = New System.Drawing.Size(32, 21)
        Me.tb18b_4b.TabIndex = 10
        Me.tb18b_4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_4d
        '
        Me.tb18e_4d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_4d.Location = New System.Drawing.Point(650, 322)
        Me.tb18e_4d.Name = "tb18e_4d"
        Me.tb18e_4d.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_4d.TabIndex = 65
        Me.tb18e_4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_4c
        '
        Me.tb18e_4c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_4c.Location = New System.Drawing.Point(650, 297)
        Me.tb18e_4c.Name = "tb18e_4c"
        Me.tb18e_4c.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_4c.TabIndex = 61
        Me.tb18e_4c.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_4b
        '
        Me.tb18e_4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_4b.Location = New System.Drawing.Point(650, 272)
        Me.tb18e_4b.Name = "tb18e_4b"
        Me.tb18e_4b.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_4b.TabIndex = 57
        Me.tb18e_4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_13
        '
        Me.tb18e_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_13.Location = New System.Drawing.Point(650, 572)
        Me.tb18e_13.Name = "tb18e_13"
        Me.tb18e_13.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_13.TabIndex = 88
        Me.tb18e_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_12
        '
        Me.tb18e_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_12.Location = New System.Drawing.Point(650, 547)
        Me.tb18e_12.Name = "tb18e_12"
        Me.tb18e_12.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_12.TabIndex = 87
        Me.tb18e_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_11
        '
        Me.tb18e_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_11.Location = New System.Drawing.Point(650, 522)
        Me.tb18e_11.Name = "tb18e_11"
        Me.tb18e_11.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_11.TabIndex = 86
        Me.tb18e_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_10
        '
        Me.tb18e_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_10.Location = New System.Drawing.Point(650, 497)
        Me.tb18e_10.Name = "tb18e_10"
        Me.tb18e_10.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_10.TabIndex = 85
        Me.tb18e_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_9
        '
        Me.tb18e_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_9.Location = New System.Drawing.Point(650, 472)
        Me.tb18e_9.Name = "tb18e_9"
        Me.tb18e_9.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_9.TabIndex = 82
        Me.tb18e_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_8
        '
        Me.tb18e_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_8.Location = New System.Drawing.Point(650, 447)
        Me.tb18e_8.Name = "tb18e_8"
        Me.tb18e_8.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_8.TabIndex = 80
        Me.tb18e_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_7
        '
        Me.tb18e_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_7.Location = New System.Drawing.Point(650, 422)
        Me.tb18e_7.Name = "tb18e_7"
        Me.tb18e_7.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_7.TabIndex = 78
        Me.tb18e_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_6
        '
        Me.tb18e_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_6.Location = New System.Drawing.Point(650, 397)
        Me.tb18e_6.Name = "tb18e_6"
        Me.tb18e_6.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_6.TabIndex = 75
        Me.tb18e_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_5
        '
        Me.tb18e_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_5.Location = New System.Drawing.Point(650, 372)
        Me.tb18e_5.Name = "tb18e_5"
        Me.tb18e_5.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_5.TabIndex = 72
        Me.tb18e_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_4e
        '
        Me.tb18e_4e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_4e.Location = New System.Drawing.Point(650, 347)
        Me.tb18e_4e.Name = "tb18e_4e"
        Me.tb18e_4e.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_4e.TabIndex = 69
        Me.tb18e_4e.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_4
        '
        Me.tb18e_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_4.Location = New System.Drawing.Point(650, 247)
        Me.tb18e_4.Name = "tb18e_4"
        Me.tb18e_4.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_4.TabIndex = 53
        Me.tb18e_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_3
        '
        Me.tb18e_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_3.Location = New System.Drawing.Point(650, 222)
        Me.tb18e_3.Name = "tb18e_3"
        Me.tb18e_3.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_3.TabIndex = 51
        Me.tb18e_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_2
        '
        Me.tb18e_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_2.Location = New System.Drawing.Point(650, 197)
        Me.tb18e_2.Name = "tb18e_2"
        Me.tb18e_2.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_2.TabIndex = 49
        Me.tb18e_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb18e_1
        '
        Me.tb18e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e_1.Location = New System.Drawing.Point(650, 172)
        Me.tb18e_1.Name = "tb18e_1"
        Me.tb18e_1.Size = New System.Drawing.Size(32, 21)
        Me.tb18e_1.TabIndex = 47
        Me.tb18e_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(275, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 45)
        Me.Label10.TabIndex = 350
        Me.Label10.Text = "Nein, letzte typische" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Konsumphase liegt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "..." & _
            " Monate zurück"
        '
        'tb18b_1_1
        '
        Me.tb18b_1_1.Location = New System.Drawing.Point(232, 36)
        Me.tb18b_1_1.Name = "tb18b_1_1"
        Me.tb18b_1_1.Size = New System.Drawing.Size(37, 21)
        Me.tb18b_1_1.TabIndex = 352
        '
        'rb18b_1_1
        '
        Me.rb18b_1_1.AutoSize = True
        Me.rb18b_1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.rb18b_1_1.Location = New System.Drawing.Point(259, 9)
        Me.rb18b_1_1.Name = "rb18b_1_1"
        Me.rb18b_1_1.Size = New System.Drawing.Size(38, 19)
        Me.rb18b_1_1.TabIndex = 2
        Me.rb18b_1_1.TabStop = True
        Me.rb18b_1_1.Text = "Ja"
        Me.rb18b_1_1.UseVisualStyleBackColor = False
        '
        'cmd18b_1_1setNE
        '
        Me.cmd18b_1_1setNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd18b_1_1setNE.Location = New System.Drawing.Point(401, 26)
        Me.cmd18b_1_1setNE.Name = "cmd18b_1_1setNE"
        Me.cmd18b_1_1setNE.Size = New System.Drawing.Size(68, 40)
        Me.cmd18b_1_1setNE.TabIndex = 3
        Me.cmd18b_1_1setNE.Text = "nicht erhoben"
        Me.cmd18b_1_1setNE.UseVisualStyleBackColor = False
        '
        'cmd18b_1_1setE
        '
        Me.cmd18b_1_1setE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd18b_1_1setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd18b_1_1setE.Location = New System.Drawing.Point(205, 2)
        Me.cmd18b_1_1setE.Name = "cmd18b_1_1setE"
        Me.cmd18b_1_1setE.Size = New System.Drawing.Size(275, 80)
        Me.cmd18b_1_1setE.TabIndex = 1
        Me.cmd18b_1_1setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd18b_1_1setE.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmd18b_1_1setE)
        Me.Panel1.Controls.Add(Me.cmd18b_1_1setNE)
        Me.Panel1.Controls.Add(Me.rb18b_1_1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.tb18b_1_1)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(23, 625)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(481, 83)
        Me.Panel1.TabIndex = 356
        '
        'cmdSpaltenKopieren
        '
        Me.cmdSpaltenKopieren.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSpaltenKopieren.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSpaltenKopieren.Location = New System.Drawing.Point(557, 47)
        Me.cmdSpaltenKopieren.Name = "cmdSpaltenKopieren"
        Me.cmdSpaltenKopieren.Size = New System.Drawing.Size(125, 23)
        Me.cmdSpaltenKopieren.TabIndex = 46
        Me.cmdSpaltenKopieren.Text = "Spalten kopieren =>"
        Me.cmdSpaltenKopieren.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(844, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(162, 24)
        Me.Label11.TabIndex = 369
        Me.Label11.Text = "Verlaudo Konsum"
        '
        'lblNameKlient
        '
        Me.lblNameKlient.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblNameKlient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameKlient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNameKlient.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNameKlient.Location = New System.Drawing.Point(12, 9)
        Me.lblNameKlient.Name = "lblNameKlient"
        Me.lblNameKlient.Size = New System.Drawing.Size(369, 16)
        Me.lblNameKlient.TabIndex = 370
        Me.lblNameKlient.Text = "lblNameKlient"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(537, 607)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(164, 15)
        Me.Label22.TabIndex = 371
        Me.Label22.Text = "1) Konsumvorgänge pro Tag"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(537, 628)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(186, 15)
        Me.Label25.TabIndex = 374
        Me.Label25.Text = "2) Konsummenge in mg pro Tag"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(474, 172)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(18, 15)
        Me.Label26.TabIndex = 375
        Me.Label26.Text = "1)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(474, 225)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(18, 15)
        Me.Label27.TabIndex = 376
        Me.Label27.Text = "1)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(474, 247)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 15)
        Me.Label28.TabIndex = 377
        Me.Label28.Text = "1)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(474, 271)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(18, 15)
        Me.Label29.TabIndex = 378
        Me.Label29.Text = "2)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(474, 296)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(18, 15)
        Me.Label30.TabIndex = 379
        Me.Label30.Text = "2)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(474, 322)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(18, 15)
        Me.Label38.TabIndex = 380
        Me.Label38.Text = "2)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(474, 372)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(18, 15)
        Me.Label39.TabIndex = 381
        Me.Label39.Text = "1)"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(474, 396)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(18, 15)
        Me.Label40.TabIndex = 382
        Me.Label40.Text = "1)"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(474, 422)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(18, 15)
        Me.Label41.TabIndex = 383
        Me.Label41.Text = "1)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(474, 446)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(18, 15)
        Me.Label42.TabIndex = 384
        Me.Label42.Text = "1)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(882, 446)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(18, 15)
        Me.Label43.TabIndex = 394
        Me.Label43.Text = "1)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(882, 422)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(18, 15)
        Me.Label44.TabIndex = 393
        Me.Label44.Text = "1)"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(882, 396)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(18, 15)
        Me.Label45.TabIndex = 392
        Me.Label45.Text = "1)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(882, 372)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(18, 15)
        Me.Label46.TabIndex = 391
        Me.Label46.Text = "1)"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(882, 322)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(18, 15)
        Me.Label47.TabIndex = 390
        Me.Label47.Text = "2)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(882, 296)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(18, 15)
        Me.Label48.TabIndex = 389
        Me.Label48.Text = "2)"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(882, 271)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(18, 15)
        Me.Label49.TabIndex = 388
        Me.Label49.Text = "2)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(882, 247)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(18, 15)
        Me.Label50.TabIndex = 387
        Me.Label50.Text = "1)"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(882, 225)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(18, 15)
        Me.Label51.TabIndex = 386
        Me.Label51.Text = "1)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(882, 172)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(18, 15)
        Me.Label52.TabIndex = 385
        Me.Label52.Text = "1)"
        '
        'lblSonstiges1_leer
        '
        Me.lblSonstiges1_leer.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblSonstiges1_leer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSonstiges1_leer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonstiges1_leer.Location = New System.Drawing.Point(20, 496)
        Me.lblSonstiges1_leer.Name = "lblSonstiges1_leer"
        Me.lblSonstiges1_leer.Size = New System.Drawing.Size(985, 24)
        Me.lblSonstiges1_leer.TabIndex = 395
        Me.lblSonstiges1_leer.Text = "// Sonstige Sucht kann in Fenster ""Hauptdroge"" angelegt werden"
        Me.lblSonstiges1_leer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSonstiges2_leer
        '
        Me.lblSonstiges2_leer.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblSonstiges2_leer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSonstiges2_leer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonstiges2_leer.Location = New System.Drawing.Point(22, 519)
        Me.lblSonstiges2_leer.Name = "lblSonstiges2_leer"
        Me.lblSonstiges2_leer.Size = New System.Drawing.Size(985, 24)
        Me.lblSonstiges2_leer.TabIndex = 396
        Me.lblSonstiges2_leer.Text = "// Sonstige Sucht kann in Fenster ""Hauptdroge"" angelegt werden"
        Me.lblSonstiges2_leer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmVerlauDoKonsum
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.raVerlaudoKonsum2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(1018, 743)
        Me.Controls.Add(Me.tb20e_2)
        Me.Controls.Add(Me.tb20b_2)
        Me.Controls.Add(Me.cmd18bsetE)
        Me.Controls.Add(Me.cmd20bsetE)
        Me.Controls.Add(Me.cmd20bmsetE)
        Me.Controls.Add(Me.cmd19bsetE)
        Me.Controls.Add(Me.cmd20esetE)
        Me.Controls.Add(Me.cmd20emsetE)
        Me.Controls.Add(Me.cmd18esetE)
        Me.Controls.Add(Me.cmd19esetE)
        Me.Controls.Add(Me.lblSonstiges2_leer)
        Me.Controls.Add(Me.lblSonstiges1_leer)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.lblNameKlient)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmdSpaltenKopieren)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tb18e_4d)
        Me.Controls.Add(Me.tb18e_4c)
        Me.Controls.Add(Me.tb18e_4b)
        Me.Controls.Add(Me.tb18e_13)
        Me.Controls.Add(Me.tb18e_12)
        Me.Controls.Add(Me.tb18e_11)
        Me.Controls.Add(Me.tb18e_10)
        Me.Controls.Add(Me.tb18e_9)
        Me.Controls.Add(Me.tb18e_8)
        Me.Controls.Add(Me.tb18e_7)
        Me.Controls.Add(Me.tb18e_6)
        Me.Controls.Add(Me.tb18e_5)
        Me.Controls.Add(Me.tb18e_4e)
        Me.Controls.Add(Me.tb18e_4)
        Me.Controls.Add(Me.tb18e_3)
        Me.Controls.Add(Me.tb18e_2)
        Me.Controls.Add(Me.tb18e_1)
        Me.Controls.Add(Me.tb18b_4e)
        Me.Controls.Add(Me.tb18b_4d)
        Me.Controls.Add(Me.tb18b_4c)
        Me.Controls.Add(Me.tb18b_4b)
        Me.Controls.Add(Me.tb18b_13)
        Me.Controls.Add(Me.tb18b_12)
        Me.Controls.Add(Me.tb18b_11)
        Me.Controls.Add(Me.tb18b_10)
        Me.Controls.Add(Me.tb18b_9)
        Me.Controls.Add(Me.tb18b_8)
        Me.Controls.Add(Me.tb18b_7)
        Me.Controls.Add(Me.tb18b_6)
        Me.Controls.Add(Me.tb18b_5)
        Me.Controls.Add(Me.tb18b_4)
        Me.Controls.Add(Me.tb18b_3)
        Me.Controls.Add(Me.tb18b_2)
        Me.Controls.Add(Me.tb18b_1)
        Me.Controls.Add(Me.cmdAlkEsetNE)
        Me.Controls.Add(Me.cmdAlkBsetNE)
        Me.Controls.Add(Me.cmd20esetNE)
        Me.Controls.Add(Me.cmd20emsetNE)
        Me.Controls.Add(Me.cmd19esetNE)
        Me.Controls.Add(Me.cmd18esetNE)
        Me.Controls.Add(Me.cmd20bsetNE)
        Me.Controls.Add(Me.cmd20bmsetNE)
        Me.Controls.Add(Me.cmd19bsetNE)
        Me.Controls.Add(Me.cmd18bsetNE)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.tb20em_8)
        Me.Controls.Add(Me.tb20em_7)
        Me.Controls.Add(Me.tb20em_6)
        Me.Controls.Add(Me.tb20em_5)
        Me.Controls.Add(Me.tb20em_4d)
        Me.Controls.Add(Me.tb20em_4c)
        Me.Controls.Add(Me.tb20em_4b)
        Me.Controls.Add(Me.tb20em_4)
        Me.Controls.Add(Me.tb20em_3)
        Me.Controls.Add(Me.tb20em_1)
        Me.Controls.Add(Me.tb20bm_8)
        Me.Controls.Add(Me.tb20bm_7)
        Me.Controls.Add(Me.tb20bm_6)
        Me.Controls.Add(Me.tb20bm_5)
        Me.Controls.Add(Me.tb20bm_4d)
        Me.Controls.Add(Me.tb20bm_4c)
        Me.Controls.Add(Me.tb20bm_4b)
        Me.Controls.Add(Me.tb20bm_4)
        Me.Controls.Add(Me.tb20bm_3)
        Me.Controls.Add(Me.tb20bm_1)
        Me.Controls.Add(Me.combo20e_7)
        Me.Controls.Add(Me.combo20e_6)
        Me.Controls.Add(Me.combo20e_5)
        Me.Controls.Add(Me.combo20e_4e)
        Me.Controls.Add(Me.combo20e_4d)
        Me.Controls.Add(Me.combo20e_4c)
        Me.Controls.Add(Me.combo20e_4b)
        Me.Controls.Add(Me.combo20e_4)
        Me.Controls.Add(Me.combo19e_9)
        Me.Controls.Add(Me.combo19e_4e)
        Me.Controls.Add(Me.combo19e_4d)
        Me.Controls.Add(Me.combo19e_4c)
        Me.Controls.Add(Me.combo19e_4b)
        Me.Controls.Add(Me.combo19e_4)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.combo20b_7)
        Me.Controls.Add(Me.combo20b_6)
        Me.Controls.Add(Me.combo20b_5)
        Me.Controls.Add(Me.combo20b_4e)
        Me.Controls.Add(Me.combo20b_4d)
        Me.Controls.Add(Me.combo20b_4c)
        Me.Controls.Add(Me.combo20b_4b)
        Me.Controls.Add(Me.combo20b_4)
        Me.Controls.Add(Me.combo19b_9)
        Me.Controls.Add(Me.combo19b_4e)
        Me.Controls.Add(Me.combo19b_4d)
        Me.Controls.Add(Me.combo19b_4c)
        Me.Controls.Add(Me.combo19b_4b)
        Me.Controls.Add(Me.combo19b_4)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblSonstiges2)
        Me.Controls.Add(Me.lblSonstiges1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmVerlauDoKonsum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVerlauDoKonsum"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
