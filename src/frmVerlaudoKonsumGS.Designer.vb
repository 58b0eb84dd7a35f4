<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVerlaudoKonsumGS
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblArt_1 = New System.Windows.Forms.Label
        Me.tbGSbh_1 = New System.Windows.Forms.TextBox
        Me.tbGSbm_1 = New System.Windows.Forms.TextBox
        Me.tbGSeh_1 = New System.Windows.Forms.TextBox
        Me.tbGSem_1 = New System.Windows.Forms.TextBox
        Me.lblArt_2 = New System.Windows.Forms.Label
        Me.tbGSbh_2 = New System.Windows.Forms.TextBox
        Me.tbGSbm_2 = New System.Windows.Forms.TextBox
        Me.tbGSeh_2 = New System.Windows.Forms.TextBox
        Me.tbGSem_2 = New System.Windows.Forms.TextBox
        Me.lblArt_3 = New System.Windows.Forms.Label
        Me.tbGSbh_3 = New System.Windows.Forms.TextBox
        Me.tbGSbm_3 = New System.Windows.Forms.TextBox
        Me.tbGSeh_3 = New System.Windows.Forms.TextBox
        Me.tbGSem_3 = New System.Windows.Forms.TextBox
        Me.lblArt_4 = New System.Windows.Forms.Label
        Me.tbGSbh_4 = New System.Windows.Forms.TextBox
        Me.tbGSbm_4 = New System.Windows.Forms.TextBox
        Me.tbGSeh_4 = New System.Windows.Forms.TextBox
        Me.tbGSem_4 = New System.Windows.Forms.TextBox
        Me.lblArt_5 = New System.Windows.Forms.Label
        Me.tbGSbh_5 = New System.Windows.Forms.TextBox
        Me.tbGSbm_5 = New System.Windows.Forms.TextBox
        Me.tbGSeh_5 = New System.Windows.Forms.TextBox
        Me.tbGSem_5 = New System.Windows.Forms.TextBox
        Me.lblArt_6 = New System.Windows.Forms.Label
        Me.tbGSbh_6 = New System.Windows.Forms.TextBox
        Me.tbGSbm_6 = New System.Windows.Forms.TextBox
        Me.tbGSeh_6 = New System.Windows.Forms.TextBox
        Me.tbGSem_6 = New System.Windows.Forms.TextBox
        Me.lblArt_7 = New System.Windows.Forms.Label
        Me.tbGSbh_7 = New System.Windows.Forms.TextBox
        Me.tbGSbm_7 = New System.Windows.Forms.TextBox
        Me.tbGSeh_7 = New System.Windows.Forms.TextBox
        Me.tbGSem_7 = New System.Windows.Forms.TextBox
        Me.lblArt_8 = New System.Windows.Forms.Label
        Me.tbGSbh_8 = New System.Windows.Forms.TextBox
        Me.tbGSbm_8 = New System.Windows.Forms.TextBox
        Me.tbGSeh_8 = New System.Windows.Forms.TextBox
        Me.tbGSem_8 = New System.Windows.Forms.TextBox
        Me.lblArt_9 = New System.Windows.Forms.Label
        Me.tbGSbh_9 = New System.Windows.Forms.TextBox
        Me.tbGSbm_9 = New System.Windows.Forms.TextBox
        Me.tbGSeh_9 = New System.Windows.Forms.TextBox
        Me.tbGSem_9 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmdGSbhsetNE = New System.Windows.Forms.Button
        Me.cmdGSbmsetNE = New System.Windows.Forms.Button
        Me.cmdGSehsetNE = New System.Windows.Forms.Button
        Me.cmdGSemsetNE = New System.Windows.Forms.Button
        Me.cmdGSbhsetE = New System.Windows.Forms.Button
        Me.cmdGSbmsetE = New System.Windows.Forms.Button
        Me.cmdGSehsetE = New System.Windows.Forms.Button
        Me.cmdGSemsetE = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNameKlient
        '
        Me.lblNameKlient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameKlient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNameKlient.Location = New System.Drawing.Point(12, 13)
        Me.lblNameKlient.Name = "lblNameKlient"
        Me.lblNameKlient.Size = New System.Drawing.Size(360, 24)
        Me.lblNameKlient.TabIndex = 0
        Me.lblNameKlient.Text = "lblNameKlient"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(380, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(300, 24)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Verlaudo Konsum GS/PC/Internet"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmdGSemsetE)
        Me.Panel1.Controls.Add(Me.cmdGSehsetE)
        Me.Panel1.Controls.Add(Me.cmdGSbmsetE)
        Me.Panel1.Controls.Add(Me.cmdGSbhsetE)
        Me.Panel1.Controls.Add(Me.cmdGSemsetNE)
        Me.Panel1.Controls.Add(Me.cmdGSehsetNE)
        Me.Panel1.Controls.Add(Me.cmdGSbmsetNE)
        Me.Panel1.Controls.Add(Me.cmdGSbhsetNE)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.tbGSem_9)
        Me.Panel1.Controls.Add(Me.tbGSeh_9)
        Me.Panel1.Controls.Add(Me.tbGSbm_9)
        Me.Panel1.Controls.Add(Me.tbGSbh_9)
        Me.Panel1.Controls.Add(Me.lblArt_9)
        Me.Panel1.Controls.Add(Me.tbGSem_8)
        Me.Panel1.Controls.Add(Me.tbGSeh_8)
        Me.Panel1.Controls.Add(Me.tbGSbm_8)
        Me.Panel1.Controls.Add(Me.tbGSbh_8)
        Me.Panel1.Controls.Add(Me.lblArt_8)
        Me.Panel1.Controls.Add(Me.tbGSem_7)
        Me.Panel1.Controls.Add(Me.tbGSeh_7)
        Me.Panel1.Controls.Add(Me.tbGSbm_7)
        Me.Panel1.Controls.Add(Me.tbGSbh_7)
        Me.Panel1.Controls.Add(Me.lblArt_7)
        Me.Panel1.Controls.Add(Me.tbGSem_6)
        Me.Panel1.Controls.Add(Me.tbGSeh_6)
        Me.Panel1.Controls.Add(Me.tbGSbm_6)
        Me.Panel1.Controls.Add(Me.tbGSbh_6)
        Me.Panel1.Controls.Add(Me.lblArt_6)
        Me.Panel1.Controls.Add(Me.tbGSem_5)
        Me.Panel1.Controls.Add(Me.tbGSeh_5)
        Me.Panel1.Controls.Add(Me.tbGSbm_5)
        Me.Panel1.Controls.Add(Me.tbGSbh_5)
        Me.Panel1.Controls.Add(Me.lblArt_5)
        Me.Panel1.Controls.Add(Me.tbGSem_4)
        Me.Panel1.Controls.Add(Me.tbGSeh_4)
        Me.Panel1.Controls.Add(Me.tbGSbm_4)
        Me.Panel1.Controls.Add(Me.tbGSbh_4)
        Me.Panel1.Controls.Add(Me.lblArt_4)
        Me.Panel1.Controls.Add(Me.tbGSem_3)
        Me.Panel1.Controls.Add(Me.tbGSeh_3)
        Me.Panel1.Controls.Add(Me.tbGSbm_3)
        Me.Panel1.Controls.Add(Me.tbGSbh_3)
        Me.Panel1.Controls.Add(Me.lblArt_3)
        Me.Panel1.Controls.Add(Me.tbGSem_2)
        Me.Panel1.Controls.Add(Me.tbGSeh_2)
        Me.Panel1.Controls.Add(Me.tbGSbm_2)
        Me.Panel1.Controls.Add(Me.tbGSbh_2)
        Me.Panel1.Controls.Add(Me.lblArt_2)
        Me.Panel1.Controls.Add(Me.tbGSem_1)
        Me.Panel1.Controls.Add(Me.tbGSeh_1)
        Me.Panel1.Controls.Add(Me.tbGSbm_1)
        Me.Panel1.Controls.Add(Me.tbGSbh_1)
        Me.Panel1.Controls.Add(Me.lblArt_1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(15, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(590, 560)
        Me.Panel1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(215, 5)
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
        Me.Label2.Location = New System.Drawing.Point(450, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Aktuell"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(190, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 30)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Konsum-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "häufigkeit"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(285, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 30)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Konsum-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "menge"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(400, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 30)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Konsum-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "häufigkeit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(495, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 30)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Konsum-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "menge"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArt_1
        '
        Me.lblArt_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArt_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblArt_1.Location = New System.Drawing.Point(0, 96)
        Me.lblArt_1.Name = "lblArt_1"
        Me.lblArt_1.Size = New System.Drawing.Size(195, 30)
        Me.lblArt_1.TabIndex = 9
        Me.lblArt_1.Text = "Geldspielautomaten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Spielhallen etc."
        Me.lblArt_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbGSbh_1
        '
        Me.tbGSbh_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbh_1.ForeColor = System.Drawing.Color.Black
        Me.tbGSbh_1.Location = New System.Drawing.Point(205, 100)
        Me.tbGSbh_1.Name = "tbGSbh_1"
        Me.tbGSbh_1.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbh_1.TabIndex = 10
        '
        'tbGSbm_1
        '
        Me.tbGSbm_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbm_1.ForeColor = System.Drawing.Color.Black
        Me.tbGSbm_1.Location = New System.Drawing.Point(300, 100)
        Me.tbGSbm_1.Name = "tbGSbm_1"
        Me.tbGSbm_1.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbm_1.TabIndex = 11
        '
        'tbGSeh_1
        '
        Me.tbGSeh_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSeh_1.ForeColor = System.Drawing.Color.Black
        Me.tbGSeh_1.Location = New System.Drawing.Point(415, 100)
        Me.tbGSeh_1.Name = "tbGSeh_1"
        Me.tbGSeh_1.Size = New System.Drawing.Size(54, 21)
        Me.tbGSeh_1.TabIndex = 12
        '
        'tbGSem_1
        '
        Me.tbGSem_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSem_1.ForeColor = System.Drawing.Color.Black
        Me.tbGSem_1.Location = New System.Drawing.Point(510, 100)
        Me.tbGSem_1.Name = "tbGSem_1"
        Me.tbGSem_1.Size = New System.Drawing.Size(54, 21)
        Me.tbGSem_1.TabIndex = 13
        '
        'lblArt_2
        '
        Me.lblArt_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArt_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblArt_2.Location = New System.Drawing.Point(0, 144)
        Me.lblArt_2.Name = "lblArt_2"
        Me.lblArt_2.Size = New System.Drawing.Size(195, 30)
        Me.lblArt_2.TabIndex = 14
        Me.lblArt_2.Text = "Kleines Spiel der Spielbank"
        Me.lblArt_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbGSbh_2
        '
        Me.tbGSbh_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbh_2.ForeColor = System.Drawing.Color.Black
        Me.tbGSbh_2.Location = New System.Drawing.Point(205, 148)
        Me.tbGSbh_2.Name = "tbGSbh_2"
        Me.tbGSbh_2.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbh_2.TabIndex = 15
        '
        'tbGSbm_2
        '
        Me.tbGSbm_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbm_2.ForeColor = System.Drawing.Color.Black
        Me.tbGSbm_2.Location = New System.Drawing.Point(300, 148)
        Me.tbGSbm_2.Name = "tbGSbm_2"
        Me.tbGSbm_2.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbm_2.TabIndex = 16
        '
        'tbGSeh_2
        '
        Me.tbGSeh_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSeh_2.ForeColor = System.Drawing.Color.Black
        Me.tbGSeh_2.Location = New System.Drawing.Point(415, 148)
        Me.tbGSeh_2.Name = "tbGSeh_2"
        Me.tbGSeh_2.Size = New System.Drawing.Size(54, 21)
        Me.tbGSeh_2.TabIndex = 17
        '
        'tbGSem_2
        '
        Me.tbGSem_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSem_2.ForeColor = System.Drawing.Color.Black
        Me.tbGSem_2.Location = New System.Drawing.Point(510, 148)
        Me.tbGSem_2.Name = "tbGSem_2"
        Me.tbGSem_2.Size = New System.Drawing.Size(54, 21)
        Me.tbGSem_2.TabIndex = 18
        '
        'lblArt_3
        '
        Me.lblArt_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArt_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblArt_3.Location = New System.Drawing.Point(0, 192)
        Me.lblArt_3.Name = "lblArt_3"
        Me.lblArt_3.Size = New System.Drawing.Size(195, 30)
        Me.lblArt_3.TabIndex = 19
        Me.lblArt_3.Text = "Wetten"
        Me.lblArt_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbGSbh_3
        '
        Me.tbGSbh_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbh_3.ForeColor = System.Drawing.Color.Black
        Me.tbGSbh_3.Location = New System.Drawing.Point(205, 196)
        Me.tbGSbh_3.Name = "tbGSbh_3"
        Me.tbGSbh_3.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbh_3.TabIndex = 20
        '
        'tbGSbm_3
        '
        Me.tbGSbm_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbm_3.ForeColor = System.Drawing.Color.Black
        Me.tbGSbm_3.Location = New System.Drawing.Point(300, 196)
        Me.tbGSbm_3.Name = "tbGSbm_3"
        Me.tbGSbm_3.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbm_3.TabIndex = 21
        '
        'tbGSeh_3
        '
        Me.tbGSeh_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSeh_3.ForeColor = System.Drawing.Color.Black
        Me.tbGSeh_3.Location = New System.Drawing.Point(415, 196)
        Me.tbGSeh_3.Name = "tbGSeh_3"
        Me.tbGSeh_3.Size = New System.Drawing.Size(54, 21)
        Me.tbGSeh_3.TabIndex = 22
        '
        'tbGSem_3
        '
        Me.tbGSem_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSem_3.ForeColor = System.Drawing.Color.Black
        Me.tbGSem_3.Location = New System.Drawing.Point(510, 196)
        Me.tbGSem_3.Name = "tbGSem_3"
        Me.tbGSem_3.Size = New System.Drawing.Size(54, 21)
        Me.tbGSem_3.TabIndex = 23
        '
        'lblArt_4
        '
        Me.lblArt_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArt_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblArt_4.Location = New System.Drawing.Point(0, 240)
        Me.lblArt_4.Name = "lblArt_4"
        Me.lblArt_4.Size = New System.Drawing.Size(195, 30)
        Me.lblArt_4.TabIndex = 24
        Me.lblArt_4.Text = "Großes Spiel der Spielbank"
        Me.lblArt_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbGSbh_4
        '
        Me.tbGSbh_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbh_4.ForeColor = System.Drawing.Color.Black
        Me.tbGSbh_4.Location = New System.Drawing.Point(205, 244)
        Me.tbGSbh_4.Name = "tbGSbh_4"
        Me.tbGSbh_4.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbh_4.TabIndex = 25
        '
        'tbGSbm_4
        '
        Me.tbGSbm_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbm_4.ForeColor = System.Drawing.Color.Black
        Me.tbGSbm_4.Location = New System.Drawing.Point(300, 244)
        Me.tbGSbm_4.Name = "tbGSbm_4"
        Me.tbGSbm_4.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbm_4.TabIndex = 26
        '
        'tbGSeh_4
        '
        Me.tbGSeh_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSeh_4.ForeColor = System.Drawing.Color.Black
        Me.tbGSeh_4.Location = New System.Drawing.Point(415, 244)
        Me.tbGSeh_4.Name = "tbGSeh_4"
        Me.tbGSeh_4.Size = New System.Drawing.Size(54, 21)
        Me.tbGSeh_4.TabIndex = 27
        '
        'tbGSem_4
        '
        Me.tbGSem_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSem_4.ForeColor = System.Drawing.Color.Black
        Me.tbGSem_4.Location = New System.Drawing.Point(510, 244)
        Me.tbGSem_4.Name = "tbGSem_4"
        Me.tbGSem_4.Size = New System.Drawing.Size(54, 21)
        Me.tbGSem_4.TabIndex = 28
        '
        'lblArt_5
        '
        Me.lblArt_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArt_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblArt_5.Location = New System.Drawing.Point(0, 288)
        Me.lblArt_5.Name = "lblArt_5"
        Me.lblArt_5.Size = New System.Drawing.Size(195, 30)
        Me.lblArt_5.TabIndex = 29
        Me.lblArt_5.Text = "PC Spiele /" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PC Online Spiele"
        Me.lblArt_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbGSbh_5
        '
        Me.tbGSbh_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbh_5.ForeColor = System.Drawing.Color.Black
        Me.tbGSbh_5.Location = New System.Drawing.Point(205, 292)
        Me.tbGSbh_5.Name = "tbGSbh_5"
        Me.tbGSbh_5.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbh_5.TabIndex = 30
        '
        'tbGSbm_5
        '
        Me.tbGSbm_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbm_5.ForeColor = System.Drawing.Color.Black
        Me.tbGSbm_5.Location = New System.Drawing.Point(300, 292)
        Me.tbGSbm_5.Name = "tbGSbm_5"
        Me.tbGSbm_5.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbm_5.TabIndex = 31
        '
        'tbGSeh_5
        '
        Me.tbGSeh_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSeh_5.ForeColor = System.Drawing.Color.Black
        Me.tbGSeh_5.Location = New System.Drawing.Point(415, 292)
        Me.tbGSeh_5.Name = "tbGSeh_5"
        Me.tbGSeh_5.Size = New System.Drawing.Size(54, 21)
        Me.tbGSeh_5.TabIndex = 32
        '
        'tbGSem_5
        '
        Me.tbGSem_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSem_5.ForeColor = System.Drawing.Color.Black
        Me.tbGSem_5.Location = New System.Drawing.Point(510, 292)
        Me.tbGSem_5.Name = "tbGSem_5"
        Me.tbGSem_5.Size = New System.Drawing.Size(54, 21)
        Me.tbGSem_5.TabIndex = 33
        '
        'lblArt_6
        '
        Me.lblArt_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArt_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblArt_6.Location = New System.Drawing.Point(0, 336)
        Me.lblArt_6.Name = "lblArt_6"
        Me.lblArt_6.Size = New System.Drawing.Size(195, 30)
        Me.lblArt_6.TabIndex = 34
        Me.lblArt_6.Text = "Anderes Online-Glücksspiel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Pokern, Roulette etc.)"
        Me.lblArt_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbGSbh_6
        '
        Me.tbGSbh_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbh_6.ForeColor = System.Drawing.Color.Black
        Me.tbGSbh_6.Location = New System.Drawing.Point(205, 340)
        Me.tbGSbh_6.Name = "tbGSbh_6"
        Me.tbGSbh_6.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbh_6.TabIndex = 35
        '
        'tbGSbm_6
        '
        Me.tbGSbm_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbm_6.ForeColor = System.Drawing.Color.Black
        Me.tbGSbm_6.Location = New System.Drawing.Point(300, 340)
        Me.tbGSbm_6.Name = "tbGSbm_6"
        Me.tbGSbm_6.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbm_6.TabIndex = 36
        '
        'tbGSeh_6
        '
        Me.tbGSeh_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSeh_6.ForeColor = System.Drawing.Color.Black
        Me.tbGSeh_6.Location = New System.Drawing.Point(415, 340)
        Me.tbGSeh_6.Name = "tbGSeh_6"
        Me.tbGSeh_6.Size = New System.Drawing.Size(54, 21)
        Me.tbGSeh_6.TabIndex = 37
        '
        'tbGSem_6
        '
        Me.tbGSem_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSem_6.ForeColor = System.Drawing.Color.Black
        Me.tbGSem_6.Location = New System.Drawing.Point(510, 340)
        Me.tbGSem_6.Name = "tbGSem_6"
        Me.tbGSem_6.Size = New System.Drawing.Size(54, 21)
        Me.tbGSem_6.TabIndex = 38
        '
        'lblArt_7
        '
        Me.lblArt_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArt_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblArt_7.Location = New System.Drawing.Point(0, 384)
        Me.lblArt_7.Name = "lblArt_7"
        Me.lblArt_7.Size = New System.Drawing.Size(195, 30)
        Me.lblArt_7.TabIndex = 39
        Me.lblArt_7.Text = "Onlinewetten"
        Me.lblArt_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbGSbh_7
        '
        Me.tbGSbh_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbh_7.ForeColor = System.Drawing.Color.Black
        Me.tbGSbh_7.Location = New System.Drawing.Point(205, 388)
        Me.tbGSbh_7.Name = "tbGSbh_7"
        Me.tbGSbh_7.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbh_7.TabIndex = 40
        '
        'tbGSbm_7
        '
        Me.tbGSbm_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbm_7.ForeColor = System.Drawing.Color.Black
        Me.tbGSbm_7.Location = New System.Drawing.Point(300, 388)
        Me.tbGSbm_7.Name = "tbGSbm_7"
        Me.tbGSbm_7.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbm_7.TabIndex = 41
        '
        'tbGSeh_7
        '
        Me.tbGSeh_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSeh_7.ForeColor = System.Drawing.Color.Black
        Me.tbGSeh_7.Location = New System.Drawing.Point(415, 388)
        Me.tbGSeh_7.Name = "tbGSeh_7"
        Me.tbGSeh_7.Size = New System.Drawing.Size(54, 21)
        Me.tbGSeh_7.TabIndex = 42
        '
        'tbGSem_7
        '
        Me.tbGSem_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSem_7.ForeColor = System.Drawing.Color.Black
        Me.tbGSem_7.Location = New System.Drawing.Point(510, 388)
        Me.tbGSem_7.Name = "tbGSem_7"
        Me.tbGSem_7.Size = New System.Drawing.Size(54, 21)
        Me.tbGSem_7.TabIndex = 43
        '
        'lblArt_8
        '
        Me.lblArt_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArt_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblArt_8.Location = New System.Drawing.Point(0, 432)
        Me.lblArt_8.Name = "lblArt_8"
        Me.lblArt_8.Size = New System.Drawing.Size(195, 30)
        Me.lblArt_8.TabIndex = 44
        Me.lblArt_8.Text = "Lotterieprodukte"
        Me.lblArt_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbGSbh_8
        '
        Me.tbGSbh_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbh_8.ForeColor = System.Drawing.Color.Black
        Me.tbGSbh_8.Location = New System.Drawing.Point(205, 436)
        Me.tbGSbh_8.Name = "tbGSbh_8"
        Me.tbGSbh_8.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbh_8.TabIndex = 45
        '
        'tbGSbm_8
        '
        Me.tbGSbm_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbm_8.ForeColor = System.Drawing.Color.Black
        Me.tbGSbm_8.Location = New System.Drawing.Point(300, 436)
        Me.tbGSbm_8.Name = "tbGSbm_8"
        Me.tbGSbm_8.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbm_8.TabIndex = 46
        '
        'tbGSeh_8
        '
        Me.tbGSeh_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSeh_8.ForeColor = System.Drawing.Color.Black
        Me.tbGSeh_8.Location = New System.Drawing.Point(415, 436)
        Me.tbGSeh_8.Name = "tbGSeh_8"
        Me.tbGSeh_8.Size = New System.Drawing.Size(54, 21)
        Me.tbGSeh_8.TabIndex = 47
        '
        'tbGSem_8
        '
        Me.tbGSem_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSem_8.ForeColor = System.Drawing.Color.Black
        Me.tbGSem_8.Location = New System.Drawing.Point(510, 436)
        Me.tbGSem_8.Name = "tbGSem_8"
        Me.tbGSem_8.Size = New System.Drawing.Size(54, 21)
        Me.tbGSem_8.TabIndex = 48
        '
        'lblArt_9
        '
        Me.lblArt_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArt_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblArt_9.Location = New System.Drawing.Point(0, 480)
        Me.lblArt_9.Name = "lblArt_9"
        Me.lblArt_9.Size = New System.Drawing.Size(195, 30)
        Me.lblArt_9.TabIndex = 49
        Me.lblArt_9.Text = "Internet"
        Me.lblArt_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbGSbh_9
        '
        Me.tbGSbh_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbh_9.ForeColor = System.Drawing.Color.Black
        Me.tbGSbh_9.Location = New System.Drawing.Point(205, 484)
        Me.tbGSbh_9.Name = "tbGSbh_9"
        Me.tbGSbh_9.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbh_9.TabIndex = 50
        '
        'tbGSbm_9
        '
        Me.tbGSbm_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSbm_9.ForeColor = System.Drawing.Color.Black
        Me.tbGSbm_9.Location = New System.Drawing.Point(300, 484)
        Me.tbGSbm_9.Name = "tbGSbm_9"
        Me.tbGSbm_9.Size = New System.Drawing.Size(54, 21)
        Me.tbGSbm_9.TabIndex = 51
        '
        'tbGSeh_9
        '
        Me.tbGSeh_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSeh_9.ForeColor = System.Drawing.Color.Black
        Me.tbGSeh_9.Location = New System.Drawing.Point(415, 484)
        Me.tbGSeh_9.Name = "tbGSeh_9"
        Me.tbGSeh_9.Size = New System.Drawing.Size(54, 21)
        Me.tbGSeh_9.TabIndex = 52
        '
        'tbGSem_9
        '
        Me.tbGSem_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGSem_9.ForeColor = System.Drawing.Color.Black
        Me.tbGSem_9.Location = New System.Drawing.Point(510, 484)
        Me.tbGSem_9.Name = "tbGSem_9"
        Me.tbGSem_9.Size = New System.Drawing.Size(54, 21)
        Me.tbGSem_9.TabIndex = 53
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(5, 533)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 15)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Konsumhäufigkeit: Tage in den letzten 30 Tagen"
        '
        'cmdGSbhsetNE
        '
        Me.cmdGSbhsetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGSbhsetNE.ForeColor = System.Drawing.Color.White
        Me.cmdGSbhsetNE.Location = New System.Drawing.Point(190, 58)
        Me.cmdGSbhsetNE.Name = "cmdGSbhsetNE"
        Me.cmdGSbhsetNE.Size = New System.Drawing.Size(85, 30)
        Me.cmdGSbhsetNE.TabIndex = 55
        Me.cmdGSbhsetNE.Text = "n. erhoben"
        Me.cmdGSbhsetNE.UseVisualStyleBackColor = False
        '
        'cmdGSbmsetNE
        '
        Me.cmdGSbmsetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGSbmsetNE.ForeColor = System.Drawing.Color.White
        Me.cmdGSbmsetNE.Location = New System.Drawing.Point(285, 58)
        Me.cmdGSbmsetNE.Name = "cmdGSbmsetNE"
        Me.cmdGSbmsetNE.Size = New System.Drawing.Size(85, 30)
        Me.cmdGSbmsetNE.TabIndex = 56
        Me.cmdGSbmsetNE.Text = "n. erhoben"
        Me.cmdGSbmsetNE.UseVisualStyleBackColor = False
        '
        'cmdGSehsetNE
        '
        Me.cmdGSehsetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGSehsetNE.ForeColor = System.Drawing.Color.White
        Me.cmdGSehsetNE.Location = New System.Drawing.Point(400, 58)
        Me.cmdGSehsetNE.Name = "cmdGSehsetNE"
        Me.cmdGSehsetNE.Size = New System.Drawing.Size(85, 30)
        Me.cmdGSehsetNE.TabIndex = 57
        Me.cmdGSehsetNE.Text = "n. erhoben"
        Me.cmdGSehsetNE.UseVisualStyleBackColor = False
        '
        'cmdGSemsetNE
        '
        Me.cmdGSemsetNE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGSemsetNE.ForeColor = System.Drawing.Color.White
        Me.cmdGSemsetNE.Location = New System.Drawing.Point(495, 58)
        Me.cmdGSemsetNE.Name = "cmdGSemsetNE"
        Me.cmdGSemsetNE.Size = New System.Drawing.Size(85, 30)
        Me.cmdGSemsetNE.TabIndex = 58
        Me.cmdGSemsetNE.Text = "n. erhoben"
        Me.cmdGSemsetNE.UseVisualStyleBackColor = False
        '
        'cmdGSbhsetE
        '
        Me.cmdGSbhsetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGSbhsetE.ForeColor = System.Drawing.Color.White
        Me.cmdGSbhsetE.Location = New System.Drawing.Point(190, 58)
        Me.cmdGSbhsetE.Name = "cmdGSbhsetE"
        Me.cmdGSbhsetE.Size = New System.Drawing.Size(85, 465)
        Me.cmdGSbhsetE.TabIndex = 59
        Me.cmdGSbhsetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmdGSbhsetE.UseVisualStyleBackColor = False
        '
        'cmdGSbmsetE
        '
        Me.cmdGSbmsetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGSbmsetE.ForeColor = System.Drawing.Color.White
        Me.cmdGSbmsetE.Location = New System.Drawing.Point(285, 58)
        Me.cmdGSbmsetE.Name = "cmdGSbmsetE"
        Me.cmdGSbmsetE.Size = New System.Drawing.Size(85, 465)
        Me.cmdGSbmsetE.TabIndex = 60
        Me.cmdGSbmsetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmdGSbmsetE.UseVisualStyleBackColor = False
        '
        'cmdGSehsetE
        '
        Me.cmdGSehsetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGSehsetE.ForeColor = System.Drawing.Color.White
        Me.cmdGSehsetE.Location = New System.Drawing.Point(400, 58)
        Me.cmdGSehsetE.Name = "cmdGSehsetE"
        Me.cmdGSehsetE.Size = New System.Drawing.Size(85, 465)
        Me.cmdGSehsetE.TabIndex = 61
        Me.cmdGSehsetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmdGSehsetE.UseVisualStyleBackColor = False
        '
        'cmdGSemsetE
        '
        Me.cmdGSemsetE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGSemsetE.ForeColor = System.Drawing.Color.White
        Me.cmdGSemsetE.Location = New System.Drawing.Point(495, 58)
        Me.cmdGSemsetE.Name = "cmdGSemsetE"
        Me.cmdGSemsetE.Size = New System.Drawing.Size(85, 465)
        Me.cmdGSemsetE.TabIndex = 62
        Me.cmdGSemsetE.Text = "nicht erhoben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(zum Erheben bitte klicken)"
        Me.cmdGSemsetE.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(615, 531)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 63
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(615, 572)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 64
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'frmVerlaudoKonsumGS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(700, 625)
        Me.Controls.Add(Me.lblNameKlient)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmVerlaudoKonsumGS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmVerlaudoKonsumGS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNameKlient As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblArt_1 As System.Windows.Forms.Label
    Friend WithEvents tbGSbh_1 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSbm_1 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSeh_1 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSem_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblArt_2 As System.Windows.Forms.Label
    Friend WithEvents tbGSbh_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSbm_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSeh_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSem_2 As System.Windows.Forms.TextBox
    Friend WithEvents lblArt_3 As System.Windows.Forms.Label
    Friend WithEvents tbGSbh_3 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSbm_3 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSeh_3 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSem_3 As System.Windows.Forms.TextBox
    Friend WithEvents lblArt_4 As System.Windows.Forms.Label
    Friend WithEvents tbGSbh_4 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSbm_4 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSeh_4 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSem_4 As System.Windows.Forms.TextBox
    Friend WithEvents lblArt_5 As System.Windows.Forms.Label
    Friend WithEvents tbGSbh_5 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSbm_5 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSeh_5 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSem_5 As System.Windows.Forms.TextBox
    Friend WithEvents lblArt_6 As System.Windows.Forms.Label
    Friend WithEvents tbGSbh_6 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSbm_6 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSeh_6 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSem_6 As System.Windows.Forms.TextBox
    Friend WithEvents lblArt_7 As System.Windows.Forms.Label
    Friend WithEvents tbGSbh_7 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSbm_7 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSeh_7 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSem_7 As System.Windows.Forms.TextBox
    Friend WithEvents lblArt_8 As System.Windows.Forms.Label
    Friend WithEvents tbGSbh_8 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSbm_8 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSeh_8 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSem_8 As System.Windows.Forms.TextBox
    Friend WithEvents lblArt_9 As System.Windows.Forms.Label
    Friend WithEvents tbGSbh_9 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSbm_9 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSeh_9 As System.Windows.Forms.TextBox
    Friend WithEvents tbGSem_9 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdGSbhsetNE As System.Windows.Forms.Button
    Friend WithEvents cmdGSbmsetNE As System.Windows.Forms.Button
    Friend WithEvents cmdGSehsetNE As System.Windows.Forms.Button
    Friend WithEvents cmdGSemsetNE As System.Windows.Forms.Button
    Friend WithEvents cmdGSbhsetE As System.Windows.Forms.Button
    Friend WithEvents cmdGSbmsetE As System.Windows.Forms.Button
    Friend WithEvents cmdGSehsetE As System.Windows.Forms.Button
    Friend WithEvents cmdGSemsetE As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
End Class
