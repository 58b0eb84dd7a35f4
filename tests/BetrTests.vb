' Drives the care period forms end to end through the Bedienung helpers. Each test starts from the
' same client and two care periods written by Ausführen, opens frmBetr or one of its section
' forms, types into controls and leaves fields so their checks run, then reads the saved fields
' back with Feld. Message boxes are answered and collected by Bedienen, whose step queue must be
' used up, so each expected box has to appear. Most tests save twice, once through the section
' form's OK and once through frmBetr's OK, and several then reopen the period to check that the
' values come back into the controls.
Imports proBADO2

''' <summary>
''' Care periods: frmBetreuungszeitraum, frmBetr and the section forms it opens.
''' </summary>
Public Class BetrTests

    ''' <summary>
    ''' Client 00001 with only its number and first and last name, padded to 45 fields; frmBetr
    ''' shows these two as "Anna Zander".
    ''' </summary>
    Private Shared ReadOnly kern() As String = {Zeile(45, 1, "00001", 2, "Anna", 3, "Zander")}
    ''' <summary>
    ''' Two care periods of that client, each 531 fields long. Period 00001 covers all of 2020 and
    ''' carries sample values in fields 5, 6, 8, 15, 40, 116 and 117; period 00002 starts on
    ''' 01.01.2022 and has the end "offen". The free year 2021 between them is where the date tests
    ''' place new or changed periods.
    ''' </summary>
    Private Shared ReadOnly betr() As String = {Zeile(531, 1, "00001", 2, "00001", 3, "01.01.2020", 4, "31.12.2020", 5, "Schule", 6, "Justiz",
                                                      8, "1", 15, "1", 40, "1", 116, "Kaufsucht", 117, "Sportwetten"),
                                                Zeile(531, 1, "00001", 2, "00002", 3, "01.01.2022", 4, "offen")}
    ''' <summary>
    ''' Text of the box raised when a beginning or end date falls inside an existing period; the
    ''' tests compare it in full.
    ''' </summary>
    Private Const imZeitraum As String = "Dieses Datum liegt in einem bereits angelegten Betreuungszeitraum"

    ''' <summary>
    ''' Creates a period twice from frmStart: cancelling the dialog ends with one box and no change,
    ''' then a run of dates is tried in one dialog until a pair passes.
    ''' </summary>
    <Fact>
    Public Sub Neue_Betreuung_weist_Beginn_und_Ende_in_anderen_Zeiträumen_ab()
        Ausführen(kern, betr, Sub()
                                  Formulare.frmStart.Show()
                                  ' Bedienen hands the frmBetreuungszeitraum dialog to the step;
                                  ' cmdExit there leads to exactly the one box checked below,
                                  ' which Bedienen answers with OK because no step is left.
                                  Dim meldungen = Bedienen(Sub() Formulare.frmStart.cmdBetrNeu.PerformClick(),
                                                           ImDialog(Of frmBetreuungszeitraum)(Sub(d) d.cmdExit.PerformClick()))
                                  Assert.Equal({"Es wurde keine neue Betreuung angelegt"}, meldungen)
                                  Assert.True(Formulare.frmStart.Visible)

                                  meldungen = Bedienen(Sub() Formulare.frmStart.cmdBetrNeu.PerformClick(),
                                                       ImDialog(Of frmBetreuungszeitraum)(Sub(d)
                                                                                              ' The five OK clicks run inside the open dialog.
                                                                                              ' Against the fixture the expected texts line up as
                                                                                              ' follows: 15.06.2020 lies in the 2020 period, end
                                                                                              ' 01.02.2021 lies before beginning 01.03.2021, and
                                                                                              ' end 01.02.2022 lies in the period open since
                                                                                              ' 01.01.2022. The final pair 01.03.2021–30.06.2021
                                                                                              ' sits in the free year 2021 and is taken.
                                                                                              d.dtpBetrBeg.Value = New Date(2020, 6, 15)
                                                                                              d.cmdOK.PerformClick()
                                                                                              d.dtpBetrBeg.Value = New Date(2021, 3, 1)
                                                                                              d.cmdOK.PerformClick()
                                                                                              d.dtpBetrEnd.Value = New Date(2021, 2, 1)
                                                                                              d.cmdOK.PerformClick()
                                                                                              d.dtpBetrEnd.Value = New Date(2022, 2, 1)
                                                                                              d.cmdOK.PerformClick()
                                                                                              d.dtpBetrEnd.Value = New Date(2021, 6, 30)
                                                                                              d.cmdOK.PerformClick()
                                                                                          End Sub))
                                  Assert.Equal({imZeitraum, "Das Betreuungsende darf nicht vorm Betreuungsanfang liegen", imZeitraum}, meldungen)
                                  ' Accepting the dialog alone writes nothing: the file still
                                  ' equals the fixture until frmBetr is confirmed.
                                  Assert.Equal(betr, Zeilen(moMain.betrDat))
                                  Dim b As frmBetr = Formulare.frmBetr
                                  Assert.Equal({"Anna Zander", "01.03.2021", "30.06.2021"}, {b.lblName.Text, b.lblBetrBeg.Text, b.lblBetrEnd.Text})
                                  b.cmdOK.PerformClick()
                                  ' After frmBetr's OK the new period is appended as the third
                                  ' line with the next number 00003, its two dates, and all other
                                  ' of the 531 fields empty.
                                  Assert.Equal(Zeile(531, 1, "00001", 2, "00003", 3, "01.03.2021", 4, "30.06.2021"), Zeilen(moMain.betrDat)(2))
                                  ' The list on frmStart now shows all three periods.
                                  Assert.Equal(3, Formulare.frmStart.lvwBetr.Items.Count)
                              End Sub)
    End Sub

    ''' <summary>
    ''' Opens period 00001, checks that the fixture values reach the controls, changes one block and
    ''' saves, then reopens the period by double-click and discards a change.
    ''' </summary>
    <Fact>
    Public Sub Betreuung_bearbeiten_zeigt_und_speichert_die_Abschnitte_und_Verwerfen_schreibt_nichts()
        Ausführen(kern, betr, Sub()
                                  Dim b As frmBetr = ÖffneBetreuung()
                                  ' The test expects fields 5 and 6 in combo24 and combo25, and
                                  ' the "1" flags of fields 8, 15 and 40 as the three checked
                                  ' boxes.
                                  Assert.Equal({"Schule", "Justiz"}, {b.combo24.Text, b.combo25.Text})
                                  Assert.True(b.CheckBox2.Checked And b.cb81_2.Checked And b.cb82_7.Checked)
                                  b.CheckBox3.Checked = True
                                  ' cmd81setNE is pressed after CheckBox3 is ticked. The saved
                                  ' line then has fields 9 and 33 set to "1" and field 15 empty,
                                  ' while 8 and 40 keep their "1" and 73 stays empty.
                                  b.cmd81setNE.PerformClick()
                                  b.cmdOK.PerformClick()
                                  Assert.Equal({"Schule", "1", "1", "", "1", "1", ""}, {Feld(5), Feld(8), Feld(9), Feld(15), Feld(33), Feld(40), Feld(73)})
                                  ' Column 2 of the selected list row shows the beginning of the
                                  ' saved period.
                                  Assert.Equal("01.01.2020", Formulare.frmStart.lvwBetr.SelectedItems(0).SubItems(2).Text)

                                  ' OnDoubleClick is raised directly, as a user's double click on
                                  ' the list would raise it, and opens frmBetr again; cmd81setE
                                  ' being visible shows that the block saved as not collected is
                                  ' restored as such.
                                  Ereignis(Formulare.frmStart.lvwBetr, "OnDoubleClick")
                                  b = Formulare.frmBetr
                                  Assert.True(b.cmd81setE.Visible)
                                  b.combo24.Text = "sonstiges"
                                  Dim zeilenVorher = Zeilen(moMain.betrDat)
                                  ' Leaving with cmdExit after an edit raises two boxes: the first
                                  ' is answered Yes, and the second must read "Nichts wurde
                                  ' verändert". The file afterwards matches the lines read just
                                  ' before, so the combo24 change is dropped.
                                  Dim meldungen = Bedienen(Sub() b.cmdExit.PerformClick(), DialogResult.Yes, DialogResult.OK)
                                  Assert.Equal("Nichts wurde verändert", meldungen(1))
                                  Assert.Equal(zeilenVorher, Zeilen(moMain.betrDat))
                              End Sub)
    End Sub

    ''' <summary>
    ''' Changes the period's dates from inside frmBetr with the same dialog and the same checks.
    ''' </summary>
    <Fact>
    Public Sub Betreuungszeitraum_wird_aus_frmBetr_mit_denselben_Prüfungen_verändert()
        Ausführen(kern, betr, Sub()
                                  Dim b As frmBetr = ÖffneBetreuung()
                                  ' Only one box is expected for the three OK clicks. The
                                  ' unchanged dates 01.01.2020–31.12.2020 raise none, end
                                  ' 01.03.2022 reaches into the period open since 01.01.2022, and
                                  ' end 31.03.2021 raises none and is then shown in lblBetrEnd.
                                  Dim meldungen = Bedienen(Sub() b.cmdBetrZeitraumVerändern.PerformClick(),
                                                           ImDialog(Of frmBetreuungszeitraum)(Sub(d)
                                                                                                  d.cmdOK.PerformClick()
                                                                                                  d.dtpBetrEnd.Value = New Date(2022, 3, 1)
                                                                                                  d.cmdOK.PerformClick()
                                                                                                  d.dtpBetrEnd.Value = New Date(2021, 3, 31)
                                                                                                  d.cmdOK.PerformClick()
                                                                                              End Sub))
                                  Assert.Equal({imZeitraum}, meldungen)
                                  Assert.Equal("31.03.2021", b.lblBetrEnd.Text)
                                  b.cmdOK.PerformClick()
                                  ' Saving keeps the beginning, stores the new end and leaves
                                  ' field 5 as in the fixture.
                                  Assert.Equal({"01.01.2020", "31.03.2021", "Schule"}, {Feld(3), Feld(4), Feld(5)})
                              End Sub)
    End Sub

    ''' <summary>
    ''' Works the prior-experience form: two number checks on leaving fields, then saved values,
    ''' then the not-collected button of block 26 and what reopening shows afterwards.
    ''' </summary>
    <Fact>
    Public Sub Vorerfahrung_speichert_Felder_und_nicht_erhobenen_Block()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdVorerfahrung.PerformClick()
                                  Dim v As frmVorerfahrung = Formulare.frmVorerfahrung
                                  ' Opening the section form hides frmBetr.
                                  Assert.False(Formulare.frmBetr.Visible)
                                  v.cb26_3.Checked = True
                                  v.tb27.Text = "abc"
                                  v.tb28.Text = "40000"
                                  ' Leaving each box runs its check. "abc" is not a number, and
                                  ' 40000 is above the limit the second message names, so the two
                                  ' boxes come in that order and both are answered with OK.
                                  Dim meldungen = Bedienen(Sub()
                                                               Verlassen(v.tb27)
                                                               Verlassen(v.tb28)
                                                           End Sub)
                                  Assert.Equal({"Bitte eine Zahl eingeben", "Bitte eine Zahl kleiner 32768 eingeben"}, meldungen)
                                  ' After a valid 5, leaving the field must raise no box;
                                  ' otherwise Ausführen's watch would close it and fail the test.
                                  v.tb27.Text = "5"
                                  Verlassen(v.tb27)
                                  v.rb28_Null.Checked = True
                                  v.rb29_NE.Checked = True
                                  v.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  ' The test expects field 76 to hold "1" for the ticked cb26_3,
                                  ' 96 to be empty and 97 to hold the 5, with -77 and -88 in 98
                                  ' and 99 for the two radio buttons.
                                  Assert.Equal({"1", "", "5", "-77", "-88"}, {Feld(76), Feld(96), Feld(97), Feld(98), Feld(99)})

                                  ÖffneBetreuung().cmdVorerfahrung.PerformClick()
                                  v = Formulare.frmVorerfahrung
                                  Assert.True(v.cb26_3.Checked And v.rb28_Null.Checked And v.rb29_NE.Checked)
                                  Assert.Equal("5", v.tb27.Text)
                                  ' Once the block is marked not collected, field 76 loses its
                                  ' "1", field 96 becomes "1" and the 5 in 97 is kept; on the next
                                  ' opening cmd26setE is visible.
                                  v.cmd26setNE.PerformClick()
                                  v.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  Assert.Equal({"", "1", "5"}, {Feld(76), Feld(96), Feld(97)})
                                  ÖffneBetreuung().cmdVorerfahrung.PerformClick()
                                  Assert.True(Formulare.frmVorerfahrung.cmd26setE.Visible)
                              End Sub)
    End Sub

    ''' <summary>
    ''' Main drugs form: a range check, the not-collected button of block 14, and the names of the
    ''' two other substances, which must survive that button and reach frmVerlauDoKonsum.
    ''' </summary>
    <Fact>
    Public Sub Hauptdrogen_nicht_erhoben_leert_die_Substanzen_und_behält_die_Sonstiges_Namen()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdHauptdrogen.PerformClick()
                                  Dim h As frmHauptdrogen = Formulare.frmHauptdrogen
                                  ' tbSonstiges1 is filled from field 116 of the fixture.
                                  Assert.Equal("Kaufsucht", h.tbSonstiges1.Text)
                                  h.cb14_3.Checked = True
                                  h.cb14_4.Checked = True
                                  h.cb15_2.Checked = True
                                  h.tb15_1.Text = "150"
                                  ' 150 is outside 0 to 99, so the box appears; afterwards the
                                  ' field is emptied rather than left with the bad value.
                                  Assert.Equal({"Bitte eine Zahl zwischen 0 und 99 eingeben"}, Bedienen(Sub() Verlassen(h.tb15_1)))
                                  Assert.Equal("", h.tb15_1.Text)
                                  h.tb15_3.Text = "16"
                                  h.tbSonstiges2.Text = "Internet"
                                  ' cmd14setNE is pressed after cb14_3 and cb14_4 are ticked. The
                                  ' saved fields 109 and 110 are then empty and 120 is "1", while
                                  ' 116 and 117 keep both names, the second one newly typed.
                                  h.cmd14setNE.PerformClick()
                                  h.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  ' The ticked cb15_2 is expected in field 122 as the text "nie
                                  ' konsumiert" rather than a flag, and the 16 is expected in 123.
                                  Assert.Equal({"", "", "Kaufsucht", "Internet", "1", "nie konsumiert", "16"},
                                               {Feld(109), Feld(110), Feld(116), Feld(117), Feld(120), Feld(122), Feld(123)})

                                  ÖffneBetreuung().cmdHauptdrogen.PerformClick()
                                  h = Formulare.frmHauptdrogen
                                  ' Reopening shows cmd14setE, and the values from 122 and 123
                                  ' come back into cb15_2 and tb15_3.
                                  Assert.True(h.cmd14setE.Visible And h.cb15_2.Checked)
                                  Assert.Equal("16", h.tb15_3.Text)
                                  h.cmdOK.PerformClick()
                                  ' frmVerlauDoKonsum labels its two other-substance rows with the
                                  ' names stored in 116 and 117.
                                  Formulare.frmBetr.cmdVerlaudoKonsum.PerformClick()
                                  Assert.Equal({"Kaufsucht", "Internet"}, {Formulare.frmVerlauDoKonsum.lblSonstiges1.Text, Formulare.frmVerlauDoKonsum.lblSonstiges2.Text})
                              End Sub)
    End Sub

    ''' <summary>
    ''' Same pattern for frmHauptdrogenGS: a rejected text in a number field, saved values, and the
    ''' not-collected button of column 15_1.
    ''' </summary>
    <Fact>
    Public Sub Konsum_GS_speichert_Spalten_und_nicht_erhobene_Spalte()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdHauptDrogenGS.PerformClick()
                                  Dim g As frmHauptdrogenGS = Formulare.frmHauptdrogenGS
                                  g.cb14_1_2.Checked = True
                                  g.tb16_1_3.Text = "abc"
                                  ' Text in tb16_1_3 fails the 0 to 99 check with the same box as
                                  ' an out-of-range number.
                                  Assert.Equal({"Bitte eine Zahl zwischen 0 und 99 eingeben"}, Bedienen(Sub() Verlassen(g.tb16_1_3)))
                                  g.tb16_1_3.Text = "25"
                                  g.cb16_1_4.Checked = True
                                  g.tb15_1_1.Text = "18"
                                  ' cmd15_1setNE is pressed after 18 was typed into tb15_1_1. The
                                  ' expected line has 190 set to "1" and 181 and 200 empty, with
                                  ' 172 from cb14_1_2, 193 holding 25 and 194 holding the text
                                  ' "keine Störung" for cb16_1_4.
                                  g.cmd15_1setNE.PerformClick()
                                  g.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  Assert.Equal({"1", "", "1", "25", "keine Störung", ""}, {Feld(172), Feld(181), Feld(190), Feld(193), Feld(194), Feld(200)})
                                  ÖffneBetreuung().cmdHauptDrogenGS.PerformClick()
                                  g = Formulare.frmHauptdrogenGS
                                  ' On reopening, both ticks, the number and cmd15_1setE come back
                                  ' from the saved line.
                                  Assert.True(g.cb14_1_2.Checked And g.cb16_1_4.Checked And g.cmd15_1setE.Visible)
                                  Assert.Equal("25", g.tb16_1_3.Text)
                              End Sub)
    End Sub

    ''' <summary>
    ''' frmVerlauDoKonsum: a 0 to 30 check, copying the beginning column into the end column, and
    ''' the not-collected button of block 19b.
    ''' </summary>
    <Fact>
    Public Sub Verlaudo_Konsum_kopiert_Spalten_und_speichert_beide_Zeitpunkte()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdVerlaudoKonsum.PerformClick()
                                  Dim k As frmVerlauDoKonsum = Formulare.frmVerlauDoKonsum
                                  k.tb18b_2.Text = "31"
                                  ' 31 is one above the limit, so leaving tb18b_2 raises the box;
                                  ' the test moves on without correcting it.
                                  Assert.Equal({"Bitte eine Zahl zwischen 0 und 30 eingeben"}, Bedienen(Sub() Verlassen(k.tb18b_2)))
                                  k.tb18b_1.Text = "12"
                                  k.tb18e_3.Text = "4"
                                  ' cmdSpaltenKopieren puts the 12 of tb18b_1 into tb18e_1, while
                                  ' tb18e_3 keeps the 4 typed before.
                                  k.cmdSpaltenKopieren.PerformClick()
                                  Assert.Equal({"12", "4"}, {k.tb18e_1.Text, k.tb18e_3.Text})
                                  k.cmd19bsetNE.PerformClick()
                                  k.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  ' Expected: 201 and 253 both hold 12, 255 holds 4, 202 is empty
                                  ' after the rejected 31, and 226 is "1" after cmd19bsetNE.
                                  Assert.Equal({"12", "", "1", "12", "4"}, {Feld(201), Feld(202), Feld(226), Feld(253), Feld(255)})
                                  ÖffneBetreuung().cmdVerlaudoKonsum.PerformClick()
                                  k = Formulare.frmVerlauDoKonsum
                                  Assert.Equal({"12", "12"}, {k.tb18b_1.Text, k.tb18e_1.Text})
                                  Assert.True(k.cmd19bsetE.Visible)
                              End Sub)
    End Sub

    ''' <summary>
    ''' frmVerlauDo: the header label, checks on number combos, and the not-collected button of
    ''' block 54e next to block 54b, which keeps its value.
    ''' </summary>
    <Fact>
    Public Sub Verlaudo_Biographie_zeigt_den_Klienten_und_weist_Text_als_Zahl_mit_Meldung_ab()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdVerlaudo.PerformClick()
                                  Dim v As frmVerlauDo = Formulare.frmVerlauDo
                                  ' The label joins the client's first and last name with the
                                  ' period's beginning and end from the fixture.
                                  Assert.Equal("Anna Zander - Betreuungszeitraum: 01.01.2020-31.12.2020", v.lblNameKlient.Text)
                                  v.combo49b.Text = "viel"
                                  v.combo49e.Text = "abc"
                                  Dim meldungen = Bedienen(Sub()
                                                               Verlassen(v.combo49b)
                                                               Verlassen(v.combo49e)
                                                           End Sub)
                                  ' Both bad entries raise a box; only the second text is checked,
                                  ' and only by its start.
                                  Assert.Equal(2, meldungen.Count)
                                  Assert.StartsWith("Bitte eine ganze Zahl kleiner 1000 eingeben", meldungen(1))
                                  ' combo49b is corrected and left again; no box may appear now.
                                  v.combo49b.Text = "12"
                                  Verlassen(v.combo49b)
                                  v.combo37b.Text = "ledig"
                                  v.cb54b_2.Checked = True
                                  v.cb54e_2.Checked = True
                                  v.cmd54esetNE.PerformClick()
                                  v.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  ' Expected: 344 holds "ledig", 378 the 12 and 379 nothing, 391
                                  ' the tick of cb54b_2. cb54e_2 was ticked, but after cmd54esetNE
                                  ' fields 400 and 402 are empty and 411 is "1".
                                  Assert.Equal({"ledig", "12", "", "1", "", "", "1"}, {Feld(344), Feld(378), Feld(379), Feld(391), Feld(400), Feld(402), Feld(411)})
                                  ÖffneBetreuung().cmdVerlaudo.PerformClick()
                                  v = Formulare.frmVerlauDo
                                  Assert.Equal({"ledig", "12"}, {v.combo37b.Text, v.combo49b.Text})
                                  Assert.True(v.cb54b_2.Checked And v.cmd54esetE.Visible)
                              End Sub)
    End Sub

    ''' <summary>
    ''' frmDiagnosen: a format check on a code box, saved codes, and the not-collected button of
    ''' block 79_3.
    ''' </summary>
    <Fact>
    Public Sub Diagnosen_speichern_Codes_und_nicht_erhobenen_Block()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdDiagnose.PerformClick()
                                  Dim d As frmDiagnosen = Formulare.frmDiagnosen
                                  d.tb79_2a.Text = "X1"
                                  ' X1 matches none of the allowed formats, and the box text is
                                  ' checked only by its start; 32.1 then passes without a box.
                                  Assert.StartsWith("In diesem Feld sind nur folgende Formate zulässig:", Bedienen(Sub() Verlassen(d.tb79_2a))(0))
                                  d.tb79_2a.Text = "32.1"
                                  Verlassen(d.tb79_2a)
                                  d.combo21b.Text = "ja"
                                  d.tb79_3a.Text = "40.1"
                                  ' 40.1 was typed into tb79_3a before cmd79_3setNE. The saved
                                  ' fields 493 and 494 are empty and 499 is "1", while 476 and 488
                                  ' keep "ja" and 32.1.
                                  d.cmd79_3setNE.PerformClick()
                                  d.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  Assert.Equal({"ja", "32.1", "", "", "1"}, {Feld(476), Feld(488), Feld(493), Feld(494), Feld(499)})
                                  ÖffneBetreuung().cmdDiagnose.PerformClick()
                                  d = Formulare.frmDiagnosen
                                  Assert.Equal({"ja", "32.1"}, {d.combo21b.Text, d.tb79_2a.Text})
                                  Assert.True(d.cmd79_3setE.Visible)
                              End Sub)
    End Sub

    ''' <summary>
    ''' The end-of-care form opens only for a period with an end date.
    ''' </summary>
    <Fact>
    Public Sub Betreuungsende_erst_mit_Enddatum_und_speichert_seine_Felder()
        ' The period lines are swapped so that the open period 00002 comes first and is the one
        ' ÖffneBetreuung opens.
        Ausführen(kern, {betr(1), betr(0)}, Sub()
                                                Dim b As frmBetr = ÖffneBetreuung()
                                                Assert.Equal("offen", b.lblBetrEnd.Text)
                                                ' cmdBetrEnd on an open period only raises the box
                                                ' and leaves frmBetr open.
                                                Assert.Equal({"Bitte zuerst Datum für das Betreuungsende eingeben"}, Bedienen(Sub() b.cmdBetrEnd.PerformClick()))
                                                Assert.True(b.Visible)
                                                b.cmdOK.PerformClick()
                                                ' Item 1 of the list is then picked; the check of
                                                ' field 2 below confirms that the edited line is
                                                ' period 00001, the second line of the swapped file.
                                                Formulare.frmStart.lvwBetr.Items(1).Selected = True
                                                Formulare.frmStart.cmdBetrBearbeiten.PerformClick()
                                                Formulare.frmBetr.cmdBetrEnd.PerformClick()
                                                Dim e As frmDatenEnde = Formulare.frmDatenEnde
                                                e.combo83.Text = "Einmalkontakt"
                                                e.combo85.Text = "Haft"
                                                e.cb86_2.Checked = True
                                                e.cmd86setNE.PerformClick()
                                                e.cmdOK.PerformClick()
                                                Formulare.frmBetr.cmdOK.PerformClick()
                                                Dim zeile As String = Zeilen(moMain.betrDat)(1)
                                                ' Field 2 identifies the period. 506 and 507 hold
                                                ' the two combo texts, 509 is empty although cb86_2
                                                ' was ticked before cmd86setNE, and 530 is "1".
                                                Assert.Equal({"00001", "Einmalkontakt", "Haft", "", "1"}, {2, 506, 507, 509, 530}.Select(Function(n) moMain.getDSPara(zeile, n)).ToArray())
                                            End Sub)
    End Sub

End Class
