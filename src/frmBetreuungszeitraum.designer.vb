<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBetreuungszeitraum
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
        Me.dtpBetrBeg = New System.Windows.Forms.DateTimePicker
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdOffenEintragen = New System.Windows.Forms.Button
        Me.lblBetrBeg = New System.Windows.Forms.Label
        Me.lblBetrEnd = New System.Windows.Forms.Label
        Me.dtpBetrEnd = New System.Windows.Forms.DateTimePicker
        Me.cmdOffen = New System.Windows.Forms.Button
        Me.cmdBetrEndVerdeck = New System.Windows.Forms.Button
        Me.lblOffen = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtpBetrBeg
        '
        Me.dtpBetrBeg.CustomFormat = "dd.MM.yyyy"
        Me.dtpBetrBeg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpBetrBeg.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBetrBeg.Location = New System.Drawing.Point(14, 32)
        Me.dtpBetrBeg.Name = "dtpBetrBeg"
        Me.dtpBetrBeg.ShowUpDown = True
        Me.dtpBetrBeg.Size = New System.Drawing.Size(104, 21)
        Me.dtpBetrBeg.TabIndex = 0
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(328, 134)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 6
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(328, 96)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 5
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOffenEintragen
        '
        Me.cmdOffenEintragen.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdOffenEintragen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOffenEintragen.Location = New System.Drawing.Point(170, 61)
        Me.cmdOffenEintragen.Name = "cmdOffenEintragen"
        Me.cmdOffenEintragen.Size = New System.Drawing.Size(96, 39)
        Me.cmdOffenEintragen.TabIndex = 3
        Me.cmdOffenEintragen.Text = "offen eintragen"
        Me.cmdOffenEintragen.UseVisualStyleBackColor = False
        '
        'lblBetrBeg
        '
        Me.lblBetrBeg.AutoSize = True
        Me.lblBetrBeg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBetrBeg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblBetrBeg.Location = New System.Drawing.Point(11, 13)
        Me.lblBetrBeg.Name = "lblBetrBeg"
        Me.lblBetrBeg.Size = New System.Drawing.Size(109, 15)
        Me.lblBetrBeg.TabIndex = 4
        Me.lblBetrBeg.Text = "Betreuungsbeginn"
        '
        'lblBetrEnd
        '
        Me.lblBetrEnd.AutoSize = True
        Me.lblBetrEnd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBetrEnd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblBetrEnd.Location = New System.Drawing.Point(170, 13)
        Me.lblBetrEnd.Name = "lblBetrEnd"
        Me.lblBetrEnd.Size = New System.Drawing.Size(99, 15)
        Me.lblBetrEnd.TabIndex = 6
        Me.lblBetrEnd.Text = "Betreuungsende"
        '
        'dtpBetrEnd
        '
        Me.dtpBetrEnd.CustomFormat = "dd.MM.yyyy"
        Me.dtpBetrEnd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpBetrEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBetrEnd.Location = New System.Drawing.Point(173, 32)
        Me.dtpBetrEnd.Name = "dtpBetrEnd"
        Me.dtpBetrEnd.ShowUpDown = True
        Me.dtpBetrEnd.Size = New System.Drawing.Size(95, 21)
        Me.dtpBetrEnd.TabIndex = 1
        '
        'cmdOffen
        '
        Me.cmdOffen.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdOffen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOffen.Location = New System.Drawing.Point(163, 31)
        Me.cmdOffen.Name = "cmdOffen"
        Me.cmdOffen.Size = New System.Drawing.Size(111, 24)
        Me.cmdOffen.TabIndex = 2
        Me.cmdOffen.Text = "OFFEN"
        Me.cmdOffen.UseVisualStyleBackColor = False
        '
        'cmdBetrEndVerdeck
        '
        Me.cmdBetrEndVerdeck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cmdBetrEndVerdeck.FlatAppearance.BorderSize = 0
        Me.cmdBetrEndVerdeck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBetrEndVerdeck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBetrEndVerdeck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdBetrEndVerdeck.Location = New System.Drawing.Point(163, 13)
        Me.cmdBetrEndVerdeck.Name = "cmdBetrEndVerdeck"
        Me.cmdBetrEndVerdeck.Size = New System.Drawing.Size(114, 86)
        Me.cmdBetrEndVerdeck.TabIndex = 9
        Me.cmdBetrEndVerdeck.UseVisualStyleBackColor = False
        '
        'lblOffen
        '
        Me.lblOffen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblOffen.Location = New System.Drawing.Point(160, 61)
        Me.lblOffen.Name = "lblOffen"
        Me.lblOffen.Size = New System.Drawing.Size(117, 30)
        Me.lblOffen.TabIndex = 4
        Me.lblOffen.Text = "(bitte klicken, um Datum einzutragen)"
        Me.lblOffen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(26, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(274, 24)
        Me.Label21.TabIndex = 247
        Me.Label21.Text = "Betreuungszeitraum auswählen"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmdBetrEndVerdeck)
        Me.Panel1.Controls.Add(Me.lblOffen)
        Me.Panel1.Controls.Add(Me.cmdOffen)
        Me.Panel1.Controls.Add(Me.lblBetrEnd)
        Me.Panel1.Controls.Add(Me.dtpBetrEnd)
        Me.Panel1.Controls.Add(Me.lblBetrBeg)
        Me.Panel1.Controls.Add(Me.cmdOffenEintragen)
        Me.Panel1.Controls.Add(Me.dtpBetrBeg)
        Me.Panel1.Location = New System.Drawing.Point(15, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(297, 113)
        Me.Panel1.TabIndex = 248
        '
        'frmBetreuungszeitraum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(419, 185)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBetreuungszeitraum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmBetreuungszeitraum"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpBetrBeg As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdOffenEintragen As System.Windows.Forms.Button
    Friend WithEvents lblBetrBeg As System.Windows.Forms.Label
    Friend WithEvents lblBetrEnd As System.Windows.Forms.Label
    Friend WithEvents dtpBetrEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdOffen As System.Windows.Forms.Button
    Friend WithEvents cmdBetrEndVerdeck As System.Windows.Forms.Button
    Friend WithEvents lblOffen As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
