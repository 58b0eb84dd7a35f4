<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImport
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
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbQKern = New System.Windows.Forms.TextBox
        Me.tbQBetr = New System.Windows.Forms.TextBox
        Me.cmdSuche1 = New System.Windows.Forms.Button
        Me.cmdSuche2 = New System.Windows.Forms.Button
        Me.cmdImportStarten = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(893, 214)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(893, 173)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 2
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(432, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 24)
        Me.Label21.TabIndex = 247
        Me.Label21.Text = "Import"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 15)
        Me.Label1.TabIndex = 248
        Me.Label1.Text = "kernDat.txt"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(15, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 15)
        Me.Label2.TabIndex = 249
        Me.Label2.Text = "betrDat.txt"
        '
        'tbQKern
        '
        Me.tbQKern.Location = New System.Drawing.Point(82, 65)
        Me.tbQKern.Name = "tbQKern"
        Me.tbQKern.Size = New System.Drawing.Size(710, 21)
        Me.tbQKern.TabIndex = 250
        Me.tbQKern.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbQBetr
        '
        Me.tbQBetr.Location = New System.Drawing.Point(82, 105)
        Me.tbQBetr.Name = "tbQBetr"
        Me.tbQBetr.Size = New System.Drawing.Size(710, 21)
        Me.tbQBetr.TabIndex = 251
        Me.tbQBetr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdSuche1
        '
        Me.cmdSuche1.ForeColor = System.Drawing.Color.White
        Me.cmdSuche1.Location = New System.Drawing.Point(798, 63)
        Me.cmdSuche1.Name = "cmdSuche1"
        Me.cmdSuche1.Size = New System.Drawing.Size(78, 25)
        Me.cmdSuche1.TabIndex = 253
        Me.cmdSuche1.Text = "bestimmen"
        Me.cmdSuche1.UseVisualStyleBackColor = True
        '
        'cmdSuche2
        '
        Me.cmdSuche2.ForeColor = System.Drawing.Color.White
        Me.cmdSuche2.Location = New System.Drawing.Point(798, 103)
        Me.cmdSuche2.Name = "cmdSuche2"
        Me.cmdSuche2.Size = New System.Drawing.Size(78, 25)
        Me.cmdSuche2.TabIndex = 254
        Me.cmdSuche2.Text = "bestimmen"
        Me.cmdSuche2.UseVisualStyleBackColor = True
        '
        'cmdImportStarten
        '
        Me.cmdImportStarten.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImportStarten.ForeColor = System.Drawing.Color.White
        Me.cmdImportStarten.Location = New System.Drawing.Point(414, 173)
        Me.cmdImportStarten.Name = "cmdImportStarten"
        Me.cmdImportStarten.Size = New System.Drawing.Size(98, 35)
        Me.cmdImportStarten.TabIndex = 255
        Me.cmdImportStarten.Text = "Import starten"
        Me.cmdImportStarten.UseVisualStyleBackColor = False
        '
        'frmImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(980, 262)
        Me.Controls.Add(Me.cmdImportStarten)
        Me.Controls.Add(Me.cmdSuche2)
        Me.Controls.Add(Me.cmdSuche1)
        Me.Controls.Add(Me.tbQBetr)
        Me.Controls.Add(Me.tbQKern)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "frmImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImport"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbQKern As System.Windows.Forms.TextBox
    Friend WithEvents tbQBetr As System.Windows.Forms.TextBox
    Friend WithEvents cmdSuche1 As System.Windows.Forms.Button
    Friend WithEvents cmdSuche2 As System.Windows.Forms.Button
    Friend WithEvents cmdImportStarten As System.Windows.Forms.Button
End Class
