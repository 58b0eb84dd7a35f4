' Handles the buttons and text boxes of a table with a B column and an E column for sections 18,
' 19 and 20, plus the dialog results kept in the shared trinkmenge array. Each setNE/setE button
' pair acts as a two-state switch: clicking one button hides it and shows its partner. Every text
' box's Leave event goes to validateTB, which picks an allowed integer range from the control's
' name, rejects bad input and clears it. cmdSpaltenKopieren fills empty E fields from the matching
' B fields and can copy a B section's switch state to E. It also copies trinkmenge column 1 into
' column 2 and then calls werteFrmTrinkmengeAus, which shows row 0 of both columns in tb20b_2 and
' tb20e_2. cmdOK runs frmToDBArray, shows frmBetr, sets isClosingGewollt and closes the form, in
' that order; cmdExit does the same without frmToDBArray.
Partial Public Class frmVerlauDoKonsum
    Inherits Form

    ''' <summary>
    ''' Passes 2 to frmTrinkmengeBerechnen through its shared wertfürBeginnEnde field before opening
    ''' it. ShowDialog blocks until that dialog closes, so the field must be set first.
    ''' </summary>
    Private Sub tb20e_2_click(sender As Object, e As EventArgs) Handles tb20e_2.Click
        frmTrinkmengeBerechnen.wertfürBeginnEnde = 2
        frmTrinkmengeBerechnen.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows the dialog results for row 0 in tb20b_2 (column 1) and tb20e_2 (column 2). The literal
    ''' "-88" is the same marker the cmdAlk…setNE handlers write. When a column holds it, the box
    ''' shows AlkNETextinTB and that column's NE button is hidden. Otherwise the box shows the raw
    ''' value and the NE button is made visible again, so the user can set the marker once more.
    ''' </summary>
    Public Sub werteFrmTrinkmengeAus()
        If trinkmenge(0, 1) = "-88" Then
            tb20b_2.Text = AlkNETextinTB
            ' Reuses the click handler instead of repeating its three steps. The handler ignores
            ' sender and e, so Nothing is enough. It also writes "-88" back into trinkmenge(0, 1),
            ' which changes nothing here because the value is already "-88".
            cmdAlkBsetNE_Click(Nothing, Nothing)
        Else
            tb20b_2.Text = trinkmenge(0, 1)
            cmdAlkBsetNE.Visible = True
        End If
        If trinkmenge(0, 2) = "-88" Then
            tb20e_2.Text = AlkNETextinTB
            cmdAlkEsetNE_Click(Nothing, Nothing)
        Else
            ' Any other value, including "" or "0", is shown as it is without checking.
            tb20e_2.Text = trinkmenge(0, 2)
            cmdAlkEsetNE.Visible = True
        End If
    End Sub
    Private Sub cmdOK_click(sender As Object, e As EventArgs) Handles cmdOK.Click
        ' frmToDBArray runs first, while this form and its controls are still open; Close comes
        ' last.
        frmToDBArray()
        frmBetr.Show()
        ' The flag is set before Close so that close handling which reads it sees the value
        ' already set.
        moMain.isClosingGewollt = True
        Me.Close()
    End Sub
    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        ' Only a Yes answer leaves the form, and frmToDBArray is not called on this path. No
        ' leaves the form open with every entry as it is.
        Select Case MsgBox("Sollen die Änderungen seit Fensteröffnung verworfen werden?", vbQuestion + vbYesNo, progName)
            Case vbYes
                'hier nichts speichern, Form verlassen
                frmBetr.Show()
                isClosingGewollt = True
                Me.Close()
        End Select
    End Sub

    'Einstellungen für NT/NE bei Bier/Wein
    'Bp
    Private Sub cmd18bsetNE_Click(sender As System.Object, e As System.EventArgs) Handles cmd18bsetNE.Click
        ' Each setNE/setE pair in this block works the same way: the visible button holds the
        ' state. cmdSpaltenKopieren reads cmd…setNE.Visible as this state and can copy it from a B
        ' pair to the matching E pair.
        cmd18bsetNE.Visible = False
        cmd18bsetE.Visible = True
    End Sub

    Private Sub cmd18bsetE_Click(sender As System.Object, e As System.EventArgs) Handles cmd18bsetE.Click
        cmd18bsetNE.Visible = True
        cmd18bsetE.Visible = False
    End Sub

    Private Sub cmd19bsetNE_Click(sender As System.Object, e As System.EventArgs) Handles cmd19bsetNE.Click
        cmd19bsetNE.Visible = False
        cmd19bsetE.Visible = True
    End Sub

    Private Sub cmd19bsetE_Click(sender As System.Object, e As System.EventArgs) Handles cmd19bsetE.Click
        cmd19bsetNE.Visible = True
        cmd19bsetE.Visible = False
    End Sub

    Private Sub cmd20bmsetNE_Click(sender As System.Object, e As System.EventArgs) Handles cmd20bmsetNE.Click
        cmd20bmsetNE.Visible = False
        cmd20bmsetE.Visible = True
    End Sub

    Private Sub cmd20bmsetE_Click(sender As System.Object, e As System.EventArgs) Handles cmd20bmsetE.Click
        cmd20bmsetNE.Visible = True
        cmd20bmsetE.Visible = False
    End Sub

    Private Sub cmd20bsetNE_Click(sender As System.Object, e As System.EventArgs) Handles cmd20bsetNE.Click
        cmd20bsetNE.Visible = False
        cmd20bsetE.Visible = True
    End Sub

    Private Sub cmd20bsetE_Click(sender As System.Object, e As System.EventArgs) Handles cmd20bsetE.Click
        cmd20bsetNE.Visible = True
        cmd20bsetE.Visible = False
    End Sub
    'Wein
    Private Sub cmd18esetNE_Click(sender As System.Object, e As System.EventArgs) Handles cmd18esetNE.Click
        ' Wine pairs for sections 18, 19 and 20; they follow the same two-button switch as the
        ' beer pairs above.
        cmd18esetNE.Visible = False
        cmd18esetE.Visible = True
    End Sub

    Private Sub cmd18esetE_Click(sender As System.Object, e As System.EventArgs) Handles cmd18esetE.Click
        cmd18esetNE.Visible = True
        cmd18esetE.Visible = False
    End Sub

    Private Sub cmd19esetNE_Click(sender As System.Object, e As System.EventArgs) Handles cmd19esetNE.Click
        cmd19esetNE.Visible = False
        cmd19esetE.Visible = True
    End Sub

    Private Sub cmd19esetE_Click(sender As System.Object, e As System.EventArgs) Handles cmd19esetE.Click
        cmd19esetNE.Visible = True
        cmd19esetE.Visible = False
    End Sub

    ''' <summary>
    ''' The 20em pair is the one cmdSpaltenKopieren matches with 20bm, for the tb20em/tb20bm text
    ''' boxes.
    ''' </summary>
    Private Sub cmd20emsetNE_Click(sender As System.Object, e As System.EventArgs) Handles cmd20emsetNE.Click
        cmd20emsetNE.Visible = False
        cmd20emsetE.Visible = True
    End Sub

    Private Sub cmd20emsetE_Click(sender As System.Object, e As System.EventArgs) Handles cmd20emsetE.Click
        cmd20emsetNE.Visible = True
        cmd20emsetE.Visible = False
    End Sub

    Private Sub cmd20esetNE_Click(sender As System.Object, e As System.EventArgs) Handles cmd20esetNE.Click
        cmd20esetNE.Visible = False
        cmd20esetE.Visible = True
    End Sub

    Private Sub cmd20esetE_Click(sender As System.Object, e As System.EventArgs) Handles cmd20esetE.Click
        cmd20esetNE.Visible = True
        cmd20esetE.Visible = False
    End Sub
    ''' <summary>
    ''' Writes the marker "-88" into trinkmenge(0, 1) and shows AlkNETextinTB in tb20b_2. This
    ''' button has no setE partner: it only becomes visible again when werteFrmTrinkmengeAus
    ''' receives a value that is not "-88".
    ''' </summary>
    Public Sub cmdAlkBsetNE_Click(sender As System.Object, e As System.EventArgs) Handles cmdAlkBsetNE.Click
        tb20b_2.Text = AlkNETextinTB
        cmdAlkBsetNE.Visible = False
        trinkmenge(0, 1) = "-88"
    End Sub
    ''' <summary>
    ''' Same as the B version, but for column 2 of row 0 and tb20e_2.
    ''' </summary>
    Public Sub cmdAlkEsetNE_Click(sender As System.Object, e As System.EventArgs) Handles cmdAlkEsetNE.Click
        tb20e_2.Text = AlkNETextinTB
        cmdAlkEsetNE.Visible = False
        trinkmenge(0, 2) = "-88"
    End Sub
    'Validierung Bereich 18 Verlauf-Tabelle
    'Biergetränk
    'Pils
    Private Sub tb18b_1_leave(sender As Object, e As EventArgs) Handles tb18b_1.Leave
        ' Every Leave handler only passes its own box to validateTB. The allowed range comes from
        ' the box's name, so renaming a control can change the range it gets.
        validateTB(tb18b_1)
    End Sub
    Private Sub tb18b_2_leave(sender As Object, e As EventArgs) Handles tb18b_2.Leave
        validateTB(tb18b_2)
    End Sub
    Private Sub tb18b_3_leave(sender As Object, e As EventArgs) Handles tb18b_3.Leave
        validateTB(tb18b_3)
    End Sub

    Private Sub tb18b_4_leave(sender As Object, e As EventArgs) Handles tb18b_4.Leave
        validateTB(tb18b_4)
    End Sub
    Private Sub tb18b_4b_leave(sender As Object, e As EventArgs) Handles tb18b_4b.Leave
        validateTB(tb18b_4b)
    End Sub
    Private Sub tb18b_4c_leave(sender As Object, e As EventArgs) Handles tb18b_4c.Leave
        validateTB(tb18b_4c)
    End Sub
    Private Sub tb18b_4d_leave(sender As Object, e As EventArgs) Handles tb18b_4d.Leave
        validateTB(tb18b_4d)
    End Sub
    Private Sub tb18b_4e_leave(sender As Object, e As EventArgs) Handles tb18b_4e.Leave
        validateTB(tb18b_4e)
    End Sub
    Private Sub tb18b_5_leave(sender As Object, e As EventArgs) Handles tb18b_5.Leave
        validateTB(tb18b_5)
    End Sub
    Private Sub tb18b_6_leave(sender As Object, e As EventArgs) Handles tb18b_6.Leave
        validateTB(tb18b_6)
    End Sub
    Private Sub tb18b_7_leave(sender As Object, e As EventArgs) Handles tb18b_7.Leave
        validateTB(tb18b_7)
    End Sub
    Private Sub tb18b_8_leave(sender As Object, e As EventArgs) Handles tb18b_8.Leave
        validateTB(tb18b_8)

    End Sub
    Private Sub tb18b_9_leave(sender As Object, e As EventArgs) Handles tb18b_9.Leave
        validateTB(tb18b_9)
    End Sub
    Private Sub tb18b_10_leave(sender As Object, e As EventArgs) Handles tb18b_10.Leave
        validateTB(tb18b_10)
    End Sub
    Private Sub tb18b_11_leave(sender As Object, e As EventArgs) Handles tb18b_11.Leave
        validateTB(tb18b_11)
    End Sub
    Private Sub tb18b_12_leave(sender As Object, e As EventArgs) Handles tb18b_12.Leave
        validateTB(tb18b_12)
    End Sub
    Private Sub tb18b_13_leave(sender As Object, e As EventArgs) Handles tb18b_13.Leave
        validateTB(tb18b_13)
    End Sub

    'Wein
    Private Sub tb18e_1_leave(sender As Object, e As EventArgs) Handles tb18e_1.Leave
        ' Wine boxes have names beginning with "tb18" but are not "tb18b_1_1", so validateTB gives
        ' them the 0–30 range.
        validateTB(tb18e_1)
    End Sub
    Private Sub tb18e_2_leave(sender As Object, e As EventArgs) Handles tb18e_2.Leave
        validateTB(tb18e_2)
    End Sub
    Private Sub tb18e_3_leave(sender As Object, e As EventArgs) Handles tb18e_3.Leave
        validateTB(tb18e_3)
    End Sub
    Private Sub tb18e_4_leave(sender As Object, e As EventArgs) Handles tb18e_4.Leave
        validateTB(tb18e_4)
    End Sub
    Private Sub tb18e_4b_leave(sender As Object, e As EventArgs) Handles tb18e_4b.Leave
        validateTB(tb18e_4b)
    End Sub
    Private Sub tb18e_4c_leave(sender As Object, e As EventArgs) Handles tb18e_4c.Leave
        validateTB(tb18e_4c)
    End Sub
    Private Sub tb18e_4d_leave(sender As Object, e As EventArgs) Handles tb18e_4d.Leave
        validateTB(tb18e_4d)
    End Sub
    Private Sub tb18e_4e_leave(sender As Object, e As EventArgs) Handles tb18e_4e.Leave
        validateTB(tb18e_4e)
    End Sub
    Private Sub tb18e_5_leave(sender As Object, e As EventArgs) Handles tb18e_5.Leave
        validateTB(tb18e_5)
    End Sub
    Private Sub tb18e_6_leave(sender As Object, e As EventArgs) Handles tb18e_6.Leave
        validateTB(tb18e_6)
    End Sub
    Private Sub tb18e_7_leave(sender As Object, e As EventArgs) Handles tb18e_7.Leave
        validateTB(tb18e_7)
    End Sub
    Private Sub tb18e_8_leave(sender As Object, e As EventArgs) Handles tb18e_8.Leave
        validateTB(tb18e_8)
    End Sub
    Private Sub tb18e_9_leave(sender As Object, e As EventArgs) Handles tb18e_9.Leave
        validateTB(tb18e_9)
    End Sub
    Private Sub tb18e_10_leave(sender As Object, e As EventArgs) Handles tb18e_10.Leave
        validateTB(tb18e_10)
    End Sub
    Private Sub tb18e_11_leave(sender As Object, e As EventArgs) Handles tb18e_11.Leave
        validateTB(tb18e_11)
    End Sub
    Private Sub tb18e_12_leave(sender As Object, e As EventArgs) Handles tb18e_12.Leave
        validateTB(tb18e_12)
    End Sub
    Private Sub tb18e_13_leave(sender As Object, e As EventArgs) Handles tb18e_13.Leave
        validateTB(tb18e_13)
    End Sub
    Private Sub tb18b_1_1_leave(sender As Object, e As EventArgs) Handles tb18b_1_1.Leave
        ' The text box and the radio button rule each other out: typing a value unchecks the radio
        ' button. The check runs before validation, so if validation then clears a rejected value,
        ' both the box and the radio button are left empty.
        If tb18b_1_1.Text <> "" Then rb18b_1_1.Checked = False
        validateTB(tb18b_1_1)
    End Sub
    Private Sub rb18b_1_1_CheckedChanged(sender As Object, e As EventArgs) Handles rb18b_1_1.CheckedChanged
        ' Checking the radio button clears the box. Setting Text in code does not raise Leave, so
        ' validateTB does not run here.
        If rb18b_1_1.Checked = True Then
            tb18b_1_1.Text = ""
        End If
    End Sub
    Private Sub cmd18b_1_1setNE_Click(sender As Object, e As EventArgs) Handles cmd18b_1_1setNE.Click
        ' Another two-button switch, for the tb18b_1_1 entry.
        cmd18b_1_1setNE.Visible = False
        cmd18b_1_1setE.Visible = True
    End Sub

    Private Sub cmd18b_1_1setE_Click(sender As Object, e As EventArgs) Handles cmd18b_1_1setE.Click
        cmd18b_1_1setNE.Visible = True
        cmd18b_1_1setE.Visible = False
    End Sub
    'Validierung Bereich 20 Verlauf-Tabelle
    Private Sub tb20bm_1_leave(sender As Object, e As EventArgs) Handles tb20bm_1.Leave
        ' For the tb20 boxes, validateTB counts the full name's characters. "tb20bm_1" has 8
        ' characters and gets 0–99, while "tb20bm_4b" has 9 and gets 0–999. So only the _4b, _4c
        ' and _4d names take three-digit values.
        validateTB(tb20bm_1)
    End Sub
    Private Sub tb20bm_3_leave(sender As Object, e As EventArgs) Handles tb20bm_3.Leave
        validateTB(tb20bm_3)
    End Sub
    Private Sub tb20bm_4_leave(sender As Object, e As EventArgs) Handles tb20bm_4.Leave
        validateTB(tb20bm_4)
    End Sub
    Private Sub tb20bm_4b_leave(sender As Object, e As EventArgs) Handles tb20bm_4b.Leave
        validateTB(tb20bm_4b)
    End Sub
    Private Sub tb20bm_4c_leave(sender As Object, e As EventArgs) Handles tb20bm_4c.Leave
        validateTB(tb20bm_4c)
    End Sub
    Private Sub tb20bm_4d_leave(sender As Object, e As EventArgs) Handles tb20bm_4d.Leave
        validateTB(tb20bm_4d)
    End Sub
    Private Sub tb20bm_5_leave(sender As Object, e As EventArgs) Handles tb20bm_5.Leave
        validateTB(tb20bm_5)
    End Sub
    Private Sub tb20bm_6_leave(sender As Object, e As EventArgs) Handles tb20bm_6.Leave
        validateTB(tb20bm_6)
    End Sub
    Private Sub tb20bm_7_leave(sender As Object, e As EventArgs) Handles tb20bm_7.Leave
        validateTB(tb20bm_7)
    End Sub
    Private Sub tb20bm_8_leave(sender As Object, e As EventArgs) Handles tb20bm_8.Leave
        validateTB(tb20bm_8)
    End Sub

    ''' <summary>
    ''' The same length rule applies here: "tb20em_4c" gets 0–999, while "tb20em_5" gets 0–99.
    ''' </summary>
    Private Sub tb20em_1_leave(sender As Object, e As EventArgs) Handles tb20em_1.Leave
        validateTB(tb20em_1)
    End Sub
    Private Sub tb20em_3_leave(sender As Object, e As EventArgs) Handles tb20em_3.Leave
        validateTB(tb20em_3)
    End Sub
    Private Sub tb20em_4_leave(sender As Object, e As EventArgs) Handles tb20em_4.Leave
        validateTB(tb20em_4)
    End Sub
    Private Sub tb20em_4b_leave(sender As Object, e As EventArgs) Handles tb20em_4b.Leave
        validateTB(tb20em_4b)
    End Sub
    Private Sub tb20em_4c_leave(sender As Object, e As EventArgs) Handles tb20em_4c.Leave
        validateTB(tb20em_4c)
    End Sub
    Private Sub tb20em_4d_leave(sender As Object, e As EventArgs) Handles tb20em_4d.Leave
        validateTB(tb20em_4d)
    End Sub
    Private Sub tb20em_5_leave(sender As Object, e As EventArgs) Handles tb20em_5.Leave
        validateTB(tb20em_5)
    End Sub
    Private Sub tb20em_6_leave(sender As Object, e As EventArgs) Handles tb20em_6.Leave
        validateTB(tb20em_6)
    End Sub
    Private Sub tb20em_7_leave(sender As Object, e As EventArgs) Handles tb20em_7.Leave
        validateTB(tb20em_7)
    End Sub
    Private Sub tb20em_8_leave(sender As Object, e As EventArgs) Handles tb20em_8.Leave
        validateTB(tb20em_8)
    End Sub
    ''' <summary>
    ''' An empty box is always accepted. The range then depends on the name: a "tb20" prefix with a
    ''' 9-character name allows 0–999; any other "tb20" name allows 0–99; "tb18b_1_1" allows 0–999;
    ''' every other name allows 0–30. isGanzzahlZwischen gets the text and both bounds and decides
    ''' whether the value passes. On failure the box turns yellow while the message shows, then
    ''' turns white again, is emptied and gets focus back. The Sub then ends at once.
    ''' </summary>
    Private Sub validateTB(ByVal c As Control)
        With c
            If .Text = "" Then
            Else
                ' Mid with start 1 and length 4 takes the first four characters of the control's
                ' Name, not of its Text.
                If Mid(.Name, 1, 4) = "tb20" Then
                    If Len(.Name) = 9 Then
                        If Not isGanzzahlZwischen(.Text, 0, 999) Then
                            ' Refresh paints the yellow background right away; without it the
                            ' color could stay unpainted while the modal MsgBox blocks the form.
                            .BackColor = System.Drawing.Color.Yellow
                            .Refresh()
                            MsgBox("Bitte eine Zahl zwischen 0 und 999 eingeben", MsgBoxStyle.Exclamation, progName)
                            .BackColor = System.Drawing.Color.White
                            .Refresh()
                            ' The rejected text is thrown away rather than kept for editing, so
                            ' leaving the box again passes as empty.
                            .Text = ""
                            ' Calling Focus inside the Leave handler sends the cursor back to the
                            ' box that was rejected.
                            .Focus()
                            Exit Sub
                        End If
                    Else 'andere Felder
                        If Not isGanzzahlZwischen(.Text, 0, 99) Then
                            .BackColor = System.Drawing.Color.Yellow
                            .Refresh()
                            MsgBox("Bitte eine Zahl zwischen 0 und 99 eingeben", MsgBoxStyle.Exclamation, progName)
                            .BackColor = System.Drawing.Color.White
                            .Refresh()
                            .Text = ""
                            .Focus()
                            Exit Sub
                        End If
                    End If
                Else

                    'nicht in "tb20-Feldern
                    If .Name = "tb18b_1_1" Then
                        If Not isGanzzahlZwischen(.Text, 0, 999) Then
                            .BackColor = System.Drawing.Color.Yellow
                            .Refresh()
                            MsgBox("Bitte eine Zahl zwischen 0 und 999 eingeben", MsgBoxStyle.Exclamation, progName)
                            .BackColor = System.Drawing.Color.White
                            .Refresh()
                            .Text = ""
                            .Focus()
                            Exit Sub
                        End If
                    Else
                        ' This branch covers every tb18b and tb18e box except tb18b_1_1.
                        If Not isGanzzahlZwischen(.Text, 0, 30) Then
                            .BackColor = System.Drawing.Color.Yellow
                            .Refresh()
                            MsgBox("Bitte eine Zahl zwischen 0 und 30 eingeben", MsgBoxStyle.Exclamation, progName)
                            .BackColor = System.Drawing.Color.White
                            .Refresh()
                            .Text = ""
                            .Focus()
                            Exit Sub
                        End If
                    End If
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Handles four sections in turn: 18 text boxes, 19 combos, 20em text boxes and 20 combos, each
    ''' with the same two steps. First, if every E field of a section is empty and the E switch is
    ''' in its setNE-visible state, the E switch takes the B switch's state. Second, if the E switch
    ''' is then still in that state, each empty E field gets the text of its B field. For example,
    ''' tb18e_3 = "5" with tb18b_3 = "7" stays "5", while an empty tb18e_4 with tb18b_4 = "2"
    ''' becomes "2".
    ''' </summary>
    Private Sub cmdSpaltenKopieren_Click(sender As Object, e As EventArgs) Handles cmdSpaltenKopieren.Click
        Dim i As Integer
        Dim inAllen As Boolean
        If tb18e_1.Text = "" And tb18e_1.Text = "" And tb18e_2.Text = "" And tb18e_3.Text = "" And tb18e_4.Text = "" And tb18e_4b.Text = "" And tb18e_4c.Text = "" And tb18e_4d.Text = "" And tb18e_4e.Text = "" And tb18e_5.Text = "" And tb18e_6.Text = "" And tb18e_7.Text = "" And tb18e_8.Text = "" And tb18e_9.Text = "" And tb18e_10.Text = "" And tb18e_11.Text = "" And tb18e_12.Text = "" And tb18e_13.Text = "" Then
            ' The state is copied only while E shows setNE, so an E switch already moved to its
            ' other state is never changed here.
            If cmd18esetNE.Visible Then
                cmd18esetNE.Visible = cmd18bsetNE.Visible
                cmd18esetE.Visible = cmd18bsetE.Visible
            End If
        End If
        ' If the B state that was just copied hides cmd18esetNE, this test is False and nothing is
        ' copied for section 18.
        If cmd18esetNE.Visible Then
            If tb18e_1.Text = "" Then tb18e_1.Text = tb18b_1.Text
            If tb18e_2.Text = "" Then tb18e_2.Text = tb18b_2.Text
            If tb18e_3.Text = "" Then tb18e_3.Text = tb18b_3.Text
            If tb18e_4.Text = "" Then tb18e_4.Text = tb18b_4.Text
            If tb18e_4b.Text = "" Then tb18e_4b.Text = tb18b_4b.Text
            If tb18e_4c.Text = "" Then tb18e_4c.Text = tb18b_4c.Text
            If tb18e_4d.Text = "" Then tb18e_4d.Text = tb18b_4d.Text
            If tb18e_4e.Text = "" Then tb18e_4e.Text = tb18b_4e.Text
            If tb18e_5.Text = "" Then tb18e_5.Text = tb18b_5.Text
            If tb18e_6.Text = "" Then tb18e_6.Text = tb18b_6.Text
            If tb18e_7.Text = "" Then tb18e_7.Text = tb18b_7.Text
            If tb18e_8.Text = "" Then tb18e_8.Text = tb18b_8.Text
            If tb18e_9.Text = "" Then tb18e_9.Text = tb18b_9.Text
            If tb18e_10.Text = "" Then tb18e_10.Text = tb18b_10.Text
            If tb18e_11.Text = "" Then tb18e_11.Text = tb18b_11.Text
            If tb18e_12.Text = "" Then tb18e_12.Text = tb18b_12.Text
            If tb18e_13.Text = "" Then tb18e_13.Text = tb18b_13.Text
        End If

        ' The combos are compared and copied through Text, so a value chosen from the list and a
        ' value typed in are handled the same way.
        If combo19e_4.Text = "" And combo19e_4b.Text = "" And combo19e_4c.Text = "" And combo19e_4d.Text = "" And combo19e_4e.Text = "" And combo19e_9.Text = "" Then
            If cmd19esetNE.Visible Then
                cmd19esetNE.Visible = cmd19bsetNE.Visible
                cmd19esetE.Visible = cmd19bsetE.Visible
            End If
        End If
        If cmd19esetNE.Visible Then
            If combo19e_4.Text = "" Then combo19e_4.Text = combo19b_4.Text
            If combo19e_4b.Text = "" Then combo19e_4b.Text = combo19b_4b.Text
            If combo19e_4c.Text = "" Then combo19e_4c.Text = combo19b_4c.Text
            If combo19e_4d.Text = "" Then combo19e_4d.Text = combo19b_4d.Text
            If combo19e_4e.Text = "" Then combo19e_4e.Text = combo19b_4e.Text
            If combo19e_9.Text = "" Then combo19e_9.Text = combo19b_9.Text
        End If
        If tb20em_1.Text = "" And tb20em_3.Text = "" And tb20em_4.Text = "" And tb20em_4b.Text = "" And tb20em_4c.Text = "" And tb20em_4d.Text = "" And tb20em_5.Text = "" And tb20em_6.Text = "" And tb20em_7.Text = "" And tb20em_8.Text = "" Then
            If cmd20emsetNE.Visible Then
                cmd20emsetNE.Visible = cmd20bmsetNE.Visible
                cmd20emsetE.Visible = cmd20bmsetE.Visible
            End If
        End If
        ' These copies do not raise Leave, so the copied values are not checked against the 0–99
        ' or 0–999 ranges.
        If cmd20emsetNE.Visible Then
            If tb20em_1.Text = "" Then tb20em_1.Text = tb20bm_1.Text
            If tb20em_3.Text = "" Then tb20em_3.Text = tb20bm_3.Text
            If tb20em_4.Text = "" Then tb20em_4.Text = tb20bm_4.Text
            If tb20em_4b.Text = "" Then tb20em_4b.Text = tb20bm_4b.Text
            If tb20em_4c.Text = "" Then tb20em_4c.Text = tb20bm_4c.Text
            If tb20em_4d.Text = "" Then tb20em_4d.Text = tb20bm_4d.Text
            If tb20em_5.Text = "" Then tb20em_5.Text = tb20bm_5.Text
            If tb20em_6.Text = "" Then tb20em_6.Text = tb20bm_6.Text
            If tb20em_7.Text = "" Then tb20em_7.Text = tb20bm_7.Text
            If tb20em_8.Text = "" Then tb20em_8.Text = tb20bm_8.Text
        End If
        If combo20e_4.Text = "" And combo20e_4b.Text = "" And combo20e_4c.Text = "" And combo20e_4d.Text = "" And combo20e_4e.Text = "" And combo20e_5.Text = "" And combo20e_6.Text = "" And combo20e_7.Text = "" Then
            If cmd20esetNE.Visible Then
                cmd20esetNE.Visible = cmd20bsetNE.Visible
                cmd20esetE.Visible = cmd20bsetE.Visible
            End If
        End If
        ' Only empty E combos are filled; a combo the user has already set keeps its value.
        If cmd20esetNE.Visible Then
            If combo20e_4.Text = "" Then combo20e_4.Text = combo20b_4.Text
            If combo20e_4b.Text = "" Then combo20e_4b.Text = combo20b_4b.Text
            If combo20e_4c.Text = "" Then combo20e_4c.Text = combo20b_4c.Text
            If combo20e_4d.Text = "" Then combo20e_4d.Text = combo20b_4d.Text
            If combo20e_4e.Text = "" Then combo20e_4e.Text = combo20b_4e.Text
            If combo20e_5.Text = "" Then combo20e_5.Text = combo20b_5.Text
            If combo20e_6.Text = "" Then combo20e_6.Text = combo20b_6.Text
            If combo20e_7.Text = "" Then combo20e_7.Text = combo20b_7.Text
        End If
        'Wenn eine ganze Spalte leer, dann die Werte aus der A-Spalte übernehmen
        inAllen = True
        ' Rows 0 to 5 of column 2 count as unfilled only when each one is "" or "0". For example,
        ' if trinkmenge(3, 2) = "4", then inAllen becomes False and no rows are copied. This loop
        ' needs trinkmenge to have at least rows 0 to 5 and a column 2.
        For i = 0 To 5
            If trinkmenge(i, 2) <> "" And trinkmenge(i, 2) <> "0" Then inAllen = False
        Next
        If inAllen Then
            'Übertrag von B nach E
            For i = 0 To 5
                ' Copies all six rows as they are, overwriting any "0" values, and copies a "-88"
                ' marker in row 0 along with the rest.
                trinkmenge(i, 2) = trinkmenge(i, 1)
            Next
            'und Darstellung Trinkmenge:12345-alkE: übertrage nach frmVerlaufDoKonsum
            werteFrmTrinkmengeAus()
        End If
    End Sub
End Class
