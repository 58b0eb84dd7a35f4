Partial Public Class frmHauptdrogen
    Inherits System.Windows.Forms.Form

#Region "Vom Windows-Formular-Designer generierter Code"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cb14_1 = New System.Windows.Forms.CheckBox()
        Me.cb14_2 = New System.Windows.Forms.CheckBox()
        Me.cb14_3 = New System.Windows.Forms.CheckBox()
        Me.cb14_4 = New System.Windows.Forms.CheckBox()
        Me.cb14_5 = New System.Windows.Forms.CheckBox()
        Me.cb14_6 = New System.Windows.Forms.CheckBox()
        Me.cb14_7 = New System.Windows.Forms.CheckBox()
        Me.cb14_8 = New System.Windows.Forms.CheckBox()
        Me.cb14_9 = New System.Windows.Forms.CheckBox()
        Me.cb14_12 = New System.Windows.Forms.CheckBox()
        Me.cb14_13 = New System.Windows.Forms.CheckBox()
        Me.cmd14setNE = New System.Windows.Forms.Button()
        Me.cmd14setE = New System.Windows.Forms.Button()
        Me.cmd15setE = New System.Windows.Forms.Button()
        Me.cmd16setE = New System.Windows.Forms.Button()
        Me.cmd15setNE = New System.Windows.Forms.Button()
        Me.cmd16setNE = New System.Windows.Forms.Button()
        Me.cmd17setNE = New System.Windows.Forms.Button()
        Me.cmd17setE = New System.Windows.Forms.Button()
        Me.combo17_12 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_11 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_10 = New System.Windows.Forms.ComboBox()
        Me.combo17_9 = New System.Windows.Forms.ComboBox()
        Me.combo17_8 = New System.Windows.Forms.ComboBox()
        Me.combo17_7 = New System.Windows.Forms.ComboBox()
        Me.combo17_6 = New System.Windows.Forms.ComboBox()
        Me.combo17_5 = New System.Windows.Forms.ComboBox()
        Me.combo17_4 = New System.Windows.Forms.ComboBox()
        Me.combo17_3 = New System.Windows.Forms.ComboBox()
        Me.combo17_2 = New System.Windows.Forms.ComboBox()
        Me.combo17_1 = New System.Windows.Forms.ComboBox()
        Me.combo17_13 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_13 = New System.Windows.Forms.ComboBox()
        Me.cmd17_1setNE = New System.Windows.Forms.Button()
        Me.cmd17_1setE = New System.Windows.Forms.Button()
        Me.combo17_1_9 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_8 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_7 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_6 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_5 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_4 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_3 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_2 = New System.Windows.Forms.ComboBox()
        Me.combo17_1_1 = New System.Windows.Forms.ComboBox()
        Me.tbSonstiges1 = New System.Windows.Forms.TextBox()
        Me.tbSonstiges2 = New System.Windows.Forms.TextBox()
        Me.panelSonstiges1 = New System.Windows.Forms.Panel()
        Me.cb16_10 = New System.Windows.Forms.CheckBox()
        Me.cb15_10 = New System.Windows.Forms.CheckBox()
        Me.panelSonstiges2 = New System.Windows.Forms.Panel()
        Me.cb16_11 = New System.Windows.Forms.CheckBox()
        Me.cb15_11 = New System.Windows.Forms.CheckBox()
        Me.tb15_1 = New System.Windows.Forms.TextBox()
        Me.tb15_2 = New System.Windows.Forms.TextBox()
        Me.tb15_3 = New System.Windows.Forms.TextBox()
        Me.tb15_4 = New System.Windows.Forms.TextBox()
        Me.tb15_5 = New System.Windows.Forms.TextBox()
        Me.tb15_6 = New System.Windows.Forms.TextBox()
        Me.tb15_7 = New System.Windows.Forms.TextBox()
        Me.tb15_8 = New System.Windows.Forms.TextBox()
        Me.tb15_9 = New System.Windows.Forms.TextBox()
        Me.tb15_10 = New System.Windows.Forms.TextBox()
        Me.tb15_11 = New System.Windows.Forms.TextBox()
        Me.tb16_11 = New System.Windows.Forms.TextBox()
        Me.tb16_10 = New System.Windows.Forms.TextBox()
        Me.tb16_9 = New System.Windows.Forms.TextBox()
        Me.tb16_8 = New System.Windows.Forms.TextBox()
        Me.tb16_7 = New System.Windows.Forms.TextBox()
        Me.tb16_6 = New System.Windows.Forms.TextBox()
        Me.tb16_5 = New System.Windows.Forms.TextBox()
        Me.tb16_4 = New System.Windows.Forms.TextBox()
        Me.tb16_3 = New System.Windows.Forms.TextBox()
        Me.tb16_2 = New System.Windows.Forms.TextBox()
        Me.tb16_1 = New System.Windows.Forms.TextBox()
        Me.tb16_12 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblNameKlient = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cb16_12 = New System.Windows.Forms.CheckBox()
        Me.cb16_9 = New System.Windows.Forms.CheckBox()
        Me.cb16_8 = New System.Windows.Forms.CheckBox()
        Me.cb16_7 = New System.Windows.Forms.CheckBox()
        Me.cb16_6 = New System.Windows.Forms.CheckBox()
        Me.cb16_5 = New System.Windows.Forms.CheckBox()
        Me.cb16_4 = New System.Windows.Forms.CheckBox()
        Me.cb16_3 = New System.Windows.Forms.CheckBox()
        Me.cb16_2 = New System.Windows.Forms.CheckBox()
        Me.cb16_1 = New System.Windows.Forms.CheckBox()
        Me.cb15_9 = New System.Windows.Forms.CheckBox()
        Me.cb15_8 = New System.Windows.Forms.CheckBox()
        Me.cb15_7 = New System.Windows.Forms.CheckBox()
        Me.cb15_6 = New System.Windows.Forms.CheckBox()
        Me.cb15_5 = New System.Windows.Forms.CheckBox()
        Me.cb15_4 = New System.Windows.Forms.CheckBox()
        Me.cb15_3 = New System.Windows.Forms.CheckBox()
        Me.cb15_2 = New System.Windows.Forms.CheckBox()
        Me.cb15_1 = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Label14.Location = New System.Drawing.Point(556, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 30)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "ICD 10 Diagnose" & vbCrLf & "4. und 5. Stelle"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Label12.Location = New System.Drawing.Point(368, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 30)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Alter bei" & vbCrLf & "Störungsbeginn"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Label10.Location = New System.Drawing.Point(279, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 30)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Alter bei" & vbCrLf & "Erstkonsum"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Label8.Location = New System.Drawing.Point(188, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 30)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Probleme /" & vbCrLf & "Drogen"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Label15.Location = New System.Drawing.Point(792, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(105, 30)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "Probierkonsum /" & vbCrLf & "riskanter Konsum"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(100, 15, 25)
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(936, 630)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 69
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(50, 50, 100)
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(936, 671)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 70
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(41, 600)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(113, 30)
        Me.Label32.TabIndex = 223
        Me.Label32.Text = "Glücksspiel /" & vbCrLf & "PC-Spiele / Internet"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(83, 563)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 222
        Me.Label2.Text = "Essstörung"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(37, 440)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 15)
        Me.Label5.TabIndex = 219
        Me.Label5.Text = "Sedativa / Hypnotika"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(8, 388)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 30)
        Me.Label6.TabIndex = 218
        Me.Label6.Text = "Amphetamine" & vbCrLf & "(Speed / MDMA / Ecstasy)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(22, 336)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(132, 30)
        Me.Label7.TabIndex = 217
        Me.Label7.Text = "Halluzinogene" & vbCrLf & "(LSD / Pilze / Meskalin)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(115, 299)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 15)
        Me.Label16.TabIndex = 216
        Me.Label16.Text = "Crack"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(109, 262)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 15)
        Me.Label31.TabIndex = 215
        Me.Label31.Text = "Kokain"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(93, 188)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(61, 15)
        Me.Label22.TabIndex = 209
        Me.Label22.Text = "Cannabis"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(107, 151)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 15)
        Me.Label23.TabIndex = 208
        Me.Label23.Text = "Alkohol"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(109, 114)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 15)
        Me.Label24.TabIndex = 207
        Me.Label24.Text = "Nikotin"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(111, 225)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 224
        Me.Label1.Text = "Opiate"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cb14_1
        '
        Me.cb14_1.AutoSize = True
        Me.cb14_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_1.ForeColor = System.Drawing.Color.White
        Me.cb14_1.Location = New System.Drawing.Point(201, 112)
        Me.cb14_1.Name = "cb14_1"
        Me.cb14_1.Size = New System.Drawing.Size(36, 19)
        Me.cb14_1.TabIndex = 0
        Me.cb14_1.Text = "ja"
        Me.cb14_1.UseVisualStyleBackColor = True
        '
        'cb14_2
        '
        Me.cb14_2.AutoSize = True
        Me.cb14_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_2.ForeColor = System.Drawing.Color.White
        Me.cb14_2.Location = New System.Drawing.Point(201, 149)
        Me.cb14_2.Name = "cb14_2"
        Me.cb14_2.Size = New System.Drawing.Size(36, 19)
        Me.cb14_2.TabIndex = 5
        Me.cb14_2.Text = "ja"
        Me.cb14_2.UseVisualStyleBackColor = True
        '
        'cb14_3
        '
        Me.cb14_3.AutoSize = True
        Me.cb14_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_3.ForeColor = System.Drawing.Color.White
        Me.cb14_3.Location = New System.Drawing.Point(201, 186)
        Me.cb14_3.Name = "cb14_3"
        Me.cb14_3.Size = New System.Drawing.Size(36, 19)
        Me.cb14_3.TabIndex = 10
        Me.cb14_3.Text = "ja"
        Me.cb14_3.UseVisualStyleBackColor = True
        '
        'cb14_4
        '
        Me.cb14_4.AutoSize = True
        Me.cb14_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_4.ForeColor = System.Drawing.Color.White
        Me.cb14_4.Location = New System.Drawing.Point(201, 223)
        Me.cb14_4.Name = "cb14_4"
        Me.cb14_4.Size = New System.Drawing.Size(36, 19)
        Me.cb14_4.TabIndex = 15
        Me.cb14_4.Text = "ja"
        Me.cb14_4.UseVisualStyleBackColor = True
        '
        'cb14_5
        '
        Me.cb14_5.AutoSize = True
        Me.cb14_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_5.ForeColor = System.Drawing.Color.White
        Me.cb14_5.Location = New System.Drawing.Point(201, 260)
        Me.cb14_5.Name = "cb14_5"
        Me.cb14_5.Size = New System.Drawing.Size(36, 19)
        Me.cb14_5.TabIndex = 20
        Me.cb14_5.Text = "ja"
        Me.cb14_5.UseVisualStyleBackColor = True
        '
        'cb14_6
        '
        Me.cb14_6.AutoSize = True
        Me.cb14_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_6.ForeColor = System.Drawing.Color.White
        Me.cb14_6.Location = New System.Drawing.Point(201, 297)
        Me.cb14_6.Name = "cb14_6"
        Me.cb14_6.Size = New System.Drawing.Size(36, 19)
        Me.cb14_6.TabIndex = 25
        Me.cb14_6.Text = "ja"
        Me.cb14_6.UseVisualStyleBackColor = True
        '
        'cb14_7
        '
        Me.cb14_7.AutoSize = True
        Me.cb14_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_7.ForeColor = System.Drawing.Color.White
        Me.cb14_7.Location = New System.Drawing.Point(201, 342)
        Me.cb14_7.Name = "cb14_7"
        Me.cb14_7.Size = New System.Drawing.Size(36, 19)
        Me.cb14_7.TabIndex = 30
        Me.cb14_7.Text = "ja"
        Me.cb14_7.UseVisualStyleBackColor = True
        '
        'cb14_8
        '
        Me.cb14_8.AutoSize = True
        Me.cb14_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_8.ForeColor = System.Drawing.Color.White
        Me.cb14_8.Location = New System.Drawing.Point(201, 394)
        Me.cb14_8.Name = "cb14_8"
        Me.cb14_8.Size = New System.Drawing.Size(36, 19)
        Me.cb14_8.TabIndex = 35
        Me.cb14_8.Text = "ja"
        Me.cb14_8.UseVisualStyleBackColor = True
        '
        'cb14_9
        '
        Me.cb14_9.AutoSize = True
        Me.cb14_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_9.ForeColor = System.Drawing.Color.White
        Me.cb14_9.Location = New System.Drawing.Point(201, 438)
        Me.cb14_9.Name = "cb14_9"
        Me.cb14_9.Size = New System.Drawing.Size(36, 19)
        Me.cb14_9.TabIndex = 40
        Me.cb14_9.Text = "ja"
        Me.cb14_9.UseVisualStyleBackColor = True
        '
        'cb14_12
        '
        Me.cb14_12.AutoSize = True
        Me.cb14_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_12.ForeColor = System.Drawing.Color.White
        Me.cb14_12.Location = New System.Drawing.Point(201, 561)
        Me.cb14_12.Name = "cb14_12"
        Me.cb14_12.Size = New System.Drawing.Size(36, 19)
        Me.cb14_12.TabIndex = 53
        Me.cb14_12.Text = "ja"
        Me.cb14_12.UseVisualStyleBackColor = True
        '
        'cb14_13
        '
        Me.cb14_13.AutoSize = True
        Me.cb14_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_13.ForeColor = System.Drawing.Color.White
        Me.cb14_13.Location = New System.Drawing.Point(201, 606)
        Me.cb14_13.Name = "cb14_13"
        Me.cb14_13.Size = New System.Drawing.Size(36, 19)
        Me.cb14_13.TabIndex = 56
        Me.cb14_13.Text = "ja"
        Me.cb14_13.UseVisualStyleBackColor = True
        '
        'cmd14setNE
        '
        Me.cmd14setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd14setNE.ForeColor = System.Drawing.Color.White
        Me.cmd14setNE.Location = New System.Drawing.Point(167, 58)
        Me.cmd14setNE.Name = "cmd14setNE"
        Me.cmd14setNE.Size = New System.Drawing.Size(95, 30)
        Me.cmd14setNE.TabIndex = 59
        Me.cmd14setNE.Text = "nicht erhoben"
        Me.cmd14setNE.UseVisualStyleBackColor = False
        '
        'cmd14setE
        '
        Me.cmd14setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd14setE.ForeColor = System.Drawing.Color.White
        Me.cmd14setE.Location = New System.Drawing.Point(167, 55)
        Me.cmd14setE.Name = "cmd14setE"
        Me.cmd14setE.Size = New System.Drawing.Size(95, 572)
        Me.cmd14setE.TabIndex = 64
        Me.cmd14setE.Text = "nicht erhoben" & vbCrLf & vbCrLf & "(zum Erheben bitte klicken)"
        Me.cmd14setE.UseVisualStyleBackColor = False
        '
        'cmd15setE
        '
        Me.cmd15setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd15setE.ForeColor = System.Drawing.Color.White
        Me.cmd15setE.Location = New System.Drawing.Point(268, 55)
        Me.cmd15setE.Name = "cmd15setE"
        Me.cmd15setE.Size = New System.Drawing.Size(94, 572)
        Me.cmd15setE.TabIndex = 65
        Me.cmd15setE.Text = "nicht erhoben" & vbCrLf & vbCrLf & "(zum Erheben bitte klicken)"
        Me.cmd15setE.UseVisualStyleBackColor = False
        '
        'cmd16setE
        '
        Me.cmd16setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd16setE.ForeColor = System.Drawing.Color.White
        Me.cmd16setE.Location = New System.Drawing.Point(368, 56)
        Me.cmd16setE.Name = "cmd16setE"
        Me.cmd16setE.Size = New System.Drawing.Size(93, 572)
        Me.cmd16setE.TabIndex = 66
        Me.cmd16setE.Text = "nicht erhoben" & vbCrLf & vbCrLf & "(zum Erheben bitte klicken)"
        Me.cmd16setE.UseVisualStyleBackColor = False
        '
        'cmd15setNE
        '
        Me.cmd15setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd15setNE.ForeColor = System.Drawing.Color.White
        Me.cmd15setNE.Location = New System.Drawing.Point(267, 58)
        Me.cmd15setNE.Name = "cmd15setNE"
        Me.cmd15setNE.Size = New System.Drawing.Size(95, 30)
        Me.cmd15setNE.TabIndex = 60
        Me.cmd15setNE.Text = "nicht erhoben"
        Me.cmd15setNE.UseVisualStyleBackColor = False
        '
        'cmd16setNE
        '
        Me.cmd16setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd16setNE.ForeColor = System.Drawing.Color.White
        Me.cmd16setNE.Location = New System.Drawing.Point(368, 58)
        Me.cmd16setNE.Name = "cmd16setNE"
        Me.cmd16setNE.Size = New System.Drawing.Size(95, 30)
        Me.cmd16setNE.TabIndex = 61
        Me.cmd16setNE.Text = "nicht erhoben"
        Me.cmd16setNE.UseVisualStyleBackColor = False
        '
        'cmd17setNE
        '
        Me.cmd17setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd17setNE.ForeColor = System.Drawing.Color.White
        Me.cmd17setNE.Location = New System.Drawing.Point(560, 58)
        Me.cmd17setNE.Name = "cmd17setNE"
        Me.cmd17setNE.Size = New System.Drawing.Size(95, 30)
        Me.cmd17setNE.TabIndex = 67
        Me.cmd17setNE.Text = "nicht erhoben"
        Me.cmd17setNE.UseVisualStyleBackColor = False
        '
        'cmd17setE
        '
        Me.cmd17setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd17setE.ForeColor = System.Drawing.Color.White
        Me.cmd17setE.Location = New System.Drawing.Point(467, 56)
        Me.cmd17setE.Name = "cmd17setE"
        Me.cmd17setE.Size = New System.Drawing.Size(300, 572)
        Me.cmd17setE.TabIndex = 62
        Me.cmd17setE.Text = "nicht erhoben" & vbCrLf & vbCrLf & "(zum Erheben bitte klicken)"
        Me.cmd17setE.UseVisualStyleBackColor = False
        '
        'combo17_12
        '
        Me.combo17_12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_12.DropDownWidth = 300
        Me.combo17_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_12.ForeColor = System.Drawing.Color.Black
        Me.combo17_12.FormattingEnabled = True
        Me.combo17_12.Location = New System.Drawing.Point(467, 559)
        Me.combo17_12.MaxDropDownItems = 15
        Me.combo17_12.Name = "combo17_12"
        Me.combo17_12.Size = New System.Drawing.Size(300, 23)
        Me.combo17_12.TabIndex = 55
        '
        'combo17_1_11
        '
        Me.combo17_1_11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_11.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_11.FormattingEnabled = True
        Me.combo17_1_11.Location = New System.Drawing.Point(782, 520)
        Me.combo17_1_11.Name = "combo17_1_11"
        Me.combo17_1_11.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_11.TabIndex = 52
        '
        'combo17_1_10
        '
        Me.combo17_1_10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_10.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_10.FormattingEnabled = True
        Me.combo17_1_10.Location = New System.Drawing.Point(782, 477)
        Me.combo17_1_10.Name = "combo17_1_10"
        Me.combo17_1_10.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_10.TabIndex = 48
        '
        'combo17_9
        '
        Me.combo17_9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_9.DropDownWidth = 300
        Me.combo17_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_9.ForeColor = System.Drawing.Color.Black
        Me.combo17_9.FormattingEnabled = True
        Me.combo17_9.Location = New System.Drawing.Point(467, 436)
        Me.combo17_9.MaxDropDownItems = 15
        Me.combo17_9.Name = "combo17_9"
        Me.combo17_9.Size = New System.Drawing.Size(300, 23)
        Me.combo17_9.TabIndex = 43
        '
        'combo17_8
        '
        Me.combo17_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_8.DropDownWidth = 300
        Me.combo17_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_8.ForeColor = System.Drawing.Color.Black
        Me.combo17_8.FormattingEnabled = True
        Me.combo17_8.Location = New System.Drawing.Point(467, 392)
        Me.combo17_8.MaxDropDownItems = 15
        Me.combo17_8.Name = "combo17_8"
        Me.combo17_8.Size = New System.Drawing.Size(300, 23)
        Me.combo17_8.TabIndex = 38
        '
        'combo17_7
        '
        Me.combo17_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_7.DropDownWidth = 300
        Me.combo17_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_7.ForeColor = System.Drawing.Color.Black
        Me.combo17_7.FormattingEnabled = True
        Me.combo17_7.Location = New System.Drawing.Point(467, 340)
        Me.combo17_7.MaxDropDownItems = 15
        Me.combo17_7.Name = "combo17_7"
        Me.combo17_7.Size = New System.Drawing.Size(300, 23)
        Me.combo17_7.TabIndex = 33
        '
        'combo17_6
        '
        Me.combo17_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_6.DropDownWidth = 300
        Me.combo17_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_6.ForeColor = System.Drawing.Color.Black
        Me.combo17_6.FormattingEnabled = True
        Me.combo17_6.Location = New System.Drawing.Point(467, 295)
        Me.combo17_6.MaxDropDownItems = 15
        Me.combo17_6.Name = "combo17_6"
        Me.combo17_6.Size = New System.Drawing.Size(300, 23)
        Me.combo17_6.TabIndex = 28
        '
        'combo17_5
        '
        Me.combo17_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_5.DropDownWidth = 300
        Me.combo17_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_5.ForeColor = System.Drawing.Color.Black
        Me.combo17_5.FormattingEnabled = True
        Me.combo17_5.Location = New System.Drawing.Point(467, 258)
        Me.combo17_5.MaxDropDownItems = 15
        Me.combo17_5.Name = "combo17_5"
        Me.combo17_5.Size = New System.Drawing.Size(300, 23)
        Me.combo17_5.TabIndex = 23
        '
        'combo17_4
        '
        Me.combo17_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_4.DropDownWidth = 300
        Me.combo17_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_4.ForeColor = System.Drawing.Color.Black
        Me.combo17_4.FormattingEnabled = True
        Me.combo17_4.Location = New System.Drawing.Point(467, 221)
        Me.combo17_4.MaxDropDownItems = 15
        Me.combo17_4.Name = "combo17_4"
        Me.combo17_4.Size = New System.Drawing.Size(300, 23)
        Me.combo17_4.TabIndex = 18
        '
        'combo17_3
        '
        Me.combo17_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_3.DropDownWidth = 300
        Me.combo17_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_3.ForeColor = System.Drawing.Color.Black
        Me.combo17_3.FormattingEnabled = True
        Me.combo17_3.Location = New System.Drawing.Point(467, 184)
        Me.combo17_3.MaxDropDownItems = 15
        Me.combo17_3.Name = "combo17_3"
        Me.combo17_3.Size = New System.Drawing.Size(300, 23)
        Me.combo17_3.TabIndex = 13
        '
        'combo17_2
        '
        Me.combo17_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_2.DropDownWidth = 300
        Me.combo17_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_2.ForeColor = System.Drawing.Color.Black
        Me.combo17_2.FormattingEnabled = True
        Me.combo17_2.Location = New System.Drawing.Point(467, 147)
        Me.combo17_2.MaxDropDownItems = 15
        Me.combo17_2.Name = "combo17_2"
        Me.combo17_2.Size = New System.Drawing.Size(300, 23)
        Me.combo17_2.TabIndex = 8
        '
        'combo17_1
        '
        Me.combo17_1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1.DropDownWidth = 300
        Me.combo17_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1.ForeColor = System.Drawing.Color.Black
        Me.combo17_1.FormattingEnabled = True
        Me.combo17_1.Location = New System.Drawing.Point(467, 110)
        Me.combo17_1.MaxDropDownItems = 15
        Me.combo17_1.Name = "combo17_1"
        Me.combo17_1.Size = New System.Drawing.Size(300, 23)
        Me.combo17_1.TabIndex = 3
        '
        'combo17_13
        '
        Me.combo17_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_13.DropDownWidth = 300
        Me.combo17_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_13.ForeColor = System.Drawing.Color.Black
        Me.combo17_13.FormattingEnabled = True
        Me.combo17_13.Location = New System.Drawing.Point(467, 604)
        Me.combo17_13.MaxDropDownItems = 15
        Me.combo17_13.Name = "combo17_13"
        Me.combo17_13.Size = New System.Drawing.Size(300, 23)
        Me.combo17_13.TabIndex = 57
        '
        'combo17_1_13
        '
        Me.combo17_1_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_13.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_13.FormattingEnabled = True
        Me.combo17_1_13.Location = New System.Drawing.Point(782, 605)
        Me.combo17_1_13.Name = "combo17_1_13"
        Me.combo17_1_13.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_13.TabIndex = 58
        '
        'cmd17_1setNE
        '
        Me.cmd17_1setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd17_1setNE.ForeColor = System.Drawing.Color.White
        Me.cmd17_1setNE.Location = New System.Drawing.Point(797, 58)
        Me.cmd17_1setNE.Name = "cmd17_1setNE"
        Me.cmd17_1setNE.Size = New System.Drawing.Size(95, 30)
        Me.cmd17_1setNE.TabIndex = 68
        Me.cmd17_1setNE.Text = "nicht erhoben"
        Me.cmd17_1setNE.UseVisualStyleBackColor = False
        '
        'cmd17_1setE
        '
        Me.cmd17_1setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd17_1setE.ForeColor = System.Drawing.Color.White
        Me.cmd17_1setE.Location = New System.Drawing.Point(782, 58)
        Me.cmd17_1setE.Name = "cmd17_1setE"
        Me.cmd17_1setE.Size = New System.Drawing.Size(125, 572)
        Me.cmd17_1setE.TabIndex = 63
        Me.cmd17_1setE.Text = "nicht erhoben" & vbCrLf & vbCrLf & "(zum Erheben bitte klicken)"
        Me.cmd17_1setE.UseVisualStyleBackColor = False
        '
        'combo17_1_9
        '
        Me.combo17_1_9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_9.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_9.FormattingEnabled = True
        Me.combo17_1_9.Location = New System.Drawing.Point(782, 437)
        Me.combo17_1_9.Name = "combo17_1_9"
        Me.combo17_1_9.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_9.TabIndex = 44
        '
        'combo17_1_8
        '
        Me.combo17_1_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_8.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_8.FormattingEnabled = True
        Me.combo17_1_8.Location = New System.Drawing.Point(782, 393)
        Me.combo17_1_8.Name = "combo17_1_8"
        Me.combo17_1_8.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_8.TabIndex = 39
        '
        'combo17_1_7
        '
        Me.combo17_1_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_7.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_7.FormattingEnabled = True
        Me.combo17_1_7.Location = New System.Drawing.Point(782, 341)
        Me.combo17_1_7.Name = "combo17_1_7"
        Me.combo17_1_7.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_7.TabIndex = 34
        '
        'combo17_1_6
        '
        Me.combo17_1_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_6.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_6.FormattingEnabled = True
        Me.combo17_1_6.Location = New System.Drawing.Point(782, 296)
        Me.combo17_1_6.Name = "combo17_1_6"
        Me.combo17_1_6.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_6.TabIndex = 29
        '
        'combo17_1_5
        '
        Me.combo17_1_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_5.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_5.FormattingEnabled = True
        Me.combo17_1_5.Location = New System.Drawing.Point(782, 259)
        Me.combo17_1_5.Name = "combo17_1_5"
        Me.combo17_1_5.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_5.TabIndex = 24
        '
        'combo17_1_4
        '
        Me.combo17_1_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_4.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_4.FormattingEnabled = True
        Me.combo17_1_4.Location = New System.Drawing.Point(782, 222)
        Me.combo17_1_4.Name = "combo17_1_4"
        Me.combo17_1_4.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_4.TabIndex = 19
        '
        'combo17_1_3
        '
        Me.combo17_1_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_3.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_3.FormattingEnabled = True
        Me.combo17_1_3.Location = New System.Drawing.Point(782, 185)
        Me.combo17_1_3.Name = "combo17_1_3"
        Me.combo17_1_3.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_3.TabIndex = 14
        '
        'combo17_1_2
        '
        Me.combo17_1_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_2.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_2.FormattingEnabled = True
        Me.combo17_1_2.Location = New System.Drawing.Point(782, 148)
        Me.combo17_1_2.Name = "combo17_1_2"
        Me.combo17_1_2.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_2.TabIndex = 9
        '
        'combo17_1_1
        '
        Me.combo17_1_1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.combo17_1_1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo17_1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo17_1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo17_1_1.ForeColor = System.Drawing.Color.Black
        Me.combo17_1_1.FormattingEnabled = True
        Me.combo17_1_1.Location = New System.Drawing.Point(782, 111)
        Me.combo17_1_1.Name = "combo17_1_1"
        Me.combo17_1_1.Size = New System.Drawing.Size(125, 23)
        Me.combo17_1_1.TabIndex = 4
        '
        'tbSonstiges1
        '
        Me.tbSonstiges1.AcceptsReturn = True
        Me.tbSonstiges1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSonstiges1.ForeColor = System.Drawing.Color.Black
        Me.tbSonstiges1.Location = New System.Drawing.Point(10, 477)
        Me.tbSonstiges1.MaxLength = 32
        Me.tbSonstiges1.Name = "tbSonstiges1"
        Me.tbSonstiges1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.tbSonstiges1.Size = New System.Drawing.Size(144, 21)
        Me.tbSonstiges1.TabIndex = 45
        '
        'tbSonstiges2
        '
        Me.tbSonstiges2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSonstiges2.ForeColor = System.Drawing.Color.Black
        Me.tbSonstiges2.Location = New System.Drawing.Point(10, 520)
        Me.tbSonstiges2.MaxLength = 32
        Me.tbSonstiges2.Name = "tbSonstiges2"
        Me.tbSonstiges2.Size = New System.Drawing.Size(144, 21)
        Me.tbSonstiges2.TabIndex = 49
        '
        'panelSonstiges1
        '
        Me.panelSonstiges1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelSonstiges1.ForeColor = System.Drawing.Color.Black
        Me.panelSonstiges1.Location = New System.Drawing.Point(267, 476)
        Me.panelSonstiges1.Name = "panelSonstiges1"
        Me.panelSonstiges1.Size = New System.Drawing.Size(640, 27)
        Me.panelSonstiges1.TabIndex = 299
        '
        'cb16_10
        '
        Me.cb16_10.AutoSize = True
        Me.cb16_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_10.ForeColor = System.Drawing.Color.White
        Me.cb16_10.Location = New System.Drawing.Point(408, 472)
        Me.cb16_10.Name = "cb16_10"
        Me.cb16_10.Size = New System.Drawing.Size(51, 32)
        Me.cb16_10.TabIndex = 319
        Me.cb16_10.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_10.UseVisualStyleBackColor = True
        '
        'cb15_10
        '
        Me.cb15_10.AutoSize = True
        Me.cb15_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_10.ForeColor = System.Drawing.Color.White
        Me.cb15_10.Location = New System.Drawing.Point(308, 473)
        Me.cb15_10.Name = "cb15_10"
        Me.cb15_10.Size = New System.Drawing.Size(52, 32)
        Me.cb15_10.TabIndex = 310
        Me.cb15_10.Text = "nie" & vbCrLf & "kons."
        Me.cb15_10.UseVisualStyleBackColor = True
        '
        'panelSonstiges2
        '
        Me.panelSonstiges2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelSonstiges2.ForeColor = System.Drawing.Color.Black
        Me.panelSonstiges2.Location = New System.Drawing.Point(267, 515)
        Me.panelSonstiges2.Name = "panelSonstiges2"
        Me.panelSonstiges2.Size = New System.Drawing.Size(640, 28)
        Me.panelSonstiges2.TabIndex = 300
        '
        'cb16_11
        '
        Me.cb16_11.AutoSize = True
        Me.cb16_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_11.ForeColor = System.Drawing.Color.White
        Me.cb16_11.Location = New System.Drawing.Point(408, 515)
        Me.cb16_11.Name = "cb16_11"
        Me.cb16_11.Size = New System.Drawing.Size(51, 32)
        Me.cb16_11.TabIndex = 320
        Me.cb16_11.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_11.UseVisualStyleBackColor = True
        '
        'cb15_11
        '
        Me.cb15_11.AutoSize = True
        Me.cb15_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_11.ForeColor = System.Drawing.Color.White
        Me.cb15_11.Location = New System.Drawing.Point(308, 516)
        Me.cb15_11.Name = "cb15_11"
        Me.cb15_11.Size = New System.Drawing.Size(52, 32)
        Me.cb15_11.TabIndex = 311
        Me.cb15_11.Text = "nie" & vbCrLf & "kons."
        Me.cb15_11.UseVisualStyleBackColor = True
        '
        'tb15_1
        '
        Me.tb15_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_1.ForeColor = System.Drawing.Color.Black
        Me.tb15_1.Location = New System.Drawing.Point(267, 111)
        Me.tb15_1.Name = "tb15_1"
        Me.tb15_1.Size = New System.Drawing.Size(35, 21)
        Me.tb15_1.TabIndex = 1
        '
        'tb15_2
        '
        Me.tb15_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_2.ForeColor = System.Drawing.Color.Black
        Me.tb15_2.Location = New System.Drawing.Point(267, 148)
        Me.tb15_2.Name = "tb15_2"
        Me.tb15_2.Size = New System.Drawing.Size(35, 21)
        Me.tb15_2.TabIndex = 6
        '
        'tb15_3
        '
        Me.tb15_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_3.ForeColor = System.Drawing.Color.Black
        Me.tb15_3.Location = New System.Drawing.Point(267, 185)
        Me.tb15_3.Name = "tb15_3"
        Me.tb15_3.Size = New System.Drawing.Size(35, 21)
        Me.tb15_3.TabIndex = 11
        '
        'tb15_4
        '
        Me.tb15_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_4.ForeColor = System.Drawing.Color.Black
        Me.tb15_4.Location = New System.Drawing.Point(267, 222)
        Me.tb15_4.Name = "tb15_4"
        Me.tb15_4.Size = New System.Drawing.Size(35, 21)
        Me.tb15_4.TabIndex = 16
        '
        'tb15_5
        '
        Me.tb15_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_5.ForeColor = System.Drawing.Color.Black
        Me.tb15_5.Location = New System.Drawing.Point(267, 259)
        Me.tb15_5.Name = "tb15_5"
        Me.tb15_5.Size = New System.Drawing.Size(35, 21)
        Me.tb15_5.TabIndex = 21
        '
        'tb15_6
        '
        Me.tb15_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_6.ForeColor = System.Drawing.Color.Black
        Me.tb15_6.Location = New System.Drawing.Point(267, 296)
        Me.tb15_6.Name = "tb15_6"
        Me.tb15_6.Size = New System.Drawing.Size(35, 21)
        Me.tb15_6.TabIndex = 26
        '
        'tb15_7
        '
        Me.tb15_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_7.ForeColor = System.Drawing.Color.Black
        Me.tb15_7.Location = New System.Drawing.Point(267, 341)
        Me.tb15_7.Name = "tb15_7"
        Me.tb15_7.Size = New System.Drawing.Size(35, 21)
        Me.tb15_7.TabIndex = 31
        '
        'tb15_8
        '
        Me.tb15_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_8.ForeColor = System.Drawing.Color.Black
        Me.tb15_8.Location = New System.Drawing.Point(267, 393)
        Me.tb15_8.Name = "tb15_8"
        Me.tb15_8.Size = New System.Drawing.Size(35, 21)
        Me.tb15_8.TabIndex = 36
        '
        'tb15_9
        '
        Me.tb15_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_9.ForeColor = System.Drawing.Color.Black
        Me.tb15_9.Location = New System.Drawing.Point(267, 437)
        Me.tb15_9.Name = "tb15_9"
        Me.tb15_9.Size = New System.Drawing.Size(35, 21)
        Me.tb15_9.TabIndex = 41
        '
        'tb15_10
        '
        Me.tb15_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_10.ForeColor = System.Drawing.Color.Black
        Me.tb15_10.Location = New System.Drawing.Point(267, 477)
        Me.tb15_10.Name = "tb15_10"
        Me.tb15_10.Size = New System.Drawing.Size(35, 21)
        Me.tb15_10.TabIndex = 46
        '
        'tb15_11
        '
        Me.tb15_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_11.ForeColor = System.Drawing.Color.Black
        Me.tb15_11.Location = New System.Drawing.Point(267, 520)
        Me.tb15_11.Name = "tb15_11"
        Me.tb15_11.Size = New System.Drawing.Size(35, 21)
        Me.tb15_11.TabIndex = 50
        '
        'tb16_11
        '
        Me.tb16_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_11.ForeColor = System.Drawing.Color.Black
        Me.tb16_11.Location = New System.Drawing.Point(368, 519)
        Me.tb16_11.Name = "tb16_11"
        Me.tb16_11.Size = New System.Drawing.Size(35, 21)
        Me.tb16_11.TabIndex = 51
        '
        'tb16_10
        '
        Me.tb16_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_10.ForeColor = System.Drawing.Color.Black
        Me.tb16_10.Location = New System.Drawing.Point(368, 476)
        Me.tb16_10.Name = "tb16_10"
        Me.tb16_10.Size = New System.Drawing.Size(35, 21)
        Me.tb16_10.TabIndex = 47
        '
        'tb16_9
        '
        Me.tb16_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_9.ForeColor = System.Drawing.Color.Black
        Me.tb16_9.Location = New System.Drawing.Point(368, 436)
        Me.tb16_9.Name = "tb16_9"
        Me.tb16_9.Size = New System.Drawing.Size(35, 21)
        Me.tb16_9.TabIndex = 42
        '
        'tb16_8
        '
        Me.tb16_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_8.ForeColor = System.Drawing.Color.Black
        Me.tb16_8.Location = New System.Drawing.Point(368, 392)
        Me.tb16_8.Name = "tb16_8"
        Me.tb16_8.Size = New System.Drawing.Size(35, 21)
        Me.tb16_8.TabIndex = 37
        '
        'tb16_7
        '
        Me.tb16_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_7.ForeColor = System.Drawing.Color.Black
        Me.tb16_7.Location = New System.Drawing.Point(368, 340)
        Me.tb16_7.Name = "tb16_7"
        Me.tb16_7.Size = New System.Drawing.Size(35, 21)
        Me.tb16_7.TabIndex = 32
        '
        'tb16_6
        '
        Me.tb16_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_6.ForeColor = System.Drawing.Color.Black
        Me.tb16_6.Location = New System.Drawing.Point(368, 295)
        Me.tb16_6.Name = "tb16_6"
        Me.tb16_6.Size = New System.Drawing.Size(35, 21)
        Me.tb16_6.TabIndex = 27
        '
        'tb16_5
        '
        Me.tb16_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_5.ForeColor = System.Drawing.Color.Black
        Me.tb16_5.Location = New System.Drawing.Point(368, 258)
        Me.tb16_5.Name = "tb16_5"
        Me.tb16_5.Size = New System.Drawing.Size(35, 21)
        Me.tb16_5.TabIndex = 22
        '
        'tb16_4
        '
        Me.tb16_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_4.ForeColor = System.Drawing.Color.Black
        Me.tb16_4.Location = New System.Drawing.Point(368, 221)
        Me.tb16_4.Name = "tb16_4"
        Me.tb16_4.Size = New System.Drawing.Size(35, 21)
        Me.tb16_4.TabIndex = 17
        '
        'tb16_3
        '
        Me.tb16_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_3.ForeColor = System.Drawing.Color.Black
        Me.tb16_3.Location = New System.Drawing.Point(368, 184)
        Me.tb16_3.Name = "tb16_3"
        Me.tb16_3.Size = New System.Drawing.Size(35, 21)
        Me.tb16_3.TabIndex = 12
        '
        'tb16_2
        '
        Me.tb16_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_2.ForeColor = System.Drawing.Color.Black
        Me.tb16_2.Location = New System.Drawing.Point(368, 147)
        Me.tb16_2.Name = "tb16_2"
        Me.tb16_2.Size = New System.Drawing.Size(35, 21)
        Me.tb16_2.TabIndex = 7
        '
        'tb16_1
        '
        Me.tb16_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_1.ForeColor = System.Drawing.Color.Black
        Me.tb16_1.Location = New System.Drawing.Point(368, 110)
        Me.tb16_1.Name = "tb16_1"
        Me.tb16_1.Size = New System.Drawing.Size(35, 21)
        Me.tb16_1.TabIndex = 2
        '
        'tb16_12
        '
        Me.tb16_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_12.ForeColor = System.Drawing.Color.Black
        Me.tb16_12.Location = New System.Drawing.Point(368, 559)
        Me.tb16_12.Name = "tb16_12"
        Me.tb16_12.Size = New System.Drawing.Size(35, 21)
        Me.tb16_12.TabIndex = 54
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.Label21.Location = New System.Drawing.Point(931, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 24)
        Me.Label21.TabIndex = 369
        Me.Label21.Text = "Konsum"
        '
        'lblNameKlient
        '
        Me.lblNameKlient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameKlient.ForeColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.lblNameKlient.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNameKlient.Location = New System.Drawing.Point(12, 12)
        Me.lblNameKlient.Name = "lblNameKlient"
        Me.lblNameKlient.Size = New System.Drawing.Size(763, 20)
        Me.lblNameKlient.TabIndex = 370
        Me.lblNameKlient.Text = "lblNameKlient"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(0, 30, 30)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmd16setE)
        Me.Panel1.Controls.Add(Me.cmd17_1setE)
        Me.Panel1.Controls.Add(Me.cmd17setE)
        Me.Panel1.Controls.Add(Me.cmd15setE)
        Me.Panel1.Controls.Add(Me.panelSonstiges1)
        Me.Panel1.Controls.Add(Me.cb16_10)
        Me.Panel1.Controls.Add(Me.cb15_10)
        Me.Panel1.Controls.Add(Me.panelSonstiges2)
        Me.Panel1.Controls.Add(Me.cb16_11)
        Me.Panel1.Controls.Add(Me.cb15_11)
        Me.Panel1.Controls.Add(Me.cb16_12)
        Me.Panel1.Controls.Add(Me.cb16_9)
        Me.Panel1.Controls.Add(Me.cb16_8)
        Me.Panel1.Controls.Add(Me.cb16_7)
        Me.Panel1.Controls.Add(Me.cb16_6)
        Me.Panel1.Controls.Add(Me.cb16_5)
        Me.Panel1.Controls.Add(Me.cb16_4)
        Me.Panel1.Controls.Add(Me.cb16_3)
        Me.Panel1.Controls.Add(Me.cb16_2)
        Me.Panel1.Controls.Add(Me.cb16_1)
        Me.Panel1.Controls.Add(Me.cb15_9)
        Me.Panel1.Controls.Add(Me.cb15_8)
        Me.Panel1.Controls.Add(Me.cb15_7)
        Me.Panel1.Controls.Add(Me.cb15_6)
        Me.Panel1.Controls.Add(Me.cb15_5)
        Me.Panel1.Controls.Add(Me.cb15_4)
        Me.Panel1.Controls.Add(Me.cb15_3)
        Me.Panel1.Controls.Add(Me.cb15_2)
        Me.Panel1.Controls.Add(Me.cb15_1)
        Me.Panel1.Controls.Add(Me.cmd14setE)
        Me.Panel1.Controls.Add(Me.tb16_12)
        Me.Panel1.Controls.Add(Me.tb16_11)
        Me.Panel1.Controls.Add(Me.tb16_10)
        Me.Panel1.Controls.Add(Me.tb16_9)
        Me.Panel1.Controls.Add(Me.tb16_8)
        Me.Panel1.Controls.Add(Me.tb16_7)
        Me.Panel1.Controls.Add(Me.tb16_6)
        Me.Panel1.Controls.Add(Me.tb16_5)
        Me.Panel1.Controls.Add(Me.tb16_4)
        Me.Panel1.Controls.Add(Me.tb16_3)
        Me.Panel1.Controls.Add(Me.tb16_2)
        Me.Panel1.Controls.Add(Me.tb16_1)
        Me.Panel1.Controls.Add(Me.tb15_11)
        Me.Panel1.Controls.Add(Me.tb15_10)
        Me.Panel1.Controls.Add(Me.tb15_9)
        Me.Panel1.Controls.Add(Me.tb15_8)
        Me.Panel1.Controls.Add(Me.tb15_7)
        Me.Panel1.Controls.Add(Me.tb15_6)
        Me.Panel1.Controls.Add(Me.tb15_5)
        Me.Panel1.Controls.Add(Me.tb15_4)
        Me.Panel1.Controls.Add(Me.tb15_3)
        Me.Panel1.Controls.Add(Me.tb15_2)
        Me.Panel1.Controls.Add(Me.tb15_1)
        Me.Panel1.Controls.Add(Me.tbSonstiges2)
        Me.Panel1.Controls.Add(Me.tbSonstiges1)
        Me.Panel1.Controls.Add(Me.combo17_1_13)
        Me.Panel1.Controls.Add(Me.cmd17_1setNE)
        Me.Panel1.Controls.Add(Me.combo17_1_9)
        Me.Panel1.Controls.Add(Me.combo17_1_8)
        Me.Panel1.Controls.Add(Me.combo17_1_7)
        Me.Panel1.Controls.Add(Me.combo17_1_6)
        Me.Panel1.Controls.Add(Me.combo17_1_5)
        Me.Panel1.Controls.Add(Me.combo17_1_4)
        Me.Panel1.Controls.Add(Me.combo17_1_3)
        Me.Panel1.Controls.Add(Me.combo17_1_2)
        Me.Panel1.Controls.Add(Me.combo17_1_1)
        Me.Panel1.Controls.Add(Me.combo17_13)
        Me.Panel1.Controls.Add(Me.cmd17setNE)
        Me.Panel1.Controls.Add(Me.combo17_12)
        Me.Panel1.Controls.Add(Me.combo17_1_11)
        Me.Panel1.Controls.Add(Me.combo17_1_10)
        Me.Panel1.Controls.Add(Me.combo17_9)
        Me.Panel1.Controls.Add(Me.combo17_8)
        Me.Panel1.Controls.Add(Me.combo17_7)
        Me.Panel1.Controls.Add(Me.combo17_6)
        Me.Panel1.Controls.Add(Me.combo17_5)
        Me.Panel1.Controls.Add(Me.combo17_4)
        Me.Panel1.Controls.Add(Me.combo17_3)
        Me.Panel1.Controls.Add(Me.combo17_2)
        Me.Panel1.Controls.Add(Me.combo17_1)
        Me.Panel1.Controls.Add(Me.cmd16setNE)
        Me.Panel1.Controls.Add(Me.cmd15setNE)
        Me.Panel1.Controls.Add(Me.cmd14setNE)
        Me.Panel1.Controls.Add(Me.cb14_13)
        Me.Panel1.Controls.Add(Me.cb14_12)
        Me.Panel1.Controls.Add(Me.cb14_9)
        Me.Panel1.Controls.Add(Me.cb14_8)
        Me.Panel1.Controls.Add(Me.cb14_7)
        Me.Panel1.Controls.Add(Me.cb14_6)
        Me.Panel1.Controls.Add(Me.cb14_5)
        Me.Panel1.Controls.Add(Me.cb14_4)
        Me.Panel1.Controls.Add(Me.cb14_3)
        Me.Panel1.Controls.Add(Me.cb14_2)
        Me.Panel1.Controls.Add(Me.cb14_1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(12, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(918, 646)
        Me.Panel1.TabIndex = 371
        '
        'cb16_12
        '
        Me.cb16_12.AutoSize = True
        Me.cb16_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_12.ForeColor = System.Drawing.Color.White
        Me.cb16_12.Location = New System.Drawing.Point(409, 555)
        Me.cb16_12.Name = "cb16_12"
        Me.cb16_12.Size = New System.Drawing.Size(51, 32)
        Me.cb16_12.TabIndex = 321
        Me.cb16_12.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_12.UseVisualStyleBackColor = True
        '
        'cb16_9
        '
        Me.cb16_9.AutoSize = True
        Me.cb16_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_9.ForeColor = System.Drawing.Color.White
        Me.cb16_9.Location = New System.Drawing.Point(408, 431)
        Me.cb16_9.Name = "cb16_9"
        Me.cb16_9.Size = New System.Drawing.Size(51, 32)
        Me.cb16_9.TabIndex = 318
        Me.cb16_9.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_9.UseVisualStyleBackColor = True
        '
        'cb16_8
        '
        Me.cb16_8.AutoSize = True
        Me.cb16_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_8.ForeColor = System.Drawing.Color.White
        Me.cb16_8.Location = New System.Drawing.Point(408, 387)
        Me.cb16_8.Name = "cb16_8"
        Me.cb16_8.Size = New System.Drawing.Size(51, 32)
        Me.cb16_8.TabIndex = 317
        Me.cb16_8.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_8.UseVisualStyleBackColor = True
        '
        'cb16_7
        '
        Me.cb16_7.AutoSize = True
        Me.cb16_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_7.ForeColor = System.Drawing.Color.White
        Me.cb16_7.Location = New System.Drawing.Point(408, 336)
        Me.cb16_7.Name = "cb16_7"
        Me.cb16_7.Size = New System.Drawing.Size(51, 32)
        Me.cb16_7.TabIndex = 316
        Me.cb16_7.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_7.UseVisualStyleBackColor = True
        '
        'cb16_6
        '
        Me.cb16_6.AutoSize = True
        Me.cb16_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_6.ForeColor = System.Drawing.Color.White
        Me.cb16_6.Location = New System.Drawing.Point(408, 290)
        Me.cb16_6.Name = "cb16_6"
        Me.cb16_6.Size = New System.Drawing.Size(51, 32)
        Me.cb16_6.TabIndex = 315
        Me.cb16_6.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_6.UseVisualStyleBackColor = True
        '
        'cb16_5
        '
        Me.cb16_5.AutoSize = True
        Me.cb16_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_5.ForeColor = System.Drawing.Color.White
        Me.cb16_5.Location = New System.Drawing.Point(409, 253)
        Me.cb16_5.Name = "cb16_5"
        Me.cb16_5.Size = New System.Drawing.Size(51, 32)
        Me.cb16_5.TabIndex = 314
        Me.cb16_5.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_5.UseVisualStyleBackColor = True
        '
        'cb16_4
        '
        Me.cb16_4.AutoSize = True
        Me.cb16_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_4.ForeColor = System.Drawing.Color.White
        Me.cb16_4.Location = New System.Drawing.Point(409, 217)
        Me.cb16_4.Name = "cb16_4"
        Me.cb16_4.Size = New System.Drawing.Size(51, 32)
        Me.cb16_4.TabIndex = 313
        Me.cb16_4.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_4.UseVisualStyleBackColor = True
        '
        'cb16_3
        '
        Me.cb16_3.AutoSize = True
        Me.cb16_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_3.ForeColor = System.Drawing.Color.White
        Me.cb16_3.Location = New System.Drawing.Point(409, 179)
        Me.cb16_3.Name = "cb16_3"
        Me.cb16_3.Size = New System.Drawing.Size(51, 32)
        Me.cb16_3.TabIndex = 312
        Me.cb16_3.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_3.UseVisualStyleBackColor = True
        '
        'cb16_2
        '
        Me.cb16_2.AutoSize = True
        Me.cb16_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_2.ForeColor = System.Drawing.Color.White
        Me.cb16_2.Location = New System.Drawing.Point(409, 142)
        Me.cb16_2.Name = "cb16_2"
        Me.cb16_2.Size = New System.Drawing.Size(51, 32)
        Me.cb16_2.TabIndex = 311
        Me.cb16_2.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_2.UseVisualStyleBackColor = True
        '
        'cb16_1
        '
        Me.cb16_1.AutoSize = True
        Me.cb16_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_1.ForeColor = System.Drawing.Color.White
        Me.cb16_1.Location = New System.Drawing.Point(409, 105)
        Me.cb16_1.Name = "cb16_1"
        Me.cb16_1.Size = New System.Drawing.Size(51, 32)
        Me.cb16_1.TabIndex = 310
        Me.cb16_1.Text = "keine" & vbCrLf & "Stör."
        Me.cb16_1.UseVisualStyleBackColor = True
        '
        'cb15_9
        '
        Me.cb15_9.AutoSize = True
        Me.cb15_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_9.ForeColor = System.Drawing.Color.White
        Me.cb15_9.Location = New System.Drawing.Point(308, 432)
        Me.cb15_9.Name = "cb15_9"
        Me.cb15_9.Size = New System.Drawing.Size(52, 32)
        Me.cb15_9.TabIndex = 309
        Me.cb15_9.Text = "nie" & vbCrLf & "kons."
        Me.cb15_9.UseVisualStyleBackColor = True
        '
        'cb15_8
        '
        Me.cb15_8.AutoSize = True
        Me.cb15_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_8.ForeColor = System.Drawing.Color.White
        Me.cb15_8.Location = New System.Drawing.Point(308, 388)
        Me.cb15_8.Name = "cb15_8"
        Me.cb15_8.Size = New System.Drawing.Size(52, 32)
        Me.cb15_8.TabIndex = 308
        Me.cb15_8.Text = "nie" & vbCrLf & "kons."
        Me.cb15_8.UseVisualStyleBackColor = True
        '
        'cb15_7
        '
        Me.cb15_7.AutoSize = True
        Me.cb15_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_7.ForeColor = System.Drawing.Color.White
        Me.cb15_7.Location = New System.Drawing.Point(308, 337)
        Me.cb15_7.Name = "cb15_7"
        Me.cb15_7.Size = New System.Drawing.Size(52, 32)
        Me.cb15_7.TabIndex = 307
        Me.cb15_7.Text = "nie" & vbCrLf & "kons."
        Me.cb15_7.UseVisualStyleBackColor = True
        '
        'cb15_6
        '
        Me.cb15_6.AutoSize = True
        Me.cb15_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_6.ForeColor = System.Drawing.Color.White
        Me.cb15_6.Location = New System.Drawing.Point(308, 291)
        Me.cb15_6.Name = "cb15_6"
        Me.cb15_6.Size = New System.Drawing.Size(52, 32)
        Me.cb15_6.TabIndex = 306
        Me.cb15_6.Text = "nie" & vbCrLf & "kons."
        Me.cb15_6.UseVisualStyleBackColor = True
        '
        'cb15_5
        '
        Me.cb15_5.AutoSize = True
        Me.cb15_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_5.ForeColor = System.Drawing.Color.White
        Me.cb15_5.Location = New System.Drawing.Point(308, 254)
        Me.cb15_5.Name = "cb15_5"
        Me.cb15_5.Size = New System.Drawing.Size(52, 32)
        Me.cb15_5.TabIndex = 305
        Me.cb15_5.Text = "nie" & vbCrLf & "kons."
        Me.cb15_5.UseVisualStyleBackColor = True
        '
        'cb15_4
        '
        Me.cb15_4.AutoSize = True
        Me.cb15_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_4.ForeColor = System.Drawing.Color.White
        Me.cb15_4.Location = New System.Drawing.Point(309, 218)
        Me.cb15_4.Name = "cb15_4"
        Me.cb15_4.Size = New System.Drawing.Size(52, 32)
        Me.cb15_4.TabIndex = 304
        Me.cb15_4.Text = "nie" & vbCrLf & "kons."
        Me.cb15_4.UseVisualStyleBackColor = True
        '
        'cb15_3
        '
        Me.cb15_3.AutoSize = True
        Me.cb15_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_3.ForeColor = System.Drawing.Color.White
        Me.cb15_3.Location = New System.Drawing.Point(309, 180)
        Me.cb15_3.Name = "cb15_3"
        Me.cb15_3.Size = New System.Drawing.Size(52, 32)
        Me.cb15_3.TabIndex = 303
        Me.cb15_3.Text = "nie" & vbCrLf & "kons."
        Me.cb15_3.UseVisualStyleBackColor = True
        '
        'cb15_2
        '
        Me.cb15_2.AutoSize = True
        Me.cb15_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_2.ForeColor = System.Drawing.Color.White
        Me.cb15_2.Location = New System.Drawing.Point(309, 143)
        Me.cb15_2.Name = "cb15_2"
        Me.cb15_2.Size = New System.Drawing.Size(52, 32)
        Me.cb15_2.TabIndex = 302
        Me.cb15_2.Text = "nie" & vbCrLf & "kons."
        Me.cb15_2.UseVisualStyleBackColor = True
        '
        'cb15_1
        '
        Me.cb15_1.AutoSize = True
        Me.cb15_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_1.ForeColor = System.Drawing.Color.White
        Me.cb15_1.Location = New System.Drawing.Point(309, 106)
        Me.cb15_1.Name = "cb15_1"
        Me.cb15_1.Size = New System.Drawing.Size(52, 32)
        Me.cb15_1.TabIndex = 301
        Me.cb15_1.Text = "nie" & vbCrLf & "kons."
        Me.cb15_1.UseVisualStyleBackColor = True
        '
        'frmHauptdrogen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(0, 50, 50)
        Me.ClientSize = New System.Drawing.Size(1018, 743)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblNameKlient)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdExit)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmHauptdrogen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmHauptdrogen"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
