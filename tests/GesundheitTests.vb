' Drives the health course form from the care window and checks what it stores in the Betreuung
' record and in the export. Both tests load one client and one Betreuung, open the form from
' frmBetr, set its controls, and confirm with the form's OK and then frmBetr's OK before reading
' any slot through Feld. The first test also reads the export line against the field name
' resource, then reopens the form to see the saved answers shown again. The second test marks a
' block as not collected and checks that discarding writes nothing.
Imports proBADO2

''' <summary>
''' The health/psyche course form frmVerlauDoGesundheit, opened from frmBetr.
''' </summary>
Public Class GesundheitTests

    Private Shared ReadOnly kern() As String = {Zeile(45, 1, "00001", 2, "Anna", 3, "Zander")}
    ''' <summary>
    ''' One client 00001 with one Betreuung running from 01.01.2020 to 31.12.2020; the label
    ''' assertions below are built from these names and dates.
    ''' </summary>
    Private Shared ReadOnly betr() As String = {Zeile(531, 1, "00001", 2, "00001", 3, "01.01.2020", 4, "31.12.2020")}

    <Fact>
    Public Sub Antworten_werden_gespeichert_gezeigt_und_ohne_FEHLER_exportiert()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdVerlauDoGesundheit.PerformClick()
                                  Dim g As frmVerlauDoGesundheit = Formulare.frmVerlauDoGesundheit
                                  ' While the course form is open, the parent care window is
                                  ' hidden.
                                  Assert.False(Formulare.frmBetr.Visible)
                                  Assert.Equal("Anna Zander - Betreuungszeitraum: 01.01.2020-31.12.2020", g.lblNameKlient.Text)
                                  g.combo71b.Text = "oft"
                                  ' 'oft' is neither a whole number nor a list entry, so leaving
                                  ' the field gives the warning and, as the next line checks,
                                  ' empties it; combo71b gets a valid text further down.
                                  Assert.Equal({"Bitte eine ganze Zahl bis 999 eingeben oder einen Wert aus der Auswahlliste auswählen"}, Bedienen(Sub() Verlassen(g.combo71b)))
                                  Assert.Equal("", g.combo71b.Text)
                                  g.combo56b.Text = "mittel"
                                  g.combo57b.Text = "50"
                                  ' Leaving a numeric combo runs its check; 50 here and 2 below
                                  ' are whole numbers up to 999, so both stay.
                                  Verlassen(g.combo57b)
                                  g.combo57e.Text = "keine Behinderung"
                                  g.combo58b.Text = "kein Test bisher"
                                  g.combo61e.Text = "ruinös"
                                  g.combo62b.Text = "immer"
                                  g.combo70e.Text = "extrem"
                                  g.combo71b.Text = "keine Suizidversuche"
                                  g.combo71e.Text = "2"
                                  Verlassen(g.combo71e)
                                  g.cb72b_1.Checked = True
                                  g.cb72e_3.Checked = True
                                  ' frmBetr's OK is pressed before any slot is read, so the values
                                  ' checked are those present after both forms are confirmed.
                                  g.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  ' Slots in the order of the answers set above; the expected 1 in
                                  ' 460 and 470 matches the two ticked boxes, while 467 and 475
                                  ' stay empty.
                                  Dim slots() As Integer = {428, 430, 431, 432, 439, 440, 457, 458, 459, 460, 467, 470, 475}
                                  Assert.Equal({"mittel", "50", "keine Behinderung", "kein Test bisher", "ruinös", "immer", "extrem", "keine Suizidversuche", "2", "1", "", "1", ""},
                                               slots.Select(AddressOf Feld).ToArray())

                                  ' Field names come one per line from the resource, with carriage
                                  ' returns stripped before splitting; the index of 'bEtr_' plus a
                                  ' slot number then locates that slot's column in the
                                  ' tab-separated export line.
                                  Dim namen() As String = proBADO2.My.Resources.ExportVariablen.Replace(vbCr, "").Split(CChar(vbLf))
                                  Dim export() As String = moExport.getExportDS("001", "001.0000/20", Zeilen(moMain.kernDat)(0), Zeilen(moMain.betrDat)(0)).Split(CChar(vbTab))
                                  Assert.DoesNotContain("FEHLER", export)
                                  ' Expected codes, pair by pair: mittel to 3, 50 stays 50, keine
                                  ' Behinderung to -77, kein Test bisher to 3, ruinös to 3, immer
                                  ' to 5, extrem to 5, keine Suizidversuche to -77, 2 and both 1s
                                  ' unchanged, and the empty 467 and 475 to -99.
                                  Assert.Equal({"3", "50", "-77", "3", "3", "5", "5", "-77", "2", "1", "-99", "1", "-99"},
                                               slots.Select(Function(n) export(Array.IndexOf(namen, "bEtr_" & n))).ToArray())

                                  ÖffneBetreuung().cmdVerlauDoGesundheit.PerformClick()
                                  ' Reopening after the save shows the stored texts and check
                                  ' states again.
                                  g = Formulare.frmVerlauDoGesundheit
                                  Assert.Equal({"mittel", "50", "ruinös", "2"}, {g.combo56b.Text, g.combo57b.Text, g.combo61e.Text, g.combo71e.Text})
                                  Assert.True(g.cb72b_1.Checked And g.cb72e_3.Checked)
                              End Sub)
    End Sub

    <Fact>
    Public Sub Nicht_erhobener_Block_wird_leer_gespeichert_und_Verwerfen_schreibt_nichts()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdVerlauDoGesundheit.PerformClick()
                                  Dim g As frmVerlauDoGesundheit = Formulare.frmVerlauDoGesundheit
                                  g.cb72b_2.Checked = True
                                  g.cb72e_2.Checked = True
                                  ' cmd72bsetNE marks block 72b as not collected after one of its
                                  ' boxes was ticked; the save expects box slot 461 empty and 467
                                  ' set to 1, while 72e keeps its ticked box in 469 and 475 stays
                                  ' empty.
                                  g.cmd72bsetNE.PerformClick()
                                  g.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  Assert.Equal({"", "1", "1", ""}, {Feld(461), Feld(467), Feld(469), Feld(475)})
                                  ÖffneBetreuung().cmdVerlauDoGesundheit.PerformClick()
                                  g = Formulare.frmVerlauDoGesundheit
                                  ' On reload, 72b offers the button to take the marking back, 72e
                                  ' offers the button to mark it, and 72e's box is still ticked.
                                  Assert.True(g.cmd72bsetE.Visible And g.cmd72esetNE.Visible And g.cb72e_2.Checked)
                                  g.combo56b.Text = "extrem"
                                  ' Answering Yes to the discard question leaves without storing
                                  ' 'extrem', so slot 428 is still empty after frmBetr's OK.
                                  Bedienen(Sub() g.cmdExit.PerformClick(), DialogResult.Yes)
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  Assert.Equal("", Feld(428))
                              End Sub)
    End Sub

End Class
