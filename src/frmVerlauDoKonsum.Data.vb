' Moves one client's consumption course data between the shared string array moMain.bEtr and the
' controls of this form, and keeps the two in step. initFrm sets the caption and header, fills the
' option lists and puts every section into its setE state. datenToFrm then reads slots 116, 117
' and 201 to 303 in a fixed order. frmToDBArray writes slots 201 to 303 back in exactly that
' order, so adding, removing or moving a field in one method without the same change in the other
' shifts every later slot. The two-column field trinkmenge is filled by datenToFrm and copied back
' unchanged by frmToDBArray.
Partial Class frmVerlauDoKonsum
    Inherits System.Windows.Forms.Form

    '---------------------------------------------
    ' den Veraufsbogen durchklicken und Felder intitialisieren/füllen
    Private Sub initFrm()
        ' The window caption comes from moMain rather than from the designer.
        Me.Text = moMain.progName
        ' The header joins kErn(2) and kErn(3) with a space, then appends bEtr(3) and bEtr(4)
        ' joined by a hyphen as the care period.
        lblNameKlient.Text = moMain.kErn(2) & " " & moMain.kErn(3) & " - Betreuungszeitraum: " & moMain.bEtr(3) & "-" & moMain.bEtr(4)

        ' The handlers are called directly with Nothing for sender and e, so they must not use
        ' either argument. This puts sections 18b and 18e into their setE state before any data is
        ' loaded.
        Call cmd18bsetE_Click(Nothing, Nothing)
        Call cmd18esetE_Click(Nothing, Nothing)

        ' Each 19 combo gets the same four entries, with an empty first entry so a field can show
        ' as unchosen. AddRange appends, so running initFrm twice on one form instance would list
        ' every option twice.
        combo19b_4.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        combo19b_4b.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        combo19b_4c.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        combo19b_4d.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        combo19b_4e.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        combo19b_9.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})

        combo19e_4.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        combo19e_4b.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        combo19e_4c.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        combo19e_4d.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        combo19e_4e.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        combo19e_9.Items.AddRange(New Object() {"", "Schwarzmarkt", "auf Rezept", "beides"})
        'den Buttons aus ermöglichen und combos leeren!
        Call cmd19bsetE_Click(Nothing, Nothing)
        Call cmd19esetE_Click(Nothing, Nothing)

        ' Sections 20bm and 20em are reset here, before their route combos are filled below.
        Call cmd20bmsetE_Click(Nothing, Nothing)
        Call cmd20emsetE_Click(Nothing, Nothing)

        ' Both the b and e sides use one shared route list, again with an empty first entry.
        combo20b_4.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20b_4b.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20b_4c.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20b_4d.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20b_4e.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})

        combo20b_5.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20b_6.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20b_7.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})

        '---
        combo20e_4.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20e_4b.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20e_4c.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20e_4d.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20e_4e.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})

        combo20e_5.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20e_6.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        combo20e_7.Items.AddRange(New Object() {"", "intravenös", "rauchen", "nasal", "oral"})
        '---
        Call cmd20bsetE_Click(Nothing, Nothing)
        Call cmd20esetE_Click(Nothing, Nothing)
        '------------------
    End Sub


    '---------------------------------------------
    ' füllen der Felder vom Array mit Records
    Private Sub datenToFrm()
        ' index is the cursor that walks moMain.bEtr. indexTrink stays 0 throughout, so only the
        ' first trinkmenge row is ever shown in a text box.
        Dim j As Integer
        Dim index As Integer
        Dim indexTrink As Integer

        ' The placeholder label is hidden first and shown again only when slot 116 is empty.
        ' Otherwise slot 116 is shown as text.
        lblSonstiges1_leer.Visible = False

        If moMain.bEtr(116) = "" Then
            lblSonstiges1_leer.Visible = True
        Else
            lblSonstiges1.Text = moMain.bEtr(116)
        End If

        ' Slot 117 is handled like slot 116, with its own pair of labels.
        lblSonstiges2_leer.Visible = False

        If moMain.bEtr(117) = "" Then
            lblSonstiges2_leer.Visible = True
        Else
            lblSonstiges2.Text = moMain.bEtr(117)
        End If

        ' The layout starting here is as follows. 18b texts fill 201-217, its flag is 218 and
        ' 18b_1_1 is 219. 19b combos fill 220-225 with flag 226. trinkmenge column 1 fills
        ' 227-232. 20bm fills 233-242 with flag 243, and 20b fills 244-251 with flag 252.
        index = 201
        '18b, die COMBO nicht aufrufen, so muss das Infofeld geleert werden zu beginn
        index = index + 0
        ' The "+ 0" keeps each step in the same pattern, so the first slot is 201 itself.
        tb18b_1.Text = moMain.bEtr(index)

        index = index + 1
        tb18b_2.Text = moMain.bEtr(index)

        index = index + 1
        tb18b_3.Text = moMain.bEtr(index)

        index = index + 1
        tb18b_4.Text = moMain.bEtr(index)

        index = index + 1
        tb18b_4b.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_4c.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_4d.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_4e.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_5.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_6.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_7.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_8.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_9.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_10.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_11.Text = moMain.bEtr(index)
        index = index + 1
        tb18b_12.Text = moMain.bEtr(index)

        index = index + 1
        tb18b_13.Text = moMain.bEtr(index)

        index = index + 1
        ' Slot 218 holds the 18b flag. Only "1" routes to cmd18bsetNE_Click. Any other value,
        ' including an empty string, routes to cmd18bsetE_Click. A record saved with "1" had slots
        ' 201-217 blanked, so the fields above are already empty.
        If moMain.bEtr(index) = "1" Then
            'es war keine Info vorhanden also die Felder wieder aktiv schalten!
            Call cmd18bsetNE_Click(Nothing, Nothing)
        Else
            Call cmd18bsetE_Click(Nothing, Nothing)
        End If

        index = index + 1

        ' Slot 219 has three cases. "-88" leaves the radio button unchecked and the box empty. "0"
        ' checks the radio button. Any other value goes into the text box.
        If moMain.bEtr(index) = "-88" Then
            'es war keine Info vorhanden also die Felder wieder aktiv schalten!
            Call cmd18b_1_1setNE_Click(Nothing, Nothing)
            rb18b_1_1.Checked = False
            tb18b_1_1.Text = ""
        Else
            ' A "0" typed into tb18b_1_1 is saved as "0" and reloads as a checked radio button
            ' with an empty box.
            If moMain.bEtr(index) = "0" Then
                Call cmd18b_1_1setE_Click(Nothing, Nothing)
                tb18b_1_1.Text = ""
                rb18b_1_1.Checked = True
            Else
                Call cmd18b_1_1setE_Click(Nothing, Nothing)
                rb18b_1_1.Checked = False
                tb18b_1_1.Text = moMain.bEtr(index)
            End If
        End If

        index = index + 1
        ' Slots 220-225 are set as combo text directly, so a stored value does not need to be one
        ' of the list entries.
        combo19b_4.Text = moMain.bEtr(index)
        index = index + 1
        combo19b_4b.Text = moMain.bEtr(index)
        index = index + 1
        combo19b_4c.Text = moMain.bEtr(index)
        index = index + 1
        combo19b_4d.Text = moMain.bEtr(index)
        index = index + 1
        combo19b_4e.Text = moMain.bEtr(index)
        index = index + 1
        combo19b_9.Text = moMain.bEtr(index)

        index = index + 1
        ' Slot 226 holds the 19b flag, handled like the 18b flag.
        If moMain.bEtr(index) = "1" Then
            'es war keine Info vorhanden also die Felder wieder aktiv schalten!
            Call cmd19bsetNE_Click(Nothing, Nothing)
        Else
            Call cmd19bsetE_Click(Nothing, Nothing)
        End If

        'trinkmenge
        For j = 0 To 5
            index = index + 1
            trinkmenge(j, 1) = moMain.bEtr(index)
        Next

        indexTrink = 0

        ' Only row 0 decides the display. "-88" shows the fixed AlkNETextinTB text and runs the NE
        ' handler, and any other value is shown as entered.
        If trinkmenge(indexTrink, 1) = "-88" Then
            'es war keine Info vorhanden bei den Trinkmengen
            tb20b_2.Text = frmVerlauDoKonsum.AlkNETextinTB
            Call cmdAlkBsetNE_Click(Nothing, Nothing)
        Else
            tb20b_2.Text = trinkmenge(indexTrink, 1)
            ' In this branch cmdAlkBsetNE is only made visible and its handler is not called.
            cmdAlkBsetNE.Visible = True
        End If

        index = index + 1
        ' The 20bm block has no _2 field, so slot 233 is _1 and slot 234 is _3, up to _8 at slot
        ' 242.
        tb20bm_1.Text = moMain.bEtr(index)

        index = index + 1
        tb20bm_3.Text = moMain.bEtr(index)

        index = index + 1
        tb20bm_4.Text = moMain.bEtr(index)
        index = index + 1
        tb20bm_4b.Text = moMain.bEtr(index)
        index = index + 1
        tb20bm_4c.Text = moMain.bEtr(index)
        index = index + 1
        tb20bm_4d.Text = moMain.bEtr(index)
        index = index + 1
        tb20bm_5.Text = moMain.bEtr(index)
        index = index + 1
        tb20bm_6.Text = moMain.bEtr(index)
        index = index + 1
        tb20bm_7.Text = moMain.bEtr(index)
        index = index + 1
        tb20bm_8.Text = moMain.bEtr(index)


        index = index + 1
        ' Slot 243 holds the 20bm flag.
        If moMain.bEtr(index) = "1" Then
            'es war keine Info vorhanden alos die Felder wieder aktiv schalten!
            Call cmd20bmsetNE_Click(Nothing, Nothing)
        Else
            Call cmd20bmsetE_Click(Nothing, Nothing)
        End If

        index = index + 1
        ' Slots 244-251 fill the eight 20b route combos.
        combo20b_4.Text = moMain.bEtr(index)
        index = index + 1
        combo20b_4b.Text = moMain.bEtr(index)
        index = index + 1
        combo20b_4c.Text = moMain.bEtr(index)
        index = index + 1
        combo20b_4d.Text = moMain.bEtr(index)
        index = index + 1
        combo20b_4e.Text = moMain.bEtr(index)

        index = index + 1
        combo20b_5.Text = moMain.bEtr(index)
        index = index + 1
        combo20b_6.Text = moMain.bEtr(index)
        index = index + 1
        combo20b_7.Text = moMain.bEtr(index)

        index = index + 1
        ' Slot 252 holds the 20b flag.
        If moMain.bEtr(index) = "1" Then
            'es war keine Info vorhanden also die Felder wieder aktiv schalten!
            Call cmd20bsetNE_Click(Nothing, Nothing)
        Else
            Call cmd20bsetE_Click(Nothing, Nothing)
        End If

        '18b, die COMBO nicht aufrufen, so muss das Infofeld geleert werden zu beginn
        index = index + 1
        ' The e side starts here at slot 253, with 18e texts in 253-269. Unlike 18b it has no _1_1
        ' slot, so its flag sits directly at 270.
        tb18e_1.Text = moMain.bEtr(index)

        index = index + 1
        tb18e_2.Text = moMain.bEtr(index)

        index = index + 1
        tb18e_3.Text = moMain.bEtr(index)

        index = index + 1
        tb18e_4.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_4b.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_4c.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_4d.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_4e.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_5.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_6.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_7.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_8.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_9.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_10.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_11.Text = moMain.bEtr(index)
        index = index + 1
        tb18e_12.Text = moMain.bEtr(index)

        index = index + 1
        tb18e_13.Text = moMain.bEtr(index)

        index = index + 1
        ' Slot 270 holds the 18e flag.
        If moMain.bEtr(index) = "1" Then
            'es war keine Info vorhanden also die Felder wieder aktiv schalten!
            Call cmd18esetNE_Click(Nothing, Nothing)
        Else
            Call cmd18esetE_Click(Nothing, Nothing)
        End If

        index = index + 1
        ' Slots 271-276 fill the 19e combos, and slot 277 holds their flag.
        combo19e_4.Text = moMain.bEtr(index)
        index = index + 1
        combo19e_4b.Text = moMain.bEtr(index)
        index = index + 1
        combo19e_4c.Text = moMain.bEtr(index)
        index = index + 1
        combo19e_4d.Text = moMain.bEtr(index)
        index = index + 1
        combo19e_4e.Text = moMain.bEtr(index)
        index = index + 1
        combo19e_9.Text = moMain.bEtr(index)

        index = index + 1
        If moMain.bEtr(index) = "1" Then
            'es war keine Info vorhanden also die Felder wieder aktiv schalten!
            Call cmd19esetNE_Click(Nothing, Nothing)
        Else
            Call cmd19esetE_Click(Nothing, Nothing)
        End If

        '20e
        indexTrink = 0
        For j = 0 To 5
            index = index + 1
            trinkmenge(j, 2) = moMain.bEtr(index)
        Next


        ' The "-88" test works the same way as on the b side, using tb20e_2 and cmdAlkEsetNE.
        If trinkmenge(indexTrink, 2) = "-88" Then
            'es war keine Info vorhanden bei den Trinkmengen
            tb20e_2.Text = frmVerlauDoKonsum.AlkNETextinTB
            Call cmdAlkEsetNE_Click(Nothing, Nothing)
        Else
            tb20e_2.Text = trinkmenge(indexTrink, 2)
            cmdAlkEsetNE.Visible = True
        End If

        index = index + 1
        ' Slots 284-293 fill 20em, with no _2 field here either.
        tb20em_1.Text = moMain.bEtr(index)

        index = index + 1
        tb20em_3.Text = moMain.bEtr(index)

        index = index + 1
        tb20em_4.Text = moMain.bEtr(index)
        index = index + 1
        tb20em_4b.Text = moMain.bEtr(index)
        index = index + 1
        tb20em_4c.Text = moMain.bEtr(index)
        index = index + 1
        tb20em_4d.Text = moMain.bEtr(index)
        index = index + 1
        tb20em_5.Text = moMain.bEtr(index)
        index = index + 1
        tb20em_6.Text = moMain.bEtr(index)
        index = index + 1
        tb20em_7.Text = moMain.bEtr(index)
        index = index + 1
        tb20em_8.Text = moMain.bEtr(index)

        index = index + 1
        ' Slot 294 holds the 20em flag.
        If moMain.bEtr(index) = "1" Then
            'es war keine Info vorhanden alos die Felder wieder aktiv schalten!
            Call cmd20emsetNE_Click(Nothing, Nothing)
        Else
            Call cmd20emsetE_Click(Nothing, Nothing)
        End If

        index = index + 1
        ' Slots 295-302 fill the 20e route combos.
        combo20e_4.Text = moMain.bEtr(index)
        index = index + 1
        combo20e_4b.Text = moMain.bEtr(index)
        index = index + 1
        combo20e_4c.Text = moMain.bEtr(index)
        index = index + 1
        combo20e_4d.Text = moMain.bEtr(index)
        index = index + 1
        combo20e_4e.Text = moMain.bEtr(index)

        index = index + 1
        combo20e_5.Text = moMain.bEtr(index)
        index = index + 1
        combo20e_6.Text = moMain.bEtr(index)
        index = index + 1
        combo20e_7.Text = moMain.bEtr(index)

        index = index + 1
        ' Slot 303 is the last slot read, holding the 20e flag.
        If moMain.bEtr(index) = "1" Then
            'es war keine Info vorhanden also die Felder wieder aktiv schalten!
            Call cmd20esetNE_Click(Nothing, Nothing)
        Else
            Call cmd20esetE_Click(Nothing, Nothing)
        End If
    End Sub

    '------------------------
    'daten vom Klienten aus dem Formular holen und in die Datenbank-Dateien schreiben
    Private Sub frmToDBArray()


        ' Every slot from 201 to 303 is rewritten from the controls in the same order datenToFrm
        ' reads them. A slot added to one method must be added to the other at the same position.
        Dim index As Integer

        Dim j As Integer

        'als nächstes Wird jeder Record geprüft und falls im ARRAY erkannt durch die id(zeilenWechsel), tbId.Text = value dann den value im Feld verändern
        'andere Möglichkeit das Array komplett neu schreiben das ist deutlihc einfacher

        index = 201

        ' The "+ 0" keeps the cursor pattern, so the first value is written at 201.
        index = index + 0
        moMain.bEtr(index) = tb18b_1.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_2.Text

        index = index + 1
        moMain.bEtr(index) = tb18b_3.Text

        index = index + 1
        moMain.bEtr(index) = tb18b_4.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_4b.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_4c.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_4d.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_4e.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_5.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_6.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_7.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_8.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_9.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_10.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_11.Text
        index = index + 1
        moMain.bEtr(index) = tb18b_12.Text

        index = index + 1
        moMain.bEtr(index) = tb18b_13.Text

        index = index + 1
        ' At slot 218 the flag is stored as "" when cmd18bsetNE is visible. Otherwise it is stored
        ' as "1", and j from 1 to 17 blanks slots 217 down to 201, which are the 17 text fields
        ' written just above. Slot 219 is not part of that range.
        If cmd18bsetNE.Visible = True Then
            'es war keine Info vorhanden ergo auch keine Änderung der Eingabe! also das Array leer!
            'für Array leeren!
            moMain.bEtr(index) = ""
        Else
            moMain.bEtr(index) = "1"
            For j = 1 To 17
                moMain.bEtr(index - j) = ""
            Next
        End If

        index = index + 1
        ' This is the reverse of the three cases in datenToFrm. A visible cmd18b_1_1setE stores
        ' "-88", a checked radio button stores "0", and otherwise the box text is stored.
        If cmd18b_1_1setE.Visible = True Then
            'die Daten haben die ablauf forderung nicht erfüllt!
            moMain.bEtr(index) = "-88"
        Else
            If rb18b_1_1.Checked = True Then
                moMain.bEtr(index) = "0"
            Else
                moMain.bEtr(index) = tb18b_1_1.Text
            End If
        End If

        index = index + 1
        moMain.bEtr(index) = combo19b_4.Text
        index = index + 1
        moMain.bEtr(index) = combo19b_4b.Text
        index = index + 1
        moMain.bEtr(index) = combo19b_4c.Text
        index = index + 1
        moMain.bEtr(index) = combo19b_4d.Text
        index = index + 1
        moMain.bEtr(index) = combo19b_4e.Text
        index = index + 1
        moMain.bEtr(index) = combo19b_9.Text

        index = index + 1
        ' At slot 226, a "1" flag blanks slots 220-225, the six 19b combos.
        If cmd19bsetNE.Visible = True Then
            'es war keine Info vorhanden ergo auch keine Änderung der Eingabe! also das Array leer!
            'für Array leeren!
            moMain.bEtr(index) = ""
        Else
            moMain.bEtr(index) = "1"
            For j = 1 To 6
                moMain.bEtr(index - j) = ""
            Next
        End If

        '20b_m
        For j = 0 To 5
            index = index + 1
            moMain.bEtr(index) = trinkmenge(j, 1)
        Next

        index = index + 1
        ' This is slot 233. The next value jumps to _3 because the block has no _2 field.
        moMain.bEtr(index) = tb20bm_1.Text 'das ist m_1
        index = index + 1
        moMain.bEtr(index) = tb20bm_3.Text
        index = index + 1
        moMain.bEtr(index) = tb20bm_4.Text
        index = index + 1
        moMain.bEtr(index) = tb20bm_4b.Text
        index = index + 1
        moMain.bEtr(index) = tb20bm_4c.Text
        index = index + 1
        moMain.bEtr(index) = tb20bm_4d.Text
        index = index + 1
        moMain.bEtr(index) = tb20bm_5.Text
        index = index + 1
        moMain.bEtr(index) = tb20bm_6.Text
        index = index + 1
        moMain.bEtr(index) = tb20bm_7.Text
        index = index + 1
        moMain.bEtr(index) = tb20bm_8.Text

        index = index + 1
        ' At slot 243, a "1" flag blanks the ten 20bm slots 233-242.
        If cmd20bmsetNE.Visible = True Then
            'es war keine Info vorhanden ergo auch keine Änderung der Eingabe! also das Array leer!
            'für Array leeren!
            moMain.bEtr(index) = ""
        Else
            moMain.bEtr(index) = "1"
            For j = 1 To 10
                moMain.bEtr(index - j) = ""
            Next
        End If

        '20bm_4
        index = index + 1
        moMain.bEtr(index) = combo20b_4.Text
        index = index + 1
        moMain.bEtr(index) = combo20b_4b.Text
        index = index + 1
        moMain.bEtr(index) = combo20b_4c.Text
        index = index + 1
        moMain.bEtr(index) = combo20b_4d.Text
        index = index + 1
        moMain.bEtr(index) = combo20b_4e.Text

        index = index + 1
        moMain.bEtr(index) = combo20b_5.Text
        index = index + 1
        moMain.bEtr(index) = combo20b_6.Text
        index = index + 1
        moMain.bEtr(index) = combo20b_7.Text

        index = index + 1
        ' At slot 252, a "1" flag blanks the eight 20b combo slots 244-251.
        If cmd20bsetNE.Visible = True Then
            'es war keine Info vorhanden ergo auch keine Änderung der Eingabe! also das Array leer!
            'für Array leeren!
            moMain.bEtr(index) = ""
        Else
            moMain.bEtr(index) = "1"
            For j = 1 To 8
                moMain.bEtr(index - j) = ""
            Next
        End If


        index = index + 1
        ' The e side starts at slot 253, matching the read order.
        moMain.bEtr(index) = tb18e_1.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_2.Text

        index = index + 1
        moMain.bEtr(index) = tb18e_3.Text

        index = index + 1
        moMain.bEtr(index) = tb18e_4.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_4b.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_4c.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_4d.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_4e.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_5.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_6.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_7.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_8.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_9.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_10.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_11.Text
        index = index + 1
        moMain.bEtr(index) = tb18e_12.Text

        index = index + 1
        moMain.bEtr(index) = tb18e_13.Text

        index = index + 1
        ' At slot 270, a "1" flag blanks slots 253-269, the 17 18e text fields.
        If cmd18esetNE.Visible = True Then
            'es war keine Info vorhanden ergo auch keine Änderung der Eingabe! also das Array leer!
            'für Array leeren!
            moMain.bEtr(index) = ""
        Else
            moMain.bEtr(index) = "1"
            For j = 1 To 17
                moMain.bEtr(index - j) = ""
            Next
        End If

        '19e
        index = index + 1
        moMain.bEtr(index) = combo19e_4.Text
        index = index + 1
        moMain.bEtr(index) = combo19e_4b.Text
        index = index + 1
        moMain.bEtr(index) = combo19e_4c.Text
        index = index + 1
        moMain.bEtr(index) = combo19e_4d.Text
        index = index + 1
        moMain.bEtr(index) = combo19e_4e.Text
        index = index + 1
        moMain.bEtr(index) = combo19e_9.Text

        index = index + 1
        ' At slot 277, a "1" flag blanks slots 271-276.
        If cmd19esetNE.Visible = True Then
            'es war keine Info vorhanden ergo auch keine Änderung der Eingabe! also das Array leer!
            'für Array leeren!
            moMain.bEtr(index) = ""
        Else
            moMain.bEtr(index) = "1"
            For j = 1 To 6
                moMain.bEtr(index - j) = ""
            Next
        End If

        '20e_m
        For j = 0 To 5
            index = index + 1
            moMain.bEtr(index) = trinkmenge(j, 2)
        Next

        index = index + 1
        moMain.bEtr(index) = tb20em_1.Text 'das ist m_1

        index = index + 1

        moMain.bEtr(index) = tb20em_3.Text
        index = index + 1
        moMain.bEtr(index) = tb20em_4.Text
        index = index + 1
        moMain.bEtr(index) = tb20em_4b.Text
        index = index + 1
        moMain.bEtr(index) = tb20em_4c.Text
        index = index + 1
        moMain.bEtr(index) = tb20em_4d.Text
        index = index + 1
        moMain.bEtr(index) = tb20em_5.Text
        index = index + 1
        moMain.bEtr(index) = tb20em_6.Text
        index = index + 1
        moMain.bEtr(index) = tb20em_7.Text
        index = index + 1
        moMain.bEtr(index) = tb20em_8.Text

        index = index + 1
        ' At slot 294, a "1" flag blanks the ten 20em slots 284-293.
        If cmd20emsetNE.Visible = True Then
            'es war keine Info vorhanden ergo auch keine Änderung der Eingabe! also das Array leer!
            'für Array leeren!
            moMain.bEtr(index) = ""
        Else
            moMain.bEtr(index) = "1"
            For j = 1 To 10
                moMain.bEtr(index - j) = ""
            Next
        End If

        '20e_4
        index = index + 1
        moMain.bEtr(index) = combo20e_4.Text
        index = index + 1
        moMain.bEtr(index) = combo20e_4b.Text
        index = index + 1
        moMain.bEtr(index) = combo20e_4c.Text
        index = index + 1
        moMain.bEtr(index) = combo20e_4d.Text
        index = index + 1
        moMain.bEtr(index) = combo20e_4e.Text

        index = index + 1
        moMain.bEtr(index) = combo20e_5.Text
        index = index + 1
        moMain.bEtr(index) = combo20e_6.Text
        index = index + 1
        moMain.bEtr(index) = combo20e_7.Text

        index = index + 1
        ' At slot 303, a "1" flag blanks slots 295-302. Nothing is written past 303.
        If cmd20esetNE.Visible = True Then
            'für Array leeren!
            moMain.bEtr(index) = ""
        Else
            moMain.bEtr(index) = "1"
            For j = 1 To 8
                moMain.bEtr(index - j) = ""
            Next
        End If


    End Sub

    '-----------------------
    ' reduzierte TrinkmengeBerchnen Events als Combio für Alkohol
    Private Sub tb20b_2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb20b_2.Click
        ' The value "1" matches column 1 of trinkmenge, which this form uses for the b side. It is
        ' set before ShowDialog so the value is in place when the dialog opens.
        frmTrinkmengeBerechnen.wertfürBeginnEnde = "1"
        ' ShowDialog blocks until the dialog closes. tb20b_2 is not refreshed afterwards in this
        ' handler.
        frmTrinkmengeBerechnen.ShowDialog()
    End Sub

End Class
