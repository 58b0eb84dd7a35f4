<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Me.lblAktBetrID = New System.Windows.Forms.Label()
        Me.lblAktKernID = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdBetrEntfernen = New System.Windows.Forms.Button()
        Me.cmdBetrBearbeiten = New System.Windows.Forms.Button()
        Me.cmdBetrNeu = New System.Windows.Forms.Button()
        Me.lvwBetr = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BetrBeg = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BetrEnd = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdKernEntfernen = New System.Windows.Forms.Button()
        Me.cmdKernBearbeiten = New System.Windows.Forms.Button()
        Me.cmdKernNeu = New System.Windows.Forms.Button()
        Me.lvwKern = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.comboKlientenAuswählen = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdWiederherstellen = New System.Windows.Forms.Button()
        Me.cmdKlientenAuswählen = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAktBetrID
        '
        Me.lblAktBetrID.AutoSize = True
        Me.lblAktBetrID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAktBetrID.ForeColor = System.Drawing.Color.White
        Me.lblAktBetrID.Location = New System.Drawing.Point(438, 405)
        Me.lblAktBetrID.Name = "lblAktBetrID"
        Me.lblAktBetrID.Size = New System.Drawing.Size(70, 15)
        Me.lblAktBetrID.TabIndex = 32
        Me.lblAktBetrID.Text = "lblAktBetrID"
        Me.lblAktBetrID.Visible = False
        '
        'lblAktKernID
        '
        Me.lblAktKernID.AutoSize = True
        Me.lblAktKernID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAktKernID.ForeColor = System.Drawing.Color.White
        Me.lblAktKernID.Location = New System.Drawing.Point(438, 41)
        Me.lblAktKernID.Name = "lblAktKernID"
        Me.lblAktKernID.Size = New System.Drawing.Size(74, 15)
        Me.lblAktKernID.TabIndex = 31
        Me.lblAktKernID.Text = "lblAktKernID"
        Me.lblAktKernID.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(212, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 22)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Stammdaten"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(111, 417)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(318, 22)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Betreuungen des gewählten Klienten"
        '
        'cmdBetrEntfernen
        '
        Me.cmdBetrEntfernen.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdBetrEntfernen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBetrEntfernen.ForeColor = System.Drawing.Color.White
        Me.cmdBetrEntfernen.Location = New System.Drawing.Point(578, 639)
        Me.cmdBetrEntfernen.Name = "cmdBetrEntfernen"
        Me.cmdBetrEntfernen.Size = New System.Drawing.Size(100, 61)
        Me.cmdBetrEntfernen.TabIndex = 9
        Me.cmdBetrEntfernen.Text = "gewählte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Betreuung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LÖSCHEN"
        Me.cmdBetrEntfernen.UseVisualStyleBackColor = False
        '
        'cmdBetrBearbeiten
        '
        Me.cmdBetrBearbeiten.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdBetrBearbeiten.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBetrBearbeiten.ForeColor = System.Drawing.Color.White
        Me.cmdBetrBearbeiten.Location = New System.Drawing.Point(578, 572)
        Me.cmdBetrBearbeiten.Name = "cmdBetrBearbeiten"
        Me.cmdBetrBearbeiten.Size = New System.Drawing.Size(100, 61)
        Me.cmdBetrBearbeiten.TabIndex = 8
        Me.cmdBetrBearbeiten.Text = "Betreuung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BEARBEITEN"
        Me.cmdBetrBearbeiten.UseVisualStyleBackColor = False
        '
        'cmdBetrNeu
        '
        Me.cmdBetrNeu.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdBetrNeu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBetrNeu.ForeColor = System.Drawing.Color.White
        Me.cmdBetrNeu.Location = New System.Drawing.Point(578, 505)
        Me.cmdBetrNeu.Name = "cmdBetrNeu"
        Me.cmdBetrNeu.Size = New System.Drawing.Size(100, 61)
        Me.cmdBetrNeu.TabIndex = 7
        Me.cmdBetrNeu.Text = "neue Betreuung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ANLEGEN"
        Me.cmdBetrNeu.UseVisualStyleBackColor = False
        '
        'lvwBetr
        '
        Me.lvwBetr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwBetr.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.BetrBeg, Me.BetrEnd})
        Me.lvwBetr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvwBetr.FullRowSelect = True
        Me.lvwBetr.GridLines = True
        Me.lvwBetr.HideSelection = False
        Me.lvwBetr.Location = New System.Drawing.Point(141, 456)
        Me.lvwBetr.MultiSelect = False
        Me.lvwBetr.Name = "lvwBetr"
        Me.lvwBetr.Size = New System.Drawing.Size(258, 121)
        Me.lvwBetr.TabIndex = 6
        Me.lvwBetr.TabStop = False
        Me.lvwBetr.UseCompatibleStateImageBehavior = False
        Me.lvwBetr.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "KernID"
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Betreuungs-ID"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 96
        '
        'BetrBeg
        '
        Me.BetrBeg.Text = "von"
        Me.BetrBeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetrBeg.Width = 80
        '
        'BetrEnd
        '
        Me.BetrEnd.Text = "bis"
        Me.BetrEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetrEnd.Width = 80
        '
        'cmdKernEntfernen
        '
        Me.cmdKernEntfernen.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdKernEntfernen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKernEntfernen.ForeColor = System.Drawing.Color.White
        Me.cmdKernEntfernen.Location = New System.Drawing.Point(578, 321)
        Me.cmdKernEntfernen.Name = "cmdKernEntfernen"
        Me.cmdKernEntfernen.Size = New System.Drawing.Size(100, 61)
        Me.cmdKernEntfernen.TabIndex = 3
        Me.cmdKernEntfernen.Text = "gewählte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Klientendaten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LÖSCHEN"
        Me.cmdKernEntfernen.UseVisualStyleBackColor = False
        '
        'cmdKernBearbeiten
        '
        Me.cmdKernBearbeiten.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdKernBearbeiten.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKernBearbeiten.ForeColor = System.Drawing.Color.White
        Me.cmdKernBearbeiten.Location = New System.Drawing.Point(578, 254)
        Me.cmdKernBearbeiten.Name = "cmdKernBearbeiten"
        Me.cmdKernBearbeiten.Size = New System.Drawing.Size(100, 61)
        Me.cmdKernBearbeiten.TabIndex = 2
        Me.cmdKernBearbeiten.Text = "Klientendaten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BEARBEITEN"
        Me.cmdKernBearbeiten.UseVisualStyleBackColor = False
        '
        'cmdKernNeu
        '
        Me.cmdKernNeu.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdKernNeu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdKernNeu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKernNeu.ForeColor = System.Drawing.Color.White
        Me.cmdKernNeu.Location = New System.Drawing.Point(578, 187)
        Me.cmdKernNeu.Name = "cmdKernNeu"
        Me.cmdKernNeu.Size = New System.Drawing.Size(100, 61)
        Me.cmdKernNeu.TabIndex = 1
        Me.cmdKernNeu.Text = "Klientendaten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ANLEGEN"
        Me.cmdKernNeu.UseVisualStyleBackColor = False
        '
        'lvwKern
        '
        Me.lvwKern.AutoArrange = False
        Me.lvwKern.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwKern.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader6, Me.ColumnHeader2, Me.ColumnHeader5})
        Me.lvwKern.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvwKern.FullRowSelect = True
        Me.lvwKern.GridLines = True
        Me.lvwKern.HideSelection = False
        Me.lvwKern.Location = New System.Drawing.Point(22, 63)
        Me.lvwKern.MultiSelect = False
        Me.lvwKern.Name = "lvwKern"
        Me.lvwKern.ShowGroups = False
        Me.lvwKern.Size = New System.Drawing.Size(497, 322)
        Me.lvwKern.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvwKern.TabIndex = 0
        Me.lvwKern.TabStop = False
        Me.lvwKern.UseCompatibleStateImageBehavior = False
        Me.lvwKern.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ID"
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "OFFEN"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Nachname"
        Me.ColumnHeader2.Width = 179
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Vorname"
        Me.ColumnHeader5.Width = 177
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdExit.Location = New System.Drawing.Point(578, 37)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(100, 61)
        Me.cmdExit.TabIndex = 11
        Me.cmdExit.Text = "Programm beenden"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(695, 24)
        Me.MenuStrip1.TabIndex = 33
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ExportToolStripMenuItem.Text = "Export"
        '
        'ProgrammBeendenToolStripMenuItem
        '
        Me.ProgrammBeendenToolStripMenuItem.Name = "ProgrammBeendenToolStripMenuItem"
        Me.ProgrammBeendenToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ProgrammBeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem1})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'InfoToolStripMenuItem1
        '
        Me.InfoToolStripMenuItem1.Name = "InfoToolStripMenuItem1"
        Me.InfoToolStripMenuItem1.Size = New System.Drawing.Size(105, 22)
        Me.InfoToolStripMenuItem1.Text = "Info"
        '
        'comboKlientenAuswählen
        '
        Me.comboKlientenAuswählen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.comboKlientenAuswählen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.comboKlientenAuswählen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboKlientenAuswählen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboKlientenAuswählen.FormattingEnabled = True
        Me.comboKlientenAuswählen.Location = New System.Drawing.Point(142, 51)
        Me.comboKlientenAuswählen.Name = "comboKlientenAuswählen"
        Me.comboKlientenAuswählen.Size = New System.Drawing.Size(284, 23)
        Me.comboKlientenAuswählen.Sorted = True
        Me.comboKlientenAuswählen.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(16, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 15)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Klienten auswählen:"
        '
        'cmdWiederherstellen
        '
        Me.cmdWiederherstellen.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdWiederherstellen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWiederherstellen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdWiederherstellen.Location = New System.Drawing.Point(578, 104)
        Me.cmdWiederherstellen.Name = "cmdWiederherstellen"
        Me.cmdWiederherstellen.Size = New System.Drawing.Size(100, 61)
        Me.cmdWiederherstellen.TabIndex = 10
        Me.cmdWiederherstellen.Text = "Eingaben dieser Sitzung verwerfen"
        Me.cmdWiederherstellen.UseVisualStyleBackColor = False
        '
        'cmdKlientenAuswählen
        '
        Me.cmdKlientenAuswählen.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdKlientenAuswählen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKlientenAuswählen.ForeColor = System.Drawing.Color.White
        Me.cmdKlientenAuswählen.Location = New System.Drawing.Point(434, 51)
        Me.cmdKlientenAuswählen.Name = "cmdKlientenAuswählen"
        Me.cmdKlientenAuswählen.Size = New System.Drawing.Size(83, 24)
        Me.cmdKlientenAuswählen.TabIndex = 5
        Me.cmdKlientenAuswählen.Text = "auswählen"
        Me.cmdKlientenAuswählen.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblAktBetrID)
        Me.Panel1.Controls.Add(Me.lblAktKernID)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lvwBetr)
        Me.Panel1.Controls.Add(Me.lvwKern)
        Me.Panel1.Location = New System.Drawing.Point(19, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(540, 596)
        Me.Panel1.TabIndex = 370
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(695, 720)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdKlientenAuswählen)
        Me.Controls.Add(Me.cmdWiederherstellen)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.comboKlientenAuswählen)
        Me.Controls.Add(Me.cmdBetrEntfernen)
        Me.Controls.Add(Me.cmdBetrBearbeiten)
        Me.Controls.Add(Me.cmdBetrNeu)
        Me.Controls.Add(Me.cmdKernEntfernen)
        Me.Controls.Add(Me.cmdKernBearbeiten)
        Me.Controls.Add(Me.cmdKernNeu)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmStart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAktBetrID As System.Windows.Forms.Label
    Friend WithEvents lblAktKernID As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdBetrEntfernen As System.Windows.Forms.Button
    Friend WithEvents cmdBetrBearbeiten As System.Windows.Forms.Button
    Friend WithEvents cmdBetrNeu As System.Windows.Forms.Button
    Friend WithEvents lvwBetr As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents BetrBeg As System.Windows.Forms.ColumnHeader
    Friend WithEvents BetrEnd As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdKernEntfernen As System.Windows.Forms.Button
    Friend WithEvents cmdKernBearbeiten As System.Windows.Forms.Button
    Friend WithEvents cmdKernNeu As System.Windows.Forms.Button
    Friend WithEvents lvwKern As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents comboKlientenAuswählen As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdWiederherstellen As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdKlientenAuswählen As System.Windows.Forms.Button
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
