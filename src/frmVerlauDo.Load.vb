' Sets up a form that shows one case's stored answers in paired controls, where each question has
' a "b" control and a matching "e" control. The Load handler runs initFrm and then datenToFrm.
' initFrm writes the title and client label and fills every combo box with its fixed answer list.
' datenToFrm then reads moMain.bEtr from index 344 through 427 in one fixed order and places each
' value into the next control. The closing handler blocks the form from being closed unless
' moMain.isClosingGewollt has been set beforehand, and it clears that flag on each allowed close.
Partial Public Class frmVerlauDo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' initFrm has to run before datenToFrm, because the combo boxes only get their entries here,
    ''' and datenToFrm later sets their Text to the stored values.
    ''' </summary>
    Private Sub frmVerlauDo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Code zum InitForm 
        initFrm()

        ' Copies the stored answers into the controls that initFrm has just filled.
        datenToFrm()

    End Sub


    ''' <summary>
    ''' Every close request comes through here, including the title-bar close button. A close only
    ''' goes through when other code has set moMain.isClosingGewollt to True right before calling
    ''' Close.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        If moMain.isClosingGewollt = True Then
            ' The flag is reset to False, so it covers just one close. Any later close attempt is
            ' cancelled again until the flag is set once more.
            moMain.isClosingGewollt = False

        Else
            ' Cancelling keeps the form open. Without this line the user could dismiss the form
            ' outside the flow that sets the flag.
            e.Cancel = True
        End If
    End Sub



    ''' <summary>
    ''' Fills the form's caption and client label and loads the fixed answer lists into each combo
    ''' box. Items are appended and not replaced, so calling this a second time on the same instance
    ''' would list every entry twice.
    ''' </summary>
    Private Sub initFrm()
        Me.Text = moMain.progName
        ' Builds the header text from kErn(2) and kErn(3) with a space between them, then adds the
        ' fixed caption and bEtr(3) and bEtr(4) joined by a hyphen. For example, values "A", "B",
        ' "x", "y" give "A B - Betreuungszeitraum: x-y".
        lblNameKlient.Text = moMain.kErn(2) & " " & moMain.kErn(3) & " - Betreuungszeitraum: " & moMain.bEtr(3) & "-" & moMain.bEtr(4)


        ' Each list starts with an empty entry and then "nicht erhoben". This way a blank stored
        ' value and the "nicht erhoben" answer both match an entry when datenToFrm sets Text.
        combo37b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "ledig", _
                                             "verheiratet", _
                                             "geschieden", _
                                             "verwitwet", _
                                             "eheähnliche Gemeinschaft", _
                                             "dauerhaft getrennt lebend"})


        ' The "e" box of each pair gets the same list as its "b" box. If one list is edited, its
        ' partner has to be changed the same way so both stay alike.
        combo37e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "ledig", _
                                             "verheiratet", _
                                             "geschieden", _
                                             "verwitwet", _
                                             "eheähnliche Gemeinschaft", _
                                             "dauerhaft getrennt lebend"})

        combo38b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "alleinstehend", _
                                             "feste Beziehung, getrennt lebend", _
                                             "feste Beziehung, zusammen lebend"})


        combo38e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "alleinstehend", _
                                             "feste Beziehung, getrennt lebend", _
                                             "feste Beziehung, zusammen lebend"})

        ' The shorter ja/nein lists follow the same pattern: empty first, then "nicht erhoben",
        ' then the answers.
        combo39b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "ja", _
                                             "nein"})

        combo39e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "ja", _
                                             "nein"})


        combo39b_1.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "keine Person", _
                                             "eine Person", _
                                             "mehrere Personen"})

        combo39e_1.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "keine Person", _
                                             "eine Person", _
                                             "mehrere Personen"})

        combo40b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "alleinlebend", _
                                              "mit den Eltern", _
                                              "alleine mit Kind(ern)", _
                                              "mit Partner(in) allein", _
                                              "mit Partner(in) und Kind(ern)", _
                                              "mit Freund(inn)en", _
                                              "anderes"})


        combo40e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "alleinlebend", _
                                              "mit den Eltern", _
                                              "alleine mit Kind(ern)", _
                                              "mit Partner(in) allein", _
                                              "mit Partner(in) und Kind(ern)", _
                                              "mit Freund(inn)en", _
                                              "anderes"})

        ' The first two entries are split across two source lines here, but the list starts with
        ' "" and "nicht erhoben" just like the others.
        combo41b.Items.AddRange(New Object() {"", _
                                              "nicht erhoben", _
                                             "in eigener Wohnung", _
                                             "vorübergehend bei Freund(inn)en", _
                                             "bei Partner(in)", _
                                             "bei Angehörigen", _
                                             "betreutes Wohnen (Suchthilfeeinrichtung, Nachsorge)", _
                                             "Öffentliche Erziehung, z.B. Jugendwohnung", _
                                             "Klinik/Krankenhaus", _
                                             "JVA/Haftanstalt", _
                                             "Hotel/Pension/Unterkunft/Frauenhaus", _
                                             "auf der Straße/auf Trebe"})


        combo41e.Items.AddRange(New Object() {"", _
                                              "nicht erhoben", _
                                             "in eigener Wohnung", _
                                             "vorübergehend bei Freund(inn)en", _
                                             "bei Partner(in)", _
                                             "bei Angehörigen", _
                                             "betreutes Wohnen (Suchthilfeeinrichtung, Nachsorge)", _
                                             "Öffentliche Erziehung, z.B. Jugendwohnung", _
                                             "Klinik/Krankenhaus", _
                                             "JVA/Haftanstalt", _
                                             "Hotel/Pension/Unterkunft/Frauenhaus", _
                                             "auf der Straße/auf Trebe"})

        combo41b_1.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "ja", _
                                             "nein"})

        combo41e_1.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "ja", _
                                             "nein"})

        combo44b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "bei anderem Elternteil", _
                                             "bei Großeltern", _
                                             "in Pflegefamilie", _
                                             "in öffentl.Erziehungseinrichtung", _
                                             "im eigenen Haushalt", _
                                             "sonstiges"})

        combo44e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "bei anderem Elternteil", _
                                             "bei Großeltern", _
                                             "in Pflegefamilie", _
                                             "in öffentl.Erziehungseinrichtung", _
                                             "im eigenen Haushalt", _
                                             "sonstiges"})


        combo46b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "ohne Abschluss", _
                                             "Sonderschulabschluss", _
                                             "Hauptschulabschluss", _
                                             "Mittlere Reife", _
                                             "Fachhochschulreife oder höherwertiger Abschluss"})

        combo46e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "ohne Abschluss", _
                                             "Sonderschulabschluss", _
                                             "Hauptschulabschluss", _
                                             "Mittlere Reife", _
                                             "Fachhochschulreife oder höherwertiger Abschluss"})

        combo47b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "keine Ausbildung", _
                                             "Ausbildung abgeschlossen"})

        combo47e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "keine Ausbildung", _
                                             "Ausbildung abgeschlossen"})

        ' The order of entries only affects how the list is shown. datenToFrm matches by text and
        ' not by position, so reordering does not change which stored value is selected.
        combo48b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "Vollzeit", _
                                             "Teilzeit (regelmäßig)", _
                                             "geringfügig beschäftigt", _
                                             "Schüler(in)", _
                                             "Student(in), Auszubildende(r)", _
                                             "Bundeswehr, Zivildienst", _
                                             "Rentner(in)", _
                                             "erwerbslos/arbeitslos", _
                                             "in Einrichtung (Krankenhaus, Gefängnis, Therapie o.ä.)", _
                                             "Hausfrau/-mann"})

        combo48e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                             "Vollzeit", _
                                             "Teilzeit (regelmäßig)", _
                                             "geringfügig beschäftigt", _
                                             "Schüler(in)", _
                                             "Student(in), Auszubildende(r)", _
                                             "Bundeswehr, Zivildienst", _
                                             "Rentner(in)", _
                                             "erwerbslos/arbeitslos", _
                                             "in Einrichtung (Krankenhaus, Gefängnis, Therapie o.ä.)", _
                                             "Hausfrau/-mann"})

        ' The b and e lists for question 49 are built one entry at a time in parallel. They end up
        ' with the same three text entries followed by the numbers.
        combo49b.Items.Add("")
        combo49e.Items.Add("")
        combo49b.Items.Add("nicht erhoben")
        combo49e.Items.Add("nicht erhoben")
        combo49b.Items.Add("nicht erwerbslos")
        combo49e.Items.Add("nicht erwerbslos")

        ' Adds the integers 0 to 999 as Integer objects, not strings, so each list holds 1003
        ' items in total. Setting Text to a stored value such as "12" is matched against the
        ' displayed text of these numbers.
        For f As Integer = 0 To 999
            combo49b.Items.Add(f)
            combo49e.Items.Add(f)
        Next

        ' The income-source list has fifteen entries, counting the empty one and "nicht erhoben".
        combo50b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "Einkommen aus Erwerbstätigkeit (Arbeitnehmer)", _
                                              "Krankengeld", _
                                              "Arbeitslosengeld (SGB III)", _
                                              "Arbeitslosengeld II (SGB II)", _
                                              "Ausbildungsvergütung/Umschulungsgeld/BAFÖG", _
                                              "Grundsicherung (SGB XII)", _
                                              "Rente", _
                                              "Unterstützung durch Eltern/Verwandte", _
                                              "Erziehungsgeld", _
                                              "Unterstützung durch Partner(in)/Familieneinkommen (Hausfrau/-mann)", _
                                              "Versorgung in einer Institution", _
                                              "Einkommen aus selbstständiger Tätigkeit", _
                                              "kein Einkommen/mittellos", _
                                              "sonstiges"})

        combo50e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "Einkommen aus Erwerbstätigkeit (Arbeitnehmer)", _
                                              "Krankengeld", _
                                              "Arbeitslosengeld (SGB III)", _
                                              "Arbeitslosengeld II (SGB II)", _
                                              "Ausbildungsvergütung/Umschulungsgeld/BAFÖG", _
                                              "Grundsicherung (SGB XII)", _
                                              "Rente", _
                                              "Unterstützung durch Eltern/Verwandte", _
                                              "Erziehungsgeld", _
                                              "Unterstützung durch Partner(in)/Familieneinkommen (Hausfrau/-mann)", _
                                              "Versorgung in einer Institution", _
                                              "Einkommen aus selbstständiger Tätigkeit", _
                                              "kein Einkommen/mittellos", _
                                              "sonstiges"})
        combo51b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "ja", _
                                              "nein"})

        combo51e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "ja", _
                                              "nein"})
        combo52b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "ja", _
                                              "nein"})

        combo52e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "ja", _
                                              "nein"})
        ' Question 53 offers only one answer beyond the two common first entries.
        combo53b.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "Schulden, Höhe der/dem Kl. unklar"})
        combo53e.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "Schulden, Höhe der/dem Kl. unklar"})

        ' Question 53_1 has its own list, which datenToFrm fills from the slot right after
        ' question 53e.
        combo53b_1.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "Keine Schuldenregulierung notwendig", _
                                              "Schuldenregulierung erforderlich", _
                                              "Schuldenregulierung eingeleitet", _
                                              "Schulden reguliert"})

        combo53e_1.Items.AddRange(New Object() {"", "nicht erhoben", _
                                              "Keine Schuldenregulierung notwendig", _
                                              "Schuldenregulierung erforderlich", _
                                              "Schuldenregulierung eingeleitet", _
                                              "Schulden reguliert"})

    End Sub

    ''' <summary>
    ''' Reads moMain.bEtr by a counter that moves up one per control, so the position of each line
    ''' sets which stored slot it reads. Inserting, removing or reordering a line shifts every later
    ''' control onto the wrong slot. The matching write-back has to keep the same order. The counter
    ''' runs from 344 to 427, covering 84 slots.
    ''' </summary>
    Private Sub datenToFrm()
        ' The first read uses index 344 for combo37b, then 345 for combo37e, 346 for combo38b, and
        ' so on.
        Dim c As Integer = 344
        c += 0
        combo37b.Text = moMain.bEtr(c)
        c += 1
        combo37e.Text = moMain.bEtr(c)
        c += 1
        combo38b.Text = moMain.bEtr(c)
        c += 1
        combo38e.Text = moMain.bEtr(c)

        c += 1
        combo39b.Text = moMain.bEtr(c)
        c += 1
        combo39e.Text = moMain.bEtr(c)

        c += 1
        combo39b_1.Text = moMain.bEtr(c)
        c += 1
        combo39e_1.Text = moMain.bEtr(c)

        c += 1
        ' The stored string "-88" is shown by ticking the paired checkbox instead of filling the
        ' text box. Any other value, including an empty one, goes into the text box and leaves the
        ' checkbox as it was. This pattern repeats for every cb/tb pair below. Here it is slot 352
        ' for question 39b_2.
        If moMain.bEtr(c) = "-88" Then
            cb39b_2.Checked = True
        Else
            tb39b_2.Text = moMain.bEtr(c)
        End If
        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb39e_2.Checked = True
        Else
            tb39e_2.Text = moMain.bEtr(c)
        End If

        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb39b_3.Checked = True
        Else
            tb39b_3.Text = moMain.bEtr(c)
        End If
        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb39e_3.Checked = True
        Else
            tb39e_3.Text = moMain.bEtr(c)
        End If

        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb39b_4.Checked = True
        Else
            tb39b_4.Text = moMain.bEtr(c)
        End If

        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb39e_4.Checked = True
        Else
            tb39e_4.Text = moMain.bEtr(c)
        End If

        ' Combo boxes continue at slot 358 for combo40b, after the six cb/tb pairs for question 39
        ' that used slots 352 to 357.
        c += 1
        combo40b.Text = moMain.bEtr(c)
        c += 1
        combo40e.Text = moMain.bEtr(c)

        c += 1
        combo41b.Text = moMain.bEtr(c)
        c += 1
        combo41e.Text = moMain.bEtr(c)

        c += 1
        combo41b_1.Text = moMain.bEtr(c)
        c += 1
        combo41e_1.Text = moMain.bEtr(c)


        ' Question 42 uses slots 364 and 365, and question 43 and 43_1 use slots 366 to 369, all
        ' with the "-88" checkbox rule.
        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb42b.Checked = True
        Else
            tb42b.Text = moMain.bEtr(c)
        End If

        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb42e.Checked = True
        Else
            tb42e.Text = moMain.bEtr(c)
        End If

        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb43b.Checked = True
        Else
            tb43b.Text = moMain.bEtr(c)
        End If

        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb43e.Checked = True
        Else
            tb43e.Text = moMain.bEtr(c)
        End If

        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb43b_1.Checked = True
        Else
            tb43b_1.Text = moMain.bEtr(c)
        End If

        c += 1
        If moMain.bEtr(c) = "-88" Then
            cb43e_1.Checked = True
        Else
            tb43e_1.Text = moMain.bEtr(c)
        End If

        ' Slot 370 feeds combo44b. No control for question 45 appears, so 46b reads slot 372
        ' straight after 44e.
        c += 1
        combo44b.Text = moMain.bEtr(c)
        c += 1
        combo44e.Text = moMain.bEtr(c)

        c += 1
        combo46b.Text = moMain.bEtr(c)
        c += 1
        combo46e.Text = moMain.bEtr(c)

        c += 1
        combo47b.Text = moMain.bEtr(c)
        c += 1
        combo47e.Text = moMain.bEtr(c)

        c += 1
        combo48b.Text = moMain.bEtr(c)
        c += 1
        combo48e.Text = moMain.bEtr(c)

        ' Slots 378 and 379 fill the question 49 boxes. A stored number such as "5" matches the
        ' Integer item 5 through its displayed text.
        c += 1
        combo49b.Text = moMain.bEtr(c)
        c += 1
        combo49e.Text = moMain.bEtr(c)

        c += 1
        combo50b.Text = moMain.bEtr(c)
        c += 1
        combo50e.Text = moMain.bEtr(c)

        c += 1
        combo51b.Text = moMain.bEtr(c)
        c += 1
        combo51e.Text = moMain.bEtr(c)

        c += 1
        combo52b.Text = moMain.bEtr(c)
        c += 1
        combo52e.Text = moMain.bEtr(c)

        c += 1
        combo53b.Text = moMain.bEtr(c)
        c += 1
        combo53e.Text = moMain.bEtr(c)

        c += 1
        combo53b_1.Text = moMain.bEtr(c)
        c += 1
        combo53e_1.Text = moMain.bEtr(c)

        ' Each checkbox is set by passing it and its stored string to moMain.setCB. Slots 390 to
        ' 399 serve the ten cb54b boxes in the order listed, so cb54b_4 reads slot 392, right
        ' after cb54b_2.
        c += 1
        moMain.setCB(cb54b_1, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54b_2, moMain.bEtr(c))

        c += 1
        moMain.setCB(cb54b_4, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54b_5, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54b_6, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54b_7, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54b_8, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54b_8a, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54b_9, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54b_10, moMain.bEtr(c))
        ' After the ten checkbox slots the counter moves to 400. That slot is not a checkbox value
        ' but a flag that chooses which of the two question 54b buttons is shown.
        c += 1


        ' Only the exact string "1" shows cmd54bsetE and hides cmd54bsetNE. Anything else,
        ' including an empty value, shows cmd54bsetNE instead, so exactly one of the pair is
        ' visible.
        If moMain.bEtr(c) = "1" Then
            cmd54bsetNE.Visible = False
            cmd54bsetE.Visible = True
        Else
            cmd54bsetNE.Visible = True
            cmd54bsetE.Visible = False
        End If

        ' The question 54e checkboxes mirror the b side on slots 401 to 410, and slot 411 holds
        ' their button flag.
        c += 1
        moMain.setCB(cb54e_1, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54e_2, moMain.bEtr(c))

        c += 1
        moMain.setCB(cb54e_4, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54e_5, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54e_6, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54e_7, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54e_8, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54e_8a, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54e_9, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb54e_10, moMain.bEtr(c))
        c += 1

        ' Same rule as for 54b: "1" in slot 411 shows cmd54esetE, and every other value shows
        ' cmd54esetNE.
        If moMain.bEtr(c) = "1" Then
            cmd54esetNE.Visible = False
            cmd54esetE.Visible = True
        Else
            cmd54esetNE.Visible = True
            cmd54esetE.Visible = False
        End If

        ' Question 55b has six checkboxes on slots 412 to 417, followed by its button flag in slot
        ' 418.
        c += 1
        moMain.setCB(cb55b_1, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb55b_2, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb55b_3, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb55b_4, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb55b_5, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb55b_6, moMain.bEtr(c))
        c += 1

        ' Slot 418 chooses between cmd55bsetE, shown on "1", and cmd55bsetNE, shown otherwise.
        If moMain.bEtr(c) = "1" Then
            cmd55bsetNE.Visible = False
            cmd55bsetE.Visible = True
        Else
            cmd55bsetNE.Visible = True
            cmd55bsetE.Visible = False
        End If

        ' Question 55e follows on slots 419 to 424, with its flag in slot 425.
        c += 1
        moMain.setCB(cb55e_1, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb55e_2, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb55e_3, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb55e_4, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb55e_5, moMain.bEtr(c))
        c += 1
        moMain.setCB(cb55e_6, moMain.bEtr(c))
        c += 1

        ' Slot 425 chooses the visible question 55e button with the same "1" rule.
        If moMain.bEtr(c) = "1" Then
            cmd55esetNE.Visible = False
            cmd55esetE.Visible = True
        Else
            cmd55esetNE.Visible = True
            cmd55esetE.Visible = False
        End If

        ' Slot 426 holds the question 56b answer, which can be one of two fixed phrases or free
        ' text.
        c += 1
        ' The match is an exact, case-sensitive string comparison. A value that differs only in
        ' case or spacing falls through to the text box.
        Select Case moMain.bEtr(c)
            Case "keine Haft bisher"
                rb56b_keineHaft.Checked = True
            Case "nicht erhoben"
                rb56b_NE.Checked = True
            ' Any other value, including an empty string, is written into tb56b, and neither radio
            ' button is checked.
            Case Else
                tb56b.Text = moMain.bEtr(c)
        End Select

        c += 1
        ' Slot 427 is the last slot read. It fills the question 56e controls with the same
        ' three-way choice.
        Select Case moMain.bEtr(c)
            Case "keine Haft bisher"
                rb56e_keineHaft.Checked = True
            Case "nicht erhoben"
                rb56e_NE.Checked = True
            Case Else
                tb56e.Text = moMain.bEtr(c)
        End Select

    End Sub


End Class
