<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrinkmengeBerechnen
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
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblGetränk_1 = New System.Windows.Forms.Label
        Me.tbTrink_1 = New System.Windows.Forms.TextBox
        Me.lblMl_1 = New System.Windows.Forms.Label
        Me.lblGetränk_2 = New System.Windows.Forms.Label
        Me.tbTrink_2 = New System.Windows.Forms.TextBox
        Me.lblMl_2 = New System.Windows.Forms.Label
        Me.lblGetränk_3 = New System.Windows.Forms.Label
        Me.tbTrink_3 = New System.Windows.Forms.TextBox
        Me.lblMl_3 = New System.Windows.Forms.Label
        Me.lblGetränk_4 = New System.Windows.Forms.Label
        Me.tbTrink_4 = New System.Windows.Forms.TextBox
        Me.lblMl_4 = New System.Windows.Forms.Label
        Me.lblGetränk_5 = New System.Windows.Forms.Label
        Me.tbTrink_5 = New System.Windows.Forms.TextBox
        Me.lblMl_5 = New System.Windows.Forms.Label
        Me.lblGramm = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(20, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(200, 24)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Trinkmenge berechnen"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(20, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Was wird an einem durchschnittlichen Tag getrunken?"
        '
        'lblGetränk_1
        '
        Me.lblGetränk_1.AutoSize = True
        Me.lblGetränk_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGetränk_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblGetränk_1.Location = New System.Drawing.Point(20, 78)
        Me.lblGetränk_1.Name = "lblGetränk_1"
        Me.lblGetränk_1.Size = New System.Drawing.Size(150, 15)
        Me.lblGetränk_1.TabIndex = 2
        Me.lblGetränk_1.Text = "Bier (5 Vol.-%)"
        Me.lblGetränk_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTrink_1
        '
        Me.tbTrink_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTrink_1.ForeColor = System.Drawing.Color.Black
        Me.tbTrink_1.Location = New System.Drawing.Point(190, 75)
        Me.tbTrink_1.Name = "tbTrink_1"
        Me.tbTrink_1.Size = New System.Drawing.Size(60, 21)
        Me.tbTrink_1.TabIndex = 3
        '
        'lblMl_1
        '
        Me.lblMl_1.AutoSize = True
        Me.lblMl_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMl_1.ForeColor = System.Drawing.Color.White
        Me.lblMl_1.Location = New System.Drawing.Point(256, 78)
        Me.lblMl_1.Name = "lblMl_1"
        Me.lblMl_1.Size = New System.Drawing.Size(20, 15)
        Me.lblMl_1.TabIndex = 4
        Me.lblMl_1.Text = "ml"
        '
        'lblGetränk_2
        '
        Me.lblGetränk_2.AutoSize = True
        Me.lblGetränk_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGetränk_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblGetränk_2.Location = New System.Drawing.Point(20, 110)
        Me.lblGetränk_2.Name = "lblGetränk_2"
        Me.lblGetränk_2.Size = New System.Drawing.Size(150, 15)
        Me.lblGetränk_2.TabIndex = 5
        Me.lblGetränk_2.Text = "Wein/Sekt (11 Vol.-%)"
        Me.lblGetränk_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTrink_2
        '
        Me.tbTrink_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTrink_2.ForeColor = System.Drawing.Color.Black
        Me.tbTrink_2.Location = New System.Drawing.Point(190, 107)
        Me.tbTrink_2.Name = "tbTrink_2"
        Me.tbTrink_2.Size = New System.Drawing.Size(60, 21)
        Me.tbTrink_2.TabIndex = 6
        '
        'lblMl_2
        '
        Me.lblMl_2.AutoSize = True
        Me.lblMl_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMl_2.ForeColor = System.Drawing.Color.White
        Me.lblMl_2.Location = New System.Drawing.Point(256, 110)
        Me.lblMl_2.Name = "lblMl_2"
        Me.lblMl_2.Size = New System.Drawing.Size(20, 15)
        Me.lblMl_2.TabIndex = 7
        Me.lblMl_2.Text = "ml"
        '
        'lblGetränk_3
        '
        Me.lblGetränk_3.AutoSize = True
        Me.lblGetränk_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGetränk_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblGetränk_3.Location = New System.Drawing.Point(20, 142)
        Me.lblGetränk_3.Name = "lblGetränk_3"
        Me.lblGetränk_3.Size = New System.Drawing.Size(150, 15)
        Me.lblGetränk_3.TabIndex = 8
        Me.lblGetränk_3.Text = "Spirituosen (40 Vol.-%)"
        Me.lblGetränk_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTrink_3
        '
        Me.tbTrink_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTrink_3.ForeColor = System.Drawing.Color.Black
        Me.tbTrink_3.Location = New System.Drawing.Point(190, 139)
        Me.tbTrink_3.Name = "tbTrink_3"
        Me.tbTrink_3.Size = New System.Drawing.Size(60, 21)
        Me.tbTrink_3.TabIndex = 9
        '
        'lblMl_3
        '
        Me.lblMl_3.AutoSize = True
        Me.lblMl_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMl_3.ForeColor = System.Drawing.Color.White
        Me.lblMl_3.Location = New System.Drawing.Point(256, 142)
        Me.lblMl_3.Name = "lblMl_3"
        Me.lblMl_3.Size = New System.Drawing.Size(20, 15)
        Me.lblMl_3.TabIndex = 10
        Me.lblMl_3.Text = "ml"
        '
        'lblGetränk_4
        '
        Me.lblGetränk_4.AutoSize = True
        Me.lblGetränk_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGetränk_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblGetränk_4.Location = New System.Drawing.Point(20, 174)
        Me.lblGetränk_4.Name = "lblGetränk_4"
        Me.lblGetränk_4.Size = New System.Drawing.Size(150, 15)
        Me.lblGetränk_4.TabIndex = 11
        Me.lblGetränk_4.Text = "Likör (25 Vol.-%)"
        Me.lblGetränk_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTrink_4
        '
        Me.tbTrink_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTrink_4.ForeColor = System.Drawing.Color.Black
        Me.tbTrink_4.Location = New System.Drawing.Point(190, 171)
        Me.tbTrink_4.Name = "tbTrink_4"
        Me.tbTrink_4.Size = New System.Drawing.Size(60, 21)
        Me.tbTrink_4.TabIndex = 12
        '
        'lblMl_4
        '
        Me.lblMl_4.AutoSize = True
        Me.lblMl_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMl_4.ForeColor = System.Drawing.Color.White
        Me.lblMl_4.Location = New System.Drawing.Point(256, 174)
        Me.lblMl_4.Name = "lblMl_4"
        Me.lblMl_4.Size = New System.Drawing.Size(20, 15)
        Me.lblMl_4.TabIndex = 13
        Me.lblMl_4.Text = "ml"
        '
        'lblGetränk_5
        '
        Me.lblGetränk_5.AutoSize = True
        Me.lblGetränk_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGetränk_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblGetränk_5.Location = New System.Drawing.Point(20, 206)
        Me.lblGetränk_5.Name = "lblGetränk_5"
        Me.lblGetränk_5.Size = New System.Drawing.Size(150, 15)
        Me.lblGetränk_5.TabIndex = 14
        Me.lblGetränk_5.Text = "Alkopops (5,5 Vol.-%)"
        Me.lblGetränk_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTrink_5
        '
        Me.tbTrink_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTrink_5.ForeColor = System.Drawing.Color.Black
        Me.tbTrink_5.Location = New System.Drawing.Point(190, 203)
        Me.tbTrink_5.Name = "tbTrink_5"
        Me.tbTrink_5.Size = New System.Drawing.Size(60, 21)
        Me.tbTrink_5.TabIndex = 15
        '
        'lblMl_5
        '
        Me.lblMl_5.AutoSize = True
        Me.lblMl_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMl_5.ForeColor = System.Drawing.Color.White
        Me.lblMl_5.Location = New System.Drawing.Point(256, 206)
        Me.lblMl_5.Name = "lblMl_5"
        Me.lblMl_5.Size = New System.Drawing.Size(20, 15)
        Me.lblMl_5.TabIndex = 16
        Me.lblMl_5.Text = "ml"
        '
        'lblGramm
        '
        Me.lblGramm.AutoSize = True
        Me.lblGramm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramm.ForeColor = System.Drawing.Color.White
        Me.lblGramm.Location = New System.Drawing.Point(20, 245)
        Me.lblGramm.Name = "lblGramm"
        Me.lblGramm.Size = New System.Drawing.Size(260, 15)
        Me.lblGramm.TabIndex = 17
        Me.lblGramm.Text = "0 g reiner Alkohol pro Tag"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.White
        Me.cmdExit.Location = New System.Drawing.Point(225, 280)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 35)
        Me.cmdExit.TabIndex = 18
        Me.cmdExit.Text = "Verwerfen"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Location = New System.Drawing.Point(310, 280)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 35)
        Me.cmdOK.TabIndex = 19
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'frmTrinkmengeBerechnen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(400, 330)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblGetränk_1)
        Me.Controls.Add(Me.tbTrink_1)
        Me.Controls.Add(Me.lblMl_1)
        Me.Controls.Add(Me.lblGetränk_2)
        Me.Controls.Add(Me.tbTrink_2)
        Me.Controls.Add(Me.lblMl_2)
        Me.Controls.Add(Me.lblGetränk_3)
        Me.Controls.Add(Me.tbTrink_3)
        Me.Controls.Add(Me.lblMl_3)
        Me.Controls.Add(Me.lblGetränk_4)
        Me.Controls.Add(Me.tbTrink_4)
        Me.Controls.Add(Me.lblMl_4)
        Me.Controls.Add(Me.lblGetränk_5)
        Me.Controls.Add(Me.tbTrink_5)
        Me.Controls.Add(Me.lblMl_5)
        Me.Controls.Add(Me.lblGramm)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdOK)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmTrinkmengeBerechnen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmTrinkmengeBerechnen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblGetränk_1 As System.Windows.Forms.Label
    Friend WithEvents tbTrink_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblMl_1 As System.Windows.Forms.Label
    Friend WithEvents lblGetränk_2 As System.Windows.Forms.Label
    Friend WithEvents tbTrink_2 As System.Windows.Forms.TextBox
    Friend WithEvents lblMl_2 As System.Windows.Forms.Label
    Friend WithEvents lblGetränk_3 As System.Windows.Forms.Label
    Friend WithEvents tbTrink_3 As System.Windows.Forms.TextBox
    Friend WithEvents lblMl_3 As System.Windows.Forms.Label
    Friend WithEvents lblGetränk_4 As System.Windows.Forms.Label
    Friend WithEvents tbTrink_4 As System.Windows.Forms.TextBox
    Friend WithEvents lblMl_4 As System.Windows.Forms.Label
    Friend WithEvents lblGetränk_5 As System.Windows.Forms.Label
    Friend WithEvents tbTrink_5 As System.Windows.Forms.TextBox
    Friend WithEvents lblMl_5 As System.Windows.Forms.Label
    Friend WithEvents lblGramm As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
End Class
