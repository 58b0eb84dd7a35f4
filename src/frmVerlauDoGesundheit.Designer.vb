<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVerlauDoGesundheit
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
        Me.lblNameKlient = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbl56 = New System.Windows.Forms.Label
        Me.combo56b = New System.Windows.Forms.ComboBox
        Me.combo56e = New System.Windows.Forms.ComboBox
        Me.lbl57 = New System.Windows.Forms.Label
        Me.combo57b = New System.Windows.Forms.ComboBox
        Me.combo57e = New System.Windows.Forms.ComboBox
        Me.lbl58 = New System.Windows.Forms.Label
        Me.combo58b = New System.Windows.Forms.ComboBox
        Me.combo58e = New System.Windows.Forms.ComboBox
        Me.lbl59 = New System.Windows.Forms.Label
        Me.combo59b = New System.Windows.Forms.ComboBox
        Me.combo59e = New System.Windows.Forms.ComboBox
        Me.lbl60 = New System.Windows.Forms.Label
        Me.combo60b = New System.Windows.Forms.ComboBox
        Me.combo60e = New System.Windows.Forms.ComboBox
        Me.lbl61 = New System.Windows.Forms.Label
        Me.combo61b = New System.Windows.Forms.ComboBox
        Me.combo61e = New System.Windows.Forms.ComboBox
        Me.lbl62 = New System.Windows.Forms.Label
        Me.combo62b = New System.Windows.Forms.ComboBox
        Me.combo62e = New System.Windows.Forms.ComboBox
        Me.lbl63 = New System.Windows.Forms.Label
        Me.combo63b = New System.Windows.Forms.ComboBox
        Me.combo63e = New System.Windows.Forms.ComboBox
        Me.lbl64 = New System.Windows.Forms.Label
        Me.combo64b = New System.Windows.Forms.ComboBox
        Me.combo64e = New System.Windows.Forms.ComboBox
        Me.lbl65 = New System.Windows.Forms.Label
        Me.combo65b = New System.Windows.Forms.ComboBox
        Me.combo65e = New System.Windows.Forms.ComboBox
        Me.lbl66 = New System.Windows.Forms.Label
        Me.combo66b = New System.Windows.Forms.ComboBox
        Me.combo66e = New System.Windows.Forms.ComboBox
        Me.lbl67 = New System.Windows.Forms.Label
        Me.combo67b = New System.Windows.Forms.ComboBox
        Me.combo67e = New System.Windows.Forms.ComboBox
        Me.lbl68 = New System.Windows.Forms.Label
        Me.combo68b = New System.Windows.Forms.ComboBox
        Me.combo68e = New System.Windows.Forms.ComboBox
        Me.lbl69 = New System.Windows.Forms.Label
        Me.combo69b = New System.Windows.Forms.ComboBox
        Me.combo69e = New System.Windows.Forms.ComboBox
        Me.lbl70 = New System.Windows.Forms.Label
        Me.combo70b = New System.Windows.Forms.ComboBox
        Me.combo70e = New System.Windows.Forms.ComboBox
        Me.lbl71 = New System.Windows.Forms.Label
        Me.combo71b = New System.Windows.Forms.ComboBox
        Me.combo71e = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblTitel72b = New System.Windows.Forms.Label
        Me.cb72b_1 = New System.Windows.Forms.CheckBox
        Me.cb72b_2 = New System.Windows.Forms.CheckBox
        Me.cb72b_3 = New System.Windows.Forms.CheckBox
        Me.cb72b_4 = New System.Windows.Forms.CheckBox
        Me.cb72b_5 = New System.Windows.Forms.CheckBox
        Me.cb72b_6 = New System.Windows.Forms.CheckBox
        Me.cb72b_7 = New System.Windows.Forms.CheckBox
        Me.cmd72bsetNE = New System.Windows.Forms.Button
        Me.cmd72bsetE = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblTitel72e = New System.Windows.Forms.Label
        Me.cb72e_1 = New System.Windows.Forms.CheckBox
        Me.cb72e_2 = New System.Windows.Forms.CheckBox
        Me.cb72e_3 = New System.Windows.Forms.CheckBox
        Me.cb72e_4 = New System.Windows.Forms.CheckBox
        Me.cb72e_5 = New System.Windows.Forms.CheckBox
        Me.cb72e_6 = New System.Windows.Forms.CheckBox
        Me.cb72e_7 = New System.Windows.Forms.CheckBox
        Me.cmd72esetNE = New System.Windows.Forms.Button
        Me.cmd72esetE = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNameKlient
        '
        Me.lblNameKlient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameKlient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNameKlient.Location = New System.Drawing.Point(12, 13)
        Me.lblNameKlient.Name = "lblNameKlient"
        Me.lblNameKlient.Size = New System.Drawing.Size(440, 24)
        Me.lblNameKlient.TabIndex = 0
        Me.lblNameKlient.Text = "lblNameKlient"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(560, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(260, 24)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Verlaudo Gesundheit / Psyche"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.combo71e)
        Me.Panel1.Controls.Add(Me.combo71b)
        Me.Panel1.Controls.Add(Me.lbl71)
        Me.Panel1.Controls.Add(Me.combo70e)
        Me.Panel1.Controls.Add(Me.combo70b)
        Me.Panel1.Controls.Add(Me.lbl70)
        Me.Panel1.Controls.Add(Me.combo69e)
        Me.Panel1.Controls.Add(Me.combo69b)
        Me.Panel1.Controls.Add(Me.lbl69)
        Me.Panel1.Controls.Add(Me.combo68e)
        Me.Panel1.Controls.Add(Me.combo68b)
        Me.Panel1.Controls.Add(Me.lbl68)
        Me.Panel1.Controls.Add(Me.combo67e)
        Me.Panel1.Controls.Add(Me.combo67b)
        Me.Panel1.Controls.Add(Me.lbl67)
        Me.Panel1.Controls.Add(Me.combo66e)
        Me.Panel1.Controls.Add(Me.combo66b)
        Me.Panel1.Controls.Add(Me.lbl66)
        Me.Panel1.Controls.Add(Me.combo65e)
        Me.Panel1.Controls.Add(Me.combo65b)
        Me.Panel1.Controls.Add(Me.lbl65)
        Me.Panel1.Controls.Add(Me.combo64e)
        Me.Panel1.Controls.Add(Me.combo64b)
        Me.Panel1.Controls.Add(Me.lbl64)
        Me.Panel1.Controls.Add(Me.combo63e)
        Me.Panel1.Controls.Add(Me.combo63b)
        Me.Panel1.Controls.Add(Me.lbl63)
        Me.Panel1.Controls.Add(Me.combo62e)
        Me.Panel1.Controls.Add(Me.combo62b)
        Me.Panel1.Controls.Add(Me.lbl62)
        Me.Panel1.Controls.Add(Me.combo61e)
        Me.Panel1.Controls.Add(Me.combo61b)
        Me.Panel1.Controls.Add(Me.lbl61)
        Me.Panel1.Controls.Add(Me.combo60e)
        Me.Panel1.Controls.Add(Me.combo60b)
        Me.Panel1.Controls.Add(Me.lbl60)
        Me.Panel1.Controls.Add(Me.combo59e)
        Me.Panel1.Controls.Add(Me.combo59b)
        Me.Panel1.Controls.Add(Me.lbl59)
        Me.Panel1.Controls.Add(Me.combo58e)
        Me.Panel1.Controls.Add(Me.combo58b)
        Me.Panel1.Controls.Add(Me.lbl58)
        Me.Panel1.Controls.Add(Me.combo57e)
        Me.Panel1.Controls.Add(Me.combo57b)
        Me.Panel1.Controls.Add(Me.lbl57)
        Me.Panel1.Controls.Add(Me.combo56e)
        Me.Panel1.Controls.Add(Me.combo56b)
        Me.Panel1.Controls.Add(Me.lbl56)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(15, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(790, 480)
        Me.Panel1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(400, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Betreuungsbeginn"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(640, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Aktuell"
        '
        'lbl56
        '
        Me.lbl56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl56.Location = New System.Drawing.Point(5, 38)
        Me.lbl56.Name = "lbl56"
        Me.lbl56.Size = New System.Drawing.Size(330, 15)
        Me.lbl56.TabIndex = 5
        Me.lbl56.Text = "Körperliche Gesundheit beeinträchtigt"
        Me.lbl56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo56b
        '
        Me.combo56b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo56b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo56b.FormattingEnabled = True
        Me.combo56b.Location = New System.Drawing.Point(350, 35)
        Me.combo56b.Name = "combo56b"
        Me.combo56b.Size = New System.Drawing.Size(220, 23)
        Me.combo56b.TabIndex = 6
        '
        'combo56e
        '
        Me.combo56e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo56e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo56e.FormattingEnabled = True
        Me.combo56e.Location = New System.Drawing.Point(580, 35)
        Me.combo56e.Name = "combo56e"
        Me.combo56e.Size = New System.Drawing.Size(200, 23)
        Me.combo56e.TabIndex = 7
        '
        'lbl57
        '
        Me.lbl57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl57.Location = New System.Drawing.Point(5, 65)
        Me.lbl57.Name = "lbl57"
        Me.lbl57.Size = New System.Drawing.Size(330, 15)
        Me.lbl57.TabIndex = 8
        Me.lbl57.Text = "Behinderung (Grad der Behinderung)"
        Me.lbl57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo57b
        '
        Me.combo57b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo57b.FormattingEnabled = True
        Me.combo57b.Location = New System.Drawing.Point(350, 62)
        Me.combo57b.Name = "combo57b"
        Me.combo57b.Size = New System.Drawing.Size(220, 23)
        Me.combo57b.TabIndex = 9
        '
        'combo57e
        '
        Me.combo57e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo57e.FormattingEnabled = True
        Me.combo57e.Location = New System.Drawing.Point(580, 62)
        Me.combo57e.Name = "combo57e"
        Me.combo57e.Size = New System.Drawing.Size(200, 23)
        Me.combo57e.TabIndex = 10
        '
        'lbl58
        '
        Me.lbl58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl58.Location = New System.Drawing.Point(5, 92)
        Me.lbl58.Name = "lbl58"
        Me.lbl58.Size = New System.Drawing.Size(330, 15)
        Me.lbl58.TabIndex = 11
        Me.lbl58.Text = "HIV-Test"
        Me.lbl58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo58b
        '
        Me.combo58b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo58b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo58b.FormattingEnabled = True
        Me.combo58b.Location = New System.Drawing.Point(350, 89)
        Me.combo58b.Name = "combo58b"
        Me.combo58b.Size = New System.Drawing.Size(220, 23)
        Me.combo58b.TabIndex = 12
        '
        'combo58e
        '
        Me.combo58e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo58e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo58e.FormattingEnabled = True
        Me.combo58e.Location = New System.Drawing.Point(580, 89)
        Me.combo58e.Name = "combo58e"
        Me.combo58e.Size = New System.Drawing.Size(200, 23)
        Me.combo58e.TabIndex = 13
        '
        'lbl59
        '
        Me.lbl59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl59.Location = New System.Drawing.Point(5, 119)
        Me.lbl59.Name = "lbl59"
        Me.lbl59.Size = New System.Drawing.Size(330, 15)
        Me.lbl59.TabIndex = 14
        Me.lbl59.Text = "Hepatitis-C-Test"
        Me.lbl59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo59b
        '
        Me.combo59b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo59b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo59b.FormattingEnabled = True
        Me.combo59b.Location = New System.Drawing.Point(350, 116)
        Me.combo59b.Name = "combo59b"
        Me.combo59b.Size = New System.Drawing.Size(220, 23)
        Me.combo59b.TabIndex = 15
        '
        'combo59e
        '
        Me.combo59e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo59e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo59e.FormattingEnabled = True
        Me.combo59e.Location = New System.Drawing.Point(580, 116)
        Me.combo59e.Name = "combo59e"
        Me.combo59e.Size = New System.Drawing.Size(200, 23)
        Me.combo59e.TabIndex = 16
        '
        'lbl60
        '
        Me.lbl60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl60.Location = New System.Drawing.Point(5, 146)
        Me.lbl60.Name = "lbl60"
        Me.lbl60.Size = New System.Drawing.Size(330, 15)
        Me.lbl60.TabIndex = 17
        Me.lbl60.Text = "Hepatitis-B-Impfung"
        Me.lbl60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo60b
        '
        Me.combo60b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo60b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo60b.FormattingEnabled = True
        Me.combo60b.Location = New System.Drawing.Point(350, 143)
        Me.combo60b.Name = "combo60b"
        Me.combo60b.Size = New System.Drawing.Size(220, 23)
        Me.combo60b.TabIndex = 18
        '
        'combo60e
        '
        Me.combo60e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo60e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo60e.FormattingEnabled = True
        Me.combo60e.Location = New System.Drawing.Point(580, 143)
        Me.combo60e.Name = "combo60e"
        Me.combo60e.Size = New System.Drawing.Size(200, 23)
        Me.combo60e.TabIndex = 19
        '
        'lbl61
        '
        Me.lbl61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl61.Location = New System.Drawing.Point(5, 173)
        Me.lbl61.Name = "lbl61"
        Me.lbl61.Size = New System.Drawing.Size(330, 15)
        Me.lbl61.TabIndex = 20
        Me.lbl61.Text = "Zahnstatus"
        Me.lbl61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo61b
        '
        Me.combo61b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo61b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo61b.FormattingEnabled = True
        Me.combo61b.Location = New System.Drawing.Point(350, 170)
        Me.combo61b.Name = "combo61b"
        Me.combo61b.Size = New System.Drawing.Size(220, 23)
        Me.combo61b.TabIndex = 21
        '
        'combo61e
        '
        Me.combo61e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo61e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo61e.FormattingEnabled = True
        Me.combo61e.Location = New System.Drawing.Point(580, 170)
        Me.combo61e.Name = "combo61e"
        Me.combo61e.Size = New System.Drawing.Size(200, 23)
        Me.combo61e.TabIndex = 22
        '
        'lbl62
        '
        Me.lbl62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl62.Location = New System.Drawing.Point(5, 200)
        Me.lbl62.Name = "lbl62"
        Me.lbl62.Size = New System.Drawing.Size(330, 15)
        Me.lbl62.TabIndex = 23
        Me.lbl62.Text = "Safer Use (gebrauchtes Spritzbesteck gemieden)"
        Me.lbl62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo62b
        '
        Me.combo62b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo62b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo62b.FormattingEnabled = True
        Me.combo62b.Location = New System.Drawing.Point(350, 197)
        Me.combo62b.Name = "combo62b"
        Me.combo62b.Size = New System.Drawing.Size(220, 23)
        Me.combo62b.TabIndex = 24
        '
        'combo62e
        '
        Me.combo62e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo62e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo62e.FormattingEnabled = True
        Me.combo62e.Location = New System.Drawing.Point(580, 197)
        Me.combo62e.Name = "combo62e"
        Me.combo62e.Size = New System.Drawing.Size(200, 23)
        Me.combo62e.TabIndex = 25
        '
        'lbl63
        '
        Me.lbl63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl63.Location = New System.Drawing.Point(5, 227)
        Me.lbl63.Name = "lbl63"
        Me.lbl63.Size = New System.Drawing.Size(330, 15)
        Me.lbl63.TabIndex = 26
        Me.lbl63.Text = "Depressivität"
        Me.lbl63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo63b
        '
        Me.combo63b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo63b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo63b.FormattingEnabled = True
        Me.combo63b.Location = New System.Drawing.Point(350, 224)
        Me.combo63b.Name = "combo63b"
        Me.combo63b.Size = New System.Drawing.Size(220, 23)
        Me.combo63b.TabIndex = 27
        '
        'combo63e
        '
        Me.combo63e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo63e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo63e.FormattingEnabled = True
        Me.combo63e.Location = New System.Drawing.Point(580, 224)
        Me.combo63e.Name = "combo63e"
        Me.combo63e.Size = New System.Drawing.Size(200, 23)
        Me.combo63e.TabIndex = 28
        '
        'lbl64
        '
        Me.lbl64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl64.Location = New System.Drawing.Point(5, 254)
        Me.lbl64.Name = "lbl64"
        Me.lbl64.Size = New System.Drawing.Size(330, 15)
        Me.lbl64.TabIndex = 29
        Me.lbl64.Text = "Ängste/Phobien"
        Me.lbl64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo64b
        '
        Me.combo64b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo64b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo64b.FormattingEnabled = True
        Me.combo64b.Location = New System.Drawing.Point(350, 251)
        Me.combo64b.Name = "combo64b"
        Me.combo64b.Size = New System.Drawing.Size(220, 23)
        Me.combo64b.TabIndex = 30
        '
        'combo64e
        '
        Me.combo64e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo64e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo64e.FormattingEnabled = True
        Me.combo64e.Location = New System.Drawing.Point(580, 251)
        Me.combo64e.Name = "combo64e"
        Me.combo64e.Size = New System.Drawing.Size(200, 23)
        Me.combo64e.TabIndex = 31
        '
        'lbl65
        '
        Me.lbl65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl65.Location = New System.Drawing.Point(5, 281)
        Me.lbl65.Name = "lbl65"
        Me.lbl65.Size = New System.Drawing.Size(330, 15)
        Me.lbl65.TabIndex = 32
        Me.lbl65.Text = "Nervosität/Unruhe"
        Me.lbl65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo65b
        '
        Me.combo65b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo65b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo65b.FormattingEnabled = True
        Me.combo65b.Location = New System.Drawing.Point(350, 278)
        Me.combo65b.Name = "combo65b"
        Me.combo65b.Size = New System.Drawing.Size(220, 23)
        Me.combo65b.TabIndex = 33
        '
        'combo65e
        '
        Me.combo65e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo65e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo65e.FormattingEnabled = True
        Me.combo65e.Location = New System.Drawing.Point(580, 278)
        Me.combo65e.Name = "combo65e"
        Me.combo65e.Size = New System.Drawing.Size(200, 23)
        Me.combo65e.TabIndex = 34
        '
        'lbl66
        '
        Me.lbl66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl66.Location = New System.Drawing.Point(5, 308)
        Me.lbl66.Name = "lbl66"
        Me.lbl66.Size = New System.Drawing.Size(330, 15)
        Me.lbl66.TabIndex = 35
        Me.lbl66.Text = "Aggressivität"
        Me.lbl66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo66b
        '
        Me.combo66b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo66b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo66b.FormattingEnabled = True
        Me.combo66b.Location = New System.Drawing.Point(350, 305)
        Me.combo66b.Name = "combo66b"
        Me.combo66b.Size = New System.Drawing.Size(220, 23)
        Me.combo66b.TabIndex = 36
        '
        'combo66e
        '
        Me.combo66e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo66e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo66e.FormattingEnabled = True
        Me.combo66e.Location = New System.Drawing.Point(580, 305)
        Me.combo66e.Name = "combo66e"
        Me.combo66e.Size = New System.Drawing.Size(200, 23)
        Me.combo66e.TabIndex = 37
        '
        'lbl67
        '
        Me.lbl67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl67.Location = New System.Drawing.Point(5, 335)
        Me.lbl67.Name = "lbl67"
        Me.lbl67.Size = New System.Drawing.Size(330, 15)
        Me.lbl67.TabIndex = 38
        Me.lbl67.Text = "Schlafstörungen"
        Me.lbl67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo67b
        '
        Me.combo67b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo67b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo67b.FormattingEnabled = True
        Me.combo67b.Location = New System.Drawing.Point(350, 332)
        Me.combo67b.Name = "combo67b"
        Me.combo67b.Size = New System.Drawing.Size(220, 23)
        Me.combo67b.TabIndex = 39
        '
        'combo67e
        '
        Me.combo67e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo67e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo67e.FormattingEnabled = True
        Me.combo67e.Location = New System.Drawing.Point(580, 332)
        Me.combo67e.Name = "combo67e"
        Me.combo67e.Size = New System.Drawing.Size(200, 23)
        Me.combo67e.TabIndex = 40
        '
        'lbl68
        '
        Me.lbl68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl68.Location = New System.Drawing.Point(5, 362)
        Me.lbl68.Name = "lbl68"
        Me.lbl68.Size = New System.Drawing.Size(330, 15)
        Me.lbl68.TabIndex = 41
        Me.lbl68.Text = "Konzentrationsstörungen"
        Me.lbl68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo68b
        '
        Me.combo68b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo68b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo68b.FormattingEnabled = True
        Me.combo68b.Location = New System.Drawing.Point(350, 359)
        Me.combo68b.Name = "combo68b"
        Me.combo68b.Size = New System.Drawing.Size(220, 23)
        Me.combo68b.TabIndex = 42
        '
        'combo68e
        '
        Me.combo68e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo68e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo68e.FormattingEnabled = True
        Me.combo68e.Location = New System.Drawing.Point(580, 359)
        Me.combo68e.Name = "combo68e"
        Me.combo68e.Size = New System.Drawing.Size(200, 23)
        Me.combo68e.TabIndex = 43
        '
        'lbl69
        '
        Me.lbl69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl69.Location = New System.Drawing.Point(5, 389)
        Me.lbl69.Name = "lbl69"
        Me.lbl69.Size = New System.Drawing.Size(330, 15)
        Me.lbl69.TabIndex = 44
        Me.lbl69.Text = "Halluzinationen"
        Me.lbl69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo69b
        '
        Me.combo69b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo69b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo69b.FormattingEnabled = True
        Me.combo69b.Location = New System.Drawing.Point(350, 386)
        Me.combo69b.Name = "combo69b"
        Me.combo69b.Size = New System.Drawing.Size(220, 23)
        Me.combo69b.TabIndex = 45
        '
        'combo69e
        '
        Me.combo69e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo69e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo69e.FormattingEnabled = True
        Me.combo69e.Location = New System.Drawing.Point(580, 386)
        Me.combo69e.Name = "combo69e"
        Me.combo69e.Size = New System.Drawing.Size(200, 23)
        Me.combo69e.TabIndex = 46
        '
        'lbl70
        '
        Me.lbl70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl70.Location = New System.Drawing.Point(5, 416)
        Me.lbl70.Name = "lbl70"
        Me.lbl70.Size = New System.Drawing.Size(330, 15)
        Me.lbl70.TabIndex = 47
        Me.lbl70.Text = "Suizidgedanken"
        Me.lbl70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo70b
        '
        Me.combo70b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo70b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo70b.FormattingEnabled = True
        Me.combo70b.Location = New System.Drawing.Point(350, 413)
        Me.combo70b.Name = "combo70b"
        Me.combo70b.Size = New System.Drawing.Size(220, 23)
        Me.combo70b.TabIndex = 48
        '
        'combo70e
        '
        Me.combo70e.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo70e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo70e.FormattingEnabled = True
        Me.combo70e.Location = New System.Drawing.Point(580, 413)
        Me.combo70e.Name = "combo70e"
        Me.combo70e.Size = New System.Drawing.Size(200, 23)
        Me.combo70e.TabIndex = 49
        '
        'lbl71
        '
        Me.lbl71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl71.Location = New System.Drawing.Point(5, 443)
        Me.lbl71.Name = "lbl71"
        Me.lbl71.Size = New System.Drawing.Size(330, 15)
        Me.lbl71.TabIndex = 50
        Me.lbl71.Text = "Suizidversuche (Anzahl)"
        Me.lbl71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'combo71b
        '
        Me.combo71b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo71b.FormattingEnabled = True
        Me.combo71b.Location = New System.Drawing.Point(350, 440)
        Me.combo71b.Name = "combo71b"
        Me.combo71b.Size = New System.Drawing.Size(220, 23)
        Me.combo71b.TabIndex = 51
        '
        'combo71e
        '
        Me.combo71e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo71e.FormattingEnabled = True
        Me.combo71e.Location = New System.Drawing.Point(580, 440)
        Me.combo71e.Name = "combo71e"
        Me.combo71e.Size = New System.Drawing.Size(200, 23)
        Me.combo71e.TabIndex = 52
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmd72bsetE)
        Me.Panel2.Controls.Add(Me.cmd72bsetNE)
        Me.Panel2.Controls.Add(Me.cb72b_7)
        Me.Panel2.Controls.Add(Me.cb72b_6)
        Me.Panel2.Controls.Add(Me.cb72b_5)
        Me.Panel2.Controls.Add(Me.cb72b_4)
        Me.Panel2.Controls.Add(Me.cb72b_3)
        Me.Panel2.Controls.Add(Me.cb72b_2)
        Me.Panel2.Controls.Add(Me.cb72b_1)
        Me.Panel2.Controls.Add(Me.lblTitel72b)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(15, 540)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(385, 150)
        Me.Panel2.TabIndex = 53
        '
        'lblTitel72b
        '
        Me.lblTitel72b.AutoSize = True
        Me.lblTitel72b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel72b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblTitel72b.Location = New System.Drawing.Point(5, 7)
        Me.lblTitel72b.Name = "lblTitel72b"
        Me.lblTitel72b.Size = New System.Drawing.Size(240, 15)
        Me.lblTitel72b.TabIndex = 54
        Me.lblTitel72b.Text = "Erkrankungen bei Betreuungsbeginn"
        '
        'cb72b_1
        '
        Me.cb72b_1.AutoSize = True
        Me.cb72b_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72b_1.ForeColor = System.Drawing.Color.White
        Me.cb72b_1.Location = New System.Drawing.Point(10, 35)
        Me.cb72b_1.Name = "cb72b_1"
        Me.cb72b_1.Size = New System.Drawing.Size(170, 19)
        Me.cb72b_1.TabIndex = 55
        Me.cb72b_1.Text = "HIV-Infektion"
        Me.cb72b_1.UseVisualStyleBackColor = True
        '
        'cb72b_2
        '
        Me.cb72b_2.AutoSize = True
        Me.cb72b_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72b_2.ForeColor = System.Drawing.Color.White
        Me.cb72b_2.Location = New System.Drawing.Point(10, 62)
        Me.cb72b_2.Name = "cb72b_2"
        Me.cb72b_2.Size = New System.Drawing.Size(170, 19)
        Me.cb72b_2.TabIndex = 56
        Me.cb72b_2.Text = "Hepatitis B"
        Me.cb72b_2.UseVisualStyleBackColor = True
        '
        'cb72b_3
        '
        Me.cb72b_3.AutoSize = True
        Me.cb72b_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72b_3.ForeColor = System.Drawing.Color.White
        Me.cb72b_3.Location = New System.Drawing.Point(10, 89)
        Me.cb72b_3.Name = "cb72b_3"
        Me.cb72b_3.Size = New System.Drawing.Size(170, 19)
        Me.cb72b_3.TabIndex = 57
        Me.cb72b_3.Text = "Hepatitis C"
        Me.cb72b_3.UseVisualStyleBackColor = True
        '
        'cb72b_4
        '
        Me.cb72b_4.AutoSize = True
        Me.cb72b_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72b_4.ForeColor = System.Drawing.Color.White
        Me.cb72b_4.Location = New System.Drawing.Point(10, 116)
        Me.cb72b_4.Name = "cb72b_4"
        Me.cb72b_4.Size = New System.Drawing.Size(170, 19)
        Me.cb72b_4.TabIndex = 58
        Me.cb72b_4.Text = "Leberschädigung"
        Me.cb72b_4.UseVisualStyleBackColor = True
        '
        'cb72b_5
        '
        Me.cb72b_5.AutoSize = True
        Me.cb72b_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72b_5.ForeColor = System.Drawing.Color.White
        Me.cb72b_5.Location = New System.Drawing.Point(195, 35)
        Me.cb72b_5.Name = "cb72b_5"
        Me.cb72b_5.Size = New System.Drawing.Size(170, 19)
        Me.cb72b_5.TabIndex = 59
        Me.cb72b_5.Text = "Tuberkulose"
        Me.cb72b_5.UseVisualStyleBackColor = True
        '
        'cb72b_6
        '
        Me.cb72b_6.AutoSize = True
        Me.cb72b_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72b_6.ForeColor = System.Drawing.Color.White
        Me.cb72b_6.Location = New System.Drawing.Point(195, 62)
        Me.cb72b_6.Name = "cb72b_6"
        Me.cb72b_6.Size = New System.Drawing.Size(170, 19)
        Me.cb72b_6.TabIndex = 60
        Me.cb72b_6.Text = "Krampfanfälle"
        Me.cb72b_6.UseVisualStyleBackColor = True
        '
        'cb72b_7
        '
        Me.cb72b_7.AutoSize = True
        Me.cb72b_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72b_7.ForeColor = System.Drawing.Color.White
        Me.cb72b_7.Location = New System.Drawing.Point(195, 89)
        Me.cb72b_7.Name = "cb72b_7"
        Me.cb72b_7.Size = New System.Drawing.Size(170, 19)
        Me.cb72b_7.TabIndex = 61
        Me.cb72b_7.Text = "Abszesse/Venenentzündung"
        Me.cb72b_7.UseVisualStyleBackColor = True
        '
        'cmd72bsetNE
        '
        Me.cmd72bsetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd72bsetNE.ForeColor = System.Drawing.Color.White
        Me.cmd72bsetNE.Location = New System.Drawing.Point(265, 3)
        Me.cmd72bsetNE.Name = "cmd72bsetNE"
        Me.cmd72bsetNE.Size = New System.Drawing.Size(110, 26)
        Me.cmd72bsetNE.TabIndex = 62
        Me.cmd72bsetNE.Text = "n. erhoben"
        Me.cmd72bsetNE.UseVisualStyleBackColor = False
        '
        'cmd72bsetE
        '
        Me.cmd72bsetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd72bsetE.ForeColor = System.Drawing.Color.White
        Me.cmd72bsetE.Location = New System.Drawing.Point(5, 32)
        Me.cmd72bsetE.Name = "cmd72bsetE"
        Me.cmd72bsetE.Size = New System.Drawing.Size(373, 112)
        Me.cmd72bsetE.TabIndex = 63
        Me.cmd72bsetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd72bsetE.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.cmd72esetE)
        Me.Panel3.Controls.Add(Me.cmd72esetNE)
        Me.Panel3.Controls.Add(Me.cb72e_7)
        Me.Panel3.Controls.Add(Me.cb72e_6)
        Me.Panel3.Controls.Add(Me.cb72e_5)
        Me.Panel3.Controls.Add(Me.cb72e_4)
        Me.Panel3.Controls.Add(Me.cb72e_3)
        Me.Panel3.Controls.Add(Me.cb72e_2)
        Me.Panel3.Controls.Add(Me.cb72e_1)
        Me.Panel3.Controls.Add(Me.lblTitel72e)
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(420, 540)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(385, 150)
        Me.Panel3.TabIndex = 64
        '
        'lblTitel72e
        '
        Me.lblTitel72e.AutoSize = True
        Me.lblTitel72e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel72e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblTitel72e.Location = New System.Drawing.Point(5, 7)
        Me.lblTitel72e.Name = "lblTitel72e"
        Me.lblTitel72e.Size = New System.Drawing.Size(240, 15)
        Me.lblTitel72e.TabIndex = 65
        Me.lblTitel72e.Text = "Erkrankungen aktuell"
        '
        'cb72e_1
        '
        Me.cb72e_1.AutoSize = True
        Me.cb72e_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72e_1.ForeColor = System.Drawing.Color.White
        Me.cb72e_1.Location = New System.Drawing.Point(10, 35)
        Me.cb72e_1.Name = "cb72e_1"
        Me.cb72e_1.Size = New System.Drawing.Size(170, 19)
        Me.cb72e_1.TabIndex = 66
        Me.cb72e_1.Text = "HIV-Infektion"
        Me.cb72e_1.UseVisualStyleBackColor = True
        '
        'cb72e_2
        '
        Me.cb72e_2.AutoSize = True
        Me.cb72e_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72e_2.ForeColor = System.Drawing.Color.White
        Me.cb72e_2.Location = New System.Drawing.Point(10, 62)
        Me.cb72e_2.Name = "cb72e_2"
        Me.cb72e_2.Size = New System.Drawing.Size(170, 19)
        Me.cb72e_2.TabIndex = 67
        Me.cb72e_2.Text = "Hepatitis B"
        Me.cb72e_2.UseVisualStyleBackColor = True
        '
        'cb72e_3
        '
        Me.cb72e_3.AutoSize = True
        Me.cb72e_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72e_3.ForeColor = System.Drawing.Color.White
        Me.cb72e_3.Location = New System.Drawing.Point(10, 89)
        Me.cb72e_3.Name = "cb72e_3"
        Me.cb72e_3.Size = New System.Drawing.Size(170, 19)
        Me.cb72e_3.TabIndex = 68
        Me.cb72e_3.Text = "Hepatitis C"
        Me.cb72e_3.UseVisualStyleBackColor = True
        '
        'cb72e_4
        '
        Me.cb72e_4.AutoSize = True
        Me.cb72e_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72e_4.ForeColor = System.Drawing.Color.White
        Me.cb72e_4.Location = New System.Drawing.Point(10, 116)
        Me.cb72e_4.Name = "cb72e_4"
        Me.cb72e_4.Size = New System.Drawing.Size(170, 19)
        Me.cb72e_4.TabIndex = 69
        Me.cb72e_4.Text = "Leberschädigung"
        Me.cb72e_4.UseVisualStyleBackColor = True
        '
        'cb72e_5
        '
        Me.cb72e_5.AutoSize = True
        Me.cb72e_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72e_5.ForeColor = System.Drawing.Color.White
        Me.cb72e_5.Location = New System.Drawing.Point(195, 35)
        Me.cb72e_5.Name = "cb72e_5"
        Me.cb72e_5.Size = New System.Drawing.Size(170, 19)
        Me.cb72e_5.TabIndex = 70
        Me.cb72e_5.Text = "Tuberkulose"
        Me.cb72e_5.UseVisualStyleBackColor = True
        '
        'cb72e_6
        '
        Me.cb72e_6.AutoSize = True
        Me.cb72e_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72e_6.ForeColor = System.Drawing.Color.White
        Me.cb72e_6.Location = New System.Drawing.Point(195, 62)
        Me.cb72e_6.Name = "cb72e_6"
        Me.cb72e_6.Size = New System.Drawing.Size(170, 19)
        Me.cb72e_6.TabIndex = 71
        Me.cb72e_6.Text = "Krampfanfälle"
        Me.cb72e_6.UseVisualStyleBackColor = True
        '
        'cb72e_7
        '
        Me.cb72e_7.AutoSize = True
        Me.cb72e_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb72e_7.ForeColor = System.Drawing.Color.White
        Me.cb72e_7.Location = New System.Drawing.Point(195, 89)
        Me.cb72e_7.Name = "cb72e_7"
        Me.cb72e_7.Size = New System.Drawing.Size(170, 19)
        Me.cb72e_7.TabIndex = 72
        Me.cb72e_7.Text = "Abszesse/Venenentzündung"
        Me.cb72e_7.UseVisualStyleBackColor = True
        '
        'cmd72esetNE
        '
        Me.cmd72esetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd72esetNE.ForeColor = System.Drawing.Color.White
        Me.cmd72esetNE.Location = New System.Drawing.Point(265, 3)
        Me.cmd72esetNE.Name = "cmd72esetNE"
        Me.cmd72esetNE.Size = New System.Drawing.Size(110, 26)
        Me.cmd72esetNE.TabIndex = 73
        Me.cmd72esetNE.Text = "n. erhoben"
        Me.cmd72esetNE.UseVisualStyleBackColor = False
        '
        'cmd72esetE
        '
        Me.cmd72esetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd72esetE.ForeColor = System.Drawing.Color.White
        Me.cmd72esetE.Location = New System.Drawing.Point(5, 32)
        Me.cmd72esetE.Name = "cmd72esetE"
        Me.cmd72esetE.Size = New System.Drawing.Size(373, 112)
        Me.cmd72esetE.TabIndex = 74
        Me.cmd72esetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmd72esetE.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(825, 614)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 75
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(825, 655)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 76
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'frmVerlauDoGesundheit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(915, 705)
        Me.Controls.Add(Me.lblNameKlient)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmVerlauDoGesundheit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVerlauDoGesundheit"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNameKlient As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl56 As System.Windows.Forms.Label
    Friend WithEvents combo56b As System.Windows.Forms.ComboBox
    Friend WithEvents combo56e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl57 As System.Windows.Forms.Label
    Friend WithEvents combo57b As System.Windows.Forms.ComboBox
    Friend WithEvents combo57e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl58 As System.Windows.Forms.Label
    Friend WithEvents combo58b As System.Windows.Forms.ComboBox
    Friend WithEvents combo58e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl59 As System.Windows.Forms.Label
    Friend WithEvents combo59b As System.Windows.Forms.ComboBox
    Friend WithEvents combo59e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl60 As System.Windows.Forms.Label
    Friend WithEvents combo60b As System.Windows.Forms.ComboBox
    Friend WithEvents combo60e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl61 As System.Windows.Forms.Label
    Friend WithEvents combo61b As System.Windows.Forms.ComboBox
    Friend WithEvents combo61e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl62 As System.Windows.Forms.Label
    Friend WithEvents combo62b As System.Windows.Forms.ComboBox
    Friend WithEvents combo62e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl63 As System.Windows.Forms.Label
    Friend WithEvents combo63b As System.Windows.Forms.ComboBox
    Friend WithEvents combo63e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl64 As System.Windows.Forms.Label
    Friend WithEvents combo64b As System.Windows.Forms.ComboBox
    Friend WithEvents combo64e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl65 As System.Windows.Forms.Label
    Friend WithEvents combo65b As System.Windows.Forms.ComboBox
    Friend WithEvents combo65e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl66 As System.Windows.Forms.Label
    Friend WithEvents combo66b As System.Windows.Forms.ComboBox
    Friend WithEvents combo66e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl67 As System.Windows.Forms.Label
    Friend WithEvents combo67b As System.Windows.Forms.ComboBox
    Friend WithEvents combo67e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl68 As System.Windows.Forms.Label
    Friend WithEvents combo68b As System.Windows.Forms.ComboBox
    Friend WithEvents combo68e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl69 As System.Windows.Forms.Label
    Friend WithEvents combo69b As System.Windows.Forms.ComboBox
    Friend WithEvents combo69e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl70 As System.Windows.Forms.Label
    Friend WithEvents combo70b As System.Windows.Forms.ComboBox
    Friend WithEvents combo70e As System.Windows.Forms.ComboBox
    Friend WithEvents lbl71 As System.Windows.Forms.Label
    Friend WithEvents combo71b As System.Windows.Forms.ComboBox
    Friend WithEvents combo71e As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblTitel72b As System.Windows.Forms.Label
    Friend WithEvents cb72b_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72b_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72b_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72b_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72b_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72b_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72b_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd72bsetNE As System.Windows.Forms.Button
    Friend WithEvents cmd72bsetE As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblTitel72e As System.Windows.Forms.Label
    Friend WithEvents cb72e_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72e_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72e_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72e_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72e_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72e_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb72e_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd72esetNE As System.Windows.Forms.Button
    Friend WithEvents cmd72esetE As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
End Class
