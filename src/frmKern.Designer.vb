<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKern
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
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.tbVorname = New System.Windows.Forms.TextBox()
        Me.tbNachname = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbPLZ = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbOrt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.comboStraße = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.combo3 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpGeburtstag = New System.Windows.Forms.DateTimePicker()
        Me.cmdGebUnbekannt = New System.Windows.Forms.Button()
        Me.cmdGebBekannt = New System.Windows.Forms.Button()
        Me.combo5 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.combo6 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.combo7 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.combo7_1 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.combo2 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.combo8 = New System.Windows.Forms.ComboBox()
        Me.combo9 = New System.Windows.Forms.ComboBox()
        Me.combo10 = New System.Windows.Forms.ComboBox()
        Me.combo11 = New System.Windows.Forms.ComboBox()
        Me.combo12 = New System.Windows.Forms.ComboBox()
        Me.combo12_1 = New System.Windows.Forms.ComboBox()
        Me.combo13 = New System.Windows.Forms.ComboBox()
        Me.combo2_1 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cb2_2_1 = New System.Windows.Forms.CheckBox()
        Me.cb2_2_2 = New System.Windows.Forms.CheckBox()
        Me.cb2_2_3 = New System.Windows.Forms.CheckBox()
        Me.cb2_2_4 = New System.Windows.Forms.CheckBox()
        Me.cb2_2_5 = New System.Windows.Forms.CheckBox()
        Me.cb2_2_6 = New System.Windows.Forms.CheckBox()
        Me.cb2_2_7 = New System.Windows.Forms.CheckBox()
        Me.cb2_2_8 = New System.Windows.Forms.CheckBox()
        Me.cb2_2_9 = New System.Windows.Forms.CheckBox()
        Me.cb2_2_12 = New System.Windows.Forms.CheckBox()
        Me.cb2_2_13 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tb2_2_10 = New System.Windows.Forms.TextBox()
        Me.tb2_2_11 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cmd2_2setNE = New System.Windows.Forms.Button()
        Me.cmd2_2setE = New System.Windows.Forms.Button()
        Me.cmd2_3setE = New System.Windows.Forms.Button()
        Me.cmd2_3setNE = New System.Windows.Forms.Button()
        Me.cb2_3_1 = New System.Windows.Forms.CheckBox()
        Me.cb2_3_2 = New System.Windows.Forms.CheckBox()
        Me.cb2_3_3 = New System.Windows.Forms.CheckBox()
        Me.cb2_3_4 = New System.Windows.Forms.CheckBox()
        Me.cb2_3_5 = New System.Windows.Forms.CheckBox()
        Me.cb2_3_6 = New System.Windows.Forms.CheckBox()
        Me.cb2_3_7 = New System.Windows.Forms.CheckBox()
        Me.cb2_3_8 = New System.Windows.Forms.CheckBox()
        Me.cb2_3_9 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cmdAngehörigerSichtbar = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(7, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Vorname"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(929, 644)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 47
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(929, 685)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 48
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'tbVorname
        '
        Me.tbVorname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbVorname.ForeColor = System.Drawing.Color.Black
        Me.tbVorname.Location = New System.Drawing.Point(10, 26)
        Me.tbVorname.Name = "tbVorname"
        Me.tbVorname.Size = New System.Drawing.Size(193, 21)
        Me.tbVorname.TabIndex = 0
        '
        'tbNachname
        '
        Me.tbNachname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNachname.ForeColor = System.Drawing.Color.Black
        Me.tbNachname.Location = New System.Drawing.Point(208, 26)
        Me.tbNachname.Name = "tbNachname"
        Me.tbNachname.Size = New System.Drawing.Size(193, 21)
        Me.tbNachname.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(205, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Nachname"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(7, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Straße"
        '
        'tbPLZ
        '
        Me.tbPLZ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPLZ.ForeColor = System.Drawing.Color.Black
        Me.tbPLZ.Location = New System.Drawing.Point(82, 112)
        Me.tbPLZ.Name = "tbPLZ"
        Me.tbPLZ.Size = New System.Drawing.Size(60, 21)
        Me.tbPLZ.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(7, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "PLZ"
        '
        'tbOrt
        '
        Me.tbOrt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbOrt.ForeColor = System.Drawing.Color.Black
        Me.tbOrt.Location = New System.Drawing.Point(177, 111)
        Me.tbOrt.Name = "tbOrt"
        Me.tbOrt.Size = New System.Drawing.Size(224, 21)
        Me.tbOrt.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(148, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Ort"
        '
        'comboStraße
        '
        Me.comboStraße.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.comboStraße.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.comboStraße.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboStraße.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboStraße.ForeColor = System.Drawing.Color.Black
        Me.comboStraße.FormattingEnabled = True
        Me.comboStraße.Location = New System.Drawing.Point(82, 53)
        Me.comboStraße.Name = "comboStraße"
        Me.comboStraße.Size = New System.Drawing.Size(319, 23)
        Me.comboStraße.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(7, 147)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 15)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Geschlecht"
        '
        'combo3
        '
        Me.combo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo3.ForeColor = System.Drawing.Color.Black
        Me.combo3.FormattingEnabled = True
        Me.combo3.Location = New System.Drawing.Point(82, 144)
        Me.combo3.Name = "combo3"
        Me.combo3.Size = New System.Drawing.Size(124, 23)
        Me.combo3.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(7, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 15)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Geburtstag"
        '
        'dtpGeburtstag
        '
        Me.dtpGeburtstag.CustomFormat = "dd.MM.yyyy"
        Me.dtpGeburtstag.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpGeburtstag.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpGeburtstag.Location = New System.Drawing.Point(82, 178)
        Me.dtpGeburtstag.Name = "dtpGeburtstag"
        Me.dtpGeburtstag.Size = New System.Drawing.Size(115, 21)
        Me.dtpGeburtstag.TabIndex = 7
        '
        'cmdGebUnbekannt
        '
        Me.cmdGebUnbekannt.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdGebUnbekannt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGebUnbekannt.ForeColor = System.Drawing.Color.White
        Me.cmdGebUnbekannt.Location = New System.Drawing.Point(202, 178)
        Me.cmdGebUnbekannt.Name = "cmdGebUnbekannt"
        Me.cmdGebUnbekannt.Size = New System.Drawing.Size(138, 25)
        Me.cmdGebUnbekannt.TabIndex = 8
        Me.cmdGebUnbekannt.Text = "auf unbekannt setzten"
        Me.cmdGebUnbekannt.UseVisualStyleBackColor = False
        Me.cmdGebUnbekannt.Visible = False
        '
        'cmdGebBekannt
        '
        Me.cmdGebBekannt.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdGebBekannt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGebBekannt.ForeColor = System.Drawing.Color.Black
        Me.cmdGebBekannt.Location = New System.Drawing.Point(82, 176)
        Me.cmdGebBekannt.Name = "cmdGebBekannt"
        Me.cmdGebBekannt.Size = New System.Drawing.Size(319, 25)
        Me.cmdGebBekannt.TabIndex = 9
        Me.cmdGebBekannt.Text = "UNBEKANNT (Bitte klicken, um Datum einzutragen)"
        Me.cmdGebBekannt.UseVisualStyleBackColor = False
        '
        'combo5
        '
        Me.combo5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.combo5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo5.ForeColor = System.Drawing.Color.Black
        Me.combo5.FormattingEnabled = True
        Me.combo5.Location = New System.Drawing.Point(82, 82)
        Me.combo5.Name = "combo5"
        Me.combo5.Size = New System.Drawing.Size(319, 23)
        Me.combo5.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(7, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 15)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Stadtteil"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(9, 230)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 15)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Nationalität"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'combo6
        '
        Me.combo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo6.ForeColor = System.Drawing.Color.Black
        Me.combo6.FormattingEnabled = True
        Me.combo6.Location = New System.Drawing.Point(187, 230)
        Me.combo6.Name = "combo6"
        Me.combo6.Size = New System.Drawing.Size(214, 23)
        Me.combo6.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Location = New System.Drawing.Point(9, 263)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(127, 15)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Migrationshintergrund"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'combo7
        '
        Me.combo7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo7.ForeColor = System.Drawing.Color.Black
        Me.combo7.FormattingEnabled = True
        Me.combo7.Location = New System.Drawing.Point(187, 260)
        Me.combo7.Name = "combo7"
        Me.combo7.Size = New System.Drawing.Size(214, 23)
        Me.combo7.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(9, 292)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(172, 45)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Kann das Beratungsgespräch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in deutscher Sprache" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "g" & _
            "eführt werden?"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'combo7_1
        '
        Me.combo7_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo7_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo7_1.ForeColor = System.Drawing.Color.Black
        Me.combo7_1.FormattingEnabled = True
        Me.combo7_1.Location = New System.Drawing.Point(187, 304)
        Me.combo7_1.Name = "combo7_1"
        Me.combo7_1.Size = New System.Drawing.Size(214, 23)
        Me.combo7_1.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(7, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 30)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Art des" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Datensatzes"
        '
        'combo2
        '
        Me.combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo2.ForeColor = System.Drawing.Color.Black
        Me.combo2.FormattingEnabled = True
        Me.combo2.Location = New System.Drawing.Point(89, 8)
        Me.combo2.Name = "combo2"
        Me.combo2.Size = New System.Drawing.Size(312, 23)
        Me.combo2.TabIndex = 33
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(9, 585)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(165, 30)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "körperliche Gewaltausübung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "im Leben"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(9, 541)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(157, 30)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Weitere schwer belastende" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ereignisse im Leben"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(9, 497)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(161, 30)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "sexuelle Gewalterfahrungen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "im Leben"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(9, 453)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(176, 30)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "körperliche Gewalterfahrungen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "im Leben"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(9, 409)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(154, 30)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "Heim/öffentliche Erziehung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in der Kindheit/Jugend"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(9, 380)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(154, 15)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Mutter mit Suchtproblemen"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(9, 351)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(149, 15)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "Vater mit Suchtproblemen"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'combo8
        '
        Me.combo8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo8.ForeColor = System.Drawing.Color.Black
        Me.combo8.FormattingEnabled = True
        Me.combo8.Location = New System.Drawing.Point(187, 348)
        Me.combo8.Name = "combo8"
        Me.combo8.Size = New System.Drawing.Size(130, 23)
        Me.combo8.TabIndex = 13
        '
        'combo9
        '
        Me.combo9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo9.ForeColor = System.Drawing.Color.Black
        Me.combo9.FormattingEnabled = True
        Me.combo9.Location = New System.Drawing.Point(187, 377)
        Me.combo9.Name = "combo9"
        Me.combo9.Size = New System.Drawing.Size(130, 23)
        Me.combo9.TabIndex = 14
        '
        'combo10
        '
        Me.combo10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo10.ForeColor = System.Drawing.Color.Black
        Me.combo10.FormattingEnabled = True
        Me.combo10.Location = New System.Drawing.Point(187, 414)
        Me.combo10.Name = "combo10"
        Me.combo10.Size = New System.Drawing.Size(130, 23)
        Me.combo10.TabIndex = 15
        '
        'combo11
        '
        Me.combo11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo11.ForeColor = System.Drawing.Color.Black
        Me.combo11.FormattingEnabled = True
        Me.combo11.Location = New System.Drawing.Point(187, 458)
        Me.combo11.Name = "combo11"
        Me.combo11.Size = New System.Drawing.Size(130, 23)
        Me.combo11.TabIndex = 16
        '
        'combo12
        '
        Me.combo12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo12.ForeColor = System.Drawing.Color.Black
        Me.combo12.FormattingEnabled = True
        Me.combo12.Location = New System.Drawing.Point(187, 502)
        Me.combo12.Name = "combo12"
        Me.combo12.Size = New System.Drawing.Size(130, 23)
        Me.combo12.TabIndex = 17
        '
        'combo12_1
        '
        Me.combo12_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo12_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo12_1.ForeColor = System.Drawing.Color.Black
        Me.combo12_1.FormattingEnabled = True
        Me.combo12_1.Location = New System.Drawing.Point(187, 546)
        Me.combo12_1.Name = "combo12_1"
        Me.combo12_1.Size = New System.Drawing.Size(130, 23)
        Me.combo12_1.TabIndex = 18
        '
        'combo13
        '
        Me.combo13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo13.ForeColor = System.Drawing.Color.Black
        Me.combo13.FormattingEnabled = True
        Me.combo13.Location = New System.Drawing.Point(187, 590)
        Me.combo13.Name = "combo13"
        Me.combo13.Size = New System.Drawing.Size(130, 23)
        Me.combo13.TabIndex = 19
        '
        'combo2_1
        '
        Me.combo2_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.combo2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo2_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo2_1.ForeColor = System.Drawing.Color.Black
        Me.combo2_1.FormattingEnabled = True
        Me.combo2_1.Location = New System.Drawing.Point(173, 10)
        Me.combo2_1.Name = "combo2_1"
        Me.combo2_1.Size = New System.Drawing.Size(222, 23)
        Me.combo2_1.TabIndex = 20
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Location = New System.Drawing.Point(15, 13)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(146, 15)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "Spezifikation Angehöriger"
        '
        'cb2_2_1
        '
        Me.cb2_2_1.AutoSize = True
        Me.cb2_2_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_1.ForeColor = System.Drawing.Color.White
        Me.cb2_2_1.Location = New System.Drawing.Point(17, 58)
        Me.cb2_2_1.Name = "cb2_2_1"
        Me.cb2_2_1.Size = New System.Drawing.Size(64, 19)
        Me.cb2_2_1.TabIndex = 21
        Me.cb2_2_1.Text = "Nikotin"
        Me.cb2_2_1.UseVisualStyleBackColor = True
        '
        'cb2_2_2
        '
        Me.cb2_2_2.AutoSize = True
        Me.cb2_2_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_2.ForeColor = System.Drawing.Color.White
        Me.cb2_2_2.Location = New System.Drawing.Point(17, 80)
        Me.cb2_2_2.Name = "cb2_2_2"
        Me.cb2_2_2.Size = New System.Drawing.Size(66, 19)
        Me.cb2_2_2.TabIndex = 22
        Me.cb2_2_2.Text = "Alkohol"
        Me.cb2_2_2.UseVisualStyleBackColor = True
        '
        'cb2_2_3
        '
        Me.cb2_2_3.AutoSize = True
        Me.cb2_2_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_3.ForeColor = System.Drawing.Color.White
        Me.cb2_2_3.Location = New System.Drawing.Point(17, 102)
        Me.cb2_2_3.Name = "cb2_2_3"
        Me.cb2_2_3.Size = New System.Drawing.Size(80, 19)
        Me.cb2_2_3.TabIndex = 23
        Me.cb2_2_3.Text = "Cannabis"
        Me.cb2_2_3.UseVisualStyleBackColor = True
        '
        'cb2_2_4
        '
        Me.cb2_2_4.AutoSize = True
        Me.cb2_2_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_4.ForeColor = System.Drawing.Color.White
        Me.cb2_2_4.Location = New System.Drawing.Point(229, 58)
        Me.cb2_2_4.Name = "cb2_2_4"
        Me.cb2_2_4.Size = New System.Drawing.Size(62, 19)
        Me.cb2_2_4.TabIndex = 27
        Me.cb2_2_4.Text = "Opiate"
        Me.cb2_2_4.UseVisualStyleBackColor = True
        '
        'cb2_2_5
        '
        Me.cb2_2_5.AutoSize = True
        Me.cb2_2_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_5.ForeColor = System.Drawing.Color.White
        Me.cb2_2_5.Location = New System.Drawing.Point(229, 80)
        Me.cb2_2_5.Name = "cb2_2_5"
        Me.cb2_2_5.Size = New System.Drawing.Size(64, 19)
        Me.cb2_2_5.TabIndex = 28
        Me.cb2_2_5.Text = "Kokain"
        Me.cb2_2_5.UseVisualStyleBackColor = True
        '
        'cb2_2_6
        '
        Me.cb2_2_6.AutoSize = True
        Me.cb2_2_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_6.ForeColor = System.Drawing.Color.White
        Me.cb2_2_6.Location = New System.Drawing.Point(229, 102)
        Me.cb2_2_6.Name = "cb2_2_6"
        Me.cb2_2_6.Size = New System.Drawing.Size(58, 19)
        Me.cb2_2_6.TabIndex = 29
        Me.cb2_2_6.Text = "Crack"
        Me.cb2_2_6.UseVisualStyleBackColor = True
        '
        'cb2_2_7
        '
        Me.cb2_2_7.AutoSize = True
        Me.cb2_2_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_7.ForeColor = System.Drawing.Color.White
        Me.cb2_2_7.Location = New System.Drawing.Point(17, 124)
        Me.cb2_2_7.Name = "cb2_2_7"
        Me.cb2_2_7.Size = New System.Drawing.Size(151, 34)
        Me.cb2_2_7.TabIndex = 24
        Me.cb2_2_7.Text = "Halluzinogene" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(LSD / Pilze / Meskalin)"
        Me.cb2_2_7.UseVisualStyleBackColor = True
        '
        'cb2_2_8
        '
        Me.cb2_2_8.AutoSize = True
        Me.cb2_2_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_8.ForeColor = System.Drawing.Color.White
        Me.cb2_2_8.Location = New System.Drawing.Point(229, 124)
        Me.cb2_2_8.Name = "cb2_2_8"
        Me.cb2_2_8.Size = New System.Drawing.Size(165, 34)
        Me.cb2_2_8.TabIndex = 30
        Me.cb2_2_8.Text = "Amphetamine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Speed / MDMA / Ecstasy)"
        Me.cb2_2_8.UseVisualStyleBackColor = True
        '
        'cb2_2_9
        '
        Me.cb2_2_9.AutoSize = True
        Me.cb2_2_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_9.ForeColor = System.Drawing.Color.White
        Me.cb2_2_9.Location = New System.Drawing.Point(17, 161)
        Me.cb2_2_9.Name = "cb2_2_9"
        Me.cb2_2_9.Size = New System.Drawing.Size(136, 19)
        Me.cb2_2_9.TabIndex = 25
        Me.cb2_2_9.Text = "Sedativa / Hypnotika"
        Me.cb2_2_9.UseVisualStyleBackColor = True
        '
        'cb2_2_12
        '
        Me.cb2_2_12.AutoSize = True
        Me.cb2_2_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_12.ForeColor = System.Drawing.Color.White
        Me.cb2_2_12.Location = New System.Drawing.Point(229, 161)
        Me.cb2_2_12.Name = "cb2_2_12"
        Me.cb2_2_12.Size = New System.Drawing.Size(90, 19)
        Me.cb2_2_12.TabIndex = 31
        Me.cb2_2_12.Text = "Essstörung"
        Me.cb2_2_12.UseVisualStyleBackColor = True
        '
        'cb2_2_13
        '
        Me.cb2_2_13.AutoSize = True
        Me.cb2_2_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_2_13.ForeColor = System.Drawing.Color.White
        Me.cb2_2_13.Location = New System.Drawing.Point(17, 183)
        Me.cb2_2_13.Name = "cb2_2_13"
        Me.cb2_2_13.Size = New System.Drawing.Size(206, 19)
        Me.cb2_2_13.TabIndex = 26
        Me.cb2_2_13.Text = "Glücksspiel / PC-Spiele / Internet"
        Me.cb2_2_13.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(14, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(191, 30)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "Suchtproblem aus Sicht der" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Person aus dem sozialen Umfeld"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(14, 224)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 15)
        Me.Label24.TabIndex = 64
        Me.Label24.Text = "Sonstiges:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(14, 250)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 15)
        Me.Label25.TabIndex = 65
        Me.Label25.Text = "Sonstiges:"
        '
        'tb2_2_10
        '
        Me.tb2_2_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2_2_10.ForeColor = System.Drawing.Color.Black
        Me.tb2_2_10.Location = New System.Drawing.Point(86, 221)
        Me.tb2_2_10.MaxLength = 32
        Me.tb2_2_10.Name = "tb2_2_10"
        Me.tb2_2_10.Size = New System.Drawing.Size(308, 21)
        Me.tb2_2_10.TabIndex = 34
        '
        'tb2_2_11
        '
        Me.tb2_2_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2_2_11.ForeColor = System.Drawing.Color.Black
        Me.tb2_2_11.Location = New System.Drawing.Point(86, 250)
        Me.tb2_2_11.MaxLength = 32
        Me.tb2_2_11.Name = "tb2_2_11"
        Me.tb2_2_11.Size = New System.Drawing.Size(308, 21)
        Me.tb2_2_11.TabIndex = 35
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(15, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(222, 30)
        Me.Label26.TabIndex = 70
        Me.Label26.Text = "Wenn Glücksspiel / PC-Spiele / Internet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dann spezifizieren"
        '
        'cmd2_2setNE
        '
        Me.cmd2_2setNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd2_2setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2_2setNE.ForeColor = System.Drawing.Color.White
        Me.cmd2_2setNE.Location = New System.Drawing.Point(219, 20)
        Me.cmd2_2setNE.Name = "cmd2_2setNE"
        Me.cmd2_2setNE.Size = New System.Drawing.Size(100, 25)
        Me.cmd2_2setNE.TabIndex = 32
        Me.cmd2_2setNE.Text = "nicht erhoben"
        Me.cmd2_2setNE.UseVisualStyleBackColor = False
        '
        'cmd2_2setE
        '
        Me.cmd2_2setE.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmd2_2setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2_2setE.ForeColor = System.Drawing.Color.White
        Me.cmd2_2setE.Location = New System.Drawing.Point(-1, 58)
        Me.cmd2_2setE.Name = "cmd2_2setE"
        Me.cmd2_2setE.Size = New System.Drawing.Size(409, 235)
        Me.cmd2_2setE.TabIndex = 33
        Me.cmd2_2setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd2_2setE.UseVisualStyleBackColor = False
        '
        'cmd2_3setE
        '
        Me.cmd2_3setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2_3setE.ForeColor = System.Drawing.Color.White
        Me.cmd2_3setE.Location = New System.Drawing.Point(-2, 58)
        Me.cmd2_3setE.Name = "cmd2_3setE"
        Me.cmd2_3setE.Size = New System.Drawing.Size(409, 265)
        Me.cmd2_3setE.TabIndex = 46
        Me.cmd2_3setE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd2_3setE.UseVisualStyleBackColor = False
        '
        'cmd2_3setNE
        '
        Me.cmd2_3setNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cmd2_3setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2_3setNE.ForeColor = System.Drawing.Color.White
        Me.cmd2_3setNE.Location = New System.Drawing.Point(15, 58)
        Me.cmd2_3setNE.Name = "cmd2_3setNE"
        Me.cmd2_3setNE.Size = New System.Drawing.Size(100, 25)
        Me.cmd2_3setNE.TabIndex = 45
        Me.cmd2_3setNE.Text = "nicht erhoben"
        Me.cmd2_3setNE.UseVisualStyleBackColor = False
        '
        'cb2_3_1
        '
        Me.cb2_3_1.AutoSize = True
        Me.cb2_3_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_3_1.ForeColor = System.Drawing.Color.White
        Me.cb2_3_1.Location = New System.Drawing.Point(18, 93)
        Me.cb2_3_1.Name = "cb2_3_1"
        Me.cb2_3_1.Size = New System.Drawing.Size(238, 19)
        Me.cb2_3_1.TabIndex = 36
        Me.cb2_3_1.Text = "Geldspielautomaten in Spielhallen etc."
        Me.cb2_3_1.UseVisualStyleBackColor = True
        '
        'cb2_3_2
        '
        Me.cb2_3_2.AutoSize = True
        Me.cb2_3_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_3_2.ForeColor = System.Drawing.Color.White
        Me.cb2_3_2.Location = New System.Drawing.Point(18, 115)
        Me.cb2_3_2.Name = "cb2_3_2"
        Me.cb2_3_2.Size = New System.Drawing.Size(178, 19)
        Me.cb2_3_2.TabIndex = 37
        Me.cb2_3_2.Text = "Kleines Spiel der Spielbank"
        Me.cb2_3_2.UseVisualStyleBackColor = True
        '
        'cb2_3_3
        '
        Me.cb2_3_3.AutoSize = True
        Me.cb2_3_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_3_3.ForeColor = System.Drawing.Color.White
        Me.cb2_3_3.Location = New System.Drawing.Point(18, 137)
        Me.cb2_3_3.Name = "cb2_3_3"
        Me.cb2_3_3.Size = New System.Drawing.Size(178, 19)
        Me.cb2_3_3.TabIndex = 38
        Me.cb2_3_3.Text = "Großes Spiel der Spielbank"
        Me.cb2_3_3.UseVisualStyleBackColor = True
        '
        'cb2_3_4
        '
        Me.cb2_3_4.AutoSize = True
        Me.cb2_3_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_3_4.ForeColor = System.Drawing.Color.White
        Me.cb2_3_4.Location = New System.Drawing.Point(18, 159)
        Me.cb2_3_4.Name = "cb2_3_4"
        Me.cb2_3_4.Size = New System.Drawing.Size(64, 19)
        Me.cb2_3_4.TabIndex = 39
        Me.cb2_3_4.Text = "Wetten"
        Me.cb2_3_4.UseVisualStyleBackColor = True
        '
        'cb2_3_5
        '
        Me.cb2_3_5.AutoSize = True
        Me.cb2_3_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_3_5.ForeColor = System.Drawing.Color.White
        Me.cb2_3_5.Location = New System.Drawing.Point(18, 181)
        Me.cb2_3_5.Name = "cb2_3_5"
        Me.cb2_3_5.Size = New System.Drawing.Size(115, 19)
        Me.cb2_3_5.TabIndex = 40
        Me.cb2_3_5.Text = "Lotterieprodukte"
        Me.cb2_3_5.UseVisualStyleBackColor = True
        '
        'cb2_3_6
        '
        Me.cb2_3_6.AutoSize = True
        Me.cb2_3_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_3_6.ForeColor = System.Drawing.Color.White
        Me.cb2_3_6.Location = New System.Drawing.Point(18, 203)
        Me.cb2_3_6.Name = "cb2_3_6"
        Me.cb2_3_6.Size = New System.Drawing.Size(104, 19)
        Me.cb2_3_6.TabIndex = 41
        Me.cb2_3_6.Text = "Online-Wetten"
        Me.cb2_3_6.UseVisualStyleBackColor = True
        '
        'cb2_3_7
        '
        Me.cb2_3_7.AutoSize = True
        Me.cb2_3_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_3_7.ForeColor = System.Drawing.Color.White
        Me.cb2_3_7.Location = New System.Drawing.Point(18, 225)
        Me.cb2_3_7.Name = "cb2_3_7"
        Me.cb2_3_7.Size = New System.Drawing.Size(179, 34)
        Me.cb2_3_7.TabIndex = 42
        Me.cb2_3_7.Text = "Anderes Online Glücksspiel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Pokern, Roulette etc.)"
        Me.cb2_3_7.UseVisualStyleBackColor = True
        '
        'cb2_3_8
        '
        Me.cb2_3_8.AutoSize = True
        Me.cb2_3_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_3_8.ForeColor = System.Drawing.Color.White
        Me.cb2_3_8.Location = New System.Drawing.Point(18, 262)
        Me.cb2_3_8.Name = "cb2_3_8"
        Me.cb2_3_8.Size = New System.Drawing.Size(184, 19)
        Me.cb2_3_8.TabIndex = 43
        Me.cb2_3_8.Text = "PC Spiele / PC Online Spiele"
        Me.cb2_3_8.UseVisualStyleBackColor = True
        '
        'cb2_3_9
        '
        Me.cb2_3_9.AutoSize = True
        Me.cb2_3_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2_3_9.ForeColor = System.Drawing.Color.White
        Me.cb2_3_9.Location = New System.Drawing.Point(18, 284)
        Me.cb2_3_9.Name = "cb2_3_9"
        Me.cb2_3_9.Size = New System.Drawing.Size(67, 19)
        Me.cb2_3_9.TabIndex = 44
        Me.cb2_3_9.Text = "Internet"
        Me.cb2_3_9.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(889, 7)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(115, 24)
        Me.Label27.TabIndex = 369
        Me.Label27.Text = "Stammdaten"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmd2_2setE)
        Me.Panel1.Controls.Add(Me.cmd2_2setNE)
        Me.Panel1.Controls.Add(Me.tb2_2_11)
        Me.Panel1.Controls.Add(Me.tb2_2_10)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.cb2_2_13)
        Me.Panel1.Controls.Add(Me.cb2_2_12)
        Me.Panel1.Controls.Add(Me.cb2_2_9)
        Me.Panel1.Controls.Add(Me.cb2_2_8)
        Me.Panel1.Controls.Add(Me.cb2_2_7)
        Me.Panel1.Controls.Add(Me.cb2_2_6)
        Me.Panel1.Controls.Add(Me.cb2_2_5)
        Me.Panel1.Controls.Add(Me.cb2_2_4)
        Me.Panel1.Controls.Add(Me.cb2_2_3)
        Me.Panel1.Controls.Add(Me.cb2_2_2)
        Me.Panel1.Controls.Add(Me.cb2_2_1)
        Me.Panel1.Location = New System.Drawing.Point(491, 91)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(409, 294)
        Me.Panel1.TabIndex = 370
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmd2_3setE)
        Me.Panel2.Controls.Add(Me.cb2_3_3)
        Me.Panel2.Controls.Add(Me.cb2_3_9)
        Me.Panel2.Controls.Add(Me.cb2_3_8)
        Me.Panel2.Controls.Add(Me.cb2_3_7)
        Me.Panel2.Controls.Add(Me.cb2_3_6)
        Me.Panel2.Controls.Add(Me.cb2_3_5)
        Me.Panel2.Controls.Add(Me.cb2_3_4)
        Me.Panel2.Controls.Add(Me.cb2_3_2)
        Me.Panel2.Controls.Add(Me.cb2_3_1)
        Me.Panel2.Controls.Add(Me.cmd2_3setNE)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Location = New System.Drawing.Point(491, 396)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(409, 324)
        Me.Panel2.TabIndex = 371
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.combo2_1)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Location = New System.Drawing.Point(490, 44)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(408, 36)
        Me.Panel3.TabIndex = 372
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.cmdGebBekannt)
        Me.Panel4.Controls.Add(Me.combo13)
        Me.Panel4.Controls.Add(Me.combo12_1)
        Me.Panel4.Controls.Add(Me.combo12)
        Me.Panel4.Controls.Add(Me.combo11)
        Me.Panel4.Controls.Add(Me.combo10)
        Me.Panel4.Controls.Add(Me.combo9)
        Me.Panel4.Controls.Add(Me.combo8)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.combo7_1)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.combo7)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.combo6)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.combo5)
        Me.Panel4.Controls.Add(Me.cmdGebUnbekannt)
        Me.Panel4.Controls.Add(Me.dtpGeburtstag)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.combo3)
        Me.Panel4.Controls.Add(Me.comboStraße)
        Me.Panel4.Controls.Add(Me.tbOrt)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.tbPLZ)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.tbNachname)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.tbVorname)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Location = New System.Drawing.Point(36, 91)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(415, 629)
        Me.Panel4.TabIndex = 373
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.combo2)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Location = New System.Drawing.Point(36, 44)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(414, 41)
        Me.Panel5.TabIndex = 374
        '
        'cmdAngehörigerSichtbar
        '
        Me.cmdAngehörigerSichtbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cmdAngehörigerSichtbar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAngehörigerSichtbar.Location = New System.Drawing.Point(491, 46)
        Me.cmdAngehörigerSichtbar.Name = "cmdAngehörigerSichtbar"
        Me.cmdAngehörigerSichtbar.Size = New System.Drawing.Size(407, 674)
        Me.cmdAngehörigerSichtbar.TabIndex = 375
        Me.cmdAngehörigerSichtbar.UseVisualStyleBackColor = False
        '
        'frmKern
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1018, 743)
        Me.Controls.Add(Me.cmdAngehörigerSichtbar)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Panel4)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmKern"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stammdaten"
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents tbVorname As System.Windows.Forms.TextBox
    Friend WithEvents tbNachname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbPLZ As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbOrt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents comboStraße As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents combo3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtpGeburtstag As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdGebUnbekannt As System.Windows.Forms.Button
    Friend WithEvents cmdGebBekannt As System.Windows.Forms.Button
    Friend WithEvents combo5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents combo6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents combo7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents combo7_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents combo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents combo8 As System.Windows.Forms.ComboBox
    Friend WithEvents combo9 As System.Windows.Forms.ComboBox
    Friend WithEvents combo10 As System.Windows.Forms.ComboBox
    Friend WithEvents combo11 As System.Windows.Forms.ComboBox
    Friend WithEvents combo12 As System.Windows.Forms.ComboBox
    Friend WithEvents combo12_1 As System.Windows.Forms.ComboBox
    Friend WithEvents combo13 As System.Windows.Forms.ComboBox
    Friend WithEvents combo2_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cb2_2_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_2_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_2_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_2_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_2_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_2_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_2_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_2_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_2_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_2_12 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_2_13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents tb2_2_10 As System.Windows.Forms.TextBox
    Friend WithEvents tb2_2_11 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmd2_2setNE As System.Windows.Forms.Button
    Friend WithEvents cmd2_2setE As System.Windows.Forms.Button
    Friend WithEvents cmd2_3setE As System.Windows.Forms.Button
    Friend WithEvents cmd2_3setNE As System.Windows.Forms.Button
    Friend WithEvents cb2_3_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_3_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_3_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_3_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_3_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_3_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_3_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_3_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2_3_9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmdAngehörigerSichtbar As System.Windows.Forms.Button
End Class
