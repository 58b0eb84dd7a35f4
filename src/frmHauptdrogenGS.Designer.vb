<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHauptdrogenGS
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
        Me.cmd14_1setE = New System.Windows.Forms.Button
        Me.cmd14_1setNE = New System.Windows.Forms.Button
        Me.cb14_1_1 = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cb14_1_2 = New System.Windows.Forms.CheckBox
        Me.cb14_1_3 = New System.Windows.Forms.CheckBox
        Me.cb14_1_4 = New System.Windows.Forms.CheckBox
        Me.cb14_1_5 = New System.Windows.Forms.CheckBox
        Me.cb14_1_6 = New System.Windows.Forms.CheckBox
        Me.cb14_1_7 = New System.Windows.Forms.CheckBox
        Me.cb14_1_8 = New System.Windows.Forms.CheckBox
        Me.cb14_1_9 = New System.Windows.Forms.CheckBox
        Me.cmd15_1setNE = New System.Windows.Forms.Button
        Me.cmd15_1setE = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmd16_1setNE = New System.Windows.Forms.Button
        Me.cmd16_1setE = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.tb15_1_9 = New System.Windows.Forms.TextBox
        Me.tb15_1_8 = New System.Windows.Forms.TextBox
        Me.tb15_1_7 = New System.Windows.Forms.TextBox
        Me.tb15_1_6 = New System.Windows.Forms.TextBox
        Me.tb15_1_5 = New System.Windows.Forms.TextBox
        Me.tb15_1_4 = New System.Windows.Forms.TextBox
        Me.tb15_1_3 = New System.Windows.Forms.TextBox
        Me.tb15_1_2 = New System.Windows.Forms.TextBox
        Me.tb15_1_1 = New System.Windows.Forms.TextBox
        Me.tb16_1_9 = New System.Windows.Forms.TextBox
        Me.tb16_1_8 = New System.Windows.Forms.TextBox
        Me.tb16_1_7 = New System.Windows.Forms.TextBox
        Me.tb16_1_6 = New System.Windows.Forms.TextBox
        Me.tb16_1_5 = New System.Windows.Forms.TextBox
        Me.tb16_1_4 = New System.Windows.Forms.TextBox
        Me.tb16_1_3 = New System.Windows.Forms.TextBox
        Me.tb16_1_2 = New System.Windows.Forms.TextBox
        Me.tb16_1_1 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblNameKlient = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cb16_1_9 = New System.Windows.Forms.CheckBox
        Me.cb16_1_8 = New System.Windows.Forms.CheckBox
        Me.cb16_1_7 = New System.Windows.Forms.CheckBox
        Me.cb16_1_6 = New System.Windows.Forms.CheckBox
        Me.cb16_1_5 = New System.Windows.Forms.CheckBox
        Me.cb16_1_4 = New System.Windows.Forms.CheckBox
        Me.cb16_1_3 = New System.Windows.Forms.CheckBox
        Me.cb16_1_2 = New System.Windows.Forms.CheckBox
        Me.cb16_1_1 = New System.Windows.Forms.CheckBox
        Me.cb15_1_9 = New System.Windows.Forms.CheckBox
        Me.cb15_1_8 = New System.Windows.Forms.CheckBox
        Me.cb15_1_7 = New System.Windows.Forms.CheckBox
        Me.cb15_1_6 = New System.Windows.Forms.CheckBox
        Me.cb15_1_5 = New System.Windows.Forms.CheckBox
        Me.cb15_1_4 = New System.Windows.Forms.CheckBox
        Me.cb15_1_3 = New System.Windows.Forms.CheckBox
        Me.cb15_1_2 = New System.Windows.Forms.CheckBox
        Me.cb15_1_1 = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd14_1setE
        '
        Me.cmd14_1setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd14_1setE.ForeColor = System.Drawing.Color.White
        Me.cmd14_1setE.Location = New System.Drawing.Point(186, 53)
        Me.cmd14_1setE.Name = "cmd14_1setE"
        Me.cmd14_1setE.Size = New System.Drawing.Size(93, 491)
        Me.cmd14_1setE.TabIndex = 244
        Me.cmd14_1setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd14_1setE.UseVisualStyleBackColor = False
        '
        'cmd14_1setNE
        '
        Me.cmd14_1setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd14_1setNE.ForeColor = System.Drawing.Color.White
        Me.cmd14_1setNE.Location = New System.Drawing.Point(186, 53)
        Me.cmd14_1setNE.Name = "cmd14_1setNE"
        Me.cmd14_1setNE.Size = New System.Drawing.Size(93, 30)
        Me.cmd14_1setNE.TabIndex = 27
        Me.cmd14_1setNE.Text = "nicht erhoben"
        Me.cmd14_1setNE.UseVisualStyleBackColor = False
        '
        'cb14_1_1
        '
        Me.cb14_1_1.AutoSize = True
        Me.cb14_1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_1_1.ForeColor = System.Drawing.Color.White
        Me.cb14_1_1.Location = New System.Drawing.Point(214, 110)
        Me.cb14_1_1.Name = "cb14_1_1"
        Me.cb14_1_1.Size = New System.Drawing.Size(36, 19)
        Me.cb14_1_1.TabIndex = 0
        Me.cb14_1_1.Text = "ja"
        Me.cb14_1_1.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(49, 103)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(119, 30)
        Me.Label24.TabIndex = 241
        Me.Label24.Text = "Geldspielautomaten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Spielhallen etc."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(200, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 30)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Probleme /" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drogen"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 15)
        Me.Label1.TabIndex = 245
        Me.Label1.Text = "Kleines Spiel der Spielbank"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(123, 263)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 15)
        Me.Label2.TabIndex = 247
        Me.Label2.Text = "Wetten"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 208)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 15)
        Me.Label3.TabIndex = 246
        Me.Label3.Text = "Großes Spiel der Spielbank"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(67, 460)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 30)
        Me.Label4.TabIndex = 251
        Me.Label4.Text = "PC Spiele /" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PC Online Spiele"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(7, 408)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(161, 30)
        Me.Label5.TabIndex = 250
        Me.Label5.Text = "Anderes Online-Glücksspiel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Pokern, Roulette etc.)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(89, 366)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 15)
        Me.Label6.TabIndex = 249
        Me.Label6.Text = "Onlinewetten"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(72, 313)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 15)
        Me.Label7.TabIndex = 248
        Me.Label7.Text = "Lotterieprodukte"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(120, 523)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 15)
        Me.Label9.TabIndex = 252
        Me.Label9.Text = "Internet"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cb14_1_2
        '
        Me.cb14_1_2.AutoSize = True
        Me.cb14_1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_1_2.ForeColor = System.Drawing.Color.White
        Me.cb14_1_2.Location = New System.Drawing.Point(214, 158)
        Me.cb14_1_2.Name = "cb14_1_2"
        Me.cb14_1_2.Size = New System.Drawing.Size(36, 19)
        Me.cb14_1_2.TabIndex = 3
        Me.cb14_1_2.Text = "ja"
        Me.cb14_1_2.UseVisualStyleBackColor = True
        '
        'cb14_1_3
        '
        Me.cb14_1_3.AutoSize = True
        Me.cb14_1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_1_3.ForeColor = System.Drawing.Color.White
        Me.cb14_1_3.Location = New System.Drawing.Point(214, 207)
        Me.cb14_1_3.Name = "cb14_1_3"
        Me.cb14_1_3.Size = New System.Drawing.Size(36, 19)
        Me.cb14_1_3.TabIndex = 6
        Me.cb14_1_3.Text = "ja"
        Me.cb14_1_3.UseVisualStyleBackColor = True
        '
        'cb14_1_4
        '
        Me.cb14_1_4.AutoSize = True
        Me.cb14_1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_1_4.ForeColor = System.Drawing.Color.White
        Me.cb14_1_4.Location = New System.Drawing.Point(214, 260)
        Me.cb14_1_4.Name = "cb14_1_4"
        Me.cb14_1_4.Size = New System.Drawing.Size(36, 19)
        Me.cb14_1_4.TabIndex = 9
        Me.cb14_1_4.Text = "ja"
        Me.cb14_1_4.UseVisualStyleBackColor = True
        '
        'cb14_1_5
        '
        Me.cb14_1_5.AutoSize = True
        Me.cb14_1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_1_5.ForeColor = System.Drawing.Color.White
        Me.cb14_1_5.Location = New System.Drawing.Point(214, 312)
        Me.cb14_1_5.Name = "cb14_1_5"
        Me.cb14_1_5.Size = New System.Drawing.Size(36, 19)
        Me.cb14_1_5.TabIndex = 12
        Me.cb14_1_5.Text = "ja"
        Me.cb14_1_5.UseVisualStyleBackColor = True
        '
        'cb14_1_6
        '
        Me.cb14_1_6.AutoSize = True
        Me.cb14_1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_1_6.ForeColor = System.Drawing.Color.White
        Me.cb14_1_6.Location = New System.Drawing.Point(214, 365)
        Me.cb14_1_6.Name = "cb14_1_6"
        Me.cb14_1_6.Size = New System.Drawing.Size(36, 19)
        Me.cb14_1_6.TabIndex = 15
        Me.cb14_1_6.Text = "ja"
        Me.cb14_1_6.UseVisualStyleBackColor = True
        '
        'cb14_1_7
        '
        Me.cb14_1_7.AutoSize = True
        Me.cb14_1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_1_7.ForeColor = System.Drawing.Color.White
        Me.cb14_1_7.Location = New System.Drawing.Point(214, 415)
        Me.cb14_1_7.Name = "cb14_1_7"
        Me.cb14_1_7.Size = New System.Drawing.Size(36, 19)
        Me.cb14_1_7.TabIndex = 18
        Me.cb14_1_7.Text = "ja"
        Me.cb14_1_7.UseVisualStyleBackColor = True
        '
        'cb14_1_8
        '
        Me.cb14_1_8.AutoSize = True
        Me.cb14_1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_1_8.ForeColor = System.Drawing.Color.White
        Me.cb14_1_8.Location = New System.Drawing.Point(214, 467)
        Me.cb14_1_8.Name = "cb14_1_8"
        Me.cb14_1_8.Size = New System.Drawing.Size(36, 19)
        Me.cb14_1_8.TabIndex = 21
        Me.cb14_1_8.Text = "ja"
        Me.cb14_1_8.UseVisualStyleBackColor = True
        '
        'cb14_1_9
        '
        Me.cb14_1_9.AutoSize = True
        Me.cb14_1_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb14_1_9.ForeColor = System.Drawing.Color.White
        Me.cb14_1_9.Location = New System.Drawing.Point(214, 522)
        Me.cb14_1_9.Name = "cb14_1_9"
        Me.cb14_1_9.Size = New System.Drawing.Size(36, 19)
        Me.cb14_1_9.TabIndex = 24
        Me.cb14_1_9.Text = "ja"
        Me.cb14_1_9.UseVisualStyleBackColor = True
        '
        'cmd15_1setNE
        '
        Me.cmd15_1setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd15_1setNE.ForeColor = System.Drawing.Color.White
        Me.cmd15_1setNE.Location = New System.Drawing.Point(303, 53)
        Me.cmd15_1setNE.Name = "cmd15_1setNE"
        Me.cmd15_1setNE.Size = New System.Drawing.Size(93, 30)
        Me.cmd15_1setNE.TabIndex = 28
        Me.cmd15_1setNE.Text = "nicht erhoben"
        Me.cmd15_1setNE.UseVisualStyleBackColor = False
        '
        'cmd15_1setE
        '
        Me.cmd15_1setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd15_1setE.ForeColor = System.Drawing.Color.White
        Me.cmd15_1setE.Location = New System.Drawing.Point(303, 53)
        Me.cmd15_1setE.Name = "cmd15_1setE"
        Me.cmd15_1setE.Size = New System.Drawing.Size(112, 497)
        Me.cmd15_1setE.TabIndex = 278
        Me.cmd15_1setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd15_1setE.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(322, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 30)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Alter bei" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Erstkonsum"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd16_1setNE
        '
        Me.cmd16_1setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd16_1setNE.ForeColor = System.Drawing.Color.White
        Me.cmd16_1setNE.Location = New System.Drawing.Point(445, 54)
        Me.cmd16_1setNE.Name = "cmd16_1setNE"
        Me.cmd16_1setNE.Size = New System.Drawing.Size(93, 30)
        Me.cmd16_1setNE.TabIndex = 29
        Me.cmd16_1setNE.Text = "nicht erhoben"
        Me.cmd16_1setNE.UseVisualStyleBackColor = False
        '
        'cmd16_1setE
        '
        Me.cmd16_1setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd16_1setE.ForeColor = System.Drawing.Color.White
        Me.cmd16_1setE.Location = New System.Drawing.Point(445, 54)
        Me.cmd16_1setE.Name = "cmd16_1setE"
        Me.cmd16_1setE.Size = New System.Drawing.Size(111, 496)
        Me.cmd16_1setE.TabIndex = 290
        Me.cmd16_1setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd16_1setE.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(453, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 30)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Alter bei" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Störungsbeginn"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(608, 572)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 34
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(608, 531)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 33
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'tb15_1_9
        '
        Me.tb15_1_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_1_9.ForeColor = System.Drawing.Color.Black
        Me.tb15_1_9.Location = New System.Drawing.Point(303, 522)
        Me.tb15_1_9.Name = "tb15_1_9"
        Me.tb15_1_9.Size = New System.Drawing.Size(54, 21)
        Me.tb15_1_9.TabIndex = 25
        '
        'tb15_1_8
        '
        Me.tb15_1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_1_8.ForeColor = System.Drawing.Color.Black
        Me.tb15_1_8.Location = New System.Drawing.Point(303, 465)
        Me.tb15_1_8.Name = "tb15_1_8"
        Me.tb15_1_8.Size = New System.Drawing.Size(54, 21)
        Me.tb15_1_8.TabIndex = 22
        '
        'tb15_1_7
        '
        Me.tb15_1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_1_7.ForeColor = System.Drawing.Color.Black
        Me.tb15_1_7.Location = New System.Drawing.Point(303, 413)
        Me.tb15_1_7.Name = "tb15_1_7"
        Me.tb15_1_7.Size = New System.Drawing.Size(54, 21)
        Me.tb15_1_7.TabIndex = 19
        '
        'tb15_1_6
        '
        Me.tb15_1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_1_6.ForeColor = System.Drawing.Color.Black
        Me.tb15_1_6.Location = New System.Drawing.Point(303, 363)
        Me.tb15_1_6.Name = "tb15_1_6"
        Me.tb15_1_6.Size = New System.Drawing.Size(54, 21)
        Me.tb15_1_6.TabIndex = 16
        '
        'tb15_1_5
        '
        Me.tb15_1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_1_5.ForeColor = System.Drawing.Color.Black
        Me.tb15_1_5.Location = New System.Drawing.Point(303, 310)
        Me.tb15_1_5.Name = "tb15_1_5"
        Me.tb15_1_5.Size = New System.Drawing.Size(54, 21)
        Me.tb15_1_5.TabIndex = 13
        '
        'tb15_1_4
        '
        Me.tb15_1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_1_4.ForeColor = System.Drawing.Color.Black
        Me.tb15_1_4.Location = New System.Drawing.Point(303, 258)
        Me.tb15_1_4.Name = "tb15_1_4"
        Me.tb15_1_4.Size = New System.Drawing.Size(54, 21)
        Me.tb15_1_4.TabIndex = 10
        '
        'tb15_1_3
        '
        Me.tb15_1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_1_3.ForeColor = System.Drawing.Color.Black
        Me.tb15_1_3.Location = New System.Drawing.Point(303, 205)
        Me.tb15_1_3.Name = "tb15_1_3"
        Me.tb15_1_3.Size = New System.Drawing.Size(54, 21)
        Me.tb15_1_3.TabIndex = 7
        '
        'tb15_1_2
        '
        Me.tb15_1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_1_2.ForeColor = System.Drawing.Color.Black
        Me.tb15_1_2.Location = New System.Drawing.Point(303, 156)
        Me.tb15_1_2.Name = "tb15_1_2"
        Me.tb15_1_2.Size = New System.Drawing.Size(54, 21)
        Me.tb15_1_2.TabIndex = 4
        '
        'tb15_1_1
        '
        Me.tb15_1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15_1_1.ForeColor = System.Drawing.Color.Black
        Me.tb15_1_1.Location = New System.Drawing.Point(303, 108)
        Me.tb15_1_1.Name = "tb15_1_1"
        Me.tb15_1_1.Size = New System.Drawing.Size(54, 21)
        Me.tb15_1_1.TabIndex = 1
        '
        'tb16_1_9
        '
        Me.tb16_1_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_1_9.ForeColor = System.Drawing.Color.Black
        Me.tb16_1_9.Location = New System.Drawing.Point(445, 523)
        Me.tb16_1_9.Name = "tb16_1_9"
        Me.tb16_1_9.Size = New System.Drawing.Size(54, 21)
        Me.tb16_1_9.TabIndex = 26
        '
        'tb16_1_8
        '
        Me.tb16_1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_1_8.ForeColor = System.Drawing.Color.Black
        Me.tb16_1_8.Location = New System.Drawing.Point(445, 466)
        Me.tb16_1_8.Name = "tb16_1_8"
        Me.tb16_1_8.Size = New System.Drawing.Size(54, 21)
        Me.tb16_1_8.TabIndex = 23
        '
        'tb16_1_7
        '
        Me.tb16_1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_1_7.ForeColor = System.Drawing.Color.Black
        Me.tb16_1_7.Location = New System.Drawing.Point(445, 414)
        Me.tb16_1_7.Name = "tb16_1_7"
        Me.tb16_1_7.Size = New System.Drawing.Size(54, 21)
        Me.tb16_1_7.TabIndex = 20
        '
        'tb16_1_6
        '
        Me.tb16_1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_1_6.ForeColor = System.Drawing.Color.Black
        Me.tb16_1_6.Location = New System.Drawing.Point(445, 364)
        Me.tb16_1_6.Name = "tb16_1_6"
        Me.tb16_1_6.Size = New System.Drawing.Size(54, 21)
        Me.tb16_1_6.TabIndex = 17
        '
        'tb16_1_5
        '
        Me.tb16_1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_1_5.ForeColor = System.Drawing.Color.Black
        Me.tb16_1_5.Location = New System.Drawing.Point(445, 311)
        Me.tb16_1_5.Name = "tb16_1_5"
        Me.tb16_1_5.Size = New System.Drawing.Size(54, 21)
        Me.tb16_1_5.TabIndex = 14
        '
        'tb16_1_4
        '
        Me.tb16_1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_1_4.ForeColor = System.Drawing.Color.Black
        Me.tb16_1_4.Location = New System.Drawing.Point(445, 261)
        Me.tb16_1_4.Name = "tb16_1_4"
        Me.tb16_1_4.Size = New System.Drawing.Size(54, 21)
        Me.tb16_1_4.TabIndex = 11
        '
        'tb16_1_3
        '
        Me.tb16_1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_1_3.ForeColor = System.Drawing.Color.Black
        Me.tb16_1_3.Location = New System.Drawing.Point(445, 206)
        Me.tb16_1_3.Name = "tb16_1_3"
        Me.tb16_1_3.Size = New System.Drawing.Size(54, 21)
        Me.tb16_1_3.TabIndex = 8
        '
        'tb16_1_2
        '
        Me.tb16_1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_1_2.ForeColor = System.Drawing.Color.Black
        Me.tb16_1_2.Location = New System.Drawing.Point(445, 157)
        Me.tb16_1_2.Name = "tb16_1_2"
        Me.tb16_1_2.Size = New System.Drawing.Size(54, 21)
        Me.tb16_1_2.TabIndex = 5
        '
        'tb16_1_1
        '
        Me.tb16_1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16_1_1.ForeColor = System.Drawing.Color.Black
        Me.tb16_1_1.Location = New System.Drawing.Point(445, 109)
        Me.tb16_1_1.Name = "tb16_1_1"
        Me.tb16_1_1.Size = New System.Drawing.Size(54, 21)
        Me.tb16_1_1.TabIndex = 2
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(475, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(208, 24)
        Me.Label21.TabIndex = 370
        Me.Label21.Text = "Konsum GS/PC/Internet"
        '
        'lblNameKlient
        '
        Me.lblNameKlient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameKlient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNameKlient.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNameKlient.Location = New System.Drawing.Point(12, 13)
        Me.lblNameKlient.Name = "lblNameKlient"
        Me.lblNameKlient.Size = New System.Drawing.Size(440, 24)
        Me.lblNameKlient.TabIndex = 371
        Me.lblNameKlient.Text = "lblNameKlient"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmd15_1setE)
        Me.Panel1.Controls.Add(Me.cmd16_1setE)
        Me.Panel1.Controls.Add(Me.cmd14_1setE)
        Me.Panel1.Controls.Add(Me.cb16_1_9)
        Me.Panel1.Controls.Add(Me.cb16_1_8)
        Me.Panel1.Controls.Add(Me.cb16_1_7)
        Me.Panel1.Controls.Add(Me.cb16_1_6)
        Me.Panel1.Controls.Add(Me.cb16_1_5)
        Me.Panel1.Controls.Add(Me.cb16_1_4)
        Me.Panel1.Controls.Add(Me.cb16_1_3)
        Me.Panel1.Controls.Add(Me.cb16_1_2)
        Me.Panel1.Controls.Add(Me.cb16_1_1)
        Me.Panel1.Controls.Add(Me.cb15_1_9)
        Me.Panel1.Controls.Add(Me.cb15_1_8)
        Me.Panel1.Controls.Add(Me.cb15_1_7)
        Me.Panel1.Controls.Add(Me.cb15_1_6)
        Me.Panel1.Controls.Add(Me.cb15_1_5)
        Me.Panel1.Controls.Add(Me.cb15_1_4)
        Me.Panel1.Controls.Add(Me.cb15_1_3)
        Me.Panel1.Controls.Add(Me.cb15_1_2)
        Me.Panel1.Controls.Add(Me.cb15_1_1)
        Me.Panel1.Controls.Add(Me.tb16_1_9)
        Me.Panel1.Controls.Add(Me.tb16_1_8)
        Me.Panel1.Controls.Add(Me.tb16_1_7)
        Me.Panel1.Controls.Add(Me.tb16_1_6)
        Me.Panel1.Controls.Add(Me.tb16_1_5)
        Me.Panel1.Controls.Add(Me.tb16_1_4)
        Me.Panel1.Controls.Add(Me.tb16_1_3)
        Me.Panel1.Controls.Add(Me.tb16_1_2)
        Me.Panel1.Controls.Add(Me.tb16_1_1)
        Me.Panel1.Controls.Add(Me.tb15_1_9)
        Me.Panel1.Controls.Add(Me.tb15_1_8)
        Me.Panel1.Controls.Add(Me.tb15_1_7)
        Me.Panel1.Controls.Add(Me.tb15_1_6)
        Me.Panel1.Controls.Add(Me.tb15_1_5)
        Me.Panel1.Controls.Add(Me.tb15_1_4)
        Me.Panel1.Controls.Add(Me.tb15_1_3)
        Me.Panel1.Controls.Add(Me.tb15_1_2)
        Me.Panel1.Controls.Add(Me.tb15_1_1)
        Me.Panel1.Controls.Add(Me.cmd16_1setNE)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.cmd15_1setNE)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.cb14_1_9)
        Me.Panel1.Controls.Add(Me.cb14_1_8)
        Me.Panel1.Controls.Add(Me.cb14_1_7)
        Me.Panel1.Controls.Add(Me.cb14_1_6)
        Me.Panel1.Controls.Add(Me.cb14_1_5)
        Me.Panel1.Controls.Add(Me.cb14_1_4)
        Me.Panel1.Controls.Add(Me.cb14_1_3)
        Me.Panel1.Controls.Add(Me.cb14_1_2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cmd14_1setNE)
        Me.Panel1.Controls.Add(Me.cb14_1_1)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(15, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 557)
        Me.Panel1.TabIndex = 372
        '
        'cb16_1_9
        '
        Me.cb16_1_9.AutoSize = True
        Me.cb16_1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_1_9.ForeColor = System.Drawing.Color.White
        Me.cb16_1_9.Location = New System.Drawing.Point(505, 518)
        Me.cb16_1_9.Name = "cb16_1_9"
        Me.cb16_1_9.Size = New System.Drawing.Size(51, 32)
        Me.cb16_1_9.TabIndex = 327
        Me.cb16_1_9.Text = "keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stör."
        Me.cb16_1_9.UseVisualStyleBackColor = True
        '
        'cb16_1_8
        '
        Me.cb16_1_8.AutoSize = True
        Me.cb16_1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_1_8.ForeColor = System.Drawing.Color.White
        Me.cb16_1_8.Location = New System.Drawing.Point(505, 462)
        Me.cb16_1_8.Name = "cb16_1_8"
        Me.cb16_1_8.Size = New System.Drawing.Size(51, 32)
        Me.cb16_1_8.TabIndex = 326
        Me.cb16_1_8.Text = "keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stör."
        Me.cb16_1_8.UseVisualStyleBackColor = True
        '
        'cb16_1_7
        '
        Me.cb16_1_7.AutoSize = True
        Me.cb16_1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_1_7.ForeColor = System.Drawing.Color.White
        Me.cb16_1_7.Location = New System.Drawing.Point(505, 408)
        Me.cb16_1_7.Name = "cb16_1_7"
        Me.cb16_1_7.Size = New System.Drawing.Size(51, 32)
        Me.cb16_1_7.TabIndex = 325
        Me.cb16_1_7.Text = "keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stör."
        Me.cb16_1_7.UseVisualStyleBackColor = True
        '
        'cb16_1_6
        '
        Me.cb16_1_6.AutoSize = True
        Me.cb16_1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_1_6.ForeColor = System.Drawing.Color.White
        Me.cb16_1_6.Location = New System.Drawing.Point(505, 360)
        Me.cb16_1_6.Name = "cb16_1_6"
        Me.cb16_1_6.Size = New System.Drawing.Size(51, 32)
        Me.cb16_1_6.TabIndex = 324
        Me.cb16_1_6.Text = "keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stör."
        Me.cb16_1_6.UseVisualStyleBackColor = True
        '
        'cb16_1_5
        '
        Me.cb16_1_5.AutoSize = True
        Me.cb16_1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_1_5.ForeColor = System.Drawing.Color.White
        Me.cb16_1_5.Location = New System.Drawing.Point(505, 306)
        Me.cb16_1_5.Name = "cb16_1_5"
        Me.cb16_1_5.Size = New System.Drawing.Size(51, 32)
        Me.cb16_1_5.TabIndex = 323
        Me.cb16_1_5.Text = "keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stör."
        Me.cb16_1_5.UseVisualStyleBackColor = True
        '
        'cb16_1_4
        '
        Me.cb16_1_4.AutoSize = True
        Me.cb16_1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_1_4.ForeColor = System.Drawing.Color.White
        Me.cb16_1_4.Location = New System.Drawing.Point(505, 256)
        Me.cb16_1_4.Name = "cb16_1_4"
        Me.cb16_1_4.Size = New System.Drawing.Size(51, 32)
        Me.cb16_1_4.TabIndex = 322
        Me.cb16_1_4.Text = "keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stör."
        Me.cb16_1_4.UseVisualStyleBackColor = True
        '
        'cb16_1_3
        '
        Me.cb16_1_3.AutoSize = True
        Me.cb16_1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_1_3.ForeColor = System.Drawing.Color.White
        Me.cb16_1_3.Location = New System.Drawing.Point(505, 201)
        Me.cb16_1_3.Name = "cb16_1_3"
        Me.cb16_1_3.Size = New System.Drawing.Size(51, 32)
        Me.cb16_1_3.TabIndex = 321
        Me.cb16_1_3.Text = "keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stör."
        Me.cb16_1_3.UseVisualStyleBackColor = True
        '
        'cb16_1_2
        '
        Me.cb16_1_2.AutoSize = True
        Me.cb16_1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_1_2.ForeColor = System.Drawing.Color.White
        Me.cb16_1_2.Location = New System.Drawing.Point(505, 152)
        Me.cb16_1_2.Name = "cb16_1_2"
        Me.cb16_1_2.Size = New System.Drawing.Size(51, 32)
        Me.cb16_1_2.TabIndex = 320
        Me.cb16_1_2.Text = "keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stör."
        Me.cb16_1_2.UseVisualStyleBackColor = True
        '
        'cb16_1_1
        '
        Me.cb16_1_1.AutoSize = True
        Me.cb16_1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb16_1_1.ForeColor = System.Drawing.Color.White
        Me.cb16_1_1.Location = New System.Drawing.Point(505, 105)
        Me.cb16_1_1.Name = "cb16_1_1"
        Me.cb16_1_1.Size = New System.Drawing.Size(51, 32)
        Me.cb16_1_1.TabIndex = 319
        Me.cb16_1_1.Text = "keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stör."
        Me.cb16_1_1.UseVisualStyleBackColor = True
        '
        'cb15_1_9
        '
        Me.cb15_1_9.AutoSize = True
        Me.cb15_1_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_1_9.ForeColor = System.Drawing.Color.White
        Me.cb15_1_9.Location = New System.Drawing.Point(363, 518)
        Me.cb15_1_9.Name = "cb15_1_9"
        Me.cb15_1_9.Size = New System.Drawing.Size(52, 32)
        Me.cb15_1_9.TabIndex = 318
        Me.cb15_1_9.Text = "nie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kons."
        Me.cb15_1_9.UseVisualStyleBackColor = True
        '
        'cb15_1_8
        '
        Me.cb15_1_8.AutoSize = True
        Me.cb15_1_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_1_8.ForeColor = System.Drawing.Color.White
        Me.cb15_1_8.Location = New System.Drawing.Point(363, 460)
        Me.cb15_1_8.Name = "cb15_1_8"
        Me.cb15_1_8.Size = New System.Drawing.Size(52, 32)
        Me.cb15_1_8.TabIndex = 317
        Me.cb15_1_8.Text = "nie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kons."
        Me.cb15_1_8.UseVisualStyleBackColor = True
        '
        'cb15_1_7
        '
        Me.cb15_1_7.AutoSize = True
        Me.cb15_1_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_1_7.ForeColor = System.Drawing.Color.White
        Me.cb15_1_7.Location = New System.Drawing.Point(363, 408)
        Me.cb15_1_7.Name = "cb15_1_7"
        Me.cb15_1_7.Size = New System.Drawing.Size(52, 32)
        Me.cb15_1_7.TabIndex = 316
        Me.cb15_1_7.Text = "nie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kons."
        Me.cb15_1_7.UseVisualStyleBackColor = True
        '
        'cb15_1_6
        '
        Me.cb15_1_6.AutoSize = True
        Me.cb15_1_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_1_6.ForeColor = System.Drawing.Color.White
        Me.cb15_1_6.Location = New System.Drawing.Point(363, 359)
        Me.cb15_1_6.Name = "cb15_1_6"
        Me.cb15_1_6.Size = New System.Drawing.Size(52, 32)
        Me.cb15_1_6.TabIndex = 315
        Me.cb15_1_6.Text = "nie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kons."
        Me.cb15_1_6.UseVisualStyleBackColor = True
        '
        'cb15_1_5
        '
        Me.cb15_1_5.AutoSize = True
        Me.cb15_1_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_1_5.ForeColor = System.Drawing.Color.White
        Me.cb15_1_5.Location = New System.Drawing.Point(363, 306)
        Me.cb15_1_5.Name = "cb15_1_5"
        Me.cb15_1_5.Size = New System.Drawing.Size(52, 32)
        Me.cb15_1_5.TabIndex = 314
        Me.cb15_1_5.Text = "nie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kons."
        Me.cb15_1_5.UseVisualStyleBackColor = True
        '
        'cb15_1_4
        '
        Me.cb15_1_4.AutoSize = True
        Me.cb15_1_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_1_4.ForeColor = System.Drawing.Color.White
        Me.cb15_1_4.Location = New System.Drawing.Point(363, 254)
        Me.cb15_1_4.Name = "cb15_1_4"
        Me.cb15_1_4.Size = New System.Drawing.Size(52, 32)
        Me.cb15_1_4.TabIndex = 313
        Me.cb15_1_4.Text = "nie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kons."
        Me.cb15_1_4.UseVisualStyleBackColor = True
        '
        'cb15_1_3
        '
        Me.cb15_1_3.AutoSize = True
        Me.cb15_1_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_1_3.ForeColor = System.Drawing.Color.White
        Me.cb15_1_3.Location = New System.Drawing.Point(363, 201)
        Me.cb15_1_3.Name = "cb15_1_3"
        Me.cb15_1_3.Size = New System.Drawing.Size(52, 32)
        Me.cb15_1_3.TabIndex = 312
        Me.cb15_1_3.Text = "nie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kons."
        Me.cb15_1_3.UseVisualStyleBackColor = True
        '
        'cb15_1_2
        '
        Me.cb15_1_2.AutoSize = True
        Me.cb15_1_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_1_2.ForeColor = System.Drawing.Color.White
        Me.cb15_1_2.Location = New System.Drawing.Point(363, 152)
        Me.cb15_1_2.Name = "cb15_1_2"
        Me.cb15_1_2.Size = New System.Drawing.Size(52, 32)
        Me.cb15_1_2.TabIndex = 311
        Me.cb15_1_2.Text = "nie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kons."
        Me.cb15_1_2.UseVisualStyleBackColor = True
        '
        'cb15_1_1
        '
        Me.cb15_1_1.AutoSize = True
        Me.cb15_1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb15_1_1.ForeColor = System.Drawing.Color.White
        Me.cb15_1_1.Location = New System.Drawing.Point(363, 104)
        Me.cb15_1_1.Name = "cb15_1_1"
        Me.cb15_1_1.Size = New System.Drawing.Size(52, 32)
        Me.cb15_1_1.TabIndex = 310
        Me.cb15_1_1.Text = "nie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kons."
        Me.cb15_1_1.UseVisualStyleBackColor = True
        '
        'frmHauptdrogenGS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(699, 625)
        Me.Controls.Add(Me.lblNameKlient)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdExit)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmHauptdrogenGS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmHauptdrogenGS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd14_1setE As System.Windows.Forms.Button
    Friend WithEvents cmd14_1setNE As System.Windows.Forms.Button
    Friend WithEvents cb14_1_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cb14_1_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb14_1_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb14_1_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb14_1_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb14_1_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb14_1_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb14_1_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb14_1_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd15_1setNE As System.Windows.Forms.Button
    Friend WithEvents cmd15_1setE As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmd16_1setNE As System.Windows.Forms.Button
    Friend WithEvents cmd16_1setE As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents tb15_1_9 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_1_8 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_1_7 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_1_6 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_1_5 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_1_9 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_1_8 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_1_7 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_1_6 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_1_5 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblNameKlient As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cb15_1_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_1_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_1_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_1_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_1_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_1_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_1_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_1_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_1_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_1_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_1_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_1_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_1_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_1_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_1_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_1_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_1_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_1_1 As System.Windows.Forms.CheckBox
End Class
