' Copies one block of the shared string array moMain.bEtr, slots 107 to 170, between that array
' and this form's controls. initFrm sets the caption and client header, fills the combo lists and
' runs each section's setE handler. datenToFrm loads the slots into the controls, and frmToDBArray
' writes them back. Both walk the slots with a running index in the same fixed order, so a control
' added or removed in one method must be matched at the same position in the other, and every
' later index shifts. Each of the five sections ends in one flag slot, "1" or "", tied to that
' section's setNE/setE buttons.
Partial Class frmHauptdrogen
    Inherits System.Windows.Forms.Form

    Private Sub initFrm()
        Me.Text = moMain.progName
        ' Builds the header from kErn(2) and kErn(3), joined by a space, followed by the period
        ' from bEtr(3) and bEtr(4), separated by "-". These slots sit outside this form's block
        ' and are only read here.
        lblNameKlient.Text = moMain.kErn(2) & " " & moMain.kErn(3) & " - Betreuungszeitraum: " & moMain.bEtr(3) & "-" & moMain.bEtr(4)

        ' Calls the button handlers directly with Nothing for sender and event args, so these
        ' handlers must not depend on either argument.
        Call cmd14setE_Click(Nothing, Nothing)
        Call cmd15setE_Click(Nothing, Nothing)
        Call cmd16setE_Click(Nothing, Nothing)

        ' Rows 1 to 9 of section 17 share one list. The leading "" entry lets a row be set back to
        ' blank, and a blank row is stored as "".
        combo17_1.Items.AddRange(New String() {"", "schädlicher Gebrauch", _
        "Abh., ggw.abstinent", "Abh., ggw.abstinent in geschützter Umgebung", _
        "Abh., ggw. abstinent mit Substitutionsmittel", "Abh., ggw. abstinent mit aversiven Med.", _
        "Abh., ggw. Substanzgebrauch", "Abh., ständiger Substanzgeb.", "Abh., episodischer Substanzgebrauch"})
        combo17_2.Items.AddRange(New String() {"", "schädlicher Gebrauch", _
        "Abh., ggw.abstinent", "Abh., ggw.abstinent in geschützter Umgebung", _
        "Abh., ggw. abstinent mit Substitutionsmittel", "Abh., ggw. abstinent mit aversiven Med.", _
        "Abh., ggw. Substanzgebrauch", "Abh., ständiger Substanzgeb.", "Abh., episodischer Substanzgebrauch"})
        combo17_3.Items.AddRange(New String() {"", "schädlicher Gebrauch", _
        "Abh., ggw.abstinent", "Abh., ggw.abstinent in geschützter Umgebung", _
        "Abh., ggw. abstinent mit Substitutionsmittel", "Abh., ggw. abstinent mit aversiven Med.", _
        "Abh., ggw. Substanzgebrauch", "Abh., ständiger Substanzgeb.", "Abh., episodischer Substanzgebrauch"})
        combo17_4.Items.AddRange(New String() {"", "schädlicher Gebrauch", _
        "Abh., ggw.abstinent", "Abh., ggw.abstinent in geschützter Umgebung", _
        "Abh., ggw. abstinent mit Substitutionsmittel", "Abh., ggw. abstinent mit aversiven Med.", _
        "Abh., ggw. Substanzgebrauch", "Abh., ständiger Substanzgeb.", "Abh., episodischer Substanzgebrauch"})
        combo17_5.Items.AddRange(New String() {"", "schädlicher Gebrauch", _
        "Abh., ggw.abstinent", "Abh., ggw.abstinent in geschützter Umgebung", _
        "Abh., ggw. abstinent mit Substitutionsmittel", "Abh., ggw. abstinent mit aversiven Med.", _
        "Abh., ggw. Substanzgebrauch", "Abh., ständiger Substanzgeb.", "Abh., episodischer Substanzgebrauch"})
        combo17_6.Items.AddRange(New String() {"", "schädlicher Gebrauch", _
        "Abh., ggw.abstinent", "Abh., ggw.abstinent in geschützter Umgebung", _
        "Abh., ggw. abstinent mit Substitutionsmittel", "Abh., ggw. abstinent mit aversiven Med.", _
        "Abh., ggw. Substanzgebrauch", "Abh., ständiger Substanzgeb.", "Abh., episodischer Substanzgebrauch"})
        combo17_7.Items.AddRange(New String() {"", "schädlicher Gebrauch", _
        "Abh., ggw.abstinent", "Abh., ggw.abstinent in geschützter Umgebung", _
        "Abh., ggw. abstinent mit Substitutionsmittel", "Abh., ggw. abstinent mit aversiven Med.", _
        "Abh., ggw. Substanzgebrauch", "Abh., ständiger Substanzgeb.", "Abh., episodischer Substanzgebrauch"})
        combo17_8.Items.AddRange(New String() {"", "schädlicher Gebrauch", _
        "Abh., ggw.abstinent", "Abh., ggw.abstinent in geschützter Umgebung", _
        "Abh., ggw. abstinent mit Substitutionsmittel", "Abh., ggw. abstinent mit aversiven Med.", _
        "Abh., ggw. Substanzgebrauch", "Abh., ständiger Substanzgeb.", "Abh., episodischer Substanzgebrauch"})
        combo17_9.Items.AddRange(New String() {"", "schädlicher Gebrauch", _
        "Abh., ggw.abstinent", "Abh., ggw.abstinent in geschützter Umgebung", _
        "Abh., ggw. abstinent mit Substitutionsmittel", "Abh., ggw. abstinent mit aversiven Med.", _
        "Abh., ggw. Substanzgebrauch", "Abh., ständiger Substanzgeb.", "Abh., episodischer Substanzgebrauch"})
        ' Rows 12 and 13 get their own lists. No combo17_10 or combo17_11 appears here, which
        ' matches the 11 slots section 17 takes in the array.
        combo17_12.Items.AddRange(New String() {"", "Anorexia nervosa", _
        "atypische Anorexia nervosa", "Bulemia nervosa", "atypische Bulemia nervosa", _
        "Essattacken bei anderen psychischen Störungen", "Erbrechen bei anderen psychischen Störungen", _
        "sonstige Essstörungen"})
        combo17_13.Items.AddRange(New String() {"", "pathologisches Glücksspiel"})
        ' Runs the section 17 setE handler only after all section 17 lists are filled, as the
        ' section 14 to 16 calls do for their sections.
        Call cmd17setE_Click(Nothing, Nothing)

        ' The section 17.1 rows all share the same three-entry list, with "" first for a blank
        ' answer.
        combo17_1_1.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_2.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_3.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_4.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_5.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_6.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_7.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_8.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_9.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_10.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_11.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        combo17_1_13.Items.AddRange(New String() {"", "Probierkonsum", "riskanter Konsum"})
        Call cmd17_1setE_Click(Nothing, Nothing)
    End Sub

    Private Sub datenToFrm()
        ' Slot layout: section 14 uses 107 to 119 with its flag at 120. Section 15 uses 121 to 131
        ' with its flag at 132. Section 16 uses 133 to 144 with its flag at 145. Section 17 uses
        ' 146 to 156 with its flag at 157. Section 17.1 uses 158 to 169 with its flag at 170.
        Dim i As Integer = 107

        i += 0
        '14. Hauptdrogen
        Call moMain.setCB(cb14_1, moMain.bEtr(i)) : i += 1
        Call moMain.setCB(cb14_2, moMain.bEtr(i)) : i += 1
        Call moMain.setCB(cb14_3, moMain.bEtr(i)) : i += 1
        Call moMain.setCB(cb14_4, moMain.bEtr(i)) : i += 1
        Call moMain.setCB(cb14_5, moMain.bEtr(i)) : i += 1
        Call moMain.setCB(cb14_6, moMain.bEtr(i)) : i += 1
        Call moMain.setCB(cb14_7, moMain.bEtr(i)) : i += 1
        Call moMain.setCB(cb14_8, moMain.bEtr(i)) : i += 1
        Call moMain.setCB(cb14_9, moMain.bEtr(i)) : i += 1
        ' Slot 116. An empty value shows the SonstigesLeerText placeholder and its panel.
        ' frmToDBArray turns that placeholder back into "", so the placeholder is never stored.
        If moMain.bEtr(i) = "" Then
            Me.tbSonstiges1.Text = SonstigesLeerText
            Me.panelSonstiges1.Visible = True
        Else
            Me.tbSonstiges1.Text = moMain.bEtr(i)
            Me.panelSonstiges1.Visible = False
        End If
        i += 1
        ' Slot 117, the second free-text name, handled the same way as slot 116.
        If moMain.bEtr(i) = "" Then
            Me.tbSonstiges2.Text = SonstigesLeerText
            Me.panelSonstiges2.Visible = True
        Else
            Me.tbSonstiges2.Text = moMain.bEtr(i)
            Me.panelSonstiges2.Visible = False
        End If
        i += 1
        Call moMain.setCB(cb14_12, moMain.bEtr(i)) : i += 1
        Call moMain.setCB(cb14_13, moMain.bEtr(i)) : i += 1
        ' Slot 120, the section 14 flag. Only the exact string "1" selects the setNE handler. An
        ' empty or any other value falls back to setE.
        If moMain.bEtr(i) = "1" Then
            Call cmd14setNE_Click(Nothing, Nothing)
        Else
            Call cmd14setE_Click(Nothing, Nothing)
        End If
        i += 1

        '15. Tabak... bis dopingmittel
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_1.Checked = True
        Else
            Me.tb15_1.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_2.Checked = True
        Else
            Me.tb15_2.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_3.Checked = True
        Else
            Me.tb15_3.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_4.Checked = True
        Else
            Me.tb15_4.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_5.Checked = True
        Else
            Me.tb15_5.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_6.Checked = True
        Else
            Me.tb15_6.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_7.Checked = True
        Else
            Me.tb15_7.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_8.Checked = True
        Else
            Me.tb15_8.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_9.Checked = True
        Else
            Me.tb15_9.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_10.Checked = True
        Else
            Me.tb15_10.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "nie konsumiert" Then
            Me.cb15_11.Checked = True
        Else
            Me.tb15_11.Text = moMain.bEtr(i)
        End If
        i += 1
        ' Slot 132, the section 15 flag, read the same way as slot 120.
        If moMain.bEtr(i) = "1" Then
            Call cmd15setNE_Click(Nothing, Nothing)
        Else
            Call cmd15setE_Click(Nothing, Nothing)
        End If
        i += 1

        '16. Typ der psychischen st...
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_1.Checked = True
        Else
            Me.tb16_1.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_2.Checked = True
        Else
            Me.tb16_2.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_3.Checked = True
        Else
            Me.tb16_3.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_4.Checked = True
        Else
            Me.tb16_4.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_5.Checked = True
        Else
            Me.tb16_5.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_6.Checked = True
        Else
            Me.tb16_6.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_7.Checked = True
        Else
            Me.tb16_7.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_8.Checked = True
        Else
            Me.tb16_8.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_9.Checked = True
        Else
            Me.tb16_9.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_10.Checked = True
        Else
            Me.tb16_10.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_11.Checked = True
        Else
            Me.tb16_11.Text = moMain.bEtr(i)
        End If
        i += 1
        If moMain.bEtr(i) = "keine Störung" Then
            Me.cb16_12.Checked = True
        Else
            Me.tb16_12.Text = moMain.bEtr(i)
        End If
        i += 1
        ' Slot 145, the section 16 flag.
        If moMain.bEtr(i) = "1" Then
            Call cmd16setNE_Click(Nothing, Nothing)
        Else
            Call cmd16setE_Click(Nothing, Nothing)
        End If
        i += 1

        '17. Welche Probleme ... Drogen
        combo17_1.Text = moMain.bEtr(i) : i += 1
        combo17_2.Text = moMain.bEtr(i) : i += 1
        combo17_3.Text = moMain.bEtr(i) : i += 1
        combo17_4.Text = moMain.bEtr(i) : i += 1
        combo17_5.Text = moMain.bEtr(i) : i += 1
        combo17_6.Text = moMain.bEtr(i) : i += 1
        combo17_7.Text = moMain.bEtr(i) : i += 1
        combo17_8.Text = moMain.bEtr(i) : i += 1
        combo17_9.Text = moMain.bEtr(i) : i += 1
        combo17_12.Text = moMain.bEtr(i) : i += 1
        combo17_13.Text = moMain.bEtr(i) : i += 1
        ' Slot 157, the section 17 flag.
        If moMain.bEtr(i) = "1" Then
            Call cmd17setNE_Click(Nothing, Nothing)
        Else
            Call cmd17setE_Click(Nothing, Nothing)
        End If
        i += 1

        '17.1 Welche Probleme hatt... Drogen
        combo17_1_1.Text = moMain.bEtr(i) : i += 1
        combo17_1_2.Text = moMain.bEtr(i) : i += 1
        combo17_1_3.Text = moMain.bEtr(i) : i += 1
        combo17_1_4.Text = moMain.bEtr(i) : i += 1
        combo17_1_5.Text = moMain.bEtr(i) : i += 1
        combo17_1_6.Text = moMain.bEtr(i) : i += 1
        combo17_1_7.Text = moMain.bEtr(i) : i += 1
        combo17_1_8.Text = moMain.bEtr(i) : i += 1
        combo17_1_9.Text = moMain.bEtr(i) : i += 1
        combo17_1_10.Text = moMain.bEtr(i) : i += 1
        combo17_1_11.Text = moMain.bEtr(i) : i += 1
        combo17_1_13.Text = moMain.bEtr(i) : i += 1
        ' Slot 170 is the last slot of the block, so the index is not advanced after it.
        If moMain.bEtr(i) = "1" Then
            Call cmd17_1setNE_Click(Nothing, Nothing)
        Else
            Call cmd17_1setE_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub frmToDBArray()
        ' Must start at the same 107 as datenToFrm and advance in the same order, or answers land
        ' in the wrong slots.
        Dim i As Integer = 107
        Dim ii As Integer

        i += 0
        '14. Hauptdrogen
        moMain.bEtr(i) = moMain.getCB(cb14_1) : i += 1
        moMain.bEtr(i) = moMain.getCB(cb14_2) : i += 1
        moMain.bEtr(i) = moMain.getCB(cb14_3) : i += 1
        moMain.bEtr(i) = moMain.getCB(cb14_4) : i += 1
        moMain.bEtr(i) = moMain.getCB(cb14_5) : i += 1
        moMain.bEtr(i) = moMain.getCB(cb14_6) : i += 1
        moMain.bEtr(i) = moMain.getCB(cb14_7) : i += 1
        moMain.bEtr(i) = moMain.getCB(cb14_8) : i += 1
        moMain.bEtr(i) = moMain.getCB(cb14_9) : i += 1
        ' Text equal to the placeholder counts as empty. Text a user typed that exactly matches
        ' SonstigesLeerText is also saved as "".
        If Me.tbSonstiges1.Text = SonstigesLeerText Then
            moMain.bEtr(i) = ""
        Else
            moMain.bEtr(i) = Me.tbSonstiges1.Text
        End If
        i += 1
        If Me.tbSonstiges2.Text = SonstigesLeerText Then
            moMain.bEtr(i) = ""
        Else
            moMain.bEtr(i) = Me.tbSonstiges2.Text
        End If
        i += 1
        moMain.bEtr(i) = moMain.getCB(cb14_12) : i += 1
        moMain.bEtr(i) = moMain.getCB(cb14_13) : i += 1
        ' The flag is derived from whether cmd14setNE is visible: visible saves "", hidden saves
        ' "1". A load followed by a save keeps a stored "1" only if cmd14setNE_Click leaves that
        ' button hidden and cmd14setE_Click leaves it visible.
        If Me.cmd14setNE.Visible Then
            moMain.bEtr(i) = ""
        Else
            moMain.bEtr(i) = "1"
            ' Walks back from the flag slot and blanks stored answers in the array only. The
            ' controls on the form still show what was entered. The two "Sonstiges" names at 117
            ' and 116 (offsets 3 and 4) are kept.
            For ii = 1 To 13
                If ii <> 3 And ii <> 4 Then moMain.bEtr(i - ii) = ""
            Next ii
        End If
        i += 1

        '15. Tabak... bis dopingmittel
        moMain.bEtr(i) = tb15_1.Text : If cb15_1.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        moMain.bEtr(i) = tb15_2.Text : If cb15_2.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        moMain.bEtr(i) = tb15_3.Text : If cb15_3.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        moMain.bEtr(i) = tb15_4.Text : If cb15_4.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        moMain.bEtr(i) = tb15_5.Text : If cb15_5.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        moMain.bEtr(i) = tb15_6.Text : If cb15_6.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        moMain.bEtr(i) = tb15_7.Text : If cb15_7.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        moMain.bEtr(i) = tb15_8.Text : If cb15_8.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        moMain.bEtr(i) = tb15_9.Text : If cb15_9.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        moMain.bEtr(i) = tb15_10.Text : If cb15_10.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        moMain.bEtr(i) = tb15_11.Text : If cb15_11.Checked Then moMain.bEtr(i) = "nie konsumiert"
        i += 1
        ' Slot 132. When the flag is "1", the loop clears slots 131 down to 121, covering every
        ' section 15 answer with no exceptions, and leaves the controls unchanged.
        If Me.cmd15setNE.Visible Then
            moMain.bEtr(i) = ""
        Else
            moMain.bEtr(i) = "1"
            For ii = 1 To 11
                moMain.bEtr(i - ii) = ""
            Next ii
        End If
        i += 1

        '16. Typ der psychischen st...
        moMain.bEtr(i) = tb16_1.Text : If cb16_1.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_2.Text : If cb16_2.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_3.Text : If cb16_3.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_4.Text : If cb16_4.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_5.Text : If cb16_5.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_6.Text : If cb16_6.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_7.Text : If cb16_7.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_8.Text : If cb16_8.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_9.Text : If cb16_9.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_10.Text : If cb16_10.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_11.Text : If cb16_11.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        moMain.bEtr(i) = tb16_12.Text : If cb16_12.Checked Then moMain.bEtr(i) = "keine Störung"
        i += 1
        ' Slot 145. When set, the loop clears slots 144 down to 133, covering all twelve section
        ' 16 answers.
        If Me.cmd16setNE.Visible Then
            moMain.bEtr(i) = ""
        Else
            moMain.bEtr(i) = "1"
            For ii = 1 To 12
                moMain.bEtr(i - ii) = ""
            Next ii
        End If
        i += 1

        '17. Probleme -> Drogen
        moMain.bEtr(i) = combo17_1.Text : i += 1
        moMain.bEtr(i) = combo17_2.Text : i += 1
        moMain.bEtr(i) = combo17_3.Text : i += 1
        moMain.bEtr(i) = combo17_4.Text : i += 1
        moMain.bEtr(i) = combo17_5.Text : i += 1
        moMain.bEtr(i) = combo17_6.Text : i += 1
        moMain.bEtr(i) = combo17_7.Text : i += 1
        moMain.bEtr(i) = combo17_8.Text : i += 1
        moMain.bEtr(i) = combo17_9.Text : i += 1
        moMain.bEtr(i) = combo17_12.Text : i += 1
        moMain.bEtr(i) = combo17_13.Text : i += 1
        ' Slot 157. When set, the loop clears slots 156 down to 146, covering all eleven section
        ' 17 answers.
        If Me.cmd17setNE.Visible Then
            moMain.bEtr(i) = ""
        Else
            moMain.bEtr(i) = "1"
            For ii = 1 To 11
                moMain.bEtr(i - ii) = ""
            Next ii
        End If
        i += 1

        '17.1 Probleme -> Drogen
        moMain.bEtr(i) = combo17_1_1.Text : i += 1
        moMain.bEtr(i) = combo17_1_2.Text : i += 1
        moMain.bEtr(i) = combo17_1_3.Text : i += 1
        moMain.bEtr(i) = combo17_1_4.Text : i += 1
        moMain.bEtr(i) = combo17_1_5.Text : i += 1
        moMain.bEtr(i) = combo17_1_6.Text : i += 1
        moMain.bEtr(i) = combo17_1_7.Text : i += 1
        moMain.bEtr(i) = combo17_1_8.Text : i += 1
        moMain.bEtr(i) = combo17_1_9.Text : i += 1
        moMain.bEtr(i) = combo17_1_10.Text : i += 1
        moMain.bEtr(i) = combo17_1_11.Text : i += 1
        moMain.bEtr(i) = combo17_1_13.Text : i += 1
        ' Slot 170. When set, the loop clears slots 169 down to 158, covering all twelve section
        ' 17.1 answers.
        If Me.cmd17_1setNE.Visible Then
            moMain.bEtr(i) = ""
        Else
            moMain.bEtr(i) = "1"
            For ii = 1 To 12
                moMain.bEtr(i - ii) = ""
            Next ii
        End If
    End Sub
End Class
