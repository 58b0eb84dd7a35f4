Partial Class frmBetr
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.lblBetrBeg = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.lblBetrEnd = New System.Windows.Forms.Label
        Me.combo24 = New System.Windows.Forms.ComboBox
        Me.combo25 = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.cb81_1 = New System.Windows.Forms.CheckBox
        Me.cb81_2 = New System.Windows.Forms.CheckBox
        Me.cb81_4 = New System.Windows.Forms.CheckBox
        Me.cb81_3 = New System.Windows.Forms.CheckBox
        Me.cb81_8 = New System.Windows.Forms.CheckBox
        Me.cb81_7 = New System.Windows.Forms.CheckBox
        Me.cb81_6 = New System.Windows.Forms.CheckBox
        Me.cb81_5 = New System.Windows.Forms.CheckBox
        Me.cb81_16 = New System.Windows.Forms.CheckBox
        Me.cb81_15 = New System.Windows.Forms.CheckBox
        Me.cb81_14 = New System.Windows.Forms.CheckBox
        Me.cb81_13 = New System.Windows.Forms.CheckBox
        Me.cb81_12 = New System.Windows.Forms.CheckBox
        Me.cb81_11 = New System.Windows.Forms.CheckBox
        Me.cb81_10 = New System.Windows.Forms.CheckBox
        Me.cb81_9 = New System.Windows.Forms.CheckBox
        Me.cb81_17 = New System.Windows.Forms.CheckBox
        Me.cb81_18 = New System.Windows.Forms.CheckBox
        Me.cb81_19 = New System.Windows.Forms.CheckBox
        Me.cb82_1 = New System.Windows.Forms.CheckBox
        Me.cb82_2 = New System.Windows.Forms.CheckBox
        Me.cb82_4 = New System.Windows.Forms.CheckBox
        Me.cb82_3 = New System.Windows.Forms.CheckBox
        Me.cb82_9 = New System.Windows.Forms.CheckBox
        Me.cb82_8 = New System.Windows.Forms.CheckBox
        Me.cb82_7 = New System.Windows.Forms.CheckBox
        Me.cb82_5 = New System.Windows.Forms.CheckBox
        Me.cb82_16 = New System.Windows.Forms.CheckBox
        Me.cb82_15 = New System.Windows.Forms.CheckBox
        Me.cb82_6 = New System.Windows.Forms.CheckBox
        Me.cb82_14 = New System.Windows.Forms.CheckBox
        Me.cb82_13 = New System.Windows.Forms.CheckBox
        Me.cb82_12 = New System.Windows.Forms.CheckBox
        Me.cb82_11 = New System.Windows.Forms.CheckBox
        Me.cb82_10 = New System.Windows.Forms.CheckBox
        Me.cb82_32 = New System.Windows.Forms.CheckBox
        Me.cb82_31 = New System.Windows.Forms.CheckBox
        Me.cb82_30 = New System.Windows.Forms.CheckBox
        Me.cb82_29 = New System.Windows.Forms.CheckBox
        Me.cb82_28 = New System.Windows.Forms.CheckBox
        Me.cb82_27 = New System.Windows.Forms.CheckBox
        Me.cb82_26 = New System.Windows.Forms.CheckBox
        Me.cb82_25 = New System.Windows.Forms.CheckBox
        Me.cb82_24 = New System.Windows.Forms.CheckBox
        Me.cb82_23 = New System.Windows.Forms.CheckBox
        Me.cb82_22 = New System.Windows.Forms.CheckBox
        Me.cb82_21 = New System.Windows.Forms.CheckBox
        Me.cb82_20 = New System.Windows.Forms.CheckBox
        Me.cb82_19 = New System.Windows.Forms.CheckBox
        Me.cb82_18 = New System.Windows.Forms.CheckBox
        Me.cb82_17 = New System.Windows.Forms.CheckBox
        Me.cb82_39 = New System.Windows.Forms.CheckBox
        Me.cb82_38 = New System.Windows.Forms.CheckBox
        Me.cb82_37 = New System.Windows.Forms.CheckBox
        Me.cb82_36 = New System.Windows.Forms.CheckBox
        Me.cb82_35 = New System.Windows.Forms.CheckBox
        Me.cb82_34 = New System.Windows.Forms.CheckBox
        Me.cb82_33 = New System.Windows.Forms.CheckBox
        Me.cmdVerlaudoKonsum = New System.Windows.Forms.Button
        Me.cmdHauptdrogen = New System.Windows.Forms.Button
        Me.cmdVorerfahrung = New System.Windows.Forms.Button
        Me.cmdVerlaudo = New System.Windows.Forms.Button
        Me.cmdVerlauDoGesundheit = New System.Windows.Forms.Button
        Me.cmdBetrEnd = New System.Windows.Forms.Button
        Me.cmdBetrZeitraumVerändern = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmd80setNE = New System.Windows.Forms.Button
        Me.cmd80setE = New System.Windows.Forms.Button
        Me.cmd81setE = New System.Windows.Forms.Button
        Me.cmd81setNE = New System.Windows.Forms.Button
        Me.cmd82setE = New System.Windows.Forms.Button
        Me.cmd82setNE = New System.Windows.Forms.Button
        Me.lblName = New System.Windows.Forms.Label
        Me.cmdHauptDrogenGS = New System.Windows.Forms.Button
        Me.cmdVerlaudoKonsumGS = New System.Windows.Forms.Button
        Me.cmdDiagnose = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(929, 648)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 81
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(929, 689)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 82
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(5, 9)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(215, 13)
        Me.Label45.TabIndex = 47
        Me.Label45.Text = "Auflagen für die Betreuung"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(3, 6)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(143, 13)
        Me.Label44.TabIndex = 46
        Me.Label44.Text = "Kontaktempfehlung"
        '
        'lblBetrBeg
        '
        Me.lblBetrBeg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBetrBeg.ForeColor = System.Drawing.Color.White
        Me.lblBetrBeg.Location = New System.Drawing.Point(52, 47)
        Me.lblBetrBeg.Name = "lblBetrBeg"
        Me.lblBetrBeg.Size = New System.Drawing.Size(75, 15)
        Me.lblBetrBeg.TabIndex = 45
        Me.lblBetrBeg.Text = "Anfang"
        Me.lblBetrBeg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(11, 16)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(263, 13)
        Me.Label74.TabIndex = 76
        Me.Label74.Text = "Ergänzende Betreuung/Kooperation"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label73.Location = New System.Drawing.Point(8, 10)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(151, 26)
        Me.Label73.TabIndex = 75
        Me.Label73.Text = "Betreuungsart in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dieser Einrichtung"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label72.Location = New System.Drawing.Point(9, 12)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(127, 26)
        Me.Label72.TabIndex = 74
        Me.Label72.Text = "Kosten /" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Leistungsträger"
        '
        'lblBetrEnd
        '
        Me.lblBetrEnd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBetrEnd.ForeColor = System.Drawing.Color.White
        Me.lblBetrEnd.Location = New System.Drawing.Point(128, 47)
        Me.lblBetrEnd.Name = "lblBetrEnd"
        Me.lblBetrEnd.Size = New System.Drawing.Size(75, 15)
        Me.lblBetrEnd.TabIndex = 77
        Me.lblBetrEnd.Text = "Ende"
        Me.lblBetrEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'combo24
        '
        Me.combo24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo24.DropDownWidth = 400
        Me.combo24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo24.ForeColor = System.Drawing.Color.Black
        Me.combo24.FormattingEnabled = True
        Me.combo24.Location = New System.Drawing.Point(6, 22)
        Me.combo24.MaxDropDownItems = 17
        Me.combo24.Name = "combo24"
        Me.combo24.Size = New System.Drawing.Size(394, 22)
        Me.combo24.TabIndex = 0
        '
        'combo25
        '
        Me.combo25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo25.ForeColor = System.Drawing.Color.Black
        Me.combo25.FormattingEnabled = True
        Me.combo25.Location = New System.Drawing.Point(8, 25)
        Me.combo25.MaxDropDownItems = 12
        Me.combo25.Name = "combo25"
        Me.combo25.Size = New System.Drawing.Size(258, 22)
        Me.combo25.TabIndex = 1
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox1.Location = New System.Drawing.Point(12, 49)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(198, 19)
        Me.CheckBox1.TabIndex = 60
        Me.CheckBox1.Text = "pauschal/institutionell finanziert"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Location = New System.Drawing.Point(12, 68)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(94, 19)
        Me.CheckBox2.TabIndex = 61
        Me.CheckBox2.Text = "Selbstzahler"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CheckBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox3.Location = New System.Drawing.Point(12, 87)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(137, 19)
        Me.CheckBox3.TabIndex = 62
        Me.CheckBox3.Text = "Rentenversicherung"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CheckBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.White
        Me.CheckBox4.Location = New System.Drawing.Point(12, 106)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(143, 19)
        Me.CheckBox4.TabIndex = 63
        Me.CheckBox4.Text = "Krankenversicherung"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CheckBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox5.Location = New System.Drawing.Point(12, 125)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(149, 19)
        Me.CheckBox5.TabIndex = 64
        Me.CheckBox5.Text = "Sozialhilfe/Jugendhilfe"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CheckBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.White
        Me.CheckBox6.Location = New System.Drawing.Point(12, 144)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(74, 19)
        Me.CheckBox6.TabIndex = 65
        Me.CheckBox6.Text = "sonstige"
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'cb81_1
        '
        Me.cb81_1.AutoSize = True
        Me.cb81_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb81_1.Location = New System.Drawing.Point(11, 48)
        Me.cb81_1.Name = "cb81_1"
        Me.cb81_1.Size = New System.Drawing.Size(160, 19)
        Me.cb81_1.TabIndex = 2
        Me.cb81_1.Text = "Niedrigschwellige Hilfen"
        Me.cb81_1.UseVisualStyleBackColor = False
        '
        'cb81_2
        '
        Me.cb81_2.AutoSize = True
        Me.cb81_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_2.ForeColor = System.Drawing.Color.White
        Me.cb81_2.Location = New System.Drawing.Point(11, 67)
        Me.cb81_2.Name = "cb81_2"
        Me.cb81_2.Size = New System.Drawing.Size(198, 19)
        Me.cb81_2.TabIndex = 3
        Me.cb81_2.Text = "Ambulante Betreuung/Beratung"
        Me.cb81_2.UseVisualStyleBackColor = False
        '
        'cb81_4
        '
        Me.cb81_4.AutoSize = True
        Me.cb81_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_4.ForeColor = System.Drawing.Color.White
        Me.cb81_4.Location = New System.Drawing.Point(11, 105)
        Me.cb81_4.Name = "cb81_4"
        Me.cb81_4.Size = New System.Drawing.Size(176, 19)
        Me.cb81_4.TabIndex = 5
        Me.cb81_4.Text = "Ganztägig ambulante Reha"
        Me.cb81_4.UseVisualStyleBackColor = False
        '
        'cb81_3
        '
        Me.cb81_3.AutoSize = True
        Me.cb81_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb81_3.Location = New System.Drawing.Point(11, 86)
        Me.cb81_3.Name = "cb81_3"
        Me.cb81_3.Size = New System.Drawing.Size(118, 19)
        Me.cb81_3.TabIndex = 4
        Me.cb81_3.Text = "Ambulante Reha"
        Me.cb81_3.UseVisualStyleBackColor = False
        '
        'cb81_8
        '
        Me.cb81_8.AutoSize = True
        Me.cb81_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_8.ForeColor = System.Drawing.Color.White
        Me.cb81_8.Location = New System.Drawing.Point(11, 181)
        Me.cb81_8.Name = "cb81_8"
        Me.cb81_8.Size = New System.Drawing.Size(195, 19)
        Me.cb81_8.TabIndex = 9
        Me.cb81_8.Text = "Ambulante Eingliederungshilfe"
        Me.cb81_8.UseVisualStyleBackColor = False
        '
        'cb81_7
        '
        Me.cb81_7.AutoSize = True
        Me.cb81_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb81_7.Location = New System.Drawing.Point(11, 162)
        Me.cb81_7.Name = "cb81_7"
        Me.cb81_7.Size = New System.Drawing.Size(196, 19)
        Me.cb81_7.TabIndex = 8
        Me.cb81_7.Text = "Ambulantes betreutes Wohnen"
        Me.cb81_7.UseVisualStyleBackColor = False
        '
        'cb81_6
        '
        Me.cb81_6.AutoSize = True
        Me.cb81_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_6.ForeColor = System.Drawing.Color.White
        Me.cb81_6.Location = New System.Drawing.Point(11, 143)
        Me.cb81_6.Name = "cb81_6"
        Me.cb81_6.Size = New System.Drawing.Size(74, 19)
        Me.cb81_6.TabIndex = 7
        Me.cb81_6.Text = "Adaption"
        Me.cb81_6.UseVisualStyleBackColor = False
        '
        'cb81_5
        '
        Me.cb81_5.AutoSize = True
        Me.cb81_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb81_5.Location = New System.Drawing.Point(11, 124)
        Me.cb81_5.Name = "cb81_5"
        Me.cb81_5.Size = New System.Drawing.Size(194, 19)
        Me.cb81_5.TabIndex = 6
        Me.cb81_5.Text = "Ambulante medizinische Reha"
        Me.cb81_5.UseVisualStyleBackColor = False
        '
        'cb81_16
        '
        Me.cb81_16.AutoSize = True
        Me.cb81_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_16.ForeColor = System.Drawing.Color.White
        Me.cb81_16.Location = New System.Drawing.Point(11, 348)
        Me.cb81_16.Name = "cb81_16"
        Me.cb81_16.Size = New System.Drawing.Size(132, 19)
        Me.cb81_16.TabIndex = 17
        Me.cb81_16.Text = "Aufsuchende Arbeit"
        Me.cb81_16.UseVisualStyleBackColor = False
        '
        'cb81_15
        '
        Me.cb81_15.AutoSize = True
        Me.cb81_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb81_15.Location = New System.Drawing.Point(11, 329)
        Me.cb81_15.Name = "cb81_15"
        Me.cb81_15.Size = New System.Drawing.Size(225, 19)
        Me.cb81_15.TabIndex = 16
        Me.cb81_15.Text = "Arbeits- und Beschäftigungsprojekte"
        Me.cb81_15.UseVisualStyleBackColor = False
        '
        'cb81_14
        '
        Me.cb81_14.AutoSize = True
        Me.cb81_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_14.ForeColor = System.Drawing.Color.White
        Me.cb81_14.Location = New System.Drawing.Point(11, 295)
        Me.cb81_14.Name = "cb81_14"
        Me.cb81_14.Size = New System.Drawing.Size(178, 34)
        Me.cb81_14.TabIndex = 15
        Me.cb81_14.Text = "Psychiatrische/psycho-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "therapeutische Behandlung"
        Me.cb81_14.UseVisualStyleBackColor = False
        '
        'cb81_13
        '
        Me.cb81_13.AutoSize = True
        Me.cb81_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb81_13.Location = New System.Drawing.Point(11, 276)
        Me.cb81_13.Name = "cb81_13"
        Me.cb81_13.Size = New System.Drawing.Size(254, 19)
        Me.cb81_13.TabIndex = 14
        Me.cb81_13.Text = "Psychosoziale Betreuung für Substituierte"
        Me.cb81_13.UseVisualStyleBackColor = False
        '
        'cb81_12
        '
        Me.cb81_12.AutoSize = True
        Me.cb81_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_12.ForeColor = System.Drawing.Color.White
        Me.cb81_12.Location = New System.Drawing.Point(11, 257)
        Me.cb81_12.Name = "cb81_12"
        Me.cb81_12.Size = New System.Drawing.Size(164, 19)
        Me.cb81_12.TabIndex = 13
        Me.cb81_12.Text = "Substitutionsbehandlung"
        Me.cb81_12.UseVisualStyleBackColor = False
        '
        'cb81_11
        '
        Me.cb81_11.AutoSize = True
        Me.cb81_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb81_11.Location = New System.Drawing.Point(11, 238)
        Me.cb81_11.Name = "cb81_11"
        Me.cb81_11.Size = New System.Drawing.Size(121, 19)
        Me.cb81_11.TabIndex = 12
        Me.cb81_11.Text = "Entgiftung/Entzug"
        Me.cb81_11.UseVisualStyleBackColor = False
        '
        'cb81_10
        '
        Me.cb81_10.AutoSize = True
        Me.cb81_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_10.ForeColor = System.Drawing.Color.White
        Me.cb81_10.Location = New System.Drawing.Point(11, 219)
        Me.cb81_10.Name = "cb81_10"
        Me.cb81_10.Size = New System.Drawing.Size(164, 19)
        Me.cb81_10.TabIndex = 11
        Me.cb81_10.Text = "Jugendspezifische Hilfen"
        Me.cb81_10.UseVisualStyleBackColor = False
        '
        'cb81_9
        '
        Me.cb81_9.AutoSize = True
        Me.cb81_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb81_9.Location = New System.Drawing.Point(11, 200)
        Me.cb81_9.Name = "cb81_9"
        Me.cb81_9.Size = New System.Drawing.Size(192, 19)
        Me.cb81_9.TabIndex = 10
        Me.cb81_9.Text = "Stationäre Eingliederungshilfe"
        Me.cb81_9.UseVisualStyleBackColor = False
        '
        'cb81_17
        '
        Me.cb81_17.AutoSize = True
        Me.cb81_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb81_17.Location = New System.Drawing.Point(11, 367)
        Me.cb81_17.Name = "cb81_17"
        Me.cb81_17.Size = New System.Drawing.Size(148, 19)
        Me.cb81_17.TabIndex = 18
        Me.cb81_17.Text = "Externe Haftbetreuung"
        Me.cb81_17.UseVisualStyleBackColor = False
        '
        'cb81_18
        '
        Me.cb81_18.AutoSize = True
        Me.cb81_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_18.ForeColor = System.Drawing.Color.White
        Me.cb81_18.Location = New System.Drawing.Point(11, 386)
        Me.cb81_18.Name = "cb81_18"
        Me.cb81_18.Size = New System.Drawing.Size(123, 19)
        Me.cb81_18.TabIndex = 19
        Me.cb81_18.Text = "Selbsthilfegruppe"
        Me.cb81_18.UseVisualStyleBackColor = False
        '
        'cb81_19
        '
        Me.cb81_19.AutoSize = True
        Me.cb81_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb81_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cb81_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb81_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb81_19.Location = New System.Drawing.Point(11, 405)
        Me.cb81_19.Name = "cb81_19"
        Me.cb81_19.Size = New System.Drawing.Size(81, 19)
        Me.cb81_19.TabIndex = 20
        Me.cb81_19.Text = "sonstiges"
        Me.cb81_19.UseVisualStyleBackColor = False
        '
        'cb82_1
        '
        Me.cb82_1.AutoSize = True
        Me.cb82_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_1.ForeColor = System.Drawing.Color.White
        Me.cb82_1.Location = New System.Drawing.Point(14, 65)
        Me.cb82_1.Name = "cb82_1"
        Me.cb82_1.Size = New System.Drawing.Size(160, 19)
        Me.cb82_1.TabIndex = 22
        Me.cb82_1.Text = "Niedrigschwellige Hilfen"
        Me.cb82_1.UseVisualStyleBackColor = False
        '
        'cb82_2
        '
        Me.cb82_2.AutoSize = True
        Me.cb82_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_2.Location = New System.Drawing.Point(14, 85)
        Me.cb82_2.Name = "cb82_2"
        Me.cb82_2.Size = New System.Drawing.Size(198, 19)
        Me.cb82_2.TabIndex = 23
        Me.cb82_2.Text = "Ambulante Betreuung/Beratung"
        Me.cb82_2.UseVisualStyleBackColor = False
        '
        'cb82_4
        '
        Me.cb82_4.AutoSize = True
        Me.cb82_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_4.Location = New System.Drawing.Point(14, 125)
        Me.cb82_4.Name = "cb82_4"
        Me.cb82_4.Size = New System.Drawing.Size(176, 19)
        Me.cb82_4.TabIndex = 25
        Me.cb82_4.Text = "Ganztägig ambulante Reha"
        Me.cb82_4.UseVisualStyleBackColor = False
        '
        'cb82_3
        '
        Me.cb82_3.AutoSize = True
        Me.cb82_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_3.ForeColor = System.Drawing.Color.White
        Me.cb82_3.Location = New System.Drawing.Point(14, 105)
        Me.cb82_3.Name = "cb82_3"
        Me.cb82_3.Size = New System.Drawing.Size(118, 19)
        Me.cb82_3.TabIndex = 24
        Me.cb82_3.Text = "Ambulante Reha"
        Me.cb82_3.UseVisualStyleBackColor = False
        '
        'cb82_9
        '
        Me.cb82_9.AutoSize = True
        Me.cb82_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_9.ForeColor = System.Drawing.Color.White
        Me.cb82_9.Location = New System.Drawing.Point(14, 225)
        Me.cb82_9.Name = "cb82_9"
        Me.cb82_9.Size = New System.Drawing.Size(196, 19)
        Me.cb82_9.TabIndex = 30
        Me.cb82_9.Text = "Ambulantes betreutes Wohnen"
        Me.cb82_9.UseVisualStyleBackColor = False
        '
        'cb82_8
        '
        Me.cb82_8.AutoSize = True
        Me.cb82_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_8.Location = New System.Drawing.Point(14, 205)
        Me.cb82_8.Name = "cb82_8"
        Me.cb82_8.Size = New System.Drawing.Size(142, 19)
        Me.cb82_8.TabIndex = 29
        Me.cb82_8.Text = "Adaptionseinrichtung"
        Me.cb82_8.UseVisualStyleBackColor = False
        '
        'cb82_7
        '
        Me.cb82_7.AutoSize = True
        Me.cb82_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_7.ForeColor = System.Drawing.Color.White
        Me.cb82_7.Location = New System.Drawing.Point(14, 185)
        Me.cb82_7.Name = "cb82_7"
        Me.cb82_7.Size = New System.Drawing.Size(115, 19)
        Me.cb82_7.TabIndex = 28
        Me.cb82_7.Text = "Stationäre Reha"
        Me.cb82_7.UseVisualStyleBackColor = False
        '
        'cb82_5
        '
        Me.cb82_5.AutoSize = True
        Me.cb82_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_5.ForeColor = System.Drawing.Color.White
        Me.cb82_5.Location = New System.Drawing.Point(14, 145)
        Me.cb82_5.Name = "cb82_5"
        Me.cb82_5.Size = New System.Drawing.Size(231, 19)
        Me.cb82_5.TabIndex = 26
        Me.cb82_5.Text = "Ambulante medizinische Behandlung"
        Me.cb82_5.UseVisualStyleBackColor = False
        '
        'cb82_16
        '
        Me.cb82_16.AutoSize = True
        Me.cb82_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_16.Location = New System.Drawing.Point(14, 285)
        Me.cb82_16.Name = "cb82_16"
        Me.cb82_16.Size = New System.Drawing.Size(178, 34)
        Me.cb82_16.TabIndex = 33
        Me.cb82_16.Text = "Psychiatrische / psycho-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "therapeutische Behandlung"
        Me.cb82_16.UseVisualStyleBackColor = False
        '
        'cb82_15
        '
        Me.cb82_15.AutoSize = True
        Me.cb82_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_15.Location = New System.Drawing.Point(14, 380)
        Me.cb82_15.Name = "cb82_15"
        Me.cb82_15.Size = New System.Drawing.Size(165, 34)
        Me.cb82_15.TabIndex = 37
        Me.cb82_15.Text = "Psychosoziale Betreuung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für Substituierte"
        Me.cb82_15.UseVisualStyleBackColor = False
        '
        'cb82_6
        '
        Me.cb82_6.AutoSize = True
        Me.cb82_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_6.Location = New System.Drawing.Point(14, 165)
        Me.cb82_6.Name = "cb82_6"
        Me.cb82_6.Size = New System.Drawing.Size(228, 19)
        Me.cb82_6.TabIndex = 27
        Me.cb82_6.Text = "Stationäre medizinische Behandlung"
        Me.cb82_6.UseVisualStyleBackColor = False
        '
        'cb82_14
        '
        Me.cb82_14.AutoSize = True
        Me.cb82_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_14.ForeColor = System.Drawing.Color.White
        Me.cb82_14.Location = New System.Drawing.Point(14, 360)
        Me.cb82_14.Name = "cb82_14"
        Me.cb82_14.Size = New System.Drawing.Size(164, 19)
        Me.cb82_14.TabIndex = 36
        Me.cb82_14.Text = "Substitutionsbehandlung"
        Me.cb82_14.UseVisualStyleBackColor = False
        '
        'cb82_13
        '
        Me.cb82_13.AutoSize = True
        Me.cb82_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_13.Location = New System.Drawing.Point(14, 340)
        Me.cb82_13.Name = "cb82_13"
        Me.cb82_13.Size = New System.Drawing.Size(121, 19)
        Me.cb82_13.TabIndex = 35
        Me.cb82_13.Text = "Entgiftung/Entzug"
        Me.cb82_13.UseVisualStyleBackColor = False
        '
        'cb82_12
        '
        Me.cb82_12.AutoSize = True
        Me.cb82_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_12.ForeColor = System.Drawing.Color.White
        Me.cb82_12.Location = New System.Drawing.Point(14, 320)
        Me.cb82_12.Name = "cb82_12"
        Me.cb82_12.Size = New System.Drawing.Size(164, 19)
        Me.cb82_12.TabIndex = 34
        Me.cb82_12.Text = "Jugendspezifische Hilfen"
        Me.cb82_12.UseVisualStyleBackColor = False
        '
        'cb82_11
        '
        Me.cb82_11.AutoSize = True
        Me.cb82_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_11.ForeColor = System.Drawing.Color.White
        Me.cb82_11.Location = New System.Drawing.Point(14, 265)
        Me.cb82_11.Name = "cb82_11"
        Me.cb82_11.Size = New System.Drawing.Size(192, 19)
        Me.cb82_11.TabIndex = 32
        Me.cb82_11.Text = "Stationäre Eingliederungshilfe"
        Me.cb82_11.UseVisualStyleBackColor = False
        '
        'cb82_10
        '
        Me.cb82_10.AutoSize = True
        Me.cb82_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_10.Location = New System.Drawing.Point(14, 245)
        Me.cb82_10.Name = "cb82_10"
        Me.cb82_10.Size = New System.Drawing.Size(195, 19)
        Me.cb82_10.TabIndex = 31
        Me.cb82_10.Text = "Ambulante Eingliederungshilfe"
        Me.cb82_10.UseVisualStyleBackColor = False
        '
        'cb82_32
        '
        Me.cb82_32.AutoSize = True
        Me.cb82_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_32.Location = New System.Drawing.Point(270, 310)
        Me.cb82_32.Name = "cb82_32"
        Me.cb82_32.Size = New System.Drawing.Size(130, 19)
        Me.cb82_32.TabIndex = 53
        Me.cb82_32.Text = "Soziale Verwaltung"
        Me.cb82_32.UseVisualStyleBackColor = False
        '
        'cb82_31
        '
        Me.cb82_31.AutoSize = True
        Me.cb82_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_31.ForeColor = System.Drawing.Color.White
        Me.cb82_31.Location = New System.Drawing.Point(270, 288)
        Me.cb82_31.Name = "cb82_31"
        Me.cb82_31.Size = New System.Drawing.Size(123, 19)
        Me.cb82_31.TabIndex = 52
        Me.cb82_31.Text = "ASD / Jugendhilfe"
        Me.cb82_31.UseVisualStyleBackColor = False
        '
        'cb82_30
        '
        Me.cb82_30.AutoSize = True
        Me.cb82_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_30.Location = New System.Drawing.Point(270, 266)
        Me.cb82_30.Name = "cb82_30"
        Me.cb82_30.Size = New System.Drawing.Size(90, 19)
        Me.cb82_30.TabIndex = 51
        Me.cb82_30.Text = "Jugendhilfe"
        Me.cb82_30.UseVisualStyleBackColor = False
        '
        'cb82_29
        '
        Me.cb82_29.AutoSize = True
        Me.cb82_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_29.ForeColor = System.Drawing.Color.White
        Me.cb82_29.Location = New System.Drawing.Point(270, 214)
        Me.cb82_29.Name = "cb82_29"
        Me.cb82_29.Size = New System.Drawing.Size(166, 49)
        Me.cb82_29.TabIndex = 50
        Me.cb82_29.Text = "Andere Beratungsdienste" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ehe-, Familien-," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Erziehungsberatung etc.)"
        Me.cb82_29.UseVisualStyleBackColor = False
        '
        'cb82_28
        '
        Me.cb82_28.AutoSize = True
        Me.cb82_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_28.Location = New System.Drawing.Point(270, 192)
        Me.cb82_28.Name = "cb82_28"
        Me.cb82_28.Size = New System.Drawing.Size(131, 19)
        Me.cb82_28.TabIndex = 49
        Me.cb82_28.Text = "Schuldnerberatung"
        Me.cb82_28.UseVisualStyleBackColor = False
        '
        'cb82_27
        '
        Me.cb82_27.AutoSize = True
        Me.cb82_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_27.ForeColor = System.Drawing.Color.White
        Me.cb82_27.Location = New System.Drawing.Point(270, 170)
        Me.cb82_27.Name = "cb82_27"
        Me.cb82_27.Size = New System.Drawing.Size(181, 19)
        Me.cb82_27.TabIndex = 48
        Me.cb82_27.Text = "Sozialpsychiatrischer Dienst"
        Me.cb82_27.UseVisualStyleBackColor = False
        '
        'cb82_26
        '
        Me.cb82_26.AutoSize = True
        Me.cb82_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_26.Location = New System.Drawing.Point(270, 148)
        Me.cb82_26.Name = "cb82_26"
        Me.cb82_26.Size = New System.Drawing.Size(89, 19)
        Me.cb82_26.TabIndex = 47
        Me.cb82_26.Text = "Pflegeheim"
        Me.cb82_26.UseVisualStyleBackColor = False
        '
        'cb82_25
        '
        Me.cb82_25.AutoSize = True
        Me.cb82_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_25.ForeColor = System.Drawing.Color.White
        Me.cb82_25.Location = New System.Drawing.Point(270, 111)
        Me.cb82_25.Name = "cb82_25"
        Me.cb82_25.Size = New System.Drawing.Size(151, 34)
        Me.cb82_25.TabIndex = 46
        Me.cb82_25.Text = "Krankenhaus/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Krankenhausabteilung"
        Me.cb82_25.UseVisualStyleBackColor = False
        '
        'cb82_24
        '
        Me.cb82_24.AutoSize = True
        Me.cb82_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_24.Location = New System.Drawing.Point(270, 89)
        Me.cb82_24.Name = "cb82_24"
        Me.cb82_24.Size = New System.Drawing.Size(167, 19)
        Me.cb82_24.TabIndex = 45
        Me.cb82_24.Text = "Medizinische Behandlung"
        Me.cb82_24.UseVisualStyleBackColor = False
        '
        'cb82_23
        '
        Me.cb82_23.AutoSize = True
        Me.cb82_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_23.ForeColor = System.Drawing.Color.White
        Me.cb82_23.Location = New System.Drawing.Point(270, 67)
        Me.cb82_23.Name = "cb82_23"
        Me.cb82_23.Size = New System.Drawing.Size(64, 19)
        Me.cb82_23.TabIndex = 44
        Me.cb82_23.Text = "Schule"
        Me.cb82_23.UseVisualStyleBackColor = False
        '
        'cb82_22
        '
        Me.cb82_22.AutoSize = True
        Me.cb82_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_22.Location = New System.Drawing.Point(270, 45)
        Me.cb82_22.Name = "cb82_22"
        Me.cb82_22.Size = New System.Drawing.Size(134, 19)
        Me.cb82_22.TabIndex = 43
        Me.cb82_22.Text = "Arbeitgeber, Betrieb"
        Me.cb82_22.UseVisualStyleBackColor = False
        '
        'cb82_21
        '
        Me.cb82_21.AutoSize = True
        Me.cb82_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_21.ForeColor = System.Drawing.Color.White
        Me.cb82_21.Location = New System.Drawing.Point(14, 495)
        Me.cb82_21.Name = "cb82_21"
        Me.cb82_21.Size = New System.Drawing.Size(67, 19)
        Me.cb82_21.TabIndex = 42
        Me.cb82_21.Text = "Familie"
        Me.cb82_21.UseVisualStyleBackColor = False
        '
        'cb82_20
        '
        Me.cb82_20.AutoSize = True
        Me.cb82_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_20.Location = New System.Drawing.Point(14, 475)
        Me.cb82_20.Name = "cb82_20"
        Me.cb82_20.Size = New System.Drawing.Size(130, 19)
        Me.cb82_20.TabIndex = 41
        Me.cb82_20.Text = "Selbsthilfegruppen"
        Me.cb82_20.UseVisualStyleBackColor = False
        '
        'cb82_19
        '
        Me.cb82_19.AutoSize = True
        Me.cb82_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_19.ForeColor = System.Drawing.Color.White
        Me.cb82_19.Location = New System.Drawing.Point(14, 455)
        Me.cb82_19.Name = "cb82_19"
        Me.cb82_19.Size = New System.Drawing.Size(148, 19)
        Me.cb82_19.TabIndex = 40
        Me.cb82_19.Text = "Externe Haftbetreuung"
        Me.cb82_19.UseVisualStyleBackColor = False
        '
        'cb82_18
        '
        Me.cb82_18.AutoSize = True
        Me.cb82_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_18.Location = New System.Drawing.Point(14, 435)
        Me.cb82_18.Name = "cb82_18"
        Me.cb82_18.Size = New System.Drawing.Size(132, 19)
        Me.cb82_18.TabIndex = 39
        Me.cb82_18.Text = "Aufsuchende Arbeit"
        Me.cb82_18.UseVisualStyleBackColor = False
        '
        'cb82_17
        '
        Me.cb82_17.AutoSize = True
        Me.cb82_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_17.ForeColor = System.Drawing.Color.White
        Me.cb82_17.Location = New System.Drawing.Point(14, 415)
        Me.cb82_17.Name = "cb82_17"
        Me.cb82_17.Size = New System.Drawing.Size(225, 19)
        Me.cb82_17.TabIndex = 38
        Me.cb82_17.Text = "Arbeits- und Beschäftigungsprojekte"
        Me.cb82_17.UseVisualStyleBackColor = False
        '
        'cb82_39
        '
        Me.cb82_39.AutoSize = True
        Me.cb82_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_39.Location = New System.Drawing.Point(14, 45)
        Me.cb82_39.Name = "cb82_39"
        Me.cb82_39.Size = New System.Drawing.Size(184, 19)
        Me.cb82_39.TabIndex = 21
        Me.cb82_39.Text = "keine ergänzende Betreuung"
        Me.cb82_39.UseVisualStyleBackColor = False
        '
        'cb82_38
        '
        Me.cb82_38.AutoSize = True
        Me.cb82_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_38.Location = New System.Drawing.Point(270, 495)
        Me.cb82_38.Name = "cb82_38"
        Me.cb82_38.Size = New System.Drawing.Size(81, 19)
        Me.cb82_38.TabIndex = 59
        Me.cb82_38.Text = "sonstiges"
        Me.cb82_38.UseVisualStyleBackColor = False
        '
        'cb82_37
        '
        Me.cb82_37.AutoSize = True
        Me.cb82_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_37.ForeColor = System.Drawing.Color.White
        Me.cb82_37.Location = New System.Drawing.Point(270, 477)
        Me.cb82_37.Name = "cb82_37"
        Me.cb82_37.Size = New System.Drawing.Size(162, 19)
        Me.cb82_37.TabIndex = 58
        Me.cb82_37.Text = "Kosten-, Leistungsträger"
        Me.cb82_37.UseVisualStyleBackColor = False
        '
        'cb82_36
        '
        Me.cb82_36.AutoSize = True
        Me.cb82_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_36.Location = New System.Drawing.Point(270, 455)
        Me.cb82_36.Name = "cb82_36"
        Me.cb82_36.Size = New System.Drawing.Size(206, 19)
        Me.cb82_36.TabIndex = 57
        Me.cb82_36.Text = "Justizbehörden/Bewährungshilfe"
        Me.cb82_36.UseVisualStyleBackColor = False
        '
        'cb82_35
        '
        Me.cb82_35.AutoSize = True
        Me.cb82_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_35.ForeColor = System.Drawing.Color.White
        Me.cb82_35.Location = New System.Drawing.Point(270, 420)
        Me.cb82_35.Name = "cb82_35"
        Me.cb82_35.Size = New System.Drawing.Size(199, 34)
        Me.cb82_35.TabIndex = 56
        Me.cb82_35.Text = "Straßenverkehrsbehörde /" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Führerscheinstelle / MPU-Stelle"
        Me.cb82_35.UseVisualStyleBackColor = False
        '
        'cb82_34
        '
        Me.cb82_34.AutoSize = True
        Me.cb82_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cb82_34.Location = New System.Drawing.Point(270, 369)
        Me.cb82_34.Name = "cb82_34"
        Me.cb82_34.Size = New System.Drawing.Size(189, 49)
        Me.cb82_34.TabIndex = 55
        Me.cb82_34.Text = "Arbeitsagentur /" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arbeitsgemeinschaft (ARGE) /" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Job-Center"
        Me.cb82_34.UseVisualStyleBackColor = False
        '
        'cb82_33
        '
        Me.cb82_33.AutoSize = True
        Me.cb82_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb82_33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb82_33.ForeColor = System.Drawing.Color.White
        Me.cb82_33.Location = New System.Drawing.Point(270, 332)
        Me.cb82_33.Name = "cb82_33"
        Me.cb82_33.Size = New System.Drawing.Size(188, 34)
        Me.cb82_33.TabIndex = 54
        Me.cb82_33.Text = "Wohnungsamt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wohnungsbaugesellschaften"
        Me.cb82_33.UseVisualStyleBackColor = False
        '
        'cmdVerlaudoKonsum
        '
        Me.cmdVerlaudoKonsum.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdVerlaudoKonsum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerlaudoKonsum.ForeColor = System.Drawing.Color.White
        Me.cmdVerlaudoKonsum.Location = New System.Drawing.Point(909, 247)
        Me.cmdVerlaudoKonsum.Name = "cmdVerlaudoKonsum"
        Me.cmdVerlaudoKonsum.Size = New System.Drawing.Size(96, 60)
        Me.cmdVerlaudoKonsum.TabIndex = 75
        Me.cmdVerlaudoKonsum.Text = "Verlaudo Konsum"
        Me.cmdVerlaudoKonsum.UseVisualStyleBackColor = False
        '
        'cmdHauptdrogen
        '
        Me.cmdHauptdrogen.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdHauptdrogen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHauptdrogen.ForeColor = System.Drawing.Color.White
        Me.cmdHauptdrogen.Location = New System.Drawing.Point(909, 127)
        Me.cmdHauptdrogen.Name = "cmdHauptdrogen"
        Me.cmdHauptdrogen.Size = New System.Drawing.Size(96, 60)
        Me.cmdHauptdrogen.TabIndex = 73
        Me.cmdHauptdrogen.Text = "Konsum"
        Me.cmdHauptdrogen.UseVisualStyleBackColor = False
        '
        'cmdVorerfahrung
        '
        Me.cmdVorerfahrung.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdVorerfahrung.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVorerfahrung.ForeColor = System.Drawing.Color.White
        Me.cmdVorerfahrung.Location = New System.Drawing.Point(909, 67)
        Me.cmdVorerfahrung.Name = "cmdVorerfahrung"
        Me.cmdVorerfahrung.Size = New System.Drawing.Size(96, 60)
        Me.cmdVorerfahrung.TabIndex = 72
        Me.cmdVorerfahrung.Text = "Vorerfahrung"
        Me.cmdVorerfahrung.UseVisualStyleBackColor = False
        '
        'cmdVerlaudo
        '
        Me.cmdVerlaudo.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdVerlaudo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerlaudo.ForeColor = System.Drawing.Color.White
        Me.cmdVerlaudo.Location = New System.Drawing.Point(909, 367)
        Me.cmdVerlaudo.Name = "cmdVerlaudo"
        Me.cmdVerlaudo.Size = New System.Drawing.Size(96, 60)
        Me.cmdVerlaudo.TabIndex = 77
        Me.cmdVerlaudo.Text = "Verlaudo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Biographie"
        Me.cmdVerlaudo.UseVisualStyleBackColor = False
        '
        'cmdVerlauDoGesundheit
        '
        Me.cmdVerlauDoGesundheit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdVerlauDoGesundheit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerlauDoGesundheit.ForeColor = System.Drawing.Color.White
        Me.cmdVerlauDoGesundheit.Location = New System.Drawing.Point(909, 427)
        Me.cmdVerlauDoGesundheit.Name = "cmdVerlauDoGesundheit"
        Me.cmdVerlauDoGesundheit.Size = New System.Drawing.Size(96, 60)
        Me.cmdVerlauDoGesundheit.TabIndex = 78
        Me.cmdVerlauDoGesundheit.Text = "Verlaudo Gesundheit / Psyche"
        Me.cmdVerlauDoGesundheit.UseVisualStyleBackColor = False
        '
        'cmdBetrEnd
        '
        Me.cmdBetrEnd.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdBetrEnd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBetrEnd.ForeColor = System.Drawing.Color.White
        Me.cmdBetrEnd.Location = New System.Drawing.Point(909, 547)
        Me.cmdBetrEnd.Name = "cmdBetrEnd"
        Me.cmdBetrEnd.Size = New System.Drawing.Size(96, 60)
        Me.cmdBetrEnd.TabIndex = 80
        Me.cmdBetrEnd.Text = "Daten Betreuungs-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ende"
        Me.cmdBetrEnd.UseVisualStyleBackColor = False
        '
        'cmdBetrZeitraumVerändern
        '
        Me.cmdBetrZeitraumVerändern.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdBetrZeitraumVerändern.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBetrZeitraumVerändern.ForeColor = System.Drawing.Color.White
        Me.cmdBetrZeitraumVerändern.Location = New System.Drawing.Point(253, 20)
        Me.cmdBetrZeitraumVerändern.Name = "cmdBetrZeitraumVerändern"
        Me.cmdBetrZeitraumVerändern.Size = New System.Drawing.Size(128, 31)
        Me.cmdBetrZeitraumVerändern.TabIndex = 0
        Me.cmdBetrZeitraumVerändern.Text = "Zeitraum bearbeiten"
        Me.cmdBetrZeitraumVerändern.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(62, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "Beginn"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(146, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Ende"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblBetrBeg)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.lblBetrEnd)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cmdBetrZeitraumVerändern)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(20, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(411, 72)
        Me.Panel1.TabIndex = 155
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(52, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 13)
        Me.Label1.TabIndex = 155
        Me.Label1.Text = "Betreuungszeitraum"
        '
        'cmd80setNE
        '
        Me.cmd80setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd80setNE.ForeColor = System.Drawing.Color.White
        Me.cmd80setNE.Location = New System.Drawing.Point(142, 10)
        Me.cmd80setNE.Name = "cmd80setNE"
        Me.cmd80setNE.Size = New System.Drawing.Size(100, 25)
        Me.cmd80setNE.TabIndex = 70
        Me.cmd80setNE.Text = "nicht erhoben"
        Me.cmd80setNE.UseVisualStyleBackColor = False
        '
        'cmd80setE
        '
        Me.cmd80setE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cmd80setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd80setE.ForeColor = System.Drawing.Color.White
        Me.cmd80setE.Location = New System.Drawing.Point(-1, 45)
        Me.cmd80setE.Name = "cmd80setE"
        Me.cmd80setE.Size = New System.Drawing.Size(251, 123)
        Me.cmd80setE.TabIndex = 71
        Me.cmd80setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd80setE.UseVisualStyleBackColor = False
        '
        'cmd81setE
        '
        Me.cmd81setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd81setE.ForeColor = System.Drawing.Color.White
        Me.cmd81setE.Location = New System.Drawing.Point(-1, 44)
        Me.cmd81setE.Name = "cmd81setE"
        Me.cmd81setE.Size = New System.Drawing.Size(275, 388)
        Me.cmd81setE.TabIndex = 67
        Me.cmd81setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd81setE.UseVisualStyleBackColor = False
        '
        'cmd81setNE
        '
        Me.cmd81setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd81setNE.ForeColor = System.Drawing.Color.White
        Me.cmd81setNE.Location = New System.Drawing.Point(165, 13)
        Me.cmd81setNE.Name = "cmd81setNE"
        Me.cmd81setNE.Size = New System.Drawing.Size(100, 25)
        Me.cmd81setNE.TabIndex = 66
        Me.cmd81setNE.Text = "nicht erhoben"
        Me.cmd81setNE.UseVisualStyleBackColor = False
        '
        'cmd82setE
        '
        Me.cmd82setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd82setE.ForeColor = System.Drawing.Color.White
        Me.cmd82setE.Location = New System.Drawing.Point(-1, 41)
        Me.cmd82setE.Name = "cmd82setE"
        Me.cmd82setE.Size = New System.Drawing.Size(478, 476)
        Me.cmd82setE.TabIndex = 69
        Me.cmd82setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd82setE.UseVisualStyleBackColor = False
        '
        'cmd82setNE
        '
        Me.cmd82setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd82setNE.ForeColor = System.Drawing.Color.White
        Me.cmd82setNE.Location = New System.Drawing.Point(293, 9)
        Me.cmd82setNE.Name = "cmd82setNE"
        Me.cmd82setNE.Size = New System.Drawing.Size(100, 25)
        Me.cmd82setNE.TabIndex = 68
        Me.cmd82setNE.Text = "nicht erhoben"
        Me.cmd82setNE.UseVisualStyleBackColor = False
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblName.Location = New System.Drawing.Point(24, 16)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(54, 15)
        Me.lblName.TabIndex = 162
        Me.lblName.Text = "lblName"
        '
        'cmdHauptDrogenGS
        '
        Me.cmdHauptDrogenGS.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdHauptDrogenGS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHauptDrogenGS.ForeColor = System.Drawing.Color.White
        Me.cmdHauptDrogenGS.Location = New System.Drawing.Point(909, 187)
        Me.cmdHauptDrogenGS.Name = "cmdHauptDrogenGS"
        Me.cmdHauptDrogenGS.Size = New System.Drawing.Size(96, 60)
        Me.cmdHauptDrogenGS.TabIndex = 74
        Me.cmdHauptDrogenGS.Text = "Konsum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GS/PC/Internet"
        Me.cmdHauptDrogenGS.UseVisualStyleBackColor = False
        '
        'cmdVerlaudoKonsumGS
        '
        Me.cmdVerlaudoKonsumGS.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdVerlaudoKonsumGS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerlaudoKonsumGS.ForeColor = System.Drawing.Color.White
        Me.cmdVerlaudoKonsumGS.Location = New System.Drawing.Point(909, 307)
        Me.cmdVerlaudoKonsumGS.Name = "cmdVerlaudoKonsumGS"
        Me.cmdVerlaudoKonsumGS.Size = New System.Drawing.Size(96, 60)
        Me.cmdVerlaudoKonsumGS.TabIndex = 76
        Me.cmdVerlaudoKonsumGS.Text = " Verlaudo Konsum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GS/PC/Internet"
        Me.cmdVerlaudoKonsumGS.UseVisualStyleBackColor = False
        '
        'cmdDiagnose
        '
        Me.cmdDiagnose.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDiagnose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDiagnose.ForeColor = System.Drawing.Color.White
        Me.cmdDiagnose.Location = New System.Drawing.Point(909, 487)
        Me.cmdDiagnose.Name = "cmdDiagnose"
        Me.cmdDiagnose.Size = New System.Drawing.Size(96, 60)
        Me.cmdDiagnose.TabIndex = 79
        Me.cmdDiagnose.Text = "Konsum 2 /" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diagnosen"
        Me.cmdDiagnose.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(904, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 22)
        Me.Label21.TabIndex = 247
        Me.Label21.Text = "Hauptseite"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmd81setE)
        Me.Panel2.Controls.Add(Me.cmd81setNE)
        Me.Panel2.Controls.Add(Me.cb81_19)
        Me.Panel2.Controls.Add(Me.cb81_18)
        Me.Panel2.Controls.Add(Me.cb81_17)
        Me.Panel2.Controls.Add(Me.cb81_16)
        Me.Panel2.Controls.Add(Me.cb81_15)
        Me.Panel2.Controls.Add(Me.cb81_14)
        Me.Panel2.Controls.Add(Me.cb81_13)
        Me.Panel2.Controls.Add(Me.cb81_12)
        Me.Panel2.Controls.Add(Me.cb81_11)
        Me.Panel2.Controls.Add(Me.cb81_10)
        Me.Panel2.Controls.Add(Me.cb81_9)
        Me.Panel2.Controls.Add(Me.cb81_8)
        Me.Panel2.Controls.Add(Me.cb81_7)
        Me.Panel2.Controls.Add(Me.cb81_6)
        Me.Panel2.Controls.Add(Me.cb81_5)
        Me.Panel2.Controls.Add(Me.cb81_4)
        Me.Panel2.Controls.Add(Me.cb81_3)
        Me.Panel2.Controls.Add(Me.cb81_2)
        Me.Panel2.Controls.Add(Me.cb81_1)
        Me.Panel2.Controls.Add(Me.Label73)
        Me.Panel2.Location = New System.Drawing.Point(20, 291)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(275, 433)
        Me.Panel2.TabIndex = 248
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.cmd80setE)
        Me.Panel3.Controls.Add(Me.cmd80setNE)
        Me.Panel3.Controls.Add(Me.CheckBox6)
        Me.Panel3.Controls.Add(Me.CheckBox5)
        Me.Panel3.Controls.Add(Me.CheckBox4)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.Label72)
        Me.Panel3.Location = New System.Drawing.Point(552, 21)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(251, 169)
        Me.Panel3.TabIndex = 249
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.cmd82setE)
        Me.Panel4.Controls.Add(Me.cmd82setNE)
        Me.Panel4.Controls.Add(Me.cb82_39)
        Me.Panel4.Controls.Add(Me.cb82_37)
        Me.Panel4.Controls.Add(Me.cb82_35)
        Me.Panel4.Controls.Add(Me.cb82_34)
        Me.Panel4.Controls.Add(Me.cb82_33)
        Me.Panel4.Controls.Add(Me.cb82_32)
        Me.Panel4.Controls.Add(Me.cb82_31)
        Me.Panel4.Controls.Add(Me.cb82_30)
        Me.Panel4.Controls.Add(Me.cb82_29)
        Me.Panel4.Controls.Add(Me.cb82_28)
        Me.Panel4.Controls.Add(Me.cb82_27)
        Me.Panel4.Controls.Add(Me.cb82_26)
        Me.Panel4.Controls.Add(Me.cb82_25)
        Me.Panel4.Controls.Add(Me.cb82_24)
        Me.Panel4.Controls.Add(Me.cb82_23)
        Me.Panel4.Controls.Add(Me.cb82_22)
        Me.Panel4.Controls.Add(Me.cb82_38)
        Me.Panel4.Controls.Add(Me.cb82_21)
        Me.Panel4.Controls.Add(Me.cb82_36)
        Me.Panel4.Controls.Add(Me.cb82_20)
        Me.Panel4.Controls.Add(Me.cb82_19)
        Me.Panel4.Controls.Add(Me.cb82_18)
        Me.Panel4.Controls.Add(Me.cb82_17)
        Me.Panel4.Controls.Add(Me.cb82_16)
        Me.Panel4.Controls.Add(Me.cb82_15)
        Me.Panel4.Controls.Add(Me.cb82_6)
        Me.Panel4.Controls.Add(Me.cb82_14)
        Me.Panel4.Controls.Add(Me.cb82_13)
        Me.Panel4.Controls.Add(Me.cb82_12)
        Me.Panel4.Controls.Add(Me.cb82_11)
        Me.Panel4.Controls.Add(Me.cb82_10)
        Me.Panel4.Controls.Add(Me.cb82_9)
        Me.Panel4.Controls.Add(Me.cb82_8)
        Me.Panel4.Controls.Add(Me.cb82_7)
        Me.Panel4.Controls.Add(Me.cb82_5)
        Me.Panel4.Controls.Add(Me.cb82_4)
        Me.Panel4.Controls.Add(Me.cb82_3)
        Me.Panel4.Controls.Add(Me.cb82_2)
        Me.Panel4.Controls.Add(Me.cb82_1)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Location = New System.Drawing.Point(326, 205)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(477, 519)
        Me.Panel4.TabIndex = 250
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.combo24)
        Me.Panel5.Location = New System.Drawing.Point(20, 133)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(411, 57)
        Me.Panel5.TabIndex = 251
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label45)
        Me.Panel6.Controls.Add(Me.combo25)
        Me.Panel6.Location = New System.Drawing.Point(20, 205)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(275, 57)
        Me.Panel6.TabIndex = 252
        '
        'frmBetr
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1018, 743)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmdDiagnose)
        Me.Controls.Add(Me.cmdVerlaudoKonsumGS)
        Me.Controls.Add(Me.cmdHauptDrogenGS)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdBetrEnd)
        Me.Controls.Add(Me.cmdVerlauDoGesundheit)
        Me.Controls.Add(Me.cmdVerlaudo)
        Me.Controls.Add(Me.cmdVorerfahrung)
        Me.Controls.Add(Me.cmdHauptdrogen)
        Me.Controls.Add(Me.cmdVerlaudoKonsum)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdExit)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmBetr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBetr"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
