<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiagnosen
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.combo21b = New System.Windows.Forms.ComboBox
        Me.combo21e = New System.Windows.Forms.ComboBox
        Me.combo21b_1 = New System.Windows.Forms.ComboBox
        Me.combo21e_1 = New System.Windows.Forms.ComboBox
        Me.combo21e_2 = New System.Windows.Forms.ComboBox
        Me.combo21b_2 = New System.Windows.Forms.ComboBox
        Me.combo22e = New System.Windows.Forms.ComboBox
        Me.combo22b = New System.Windows.Forms.ComboBox
        Me.combo22e_1 = New System.Windows.Forms.ComboBox
        Me.combo22b_1 = New System.Windows.Forms.ComboBox
        Me.combo22e_2 = New System.Windows.Forms.ComboBox
        Me.combo22b_2 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.tb79_2a = New System.Windows.Forms.TextBox
        Me.tb79_2b = New System.Windows.Forms.TextBox
        Me.tb79_2c = New System.Windows.Forms.TextBox
        Me.tb79_2d = New System.Windows.Forms.TextBox
        Me.tb79_3d = New System.Windows.Forms.TextBox
        Me.tb79_3c = New System.Windows.Forms.TextBox
        Me.tb79_3b = New System.Windows.Forms.TextBox
        Me.tb79_3a = New System.Windows.Forms.TextBox
        Me.tb79_4d = New System.Windows.Forms.TextBox
        Me.tb79_4c = New System.Windows.Forms.TextBox
        Me.tb79_4b = New System.Windows.Forms.TextBox
        Me.tb79_4a = New System.Windows.Forms.TextBox
        Me.cb79_2e = New System.Windows.Forms.CheckBox
        Me.cb79_3e = New System.Windows.Forms.CheckBox
        Me.cb79_4e = New System.Windows.Forms.CheckBox
        Me.cmd79_2setNE = New System.Windows.Forms.Button
        Me.cmd79_3setNE = New System.Windows.Forms.Button
        Me.cmd79_4setNE = New System.Windows.Forms.Button
        Me.cmd79_4setE = New System.Windows.Forms.Button
        Me.cmd79_2setE = New System.Windows.Forms.Button
        Me.cmd79_3setE = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblNameKlient = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmdSpaltenKopieren = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label71.Location = New System.Drawing.Point(5, 9)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(165, 45)
        Me.Label71.TabIndex = 73
        Me.Label71.Text = "Andere wichtige Diagnosen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(keine Fxx.xx-Diagnosen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und keine Gxx" & _
            ".xx-Diagnosen)"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(5, 36)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(152, 15)
        Me.Label70.TabIndex = 72
        Me.Label70.Text = "Neurologische Diagnosen"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(5, 26)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(241, 30)
        Me.Label69.TabIndex = 71
        Me.Label69.Text = "Psychiatrische Diagnosen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(keine Diagnosen F10 bis F19, F50, F63.0)"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(930, 655)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 16
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(930, 696)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 13
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'combo21b
        '
        Me.combo21b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo21b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo21b.ForeColor = System.Drawing.Color.Black
        Me.combo21b.FormattingEnabled = True
        Me.combo21b.Location = New System.Drawing.Point(233, 79)
        Me.combo21b.Name = "combo21b"
        Me.combo21b.Size = New System.Drawing.Size(170, 23)
        Me.combo21b.TabIndex = 0
        '
        'combo21e
        '
        Me.combo21e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo21e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo21e.ForeColor = System.Drawing.Color.Black
        Me.combo21e.FormattingEnabled = True
        Me.combo21e.Location = New System.Drawing.Point(419, 79)
        Me.combo21e.Name = "combo21e"
        Me.combo21e.Size = New System.Drawing.Size(170, 23)
        Me.combo21e.TabIndex = 1
        '
        'combo21b_1
        '
        Me.combo21b_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo21b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo21b_1.ForeColor = System.Drawing.Color.Black
        Me.combo21b_1.FormattingEnabled = True
        Me.combo21b_1.Location = New System.Drawing.Point(233, 125)
        Me.combo21b_1.Name = "combo21b_1"
        Me.combo21b_1.Size = New System.Drawing.Size(170, 23)
        Me.combo21b_1.TabIndex = 2
        '
        'combo21e_1
        '
        Me.combo21e_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo21e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo21e_1.ForeColor = System.Drawing.Color.Black
        Me.combo21e_1.FormattingEnabled = True
        Me.combo21e_1.Location = New System.Drawing.Point(419, 125)
        Me.combo21e_1.Name = "combo21e_1"
        Me.combo21e_1.Size = New System.Drawing.Size(170, 23)
        Me.combo21e_1.TabIndex = 3
        '
        'combo21e_2
        '
        Me.combo21e_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo21e_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo21e_2.ForeColor = System.Drawing.Color.Black
        Me.combo21e_2.FormattingEnabled = True
        Me.combo21e_2.Location = New System.Drawing.Point(419, 172)
        Me.combo21e_2.Name = "combo21e_2"
        Me.combo21e_2.Size = New System.Drawing.Size(170, 23)
        Me.combo21e_2.TabIndex = 5
        '
        'combo21b_2
        '
        Me.combo21b_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo21b_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo21b_2.ForeColor = System.Drawing.Color.Black
        Me.combo21b_2.FormattingEnabled = True
        Me.combo21b_2.Location = New System.Drawing.Point(233, 172)
        Me.combo21b_2.Name = "combo21b_2"
        Me.combo21b_2.Size = New System.Drawing.Size(170, 23)
        Me.combo21b_2.TabIndex = 4
        '
        'combo22e
        '
        Me.combo22e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo22e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo22e.ForeColor = System.Drawing.Color.Black
        Me.combo22e.FormattingEnabled = True
        Me.combo22e.Location = New System.Drawing.Point(419, 218)
        Me.combo22e.Name = "combo22e"
        Me.combo22e.Size = New System.Drawing.Size(170, 23)
        Me.combo22e.TabIndex = 7
        '
        'combo22b
        '
        Me.combo22b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo22b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo22b.ForeColor = System.Drawing.Color.Black
        Me.combo22b.FormattingEnabled = True
        Me.combo22b.Location = New System.Drawing.Point(233, 218)
        Me.combo22b.Name = "combo22b"
        Me.combo22b.Size = New System.Drawing.Size(170, 23)
        Me.combo22b.TabIndex = 6
        '
        'combo22e_1
        '
        Me.combo22e_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo22e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo22e_1.ForeColor = System.Drawing.Color.Black
        Me.combo22e_1.FormattingEnabled = True
        Me.combo22e_1.Location = New System.Drawing.Point(419, 264)
        Me.combo22e_1.Name = "combo22e_1"
        Me.combo22e_1.Size = New System.Drawing.Size(170, 23)
        Me.combo22e_1.TabIndex = 9
        '
        'combo22b_1
        '
        Me.combo22b_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo22b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo22b_1.ForeColor = System.Drawing.Color.Black
        Me.combo22b_1.FormattingEnabled = True
        Me.combo22b_1.Location = New System.Drawing.Point(233, 264)
        Me.combo22b_1.Name = "combo22b_1"
        Me.combo22b_1.Size = New System.Drawing.Size(170, 23)
        Me.combo22b_1.TabIndex = 8
        '
        'combo22e_2
        '
        Me.combo22e_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo22e_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo22e_2.ForeColor = System.Drawing.Color.Black
        Me.combo22e_2.FormattingEnabled = True
        Me.combo22e_2.Location = New System.Drawing.Point(419, 310)
        Me.combo22e_2.Name = "combo22e_2"
        Me.combo22e_2.Size = New System.Drawing.Size(170, 23)
        Me.combo22e_2.TabIndex = 11
        '
        'combo22b_2
        '
        Me.combo22b_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo22b_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo22b_2.ForeColor = System.Drawing.Color.Black
        Me.combo22b_2.FormattingEnabled = True
        Me.combo22b_2.Location = New System.Drawing.Point(233, 310)
        Me.combo22b_2.Name = "combo22b_2"
        Me.combo22b_2.Size = New System.Drawing.Size(170, 23)
        Me.combo22b_2.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(211, 30)
        Me.Label1.TabIndex = 329
        Me.Label1.Text = "gemeinsamer Gebrauch von Spritzen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in den letzten 30 Tagen"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(211, 30)
        Me.Label2.TabIndex = 330
        Me.Label2.Text = "Jemals im Leben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gemeinsamer Gebrauch von Spritzen"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(224, 15)
        Me.Label3.TabIndex = 331
        Me.Label3.Text = "Jemals im Leben intravenöser Konsum"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(9, 223)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 15)
        Me.Label4.TabIndex = 332
        Me.Label4.Text = "ärztliche Substitution"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(9, 268)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(181, 15)
        Me.Label5.TabIndex = 333
        Me.Label5.Text = "Motivation zur Konsumreduktion"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(9, 315)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 15)
        Me.Label6.TabIndex = 334
        Me.Label6.Text = "Abstinenzmotivation"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(295, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 15)
        Me.Label7.TabIndex = 335
        Me.Label7.Text = "Beginn"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(483, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 336
        Me.Label8.Text = "Aktuell"
        '
        'tb79_2a
        '
        Me.tb79_2a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_2a.ForeColor = System.Drawing.Color.Black
        Me.tb79_2a.Location = New System.Drawing.Point(284, 35)
        Me.tb79_2a.MaxLength = 5
        Me.tb79_2a.Name = "tb79_2a"
        Me.tb79_2a.Size = New System.Drawing.Size(69, 21)
        Me.tb79_2a.TabIndex = 0
        '
        'tb79_2b
        '
        Me.tb79_2b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_2b.ForeColor = System.Drawing.Color.Black
        Me.tb79_2b.Location = New System.Drawing.Point(391, 35)
        Me.tb79_2b.Name = "tb79_2b"
        Me.tb79_2b.Size = New System.Drawing.Size(69, 21)
        Me.tb79_2b.TabIndex = 1
        '
        'tb79_2c
        '
        Me.tb79_2c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_2c.ForeColor = System.Drawing.Color.Black
        Me.tb79_2c.Location = New System.Drawing.Point(498, 35)
        Me.tb79_2c.Name = "tb79_2c"
        Me.tb79_2c.Size = New System.Drawing.Size(69, 21)
        Me.tb79_2c.TabIndex = 2
        '
        'tb79_2d
        '
        Me.tb79_2d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_2d.ForeColor = System.Drawing.Color.Black
        Me.tb79_2d.Location = New System.Drawing.Point(606, 35)
        Me.tb79_2d.Name = "tb79_2d"
        Me.tb79_2d.Size = New System.Drawing.Size(69, 21)
        Me.tb79_2d.TabIndex = 3
        '
        'tb79_3d
        '
        Me.tb79_3d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_3d.ForeColor = System.Drawing.Color.Black
        Me.tb79_3d.Location = New System.Drawing.Point(606, 33)
        Me.tb79_3d.Name = "tb79_3d"
        Me.tb79_3d.Size = New System.Drawing.Size(69, 21)
        Me.tb79_3d.TabIndex = 3
        '
        'tb79_3c
        '
        Me.tb79_3c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_3c.ForeColor = System.Drawing.Color.Black
        Me.tb79_3c.Location = New System.Drawing.Point(498, 33)
        Me.tb79_3c.Name = "tb79_3c"
        Me.tb79_3c.Size = New System.Drawing.Size(69, 21)
        Me.tb79_3c.TabIndex = 2
        '
        'tb79_3b
        '
        Me.tb79_3b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_3b.ForeColor = System.Drawing.Color.Black
        Me.tb79_3b.Location = New System.Drawing.Point(391, 33)
        Me.tb79_3b.Name = "tb79_3b"
        Me.tb79_3b.Size = New System.Drawing.Size(69, 21)
        Me.tb79_3b.TabIndex = 1
        '
        'tb79_3a
        '
        Me.tb79_3a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_3a.ForeColor = System.Drawing.Color.Black
        Me.tb79_3a.Location = New System.Drawing.Point(284, 33)
        Me.tb79_3a.Name = "tb79_3a"
        Me.tb79_3a.Size = New System.Drawing.Size(69, 21)
        Me.tb79_3a.TabIndex = 0
        '
        'tb79_4d
        '
        Me.tb79_4d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_4d.ForeColor = System.Drawing.Color.Black
        Me.tb79_4d.Location = New System.Drawing.Point(606, 33)
        Me.tb79_4d.Name = "tb79_4d"
        Me.tb79_4d.Size = New System.Drawing.Size(69, 21)
        Me.tb79_4d.TabIndex = 3
        '
        'tb79_4c
        '
        Me.tb79_4c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_4c.ForeColor = System.Drawing.Color.Black
        Me.tb79_4c.Location = New System.Drawing.Point(498, 33)
        Me.tb79_4c.Name = "tb79_4c"
        Me.tb79_4c.Size = New System.Drawing.Size(69, 21)
        Me.tb79_4c.TabIndex = 2
        '
        'tb79_4b
        '
        Me.tb79_4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_4b.ForeColor = System.Drawing.Color.Black
        Me.tb79_4b.Location = New System.Drawing.Point(391, 33)
        Me.tb79_4b.Name = "tb79_4b"
        Me.tb79_4b.Size = New System.Drawing.Size(69, 21)
        Me.tb79_4b.TabIndex = 1
        '
        'tb79_4a
        '
        Me.tb79_4a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb79_4a.ForeColor = System.Drawing.Color.Black
        Me.tb79_4a.Location = New System.Drawing.Point(284, 33)
        Me.tb79_4a.Name = "tb79_4a"
        Me.tb79_4a.Size = New System.Drawing.Size(69, 21)
        Me.tb79_4a.TabIndex = 0
        '
        'cb79_2e
        '
        Me.cb79_2e.AutoSize = True
        Me.cb79_2e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb79_2e.ForeColor = System.Drawing.Color.White
        Me.cb79_2e.Location = New System.Drawing.Point(284, 9)
        Me.cb79_2e.Name = "cb79_2e"
        Me.cb79_2e.Size = New System.Drawing.Size(113, 19)
        Me.cb79_2e.TabIndex = 5
        Me.cb79_2e.Text = "keine Diagnose"
        Me.cb79_2e.UseVisualStyleBackColor = True
        '
        'cb79_3e
        '
        Me.cb79_3e.AutoSize = True
        Me.cb79_3e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb79_3e.ForeColor = System.Drawing.Color.White
        Me.cb79_3e.Location = New System.Drawing.Point(284, 7)
        Me.cb79_3e.Name = "cb79_3e"
        Me.cb79_3e.Size = New System.Drawing.Size(113, 19)
        Me.cb79_3e.TabIndex = 5
        Me.cb79_3e.Text = "keine Diagnose"
        Me.cb79_3e.UseVisualStyleBackColor = True
        '
        'cb79_4e
        '
        Me.cb79_4e.AutoSize = True
        Me.cb79_4e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb79_4e.ForeColor = System.Drawing.Color.White
        Me.cb79_4e.Location = New System.Drawing.Point(284, 7)
        Me.cb79_4e.Name = "cb79_4e"
        Me.cb79_4e.Size = New System.Drawing.Size(113, 19)
        Me.cb79_4e.TabIndex = 5
        Me.cb79_4e.Text = "keine Diagnose"
        Me.cb79_4e.UseVisualStyleBackColor = True
        '
        'cmd79_2setNE
        '
        Me.cmd79_2setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd79_2setNE.ForeColor = System.Drawing.Color.White
        Me.cmd79_2setNE.Location = New System.Drawing.Point(698, 35)
        Me.cmd79_2setNE.Name = "cmd79_2setNE"
        Me.cmd79_2setNE.Size = New System.Drawing.Size(106, 27)
        Me.cmd79_2setNE.TabIndex = 4
        Me.cmd79_2setNE.Text = "nicht erhoben"
        Me.cmd79_2setNE.UseVisualStyleBackColor = False
        '
        'cmd79_3setNE
        '
        Me.cmd79_3setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd79_3setNE.ForeColor = System.Drawing.Color.White
        Me.cmd79_3setNE.Location = New System.Drawing.Point(698, 33)
        Me.cmd79_3setNE.Name = "cmd79_3setNE"
        Me.cmd79_3setNE.Size = New System.Drawing.Size(106, 27)
        Me.cmd79_3setNE.TabIndex = 4
        Me.cmd79_3setNE.Text = "nicht erhoben"
        Me.cmd79_3setNE.UseVisualStyleBackColor = False
        '
        'cmd79_4setNE
        '
        Me.cmd79_4setNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd79_4setNE.ForeColor = System.Drawing.Color.White
        Me.cmd79_4setNE.Location = New System.Drawing.Point(698, 33)
        Me.cmd79_4setNE.Name = "cmd79_4setNE"
        Me.cmd79_4setNE.Size = New System.Drawing.Size(106, 27)
        Me.cmd79_4setNE.TabIndex = 4
        Me.cmd79_4setNE.Text = "nicht erhoben"
        Me.cmd79_4setNE.UseVisualStyleBackColor = False
        '
        'cmd79_4setE
        '
        Me.cmd79_4setE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cmd79_4setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd79_4setE.ForeColor = System.Drawing.Color.White
        Me.cmd79_4setE.Location = New System.Drawing.Point(269, -1)
        Me.cmd79_4setE.Name = "cmd79_4setE"
        Me.cmd79_4setE.Size = New System.Drawing.Size(542, 69)
        Me.cmd79_4setE.TabIndex = 6
        Me.cmd79_4setE.Text = "nicht erhoben (zum Erheben bitte kicken)"
        Me.cmd79_4setE.UseVisualStyleBackColor = False
        '
        'cmd79_2setE
        '
        Me.cmd79_2setE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cmd79_2setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd79_2setE.ForeColor = System.Drawing.Color.White
        Me.cmd79_2setE.Location = New System.Drawing.Point(269, -1)
        Me.cmd79_2setE.Name = "cmd79_2setE"
        Me.cmd79_2setE.Size = New System.Drawing.Size(542, 69)
        Me.cmd79_2setE.TabIndex = 356
        Me.cmd79_2setE.Text = "nicht erhoben (zum Erheben bitte kicken)"
        Me.cmd79_2setE.UseVisualStyleBackColor = False
        '
        'cmd79_3setE
        '
        Me.cmd79_3setE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cmd79_3setE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd79_3setE.ForeColor = System.Drawing.Color.White
        Me.cmd79_3setE.Location = New System.Drawing.Point(269, -1)
        Me.cmd79_3setE.Name = "cmd79_3setE"
        Me.cmd79_3setE.Size = New System.Drawing.Size(542, 69)
        Me.cmd79_3setE.TabIndex = 357
        Me.cmd79_3setE.Text = "nicht erhoben (zum Erheben bitte kicken)"
        Me.cmd79_3setE.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(373, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 15)
        Me.Label9.TabIndex = 358
        Me.Label9.Text = "F"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(266, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 15)
        Me.Label10.TabIndex = 359
        Me.Label10.Text = "F"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(482, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 15)
        Me.Label11.TabIndex = 360
        Me.Label11.Text = "F"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(589, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 15)
        Me.Label12.TabIndex = 361
        Me.Label12.Text = "F"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(589, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 15)
        Me.Label14.TabIndex = 366
        Me.Label14.Text = "G"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(482, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 15)
        Me.Label15.TabIndex = 365
        Me.Label15.Text = "G"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(266, 37)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 15)
        Me.Label16.TabIndex = 364
        Me.Label16.Text = "G"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(373, 37)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 15)
        Me.Label17.TabIndex = 363
        Me.Label17.Text = "G"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(804, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(201, 24)
        Me.Label21.TabIndex = 368
        Me.Label21.Text = "Diagnosen / Konsum 2"
        '
        'lblNameKlient
        '
        Me.lblNameKlient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameKlient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNameKlient.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNameKlient.Location = New System.Drawing.Point(13, 10)
        Me.lblNameKlient.Name = "lblNameKlient"
        Me.lblNameKlient.Size = New System.Drawing.Size(992, 20)
        Me.lblNameKlient.TabIndex = 367
        Me.lblNameKlient.Text = "lblNameKlient"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmd79_2setE)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.tb79_2a)
        Me.Panel1.Controls.Add(Me.tb79_2b)
        Me.Panel1.Controls.Add(Me.tb79_2c)
        Me.Panel1.Controls.Add(Me.tb79_2d)
        Me.Panel1.Controls.Add(Me.cb79_2e)
        Me.Panel1.Controls.Add(Me.cmd79_2setNE)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Location = New System.Drawing.Point(31, 451)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(812, 69)
        Me.Panel1.TabIndex = 369
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmd79_3setE)
        Me.Panel2.Controls.Add(Me.Label70)
        Me.Panel2.Controls.Add(Me.tb79_3a)
        Me.Panel2.Controls.Add(Me.tb79_3b)
        Me.Panel2.Controls.Add(Me.tb79_3c)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.tb79_3d)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.cb79_3e)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.cmd79_3setNE)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Location = New System.Drawing.Point(31, 529)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(812, 69)
        Me.Panel2.TabIndex = 370
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.cmd79_4setE)
        Me.Panel3.Controls.Add(Me.Label71)
        Me.Panel3.Controls.Add(Me.tb79_4a)
        Me.Panel3.Controls.Add(Me.tb79_4b)
        Me.Panel3.Controls.Add(Me.tb79_4c)
        Me.Panel3.Controls.Add(Me.tb79_4d)
        Me.Panel3.Controls.Add(Me.cb79_4e)
        Me.Panel3.Controls.Add(Me.cmd79_4setNE)
        Me.Panel3.Location = New System.Drawing.Point(31, 606)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(812, 69)
        Me.Panel3.TabIndex = 371
        '
        'cmdSpaltenKopieren
        '
        Me.cmdSpaltenKopieren.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSpaltenKopieren.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSpaltenKopieren.ForeColor = System.Drawing.Color.White
        Me.cmdSpaltenKopieren.Location = New System.Drawing.Point(347, 37)
        Me.cmdSpaltenKopieren.Name = "cmdSpaltenKopieren"
        Me.cmdSpaltenKopieren.Size = New System.Drawing.Size(130, 23)
        Me.cmdSpaltenKopieren.TabIndex = 372
        Me.cmdSpaltenKopieren.Text = "Spalten kopieren =>"
        Me.cmdSpaltenKopieren.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.cmdSpaltenKopieren)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.combo22e_2)
        Me.Panel4.Controls.Add(Me.combo22b_2)
        Me.Panel4.Controls.Add(Me.combo22e_1)
        Me.Panel4.Controls.Add(Me.combo22b_1)
        Me.Panel4.Controls.Add(Me.combo22e)
        Me.Panel4.Controls.Add(Me.combo22b)
        Me.Panel4.Controls.Add(Me.combo21e_2)
        Me.Panel4.Controls.Add(Me.combo21b_2)
        Me.Panel4.Controls.Add(Me.combo21e_1)
        Me.Panel4.Controls.Add(Me.combo21b_1)
        Me.Panel4.Controls.Add(Me.combo21e)
        Me.Panel4.Controls.Add(Me.combo21b)
        Me.Panel4.Location = New System.Drawing.Point(135, 67)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(604, 345)
        Me.Panel4.TabIndex = 373
        '
        'frmDiagnosen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1018, 743)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lblNameKlient)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdExit)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDiagnosen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDiagnosen"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents combo21b As System.Windows.Forms.ComboBox
    Friend WithEvents combo21e As System.Windows.Forms.ComboBox
    Friend WithEvents combo21b_1 As System.Windows.Forms.ComboBox
    Friend WithEvents combo21e_1 As System.Windows.Forms.ComboBox
    Friend WithEvents combo21e_2 As System.Windows.Forms.ComboBox
    Friend WithEvents combo21b_2 As System.Windows.Forms.ComboBox
    Friend WithEvents combo22e As System.Windows.Forms.ComboBox
    Friend WithEvents combo22b As System.Windows.Forms.ComboBox
    Friend WithEvents combo22e_1 As System.Windows.Forms.ComboBox
    Friend WithEvents combo22b_1 As System.Windows.Forms.ComboBox
    Friend WithEvents combo22e_2 As System.Windows.Forms.ComboBox
    Friend WithEvents combo22b_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tb79_2a As System.Windows.Forms.TextBox
    Friend WithEvents tb79_2b As System.Windows.Forms.TextBox
    Friend WithEvents tb79_2c As System.Windows.Forms.TextBox
    Friend WithEvents tb79_2d As System.Windows.Forms.TextBox
    Friend WithEvents tb79_3d As System.Windows.Forms.TextBox
    Friend WithEvents tb79_3c As System.Windows.Forms.TextBox
    Friend WithEvents tb79_3b As System.Windows.Forms.TextBox
    Friend WithEvents tb79_3a As System.Windows.Forms.TextBox
    Friend WithEvents tb79_4d As System.Windows.Forms.TextBox
    Friend WithEvents tb79_4c As System.Windows.Forms.TextBox
    Friend WithEvents tb79_4b As System.Windows.Forms.TextBox
    Friend WithEvents tb79_4a As System.Windows.Forms.TextBox
    Friend WithEvents cb79_2e As System.Windows.Forms.CheckBox
    Friend WithEvents cb79_3e As System.Windows.Forms.CheckBox
    Friend WithEvents cb79_4e As System.Windows.Forms.CheckBox
    Friend WithEvents cmd79_2setNE As System.Windows.Forms.Button
    Friend WithEvents cmd79_3setNE As System.Windows.Forms.Button
    Friend WithEvents cmd79_4setNE As System.Windows.Forms.Button
    Friend WithEvents cmd79_4setE As System.Windows.Forms.Button
    Friend WithEvents cmd79_2setE As System.Windows.Forms.Button
    Friend WithEvents cmd79_3setE As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblNameKlient As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdSpaltenKopieren As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
