<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatenEnde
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
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.cb86_1 = New System.Windows.Forms.CheckBox()
        Me.cb86_2 = New System.Windows.Forms.CheckBox()
        Me.cb86_3a = New System.Windows.Forms.CheckBox()
        Me.cb86_3 = New System.Windows.Forms.CheckBox()
        Me.cb86_6a = New System.Windows.Forms.CheckBox()
        Me.cb86_6 = New System.Windows.Forms.CheckBox()
        Me.cb86_5 = New System.Windows.Forms.CheckBox()
        Me.cb86_4 = New System.Windows.Forms.CheckBox()
        Me.cb86_11 = New System.Windows.Forms.CheckBox()
        Me.cb86_10 = New System.Windows.Forms.CheckBox()
        Me.cb86_9 = New System.Windows.Forms.CheckBox()
        Me.cb86_8 = New System.Windows.Forms.CheckBox()
        Me.cb86_7c = New System.Windows.Forms.CheckBox()
        Me.cb86_7b = New System.Windows.Forms.CheckBox()
        Me.cb86_7a = New System.Windows.Forms.CheckBox()
        Me.cb86_7 = New System.Windows.Forms.CheckBox()
        Me.cb86_17 = New System.Windows.Forms.CheckBox()
        Me.cb86_16 = New System.Windows.Forms.CheckBox()
        Me.cb86_15 = New System.Windows.Forms.CheckBox()
        Me.cb86_14 = New System.Windows.Forms.CheckBox()
        Me.cb86_13 = New System.Windows.Forms.CheckBox()
        Me.cb86_12 = New System.Windows.Forms.CheckBox()
        Me.combo85 = New System.Windows.Forms.ComboBox()
        Me.combo83 = New System.Windows.Forms.ComboBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmd86setNE = New System.Windows.Forms.Button()
        Me.cmd86setE = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.lblNameKlient = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(12, 122)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(341, 30)
        Me.Label78.TabIndex = 80
        Me.Label78.Text = "Weiterbetreuung in anderen suchtspezifischen Einrichtungen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in den folgen" & _
            "den 30 Tagen nach Betreuungsende"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(12, 60)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(162, 15)
        Me.Label77.TabIndex = 79
        Me.Label77.Text = "Wie erfolgte die Beendigung"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label75.Location = New System.Drawing.Point(12, 17)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(115, 15)
        Me.Label75.TabIndex = 78
        Me.Label75.Text = "Anzahl der Kontakte"
        '
        'cb86_1
        '
        Me.cb86_1.AutoSize = True
        Me.cb86_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_1.ForeColor = System.Drawing.Color.White
        Me.cb86_1.Location = New System.Drawing.Point(15, 200)
        Me.cb86_1.Name = "cb86_1"
        Me.cb86_1.Size = New System.Drawing.Size(160, 19)
        Me.cb86_1.TabIndex = 2
        Me.cb86_1.Text = "Niedrigschwellige Hilfen"
        Me.cb86_1.UseVisualStyleBackColor = True
        '
        'cb86_2
        '
        Me.cb86_2.AutoSize = True
        Me.cb86_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_2.ForeColor = System.Drawing.Color.White
        Me.cb86_2.Location = New System.Drawing.Point(15, 227)
        Me.cb86_2.Name = "cb86_2"
        Me.cb86_2.Size = New System.Drawing.Size(198, 19)
        Me.cb86_2.TabIndex = 3
        Me.cb86_2.Text = "Ambulante Betreuung/Beratung"
        Me.cb86_2.UseVisualStyleBackColor = True
        '
        'cb86_3a
        '
        Me.cb86_3a.AutoSize = True
        Me.cb86_3a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_3a.ForeColor = System.Drawing.Color.White
        Me.cb86_3a.Location = New System.Drawing.Point(15, 280)
        Me.cb86_3a.Name = "cb86_3a"
        Me.cb86_3a.Size = New System.Drawing.Size(176, 19)
        Me.cb86_3a.TabIndex = 5
        Me.cb86_3a.Text = "Ganztägig ambulante Reha"
        Me.cb86_3a.UseVisualStyleBackColor = True
        '
        'cb86_3
        '
        Me.cb86_3.AutoSize = True
        Me.cb86_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_3.ForeColor = System.Drawing.Color.White
        Me.cb86_3.Location = New System.Drawing.Point(15, 254)
        Me.cb86_3.Name = "cb86_3"
        Me.cb86_3.Size = New System.Drawing.Size(118, 19)
        Me.cb86_3.TabIndex = 4
        Me.cb86_3.Text = "Ambulante Reha"
        Me.cb86_3.UseVisualStyleBackColor = True
        '
        'cb86_6a
        '
        Me.cb86_6a.AutoSize = True
        Me.cb86_6a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_6a.ForeColor = System.Drawing.Color.White
        Me.cb86_6a.Location = New System.Drawing.Point(257, 200)
        Me.cb86_6a.Name = "cb86_6a"
        Me.cb86_6a.Size = New System.Drawing.Size(142, 19)
        Me.cb86_6a.TabIndex = 9
        Me.cb86_6a.Text = "Adaptionseinrichtung"
        Me.cb86_6a.UseVisualStyleBackColor = True
        '
        'cb86_6
        '
        Me.cb86_6.AutoSize = True
        Me.cb86_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_6.ForeColor = System.Drawing.Color.White
        Me.cb86_6.Location = New System.Drawing.Point(15, 360)
        Me.cb86_6.Name = "cb86_6"
        Me.cb86_6.Size = New System.Drawing.Size(115, 19)
        Me.cb86_6.TabIndex = 8
        Me.cb86_6.Text = "Stationäre Reha"
        Me.cb86_6.UseVisualStyleBackColor = True
        '
        'cb86_5
        '
        Me.cb86_5.AutoSize = True
        Me.cb86_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_5.ForeColor = System.Drawing.Color.White
        Me.cb86_5.Location = New System.Drawing.Point(15, 333)
        Me.cb86_5.Name = "cb86_5"
        Me.cb86_5.Size = New System.Drawing.Size(228, 19)
        Me.cb86_5.TabIndex = 7
        Me.cb86_5.Text = "Stationäre medizinische Behandlung"
        Me.cb86_5.UseVisualStyleBackColor = True
        '
        'cb86_4
        '
        Me.cb86_4.AutoSize = True
        Me.cb86_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_4.ForeColor = System.Drawing.Color.White
        Me.cb86_4.Location = New System.Drawing.Point(15, 307)
        Me.cb86_4.Name = "cb86_4"
        Me.cb86_4.Size = New System.Drawing.Size(231, 19)
        Me.cb86_4.TabIndex = 6
        Me.cb86_4.Text = "Ambulante medizinische Behandlung"
        Me.cb86_4.UseVisualStyleBackColor = True
        '
        'cb86_11
        '
        Me.cb86_11.AutoSize = True
        Me.cb86_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_11.ForeColor = System.Drawing.Color.White
        Me.cb86_11.Location = New System.Drawing.Point(471, 227)
        Me.cb86_11.Name = "cb86_11"
        Me.cb86_11.Size = New System.Drawing.Size(300, 19)
        Me.cb86_11.TabIndex = 17
        Me.cb86_11.Text = "Psychiatrische/psychotherapeutische Behandlung"
        Me.cb86_11.UseVisualStyleBackColor = True
        '
        'cb86_10
        '
        Me.cb86_10.AutoSize = True
        Me.cb86_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_10.ForeColor = System.Drawing.Color.White
        Me.cb86_10.Location = New System.Drawing.Point(471, 200)
        Me.cb86_10.Name = "cb86_10"
        Me.cb86_10.Size = New System.Drawing.Size(254, 19)
        Me.cb86_10.TabIndex = 16
        Me.cb86_10.Text = "Psychosoziale Betreuung für Substituierte"
        Me.cb86_10.UseVisualStyleBackColor = True
        '
        'cb86_9
        '
        Me.cb86_9.AutoSize = True
        Me.cb86_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_9.ForeColor = System.Drawing.Color.White
        Me.cb86_9.Location = New System.Drawing.Point(257, 360)
        Me.cb86_9.Name = "cb86_9"
        Me.cb86_9.Size = New System.Drawing.Size(164, 19)
        Me.cb86_9.TabIndex = 15
        Me.cb86_9.Text = "Substitutionsbehandlung"
        Me.cb86_9.UseVisualStyleBackColor = True
        '
        'cb86_8
        '
        Me.cb86_8.AutoSize = True
        Me.cb86_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_8.ForeColor = System.Drawing.Color.White
        Me.cb86_8.Location = New System.Drawing.Point(257, 333)
        Me.cb86_8.Name = "cb86_8"
        Me.cb86_8.Size = New System.Drawing.Size(121, 19)
        Me.cb86_8.TabIndex = 14
        Me.cb86_8.Text = "Entgiftung/Entzug"
        Me.cb86_8.UseVisualStyleBackColor = True
        '
        'cb86_7c
        '
        Me.cb86_7c.AutoSize = True
        Me.cb86_7c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_7c.ForeColor = System.Drawing.Color.White
        Me.cb86_7c.Location = New System.Drawing.Point(257, 307)
        Me.cb86_7c.Name = "cb86_7c"
        Me.cb86_7c.Size = New System.Drawing.Size(157, 19)
        Me.cb86_7c.TabIndex = 13
        Me.cb86_7c.Text = "Jugendspezifische Hilfe"
        Me.cb86_7c.UseVisualStyleBackColor = True
        '
        'cb86_7b
        '
        Me.cb86_7b.AutoSize = True
        Me.cb86_7b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_7b.ForeColor = System.Drawing.Color.White
        Me.cb86_7b.Location = New System.Drawing.Point(257, 280)
        Me.cb86_7b.Name = "cb86_7b"
        Me.cb86_7b.Size = New System.Drawing.Size(192, 19)
        Me.cb86_7b.TabIndex = 12
        Me.cb86_7b.Text = "Stationäre Eingliederungshilfe"
        Me.cb86_7b.UseVisualStyleBackColor = True
        '
        'cb86_7a
        '
        Me.cb86_7a.AutoSize = True
        Me.cb86_7a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_7a.ForeColor = System.Drawing.Color.White
        Me.cb86_7a.Location = New System.Drawing.Point(257, 254)
        Me.cb86_7a.Name = "cb86_7a"
        Me.cb86_7a.Size = New System.Drawing.Size(195, 19)
        Me.cb86_7a.TabIndex = 11
        Me.cb86_7a.Text = "Ambulante Eingliederungshilfe"
        Me.cb86_7a.UseVisualStyleBackColor = True
        '
        'cb86_7
        '
        Me.cb86_7.AutoSize = True
        Me.cb86_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_7.ForeColor = System.Drawing.Color.White
        Me.cb86_7.Location = New System.Drawing.Point(257, 227)
        Me.cb86_7.Name = "cb86_7"
        Me.cb86_7.Size = New System.Drawing.Size(196, 19)
        Me.cb86_7.TabIndex = 10
        Me.cb86_7.Text = "Ambulantes betreutes Wohnen"
        Me.cb86_7.UseVisualStyleBackColor = True
        '
        'cb86_17
        '
        Me.cb86_17.AutoSize = True
        Me.cb86_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cb86_17.Location = New System.Drawing.Point(15, 172)
        Me.cb86_17.Name = "cb86_17"
        Me.cb86_17.Size = New System.Drawing.Size(150, 19)
        Me.cb86_17.TabIndex = 102
        Me.cb86_17.Text = "keine Weiterbetreuung"
        Me.cb86_17.UseVisualStyleBackColor = True
        '
        'cb86_16
        '
        Me.cb86_16.AutoSize = True
        Me.cb86_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_16.ForeColor = System.Drawing.Color.White
        Me.cb86_16.Location = New System.Drawing.Point(471, 360)
        Me.cb86_16.Name = "cb86_16"
        Me.cb86_16.Size = New System.Drawing.Size(74, 19)
        Me.cb86_16.TabIndex = 22
        Me.cb86_16.Text = "sonstige"
        Me.cb86_16.UseVisualStyleBackColor = True
        '
        'cb86_15
        '
        Me.cb86_15.AutoSize = True
        Me.cb86_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_15.ForeColor = System.Drawing.Color.White
        Me.cb86_15.Location = New System.Drawing.Point(471, 333)
        Me.cb86_15.Name = "cb86_15"
        Me.cb86_15.Size = New System.Drawing.Size(123, 19)
        Me.cb86_15.TabIndex = 21
        Me.cb86_15.Text = "Selbsthilfegruppe"
        Me.cb86_15.UseVisualStyleBackColor = True
        '
        'cb86_14
        '
        Me.cb86_14.AutoSize = True
        Me.cb86_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_14.ForeColor = System.Drawing.Color.White
        Me.cb86_14.Location = New System.Drawing.Point(471, 307)
        Me.cb86_14.Name = "cb86_14"
        Me.cb86_14.Size = New System.Drawing.Size(148, 19)
        Me.cb86_14.TabIndex = 20
        Me.cb86_14.Text = "Externe Haftbetreuung"
        Me.cb86_14.UseVisualStyleBackColor = True
        '
        'cb86_13
        '
        Me.cb86_13.AutoSize = True
        Me.cb86_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_13.ForeColor = System.Drawing.Color.White
        Me.cb86_13.Location = New System.Drawing.Point(471, 280)
        Me.cb86_13.Name = "cb86_13"
        Me.cb86_13.Size = New System.Drawing.Size(132, 19)
        Me.cb86_13.TabIndex = 19
        Me.cb86_13.Text = "Aufsuchende Arbeit"
        Me.cb86_13.UseVisualStyleBackColor = True
        '
        'cb86_12
        '
        Me.cb86_12.AutoSize = True
        Me.cb86_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb86_12.ForeColor = System.Drawing.Color.White
        Me.cb86_12.Location = New System.Drawing.Point(471, 254)
        Me.cb86_12.Name = "cb86_12"
        Me.cb86_12.Size = New System.Drawing.Size(225, 19)
        Me.cb86_12.TabIndex = 18
        Me.cb86_12.Text = "Arbeits- und Beschäftigungsprojekte"
        Me.cb86_12.UseVisualStyleBackColor = True
        '
        'combo85
        '
        Me.combo85.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo85.ForeColor = System.Drawing.Color.Black
        Me.combo85.FormattingEnabled = True
        Me.combo85.Location = New System.Drawing.Point(180, 57)
        Me.combo85.MaxDropDownItems = 15
        Me.combo85.Name = "combo85"
        Me.combo85.Size = New System.Drawing.Size(394, 23)
        Me.combo85.TabIndex = 1
        '
        'combo83
        '
        Me.combo83.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo83.ForeColor = System.Drawing.Color.Black
        Me.combo83.FormattingEnabled = True
        Me.combo83.Location = New System.Drawing.Point(180, 14)
        Me.combo83.MaxDropDownItems = 10
        Me.combo83.Name = "combo83"
        Me.combo83.Size = New System.Drawing.Size(219, 23)
        Me.combo83.TabIndex = 0
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(817, 375)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 25
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmd86setNE
        '
        Me.cmd86setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd86setNE.ForeColor = System.Drawing.Color.White
        Me.cmd86setNE.Location = New System.Drawing.Point(388, 122)
        Me.cmd86setNE.Name = "cmd86setNE"
        Me.cmd86setNE.Size = New System.Drawing.Size(114, 30)
        Me.cmd86setNE.TabIndex = 23
        Me.cmd86setNE.Text = "nicht erhoben"
        Me.cmd86setNE.UseVisualStyleBackColor = False
        '
        'cmd86setE
        '
        Me.cmd86setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd86setE.ForeColor = System.Drawing.Color.White
        Me.cmd86setE.Location = New System.Drawing.Point(15, 172)
        Me.cmd86setE.Name = "cmd86setE"
        Me.cmd86setE.Size = New System.Drawing.Size(756, 207)
        Me.cmd86setE.TabIndex = 24
        Me.cmd86setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte k" & _
            "licken)"
        Me.cmd86setE.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(817, 416)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 26
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'lblNameKlient
        '
        Me.lblNameKlient.AutoSize = True
        Me.lblNameKlient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameKlient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNameKlient.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNameKlient.Location = New System.Drawing.Point(12, 16)
        Me.lblNameKlient.Name = "lblNameKlient"
        Me.lblNameKlient.Size = New System.Drawing.Size(85, 15)
        Me.lblNameKlient.TabIndex = 295
        Me.lblNameKlient.Text = "lblNameKlient"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(782, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(110, 24)
        Me.Label21.TabIndex = 296
        Me.Label21.Text = "Daten Ende"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmd86setE)
        Me.Panel1.Controls.Add(Me.cmd86setNE)
        Me.Panel1.Controls.Add(Me.combo83)
        Me.Panel1.Controls.Add(Me.combo85)
        Me.Panel1.Controls.Add(Me.cb86_17)
        Me.Panel1.Controls.Add(Me.cb86_16)
        Me.Panel1.Controls.Add(Me.cb86_15)
        Me.Panel1.Controls.Add(Me.cb86_14)
        Me.Panel1.Controls.Add(Me.cb86_13)
        Me.Panel1.Controls.Add(Me.cb86_12)
        Me.Panel1.Controls.Add(Me.cb86_11)
        Me.Panel1.Controls.Add(Me.cb86_10)
        Me.Panel1.Controls.Add(Me.cb86_9)
        Me.Panel1.Controls.Add(Me.cb86_8)
        Me.Panel1.Controls.Add(Me.cb86_7c)
        Me.Panel1.Controls.Add(Me.cb86_7b)
        Me.Panel1.Controls.Add(Me.cb86_7a)
        Me.Panel1.Controls.Add(Me.cb86_7)
        Me.Panel1.Controls.Add(Me.cb86_6a)
        Me.Panel1.Controls.Add(Me.cb86_6)
        Me.Panel1.Controls.Add(Me.cb86_5)
        Me.Panel1.Controls.Add(Me.cb86_4)
        Me.Panel1.Controls.Add(Me.cb86_3a)
        Me.Panel1.Controls.Add(Me.cb86_3)
        Me.Panel1.Controls.Add(Me.cb86_2)
        Me.Panel1.Controls.Add(Me.cb86_1)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Location = New System.Drawing.Point(15, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(785, 397)
        Me.Panel1.TabIndex = 297
        '
        'frmDatenEnde
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(910, 470)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lblNameKlient)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdExit)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmDatenEnde"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDatenEnde"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents cb86_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_3a As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_6a As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_11 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_10 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_7c As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_7b As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_7a As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_17 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_16 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_15 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_14 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_13 As System.Windows.Forms.CheckBox
    Friend WithEvents cb86_12 As System.Windows.Forms.CheckBox
    Friend WithEvents combo85 As System.Windows.Forms.ComboBox
    Friend WithEvents combo83 As System.Windows.Forms.ComboBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmd86setNE As System.Windows.Forms.Button
    Friend WithEvents cmd86setE As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents lblNameKlient As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
