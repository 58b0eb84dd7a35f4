' Drives the client form frmKern from the main window for new clients and edits, and compares the
' client file row by row with rows Zeile builds from a field count and position/value pairs.
' Street and district depend on each other: choosing a street narrows the district list, and
' clearing it resets the district and restores the full list. OK saves, disposes the form and
' returns to frmStart with the saved client selected; Close does not leave, and Verwerfen asks
' first. Leaving a text field rejects tab and the | character.
Imports proBADO2

''' <summary>
''' The client form frmKern, opened from frmStart.
''' </summary>
Public Class KernTests

    ''' <summary>
    ''' A client filled in almost everywhere, used to show that every stored field is loaded and
    ''' written back unchanged; field 34 holds the birth date as text like 15.03.1980.
    ''' </summary>
    Private Shared ReadOnly voll As String = Zeile(45, 1, "00001", 2, "Jürgen", 3, "Größe", 4, "Fuhlsbüttler Straße", 5, "22307", 6, "Hamburg",
                                                   7, "Problematik von Personen im sozialen Umfeld", 8, "Kind", 9, "1", 12, "1", 18, "Kaufsucht",
                                                   19, "Sportwetten", 20, "1", 23, "1", 31, "1", 33, "weiblich", 34, "15.03.1980", 35, "Ohlsdorf",
                                                   36, "deutsch", 37, "selbst migriert", 38, "ja", 39, "nein", 40, "nicht erhoben", 41, "ja",
                                                   42, "nein", 43, "ja", 44, "nein", 45, "ja")
    ''' <summary>
    ''' A sparse client whose birth date is stored as 'unbekannt' and whose field 22 holds 1.
    ''' </summary>
    Private Shared ReadOnly leer As String = Zeile(45, 1, "00002", 2, "Bert", 3, "Adler", 22, "1", 34, "unbekannt")

    ''' <summary>
    ''' Item texts of a combo in list order, for comparing whole lists.
    ''' </summary>
    Private Shared Function Einträge(ByVal c As ComboBox) As String()
        Return c.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub Klient_anlegen_mit_Straße_Stadtteil_und_Geburtstag()
        Ausführen({leer}, {}, Sub()
                                  Formulare.frmStart.Show()
                                  Formulare.frmStart.cmdKernNeu.PerformClick()
                                  Dim k As frmKern = Formulare.frmKern
                                  ' The file holds only client 00002, so the new client gets the
                                  ' highest ID plus one, 00003, before anything is saved.
                                  Assert.Equal("00003", moMain.aktKernID)
                                  ' Full district count, kept to check that clearing the street
                                  ' brings the whole list back.
                                  Dim alleStadtteile As Integer = k.combo5.Items.Count
                                  k.tbVorname.Text = "Jörg"
                                  k.tbNachname.Text = "Müller"
                                  k.comboStraße.Text = "Fuhlsbüttler Straße"
                                  Verlassen(k.comboStraße)
                                  ' After this street, the district list shrinks to four fixed
                                  ' entries plus the two districts that street belongs to.
                                  Assert.Equal({"", "nicht erhoben", "außerhalb Hamburg", "ohne festen Wohnsitz", "Barmbek-Nord", "Ohlsdorf"}, Einträge(k.combo5))
                                  k.combo5.Text = "Ohlsdorf"
                                  k.comboStraße.Text = ""
                                  ' Clearing the street while a district is chosen resets the
                                  ' district with one message.
                                  Assert.Equal({"Stadtteil-Wert wurde zurückgesetzt"}, Bedienen(Sub() Verlassen(k.comboStraße)))
                                  Assert.Equal(alleStadtteile, k.combo5.Items.Count)
                                  Assert.Equal("Eppendorfer Landstraße", Einträge(k.comboStraße)(2))
                                  Assert.Equal("Wandsbeker Marktstraße", Einträge(k.comboStraße).Last())
                                  k.comboStraße.Text = "Fuhlsbüttler Straße"
                                  Verlassen(k.comboStraße)
                                  k.combo5.Text = "Ohlsdorf"
                                  k.combo2.Text = "Problematik von Personen im sozialen Umfeld"
                                  k.cb2_2_2.Checked = True
                                  k.combo3.Text = "männlich"
                                  k.dtpGeburtstag.Value = New Date(1980, 3, 15)
                                  k.cmdOK.PerformClick()
                                  ' The ticked box cb2_2_2 is stored as 1 in field 10 and the
                                  ' picked date as 15.03.1980 in field 34; positions not set stay
                                  ' empty, and the new row follows leer.
                                  Assert.Equal({leer, Zeile(45, 1, "00003", 2, "Jörg", 3, "Müller", 4, "Fuhlsbüttler Straße", 7, "Problematik von Personen im sozialen Umfeld",
                                                             10, "1", 33, "männlich", 34, "15.03.1980", 35, "Ohlsdorf")}, Zeilen(moMain.kernDat))
                                  Assert.True(k.IsDisposed)
                                  Dim s As frmStart = Formulare.frmStart
                                  Assert.True(s.Visible)
                                  Assert.Equal("00003", s.lvwKern.SelectedItems(0).Text)

                                  s.cmdKernNeu.PerformClick()
                                  Formulare.frmKern.tbNachname.Text = "Ohne"
                                  ' cmdGebUnbekannt stores 'unbekannt' in place of a date; the
                                  ' next ID is 00004, and the row is the third in the file.
                                  Formulare.frmKern.cmdGebUnbekannt.PerformClick()
                                  Formulare.frmKern.cmdOK.PerformClick()
                                  Assert.Equal(Zeile(45, 1, "00004", 3, "Ohne", 34, "unbekannt"), Zeilen(moMain.kernDat)(2))
                              End Sub)
    End Sub

    <Fact>
    Public Sub Klient_bearbeiten_zeigt_jedes_Feld_wie_gespeichert_und_speichert_Änderungen()
        Ausführen({voll, leer}, {}, Sub()
                                        Formulare.frmStart.Show()
                                        ' Double-clicking opens the currently selected client,
                                        ' here voll, the first row.
                                        Ereignis(Formulare.frmStart.lvwKern, "OnDoubleClick")
                                        Dim k As frmKern = Formulare.frmKern
                                        Assert.Equal("Ohlsdorf", k.combo5.Text)
                                        Assert.Equal("15.03.1980", k.dtpGeburtstag.Text)
                                        k.cmdOK.PerformClick()
                                        ' Saving without changes must reproduce both rows exactly,
                                        ' so every field of voll must be loaded into the form and
                                        ' written back without loss.
                                        Assert.Equal({voll, leer}, Zeilen(moMain.kernDat))

                                        Formulare.frmStart.lvwKern.Items(1).Selected = True
                                        Formulare.frmStart.cmdKernBearbeiten.PerformClick()
                                        ' leer has 1 in field 22, and the form is expected to show
                                        ' cmd2_2setE when it is loaded.
                                        Assert.True(Formulare.frmKern.cmd2_2setE.Visible)
                                        Formulare.frmKern.tbOrt.Text = "Lübeck"
                                        Formulare.frmKern.cmdOK.PerformClick()
                                        ' Only field 6 changes; the other fields of leer,
                                        ' including field 22 and 'unbekannt', are written back as
                                        ' loaded.
                                        Assert.Equal({voll, Zeile(45, 1, "00002", 2, "Bert", 3, "Adler", 6, "Lübeck", 22, "1", 34, "unbekannt")}, Zeilen(moMain.kernDat))
                                    End Sub)
    End Sub

    <Fact>
    Public Sub Nur_OK_und_Verwerfen_verlassen_das_Fenster_und_Verwerfen_fragt_zuerst()
        Ausführen({voll}, {}, Sub()
                                  Formulare.frmStart.Show()
                                  Formulare.frmStart.cmdKernBearbeiten.PerformClick()
                                  Dim k As frmKern = Formulare.frmKern
                                  ' Close alone does not leave the form.
                                  k.Close()
                                  Assert.True(k.Visible)
                                  k.tbOrt.Text = "Kiel"
                                  ' Answering No to the discard question keeps the form open with
                                  ' the edit.
                                  Bedienen(Sub() k.cmdExit.PerformClick(), DialogResult.No)
                                  Assert.True(k.Visible)
                                  ' Yes leads to a second message, acknowledged with OK, and the
                                  ' edit to Ort is not written.
                                  Dim meldungen = Bedienen(Sub() k.cmdExit.PerformClick(), DialogResult.Yes, DialogResult.OK)
                                  Assert.Equal("Nichts wurde verändert", meldungen(1))
                                  Assert.True(k.IsDisposed)
                                  Assert.Equal({voll}, Zeilen(moMain.kernDat))
                              End Sub)
    End Sub

    <Fact>
    Public Sub Tabulator_und_Trennzeichen_werden_abgewiesen()
        Ausführen({voll}, {}, Sub()
                                  Formulare.frmStart.Show()
                                  Formulare.frmStart.cmdKernBearbeiten.PerformClick()
                                  Dim k As frmKern = Formulare.frmKern
                                  ' Both inputs contain a character the message rejects; leaving
                                  ' each field gives one message and empties that field.
                                  k.tbVorname.Text = "An|na"
                                  k.tb2_2_10.Text = "Kauf" & vbTab & "sucht"
                                  Dim meldungen = Bedienen(Sub()
                                                               Verlassen(k.tbVorname)
                                                               Verlassen(k.tb2_2_10)
                                                           End Sub)
                                  Assert.Equal({"Tabulator und | sind in diesem Feld nicht zulässig", "Tabulator und | sind in diesem Feld nicht zulässig"}, meldungen)
                                  Assert.Equal("", k.tbVorname.Text)
                                  Assert.Equal("", k.tb2_2_10.Text)
                              End Sub)
    End Sub

End Class
