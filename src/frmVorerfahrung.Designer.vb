<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVorerfahrung
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl31 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cb26_1 = New System.Windows.Forms.CheckBox()
        Me.cb26_2 = New System.Windows.Forms.CheckBox()
        Me.cb26_5 = New System.Windows.Forms.CheckBox()
        Me.cb26_4 = New System.Windows.Forms.CheckBox()
        Me.cb26_3 = New System.Windows.Forms.CheckBox()
        Me.cb26_11 = New System.Windows.Forms.CheckBox()
        Me.cb26_10 = New System.Windows.Forms.CheckBox()
        Me.cb26_9 = New System.Windows.Forms.CheckBox()
        Me.cb26_8 = New System.Windows.Forms.CheckBox()
        Me.cb26_7 = New System.Windows.Forms.CheckBox()
        Me.cb26_6 = New System.Windows.Forms.CheckBox()
        Me.cb26_21 = New System.Windows.Forms.CheckBox()
        Me.cb26_20 = New System.Windows.Forms.CheckBox()
        Me.cb26_19 = New System.Windows.Forms.CheckBox()
        Me.cb26_18 = New System.Windows.Forms.CheckBox()
        Me.cb26_17 = New System.Windows.Forms.CheckBox()
        Me.cb26_16 = New System.Windows.Forms.CheckBox()
        Me.cb26_15 = New System.Windows.Forms.CheckBox()
        Me.cb26_14 = New System.Windows.Forms.CheckBox()
        Me.cb26_13 = New System.Windows.Forms.CheckBox()
        Me.cb26_12 = New System.Windows.Forms.CheckBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cb26_22 = New System.Windows.Forms.CheckBox()
        Me.cmd26setE = New System.Windows.Forms.Button()
        Me.cmd26setNE = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.tb27 = New System.Windows.Forms.TextBox()
        Me.rb27_Null = New System.Windows.Forms.RadioButton()
        Me.rb27_NE = New System.Windows.Forms.RadioButton()
        Me.rb28_NE = New System.Windows.Forms.RadioButton()
        Me.rb28_Null = New System.Windows.Forms.RadioButton()
        Me.tb28 = New System.Windows.Forms.TextBox()
        Me.rb29_1_NE = New System.Windows.Forms.RadioButton()
        Me.rb29_1_Null = New System.Windows.Forms.RadioButton()
        Me.tb29_1 = New System.Windows.Forms.TextBox()
        Me.rb29_NE = New System.Windows.Forms.RadioButton()
        Me.rb29_Null = New System.Windows.Forms.RadioButton()
        Me.tb29 = New System.Windows.Forms.TextBox()
        Me.rb32_1_NE = New System.Windows.Forms.RadioButton()
        Me.rb32_1_Null = New System.Windows.Forms.RadioButton()
        Me.tb32_1 = New System.Windows.Forms.TextBox()
        Me.rb32_NE = New System.Windows.Forms.RadioButton()
        Me.rb32_Null = New System.Windows.Forms.RadioButton()
        Me.tb32 = New System.Windows.Forms.TextBox()
        Me.rb31_NE = New System.Windows.Forms.RadioButton()
        Me.rb31_Null = New System.Windows.Forms.RadioButton()
        Me.tb31 = New System.Windows.Forms.TextBox()
        Me.rb30_NE = New System.Windows.Forms.RadioButton()
        Me.rb30_Null = New System.Windows.Forms.RadioButton()
        Me.tb30 = New System.Windows.Forms.TextBox()
        Me.rb34_NE = New System.Windows.Forms.RadioButton()
        Me.rb34_Null = New System.Windows.Forms.RadioButton()
        Me.tb34 = New System.Windows.Forms.TextBox()
        Me.rb33_NE = New System.Windows.Forms.RadioButton()
        Me.rb33_Null = New System.Windows.Forms.RadioButton()
        Me.tb33 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblNameKlient = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(-3, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(241, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kontakt zur Suchthilfe vor dieser Betreuung"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(-2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(189, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Substitution vor dieser Betreuung"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(-3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(289, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Gesamtdauer der Substitution vor dieser Betreuung"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(-3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(337, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Gesamtdauer der PSB für Substituierte vor dieser Betreuung"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(-3, -3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(269, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Anzahl stationärer Entzüge vor dieser Betreuung"
        '
        'lbl31
        '
        Me.lbl31.AutoSize = True
        Me.lbl31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl31.Location = New System.Drawing.Point(-3, 0)
        Me.lbl31.Name = "lbl31"
        Me.lbl31.Size = New System.Drawing.Size(273, 15)
        Me.lbl31.TabIndex = 5
        Me.lbl31.Text = "Anzahl ambulanter Entzüge vor dieser Betreuung"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(-3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(262, 15)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Anzahl stationärer Rehas vor dieser Betreuung"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(-3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(326, 15)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Gesamtdauer der stationären Rehas vor dieser Betreuung"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(-3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(266, 15)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Anzahl ambulanter Rehas vor dieser Betreuung"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(0, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(248, 30)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Dauer der Teilnahme an Selbsthilfegruppen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "insgesamt in Monaten vor di" & _
            "eser Betreuung"
        '
        'cb26_1
        '
        Me.cb26_1.AutoSize = True
        Me.cb26_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_1.ForeColor = System.Drawing.Color.White
        Me.cb26_1.Location = New System.Drawing.Point(13, 79)
        Me.cb26_1.Name = "cb26_1"
        Me.cb26_1.Size = New System.Drawing.Size(153, 19)
        Me.cb26_1.TabIndex = 1
        Me.cb26_1.Text = "Niedrigschwellige Hilfe"
        Me.cb26_1.UseVisualStyleBackColor = True
        '
        'cb26_2
        '
        Me.cb26_2.AutoSize = True
        Me.cb26_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_2.ForeColor = System.Drawing.Color.White
        Me.cb26_2.Location = New System.Drawing.Point(13, 101)
        Me.cb26_2.Name = "cb26_2"
        Me.cb26_2.Size = New System.Drawing.Size(198, 19)
        Me.cb26_2.TabIndex = 2
        Me.cb26_2.Text = "Ambulante Betreuung/Beratung"
        Me.cb26_2.UseVisualStyleBackColor = True
        '
        'cb26_5
        '
        Me.cb26_5.AutoSize = True
        Me.cb26_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_5.ForeColor = System.Drawing.Color.White
        Me.cb26_5.Location = New System.Drawing.Point(13, 166)
        Me.cb26_5.Name = "cb26_5"
        Me.cb26_5.Size = New System.Drawing.Size(231, 19)
        Me.cb26_5.TabIndex = 5
        Me.cb26_5.Text = "Ambulante medizinische Behandlung"
        Me.cb26_5.UseVisualStyleBackColor = True
        '
        'cb26_4
        '
        Me.cb26_4.AutoSize = True
        Me.cb26_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_4.ForeColor = System.Drawing.Color.White
        Me.cb26_4.Location = New System.Drawing.Point(13, 144)
        Me.cb26_4.Name = "cb26_4"
        Me.cb26_4.Size = New System.Drawing.Size(219, 19)
        Me.cb26_4.TabIndex = 4
        Me.cb26_4.Text = "Ganztägig ambulante Rehabiltation"
        Me.cb26_4.UseVisualStyleBackColor = True
        '
        'cb26_3
        '
        Me.cb26_3.AutoSize = True
        Me.cb26_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_3.ForeColor = System.Drawing.Color.White
        Me.cb26_3.Location = New System.Drawing.Point(13, 122)
        Me.cb26_3.Name = "cb26_3"
        Me.cb26_3.Size = New System.Drawing.Size(118, 19)
        Me.cb26_3.TabIndex = 3
        Me.cb26_3.Text = "Ambulante Reha"
        Me.cb26_3.UseVisualStyleBackColor = True
        '
        'cb26_11
        '
        Me.cb26_11.AutoSize = True
        Me.cb26_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_11.ForeColor = System.Drawing.Color.White
        Me.cb26_11.Location = New System.Drawing.Point(261, 145)
        Me.cb26_11.Name = "cb26_11"
        Me.cb26_11.Size = New System.Drawing.Size(192, 19)
        Me.cb26_11.TabIndex = 11
        Me.cb26_11.Text = "Stationäre Eingliederungshilfe"
        Me.cb26_11.UseVisualStyleBackColor = True
        '
        'cb26_10
        '
        Me.cb26_10.AutoSize = True
        Me.cb26_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_10.ForeColor = System.Drawing.Color.White
        Me.cb26_10.Location = New System.Drawing.Point(261, 122)
        Me.cb26_10.Name = "cb26_10"
        Me.cb26_10.Size = New System.Drawing.Size(195, 19)
        Me.cb26_10.TabIndex = 10
        Me.cb26_10.Text = "Ambulante Eingliederungshilfe"
        Me.cb26_10.UseVisualStyleBackColor = True
        '
        'cb26_9
        '
        Me.cb26_9.AutoSize = True
        Me.cb26_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_9.ForeColor = System.Drawing.Color.White
        Me.cb26_9.Location = New System.Drawing.Point(261, 97)
        Me.cb26_9.Name = "cb26_9"
        Me.cb26_9.Size = New System.Drawing.Size(196, 19)
        Me.cb26_9.TabIndex = 9
        Me.cb26_9.Text = "Ambulantes betreutes Wohnen"
        Me.cb26_9.UseVisualStyleBackColor = True
        '
        'cb26_8
        '
        Me.cb26_8.AutoSize = True
        Me.cb26_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_8.ForeColor = System.Drawing.Color.White
        Me.cb26_8.Location = New System.Drawing.Point(261, 75)
        Me.cb26_8.Name = "cb26_8"
        Me.cb26_8.Size = New System.Drawing.Size(74, 19)
        Me.cb26_8.TabIndex = 8
        Me.cb26_8.Text = "Adaption"
        Me.cb26_8.UseVisualStyleBackColor = True
        '
        'cb26_7
        '
        Me.cb26_7.AutoSize = True
        Me.cb26_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_7.ForeColor = System.Drawing.Color.White
        Me.cb26_7.Location = New System.Drawing.Point(13, 210)
        Me.cb26_7.Name = "cb26_7"
        Me.cb26_7.Size = New System.Drawing.Size(115, 19)
        Me.cb26_7.TabIndex = 7
        Me.cb26_7.Text = "Stationäre Reha"
        Me.cb26_7.UseVisualStyleBackColor = True
        '
        'cb26_6
        '
        Me.cb26_6.AutoSize = True
        Me.cb26_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_6.ForeColor = System.Drawing.Color.White
        Me.cb26_6.Location = New System.Drawing.Point(13, 188)
        Me.cb26_6.Name = "cb26_6"
        Me.cb26_6.Size = New System.Drawing.Size(228, 19)
        Me.cb26_6.TabIndex = 6
        Me.cb26_6.Text = "Stationäre medizinische Behandlung"
        Me.cb26_6.UseVisualStyleBackColor = True
        '
        'cb26_21
        '
        Me.cb26_21.AutoSize = True
        Me.cb26_21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_21.ForeColor = System.Drawing.Color.White
        Me.cb26_21.Location = New System.Drawing.Point(476, 213)
        Me.cb26_21.Name = "cb26_21"
        Me.cb26_21.Size = New System.Drawing.Size(81, 19)
        Me.cb26_21.TabIndex = 21
        Me.cb26_21.Text = "sonstiges"
        Me.cb26_21.UseVisualStyleBackColor = True
        '
        'cb26_20
        '
        Me.cb26_20.AutoSize = True
        Me.cb26_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_20.ForeColor = System.Drawing.Color.White
        Me.cb26_20.Location = New System.Drawing.Point(476, 188)
        Me.cb26_20.Name = "cb26_20"
        Me.cb26_20.Size = New System.Drawing.Size(123, 19)
        Me.cb26_20.TabIndex = 20
        Me.cb26_20.Text = "Selbsthilfegruppe"
        Me.cb26_20.UseVisualStyleBackColor = True
        '
        'cb26_19
        '
        Me.cb26_19.AutoSize = True
        Me.cb26_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_19.ForeColor = System.Drawing.Color.White
        Me.cb26_19.Location = New System.Drawing.Point(476, 166)
        Me.cb26_19.Name = "cb26_19"
        Me.cb26_19.Size = New System.Drawing.Size(148, 19)
        Me.cb26_19.TabIndex = 19
        Me.cb26_19.Text = "Externe Haftbetreuung"
        Me.cb26_19.UseVisualStyleBackColor = True
        '
        'cb26_18
        '
        Me.cb26_18.AutoSize = True
        Me.cb26_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_18.ForeColor = System.Drawing.Color.White
        Me.cb26_18.Location = New System.Drawing.Point(476, 144)
        Me.cb26_18.Name = "cb26_18"
        Me.cb26_18.Size = New System.Drawing.Size(132, 19)
        Me.cb26_18.TabIndex = 18
        Me.cb26_18.Text = "Aufsuchende Arbeit"
        Me.cb26_18.UseVisualStyleBackColor = True
        '
        'cb26_17
        '
        Me.cb26_17.AutoSize = True
        Me.cb26_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_17.ForeColor = System.Drawing.Color.White
        Me.cb26_17.Location = New System.Drawing.Point(476, 122)
        Me.cb26_17.Name = "cb26_17"
        Me.cb26_17.Size = New System.Drawing.Size(225, 19)
        Me.cb26_17.TabIndex = 17
        Me.cb26_17.Text = "Arbeits- und Beschäftigungsprojekte"
        Me.cb26_17.UseVisualStyleBackColor = True
        '
        'cb26_16
        '
        Me.cb26_16.AutoSize = True
        Me.cb26_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_16.ForeColor = System.Drawing.Color.White
        Me.cb26_16.Location = New System.Drawing.Point(476, 100)
        Me.cb26_16.Name = "cb26_16"
        Me.cb26_16.Size = New System.Drawing.Size(300, 19)
        Me.cb26_16.TabIndex = 16
        Me.cb26_16.Text = "Psychiatrische/psychotherapeutische Behandlung"
        Me.cb26_16.UseVisualStyleBackColor = True
        '
        'cb26_15
        '
        Me.cb26_15.AutoSize = True
        Me.cb26_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_15.ForeColor = System.Drawing.Color.White
        Me.cb26_15.Location = New System.Drawing.Point(476, 78)
        Me.cb26_15.Name = "cb26_15"
        Me.cb26_15.Size = New System.Drawing.Size(254, 19)
        Me.cb26_15.TabIndex = 15
        Me.cb26_15.Text = "Psychosoziale Betreuung für Substituierte"
        Me.cb26_15.UseVisualStyleBackColor = True
        '
        'cb26_14
        '
        Me.cb26_14.AutoSize = True
        Me.cb26_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_14.ForeColor = System.Drawing.Color.White
        Me.cb26_14.Location = New System.Drawing.Point(261, 210)
        Me.cb26_14.Name = "cb26_14"
        Me.cb26_14.Size = New System.Drawing.Size(164, 19)
        Me.cb26_14.TabIndex = 14
        Me.cb26_14.Text = "Substitutionsbehandlung"
        Me.cb26_14.UseVisualStyleBackColor = True
        '
        'cb26_13
        '
        Me.cb26_13.AutoSize = True
        Me.cb26_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_13.ForeColor = System.Drawing.Color.White
        Me.cb26_13.Location = New System.Drawing.Point(261, 189)
        Me.cb26_13.Name = "cb26_13"
        Me.cb26_13.Size = New System.Drawing.Size(121, 19)
        Me.cb26_13.TabIndex = 13
        Me.cb26_13.Text = "Entgiftung/Entzug"
        Me.cb26_13.UseVisualStyleBackColor = True
        '
        'cb26_12
        '
        Me.cb26_12.AutoSize = True
        Me.cb26_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_12.ForeColor = System.Drawing.Color.White
        Me.cb26_12.Location = New System.Drawing.Point(261, 167)
        Me.cb26_12.Name = "cb26_12"
        Me.cb26_12.Size = New System.Drawing.Size(164, 19)
        Me.cb26_12.TabIndex = 12
        Me.cb26_12.Text = "Jugendspezifische Hilfen"
        Me.cb26_12.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(931, 647)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 24
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cb26_22
        '
        Me.cb26_22.AutoSize = True
        Me.cb26_22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb26_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cb26_22.Location = New System.Drawing.Point(13, 57)
        Me.cb26_22.Name = "cb26_22"
        Me.cb26_22.Size = New System.Drawing.Size(212, 19)
        Me.cb26_22.TabIndex = 0
        Me.cb26_22.Text = "keine vorangegangene Betreuung"
        Me.cb26_22.UseVisualStyleBackColor = True
        '
        'cmd26setE
        '
        Me.cmd26setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd26setE.ForeColor = System.Drawing.Color.White
        Me.cmd26setE.Location = New System.Drawing.Point(11, 57)
        Me.cmd26setE.Name = "cmd26setE"
        Me.cmd26setE.Size = New System.Drawing.Size(765, 172)
        Me.cmd26setE.TabIndex = 23
        Me.cmd26setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte " & _
            "klicken)"
        Me.cmd26setE.UseVisualStyleBackColor = False
        '
        'cmd26setNE
        '
        Me.cmd26setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd26setNE.ForeColor = System.Drawing.Color.White
        Me.cmd26setNE.Location = New System.Drawing.Point(443, 12)
        Me.cmd26setNE.Name = "cmd26setNE"
        Me.cmd26setNE.Size = New System.Drawing.Size(100, 23)
        Me.cmd26setNE.TabIndex = 22
        Me.cmd26setNE.Text = "nicht erhoben"
        Me.cmd26setNE.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(931, 688)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 25
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'tb27
        '
        Me.tb27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb27.Location = New System.Drawing.Point(177, 30)
        Me.tb27.Name = "tb27"
        Me.tb27.Size = New System.Drawing.Size(41, 21)
        Me.tb27.TabIndex = 0
        '
        'rb27_Null
        '
        Me.rb27_Null.AutoSize = True
        Me.rb27_Null.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb27_Null.Location = New System.Drawing.Point(226, 22)
        Me.rb27_Null.Name = "rb27_Null"
        Me.rb27_Null.Size = New System.Drawing.Size(92, 19)
        Me.rb27_Null.TabIndex = 1
        Me.rb27_Null.TabStop = True
        Me.rb27_Null.Text = "kein Kontakt"
        Me.rb27_Null.UseVisualStyleBackColor = True
        '
        'rb27_NE
        '
        Me.rb27_NE.AutoSize = True
        Me.rb27_NE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb27_NE.Location = New System.Drawing.Point(226, 43)
        Me.rb27_NE.Name = "rb27_NE"
        Me.rb27_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb27_NE.TabIndex = 2
        Me.rb27_NE.TabStop = True
        Me.rb27_NE.Text = "nicht erhoben"
        Me.rb27_NE.UseVisualStyleBackColor = True
        '
        'rb28_NE
        '
        Me.rb28_NE.AutoSize = True
        Me.rb28_NE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb28_NE.Location = New System.Drawing.Point(229, 41)
        Me.rb28_NE.Name = "rb28_NE"
        Me.rb28_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb28_NE.TabIndex = 2
        Me.rb28_NE.TabStop = True
        Me.rb28_NE.Text = "nicht erhoben"
        Me.rb28_NE.UseVisualStyleBackColor = True
        '
        'rb28_Null
        '
        Me.rb28_Null.AutoSize = True
        Me.rb28_Null.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb28_Null.Location = New System.Drawing.Point(229, 20)
        Me.rb28_Null.Name = "rb28_Null"
        Me.rb28_Null.Size = New System.Drawing.Size(169, 19)
        Me.rb28_Null.TabIndex = 1
        Me.rb28_Null.TabStop = True
        Me.rb28_Null.Text = "nicht substituiert gewesen"
        Me.rb28_Null.UseVisualStyleBackColor = True
        '
        'tb28
        '
        Me.tb28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb28.Location = New System.Drawing.Point(180, 28)
        Me.tb28.Name = "tb28"
        Me.tb28.Size = New System.Drawing.Size(41, 21)
        Me.tb28.TabIndex = 0
        '
        'rb29_1_NE
        '
        Me.rb29_1_NE.AutoSize = True
        Me.rb29_1_NE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb29_1_NE.Location = New System.Drawing.Point(230, 44)
        Me.rb29_1_NE.Name = "rb29_1_NE"
        Me.rb29_1_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb29_1_NE.TabIndex = 2
        Me.rb29_1_NE.TabStop = True
        Me.rb29_1_NE.Text = "nicht erhoben"
        Me.rb29_1_NE.UseVisualStyleBackColor = True
        '
        'rb29_1_Null
        '
        Me.rb29_1_Null.AutoSize = True
        Me.rb29_1_Null.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb29_1_Null.Location = New System.Drawing.Point(230, 23)
        Me.rb29_1_Null.Name = "rb29_1_Null"
        Me.rb29_1_Null.Size = New System.Drawing.Size(93, 19)
        Me.rb29_1_Null.TabIndex = 1
        Me.rb29_1_Null.TabStop = True
        Me.rb29_1_Null.Text = "keine bisher"
        Me.rb29_1_Null.UseVisualStyleBackColor = True
        '
        'tb29_1
        '
        Me.tb29_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb29_1.Location = New System.Drawing.Point(181, 31)
        Me.tb29_1.Name = "tb29_1"
        Me.tb29_1.Size = New System.Drawing.Size(41, 21)
        Me.tb29_1.TabIndex = 0
        '
        'rb29_NE
        '
        Me.rb29_NE.AutoSize = True
        Me.rb29_NE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb29_NE.Location = New System.Drawing.Point(230, 44)
        Me.rb29_NE.Name = "rb29_NE"
        Me.rb29_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb29_NE.TabIndex = 2
        Me.rb29_NE.TabStop = True
        Me.rb29_NE.Text = "nicht erhoben"
        Me.rb29_NE.UseVisualStyleBackColor = True
        '
        'rb29_Null
        '
        Me.rb29_Null.AutoSize = True
        Me.rb29_Null.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb29_Null.Location = New System.Drawing.Point(230, 23)
        Me.rb29_Null.Name = "rb29_Null"
        Me.rb29_Null.Size = New System.Drawing.Size(169, 19)
        Me.rb29_Null.TabIndex = 1
        Me.rb29_Null.TabStop = True
        Me.rb29_Null.Text = "nicht substituiert gewesen"
        Me.rb29_Null.UseVisualStyleBackColor = True
        '
        'tb29
        '
        Me.tb29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb29.Location = New System.Drawing.Point(181, 31)
        Me.tb29.Name = "tb29"
        Me.tb29.Size = New System.Drawing.Size(41, 21)
        Me.tb29.TabIndex = 0
        '
        'rb32_1_NE
        '
        Me.rb32_1_NE.AutoSize = True
        Me.rb32_1_NE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb32_1_NE.Location = New System.Drawing.Point(260, 44)
        Me.rb32_1_NE.Name = "rb32_1_NE"
        Me.rb32_1_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb32_1_NE.TabIndex = 2
        Me.rb32_1_NE.TabStop = True
        Me.rb32_1_NE.Text = "nicht erhoben"
        Me.rb32_1_NE.UseVisualStyleBackColor = True
        '
        'rb32_1_Null
        '
        Me.rb32_1_Null.AutoSize = True
        Me.rb32_1_Null.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb32_1_Null.Location = New System.Drawing.Point(260, 23)
        Me.rb32_1_Null.Name = "rb32_1_Null"
        Me.rb32_1_Null.Size = New System.Drawing.Size(93, 19)
        Me.rb32_1_Null.TabIndex = 1
        Me.rb32_1_Null.TabStop = True
        Me.rb32_1_Null.Text = "keine bisher"
        Me.rb32_1_Null.UseVisualStyleBackColor = True
        '
        'tb32_1
        '
        Me.tb32_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb32_1.Location = New System.Drawing.Point(211, 31)
        Me.tb32_1.Name = "tb32_1"
        Me.tb32_1.Size = New System.Drawing.Size(41, 21)
        Me.tb32_1.TabIndex = 0
        '
        'rb32_NE
        '
        Me.rb32_NE.AutoSize = True
        Me.rb32_NE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb32_NE.Location = New System.Drawing.Point(260, 37)
        Me.rb32_NE.Name = "rb32_NE"
        Me.rb32_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb32_NE.TabIndex = 2
        Me.rb32_NE.TabStop = True
        Me.rb32_NE.Text = "nicht erhoben"
        Me.rb32_NE.UseVisualStyleBackColor = True
        '
        'rb32_Null
        '
        Me.rb32_Null.AutoSize = True
        Me.rb32_Null.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb32_Null.Location = New System.Drawing.Point(260, 16)
        Me.rb32_Null.Name = "rb32_Null"
        Me.rb32_Null.Size = New System.Drawing.Size(93, 19)
        Me.rb32_Null.TabIndex = 1
        Me.rb32_Null.TabStop = True
        Me.rb32_Null.Text = "keine bisher"
        Me.rb32_Null.UseVisualStyleBackColor = True
        '
        'tb32
        '
        Me.tb32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb32.Location = New System.Drawing.Point(211, 24)
        Me.tb32.Name = "tb32"
        Me.tb32.Size = New System.Drawing.Size(41, 21)
        Me.tb32.TabIndex = 0
        '
        'rb31_NE
        '
        Me.rb31_NE.AutoSize = True
        Me.rb31_NE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb31_NE.Location = New System.Drawing.Point(260, 44)
        Me.rb31_NE.Name = "rb31_NE"
        Me.rb31_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb31_NE.TabIndex = 2
        Me.rb31_NE.TabStop = True
        Me.rb31_NE.Text = "nicht erhoben"
        Me.rb31_NE.UseVisualStyleBackColor = True
        '
        'rb31_Null
        '
        Me.rb31_Null.AutoSize = True
        Me.rb31_Null.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb31_Null.Location = New System.Drawing.Point(260, 23)
        Me.rb31_Null.Name = "rb31_Null"
        Me.rb31_Null.Size = New System.Drawing.Size(93, 19)
        Me.rb31_Null.TabIndex = 1
        Me.rb31_Null.TabStop = True
        Me.rb31_Null.Text = "keine bisher"
        Me.rb31_Null.UseVisualStyleBackColor = True
        '
        'tb31
        '
        Me.tb31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb31.Location = New System.Drawing.Point(211, 31)
        Me.tb31.Name = "tb31"
        Me.tb31.Size = New System.Drawing.Size(41, 21)
        Me.tb31.TabIndex = 0
        '
        'rb30_NE
        '
        Me.rb30_NE.AutoSize = True
        Me.rb30_NE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb30_NE.Location = New System.Drawing.Point(230, 39)
        Me.rb30_NE.Name = "rb30_NE"
        Me.rb30_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb30_NE.TabIndex = 2
        Me.rb30_NE.TabStop = True
        Me.rb30_NE.Text = "nicht erhoben"
        Me.rb30_NE.UseVisualStyleBackColor = True
        '
        'rb30_Null
        '
        Me.rb30_Null.AutoSize = True
        Me.rb30_Null.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb30_Null.Location = New System.Drawing.Point(230, 18)
        Me.rb30_Null.Name = "rb30_Null"
        Me.rb30_Null.Size = New System.Drawing.Size(93, 19)
        Me.rb30_Null.TabIndex = 1
        Me.rb30_Null.TabStop = True
        Me.rb30_Null.Text = "keine bisher"
        Me.rb30_Null.UseVisualStyleBackColor = True
        '
        'tb30
        '
        Me.tb30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb30.Location = New System.Drawing.Point(181, 26)
        Me.tb30.Name = "tb30"
        Me.tb30.Size = New System.Drawing.Size(41, 21)
        Me.tb30.TabIndex = 0
        '
        'rb34_NE
        '
        Me.rb34_NE.AutoSize = True
        Me.rb34_NE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb34_NE.Location = New System.Drawing.Point(260, 58)
        Me.rb34_NE.Name = "rb34_NE"
        Me.rb34_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb34_NE.TabIndex = 2
        Me.rb34_NE.TabStop = True
        Me.rb34_NE.Text = "nicht erhoben"
        Me.rb34_NE.UseVisualStyleBackColor = True
        '
        'rb34_Null
        '
        Me.rb34_Null.AutoSize = True
        Me.rb34_Null.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb34_Null.Location = New System.Drawing.Point(260, 37)
        Me.rb34_Null.Name = "rb34_Null"
        Me.rb34_Null.Size = New System.Drawing.Size(93, 19)
        Me.rb34_Null.TabIndex = 1
        Me.rb34_Null.TabStop = True
        Me.rb34_Null.Text = "keine bisher"
        Me.rb34_Null.UseVisualStyleBackColor = True
        '
        'tb34
        '
        Me.tb34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb34.Location = New System.Drawing.Point(211, 45)
        Me.tb34.Name = "tb34"
        Me.tb34.Size = New System.Drawing.Size(41, 21)
        Me.tb34.TabIndex = 0
        '
        'rb33_NE
        '
        Me.rb33_NE.AutoSize = True
        Me.rb33_NE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb33_NE.Location = New System.Drawing.Point(260, 44)
        Me.rb33_NE.Name = "rb33_NE"
        Me.rb33_NE.Size = New System.Drawing.Size(100, 19)
        Me.rb33_NE.TabIndex = 2
        Me.rb33_NE.TabStop = True
        Me.rb33_NE.Text = "nicht erhoben"
        Me.rb33_NE.UseVisualStyleBackColor = True
        '
        'rb33_Null
        '
        Me.rb33_Null.AutoSize = True
        Me.rb33_Null.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb33_Null.Location = New System.Drawing.Point(260, 23)
        Me.rb33_Null.Name = "rb33_Null"
        Me.rb33_Null.Size = New System.Drawing.Size(93, 19)
        Me.rb33_Null.TabIndex = 1
        Me.rb33_Null.TabStop = True
        Me.rb33_Null.Text = "keine bisher"
        Me.rb33_Null.UseVisualStyleBackColor = True
        '
        'tb33
        '
        Me.tb33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb33.Location = New System.Drawing.Point(211, 31)
        Me.tb33.Name = "tb33"
        Me.tb33.Size = New System.Drawing.Size(41, 21)
        Me.tb33.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.tb27)
        Me.Panel1.Controls.Add(Me.rb27_Null)
        Me.Panel1.Controls.Add(Me.rb27_NE)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(10, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(430, 60)
        Me.Panel1.TabIndex = 235
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(-3, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(156, 15)
        Me.Label11.TabIndex = 208
        Me.Label11.Text = "Ja, Erstkontakt im Alter von:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.tb28)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.rb28_Null)
        Me.Panel2.Controls.Add(Me.rb28_NE)
        Me.Panel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(7, 96)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(430, 60)
        Me.Panel2.TabIndex = 236
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(-3, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 30)
        Me.Label12.TabIndex = 209
        Me.Label12.Text = "Ja, Erstsubstitution" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "im Alter von:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rb29_NE)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.tb29)
        Me.Panel3.Controls.Add(Me.rb29_Null)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.Color.White
        Me.Panel3.Location = New System.Drawing.Point(8, 180)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(430, 60)
        Me.Panel3.TabIndex = 237
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(-3, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(153, 30)
        Me.Label19.TabIndex = 252
        Me.Label19.Text = "Dauer aller Substitutions-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "behandlungen in Monaten:"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.tb29_1)
        Me.Panel4.Controls.Add(Me.rb29_1_Null)
        Me.Panel4.Controls.Add(Me.rb29_1_NE)
        Me.Panel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.ForeColor = System.Drawing.Color.White
        Me.Panel4.Location = New System.Drawing.Point(8, 264)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(430, 60)
        Me.Panel4.TabIndex = 238
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(-3, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(142, 30)
        Me.Label18.TabIndex = 251
        Me.Label18.Text = "Dauer aller PSB für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Substituierte in Monaten:"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.tb30)
        Me.Panel5.Controls.Add(Me.rb30_Null)
        Me.Panel5.Controls.Add(Me.rb30_NE)
        Me.Panel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.ForeColor = System.Drawing.Color.White
        Me.Panel5.Location = New System.Drawing.Point(8, 348)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(430, 60)
        Me.Panel5.TabIndex = 239
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(-3, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(155, 15)
        Me.Label17.TabIndex = 250
        Me.Label17.Text = "Anzahl stationärer Entzüge:"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lbl31)
        Me.Panel6.Controls.Add(Me.tb31)
        Me.Panel6.Controls.Add(Me.rb31_Null)
        Me.Panel6.Controls.Add(Me.rb31_NE)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.ForeColor = System.Drawing.Color.White
        Me.Panel6.Location = New System.Drawing.Point(456, 14)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(430, 60)
        Me.Panel6.TabIndex = 240
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(-3, 35)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(159, 15)
        Me.Label13.TabIndex = 246
        Me.Label13.Text = "Anzahl ambulanter Entzüge:"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Controls.Add(Me.tb32)
        Me.Panel7.Controls.Add(Me.rb32_Null)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.rb32_NE)
        Me.Panel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.ForeColor = System.Drawing.Color.White
        Me.Panel7.Location = New System.Drawing.Point(456, 99)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(430, 60)
        Me.Panel7.TabIndex = 241
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(-3, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(201, 15)
        Me.Label14.TabIndex = 247
        Me.Label14.Text = "Anzahl stationärer Rehabilitationen:"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.tb32_1)
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.rb32_1_Null)
        Me.Panel8.Controls.Add(Me.rb32_1_NE)
        Me.Panel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel8.ForeColor = System.Drawing.Color.White
        Me.Panel8.Location = New System.Drawing.Point(456, 183)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(430, 60)
        Me.Panel8.TabIndex = 242
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(-3, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(163, 30)
        Me.Label15.TabIndex = 248
        Me.Label15.Text = "Dauer aller stationärer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rehabilitationen in Monaten:"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label9)
        Me.Panel9.Controls.Add(Me.Label16)
        Me.Panel9.Controls.Add(Me.tb33)
        Me.Panel9.Controls.Add(Me.rb33_Null)
        Me.Panel9.Controls.Add(Me.rb33_NE)
        Me.Panel9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel9.ForeColor = System.Drawing.Color.White
        Me.Panel9.Location = New System.Drawing.Point(456, 267)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(430, 60)
        Me.Panel9.TabIndex = 243
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(-3, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(205, 15)
        Me.Label16.TabIndex = 249
        Me.Label16.Text = "Anzahl ambulanter Rehabilitationen:"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label20)
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Controls.Add(Me.tb34)
        Me.Panel10.Controls.Add(Me.rb34_Null)
        Me.Panel10.Controls.Add(Me.rb34_NE)
        Me.Panel10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel10.ForeColor = System.Drawing.Color.White
        Me.Panel10.Location = New System.Drawing.Point(456, 333)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(430, 75)
        Me.Panel10.TabIndex = 244
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(-3, 39)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(177, 30)
        Me.Label20.TabIndex = 253
        Me.Label20.Text = "Dauer aller Teilnahmen an" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selbsthilfegruppen in Monaten:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(9, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(408, 39)
        Me.Label6.TabIndex = 245
        Me.Label6.Text = "Vorangegangene Betreuung in anderen suchtspezifischen Einrichtungen in den letzte" & _
            "n 60 Tagen vor dieser Betreuung"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(885, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(121, 24)
        Me.Label21.TabIndex = 246
        Me.Label21.Text = "Vorerfahrung"
        '
        'lblNameKlient
        '
        Me.lblNameKlient.AutoSize = True
        Me.lblNameKlient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameKlient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNameKlient.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNameKlient.Location = New System.Drawing.Point(8, 9)
        Me.lblNameKlient.Name = "lblNameKlient"
        Me.lblNameKlient.Size = New System.Drawing.Size(85, 15)
        Me.lblNameKlient.TabIndex = 247
        Me.lblNameKlient.Text = "lblNameKlient"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.cmd26setE)
        Me.Panel11.Controls.Add(Me.Label6)
        Me.Panel11.Controls.Add(Me.cmd26setNE)
        Me.Panel11.Controls.Add(Me.cb26_22)
        Me.Panel11.Controls.Add(Me.cb26_21)
        Me.Panel11.Controls.Add(Me.cb26_20)
        Me.Panel11.Controls.Add(Me.cb26_19)
        Me.Panel11.Controls.Add(Me.cb26_18)
        Me.Panel11.Controls.Add(Me.cb26_17)
        Me.Panel11.Controls.Add(Me.cb26_16)
        Me.Panel11.Controls.Add(Me.cb26_15)
        Me.Panel11.Controls.Add(Me.cb26_14)
        Me.Panel11.Controls.Add(Me.cb26_13)
        Me.Panel11.Controls.Add(Me.cb26_12)
        Me.Panel11.Controls.Add(Me.cb26_11)
        Me.Panel11.Controls.Add(Me.cb26_10)
        Me.Panel11.Controls.Add(Me.cb26_9)
        Me.Panel11.Controls.Add(Me.cb26_8)
        Me.Panel11.Controls.Add(Me.cb26_7)
        Me.Panel11.Controls.Add(Me.cb26_6)
        Me.Panel11.Controls.Add(Me.cb26_5)
        Me.Panel11.Controls.Add(Me.cb26_4)
        Me.Panel11.Controls.Add(Me.cb26_3)
        Me.Panel11.Controls.Add(Me.cb26_2)
        Me.Panel11.Controls.Add(Me.cb26_1)
        Me.Panel11.Location = New System.Drawing.Point(90, 484)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(788, 239)
        Me.Panel11.TabIndex = 248
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Panel10)
        Me.Panel12.Controls.Add(Me.Panel9)
        Me.Panel12.Controls.Add(Me.Panel8)
        Me.Panel12.Controls.Add(Me.Panel7)
        Me.Panel12.Controls.Add(Me.Panel6)
        Me.Panel12.Controls.Add(Me.Panel5)
        Me.Panel12.Controls.Add(Me.Panel4)
        Me.Panel12.Controls.Add(Me.Panel3)
        Me.Panel12.Controls.Add(Me.Panel2)
        Me.Panel12.Controls.Add(Me.Panel1)
        Me.Panel12.Location = New System.Drawing.Point(38, 50)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(898, 424)
        Me.Panel12.TabIndex = 249
        '
        'frmVorerfahrung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1018, 743)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.lblNameKlient)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdExit)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmVorerfahrung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVorerfahrung"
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
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl31 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cb26_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_11 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_10 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_21 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_20 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_19 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_18 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_17 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_16 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_15 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_14 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_13 As System.Windows.Forms.CheckBox
    Friend WithEvents cb26_12 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cb26_22 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd26setE As System.Windows.Forms.Button
    Friend WithEvents cmd26setNE As System.Windows.Forms.Button
    Friend WithEvents cb26_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents tb27 As System.Windows.Forms.TextBox
    Friend WithEvents rb27_Null As System.Windows.Forms.RadioButton
    Friend WithEvents rb27_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb28_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb28_Null As System.Windows.Forms.RadioButton
    Friend WithEvents tb28 As System.Windows.Forms.TextBox
    Friend WithEvents rb29_1_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb29_1_Null As System.Windows.Forms.RadioButton
    Friend WithEvents tb29_1 As System.Windows.Forms.TextBox
    Friend WithEvents rb29_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb29_Null As System.Windows.Forms.RadioButton
    Friend WithEvents tb29 As System.Windows.Forms.TextBox
    Friend WithEvents rb32_1_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb32_1_Null As System.Windows.Forms.RadioButton
    Friend WithEvents tb32_1 As System.Windows.Forms.TextBox
    Friend WithEvents rb32_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb32_Null As System.Windows.Forms.RadioButton
    Friend WithEvents tb32 As System.Windows.Forms.TextBox
    Friend WithEvents rb31_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb31_Null As System.Windows.Forms.RadioButton
    Friend WithEvents tb31 As System.Windows.Forms.TextBox
    Friend WithEvents rb30_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb30_Null As System.Windows.Forms.RadioButton
    Friend WithEvents tb30 As System.Windows.Forms.TextBox
    Friend WithEvents rb34_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb34_Null As System.Windows.Forms.RadioButton
    Friend WithEvents tb34 As System.Windows.Forms.TextBox
    Friend WithEvents rb33_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb33_Null As System.Windows.Forms.RadioButton
    Friend WithEvents tb33 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblNameKlient As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
End Class
