' Covers the main window frmStart and the moMain routines that read, write and remove client and
' Betreuung rows. The window tests check that starting creates missing files and backups, that
' selecting a client fills the Betreuung list, and that column clicks sort. They also check that
' removals ask and can be undone from the backups, and that leaving is confirmed. The last two
' tests call moMain directly: kErn and bEtr are the field arrays that schreibeKernDat and
' schreibeBetrDat write out and leseKernDatDS fills, and the ID helpers scan the files.
Imports proBADO2

''' <summary>
''' The main window frmStart and the record rules of moMain.
''' </summary>
Public Class StartTests

    Private Shared ReadOnly kern() As String = {Zeile(45, 1, "00001", 2, "Anna", 3, "Zander"), Zeile(45, 1, "00002", 2, "Bert", 3, "Adler")}
    ''' <summary>
    ''' Position 1 is the client ID and 2 the Betreuung ID; client 00002 has two Betreuungen, one
    ''' ending 'offen', and client 00001 has one.
    ''' </summary>
    Private Shared ReadOnly betr() As String = {Zeile(531, 1, "00001", 2, "00001", 3, "01.02.2020", 4, "03.04.2021"),
                                                Zeile(531, 1, "00002", 2, "00001", 3, "05.06.2021", 4, "offen"),
                                                Zeile(531, 1, "00002", 2, "00002", 3, "01.01.2019", 4, "31.12.2019")}

    ''' <summary>
    ''' Text of one column for every row, in display order.
    ''' </summary>
    Private Shared Function Texte(ByVal lvw As ListView, ByVal spalte As Integer) As String()
        Return lvw.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(spalte).Text).ToArray()
    End Function

    <Fact>
    Public Sub Start_legt_fehlende_Dateien_an_und_listet_Klienten_und_Betreuungen()
        Ausführen({}, {}, Sub()
                              ' Both files are deleted before the window loads, so Show has to
                              ' create them.
                              IO.File.Delete(moMain.kernDat)
                              IO.File.Delete(moMain.betrDat)
                              Formulare.frmStart.Show()
                              ' After Show all four files exist, including both backups.
                              For Each datei As String In {moMain.kernDat, moMain.betrDat, moMain.kernDatBak, moMain.betrDatBak}
                                  Assert.True(IO.File.Exists(datei), datei)
                              Next
                              Assert.Equal(0, Formulare.frmStart.lvwKern.Items.Count)
                          End Sub)
        Ausführen(kern, betr, Sub()
                                  Dim f As frmStart = Formulare.frmStart
                                  f.Show()
                                  ' Row columns are ID, a second column left empty for Zander,
                                  ' Nachname, then Vorname.
                                  Assert.Equal({"00001", "", "Zander", "Anna"}, f.lvwKern.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray())
                                  ' For 00002 the second column reads 'ja'; of the two clients,
                                  ' only 00002 has a Betreuung ending 'offen'.
                                  Assert.Equal("ja", f.lvwKern.Items(1).SubItems(1).Text)
                                  ' Without a click, the first row's client is current, and
                                  ' lvwBetr lists only that client's single Betreuung.
                                  Assert.Equal("00001", moMain.aktKernID)
                                  Assert.Equal({"01.02.2020"}, Texte(f.lvwBetr, 2))
                                  ' The client backup equals the file as loaded.
                                  Assert.Equal(kern, Zeilen(moMain.kernDatBak))
                              End Sub)
    End Sub

    <Fact>
    Public Sub Klient_wird_in_der_Liste_und_im_Auswahlfeld_gewählt()
        Ausführen(kern, betr, Sub()
                                  Dim f As frmStart = Formulare.frmStart
                                  f.Show()
                                  f.lvwKern.Items(1).Selected = True
                                  Assert.Equal("00002", moMain.aktKernID)
                                  ' Selecting 00002 lists both of its Betreuung IDs.
                                  Assert.Equal({"00001", "00002"}, Texte(f.lvwBetr, 1))
                                  ' Items read 'Nachname, Vorname (id:ID)'; picking one and
                                  ' pressing the button selects the matching row and reloads
                                  ' lvwBetr.
                                  f.comboKlientenAuswählen.SelectedItem = "Zander, Anna (id:00001)"
                                  f.cmdKlientenAuswählen.PerformClick()
                                  Assert.Equal("00001", moMain.aktKernID)
                                  Assert.True(f.lvwKern.Items(0).Selected)
                                  Assert.Equal({"00001"}, Texte(f.lvwBetr, 1))
                              End Sub)
    End Sub

    <Fact>
    Public Sub Spaltenklick_sortiert_und_jeder_weitere_Klick_kehrt_um()
        Ausführen(kern, betr, Sub()
                                  Dim f As frmStart = Formulare.frmStart
                                  f.Show()
                                  ' Column 3 is Vorname; from file order Anna, Bert, the first
                                  ' click gives Bert, Anna and the second reverses that.
                                  Ereignis(f.lvwKern, "OnColumnClick", New ColumnClickEventArgs(3))
                                  Assert.Equal({"Bert", "Anna"}, Texte(f.lvwKern, 3))
                                  Ereignis(f.lvwKern, "OnColumnClick", New ColumnClickEventArgs(3))
                                  Assert.Equal({"Anna", "Bert"}, Texte(f.lvwKern, 3))
                                  f.lvwKern.Items(1).Selected = True
                                  ' Two clicks on the start date column of lvwBetr end with
                                  ' 05.06.2021 before 01.01.2019.
                                  Ereignis(f.lvwBetr, "OnColumnClick", New ColumnClickEventArgs(2))
                                  Ereignis(f.lvwBetr, "OnColumnClick", New ColumnClickEventArgs(2))
                                  Assert.Equal({"05.06.2021", "01.01.2019"}, Texte(f.lvwBetr, 2))
                              End Sub)
    End Sub

    <Fact>
    Public Sub Betreuung_und_Klient_mit_seinen_Betreuungen_werden_entfernt_und_Verwerfen_stellt_sie_wieder_her()
        Ausführen(kern, betr, Sub()
                                  Dim f As frmStart = Formulare.frmStart
                                  f.Show()
                                  f.lvwKern.Items(1).Selected = True
                                  ' Row 1 of client 00002's list is Betreuung 00002, the third row
                                  ' of the file; after Yes, only that row is gone.
                                  f.lvwBetr.Items(1).Selected = True
                                  Bedienen(Sub() f.cmdBetrEntfernen.PerformClick(), DialogResult.Yes)
                                  Assert.Equal({betr(0), betr(1)}, Zeilen(moMain.betrDat))
                                  Assert.Equal({"00001"}, Texte(f.lvwBetr, 1))

                                  ' Removing the client names its one remaining Betreuung in the
                                  ' message and deletes both the client row and that Betreuung.
                                  Dim meldungen = Bedienen(Sub() f.cmdKernEntfernen.PerformClick(), DialogResult.OK)
                                  Assert.Contains("(Es werden 1 Betreuungen gelöscht)", meldungen(0))
                                  Assert.Equal({kern(0)}, Zeilen(moMain.kernDat))
                                  Assert.Equal({betr(0)}, Zeilen(moMain.betrDat))
                                  Assert.Equal({"Zander"}, Texte(f.lvwKern, 2))

                                  ' Restoring, confirmed with Yes and acknowledged with OK, brings
                                  ' both files back to the rows they held when the window started.
                                  Bedienen(Sub() f.cmdWiederherstellen.PerformClick(), DialogResult.Yes, DialogResult.OK)
                                  Assert.Equal(kern, Zeilen(moMain.kernDat))
                                  Assert.Equal(betr, Zeilen(moMain.betrDat))
                                  Assert.Equal({"Zander", "Adler"}, Texte(f.lvwKern, 2))
                              End Sub)
    End Sub

    <Fact>
    Public Sub Ohne_Auswahl_sagt_das_Programm_es_und_ändert_nichts()
        ' With no Betreuungen both Betreuung buttons warn; after the client is deselected, client
        ' removal warns too.
        Ausführen(kern, {}, Sub()
                                Dim f As frmStart = Formulare.frmStart
                                f.Show()
                                Dim meldungen = Bedienen(Sub()
                                                             f.cmdBetrBearbeiten.PerformClick()
                                                             f.cmdBetrEntfernen.PerformClick()
                                                             f.lvwKern.SelectedItems(0).Selected = False
                                                             f.cmdKernEntfernen.PerformClick()
                                                         End Sub)
                                Assert.Equal({"Bitte zunächst eine Betreuung auswählen", "Bitte zunächst eine Betreuung auswählen",
                                              "Es wurde kein Klient ausgewählt, der entfernt werden könnte"}, meldungen)
                            End Sub)
        ' With empty files no client exists, so editing a client and adding a Betreuung both warn
        ' and nothing is written.
        Ausführen({}, {}, Sub()
                              Dim f As frmStart = Formulare.frmStart
                              f.Show()
                              Dim meldungen = Bedienen(Sub()
                                                           f.cmdKernBearbeiten.PerformClick()
                                                           f.cmdBetrNeu.PerformClick()
                                                       End Sub)
                              Assert.Equal({"Bitte zuerst einen Klienten auswählen, der bearbeitet werden soll", "Bitte vorher einen Klienten auswählen"}, meldungen)
                              Assert.True(f.Visible)
                              Assert.Empty(Zeilen(moMain.kernDat))
                          End Sub)
    End Sub

    <Fact>
    Public Sub Beenden_fragt_zuerst_über_Knopf_Menü_und_Schließfeld()
        Ausführen(kern, betr, Sub()
                                  Dim f As frmStart = Formulare.frmStart
                                  f.Show()
                                  ' The button, the menu and the close box are answered No, No and
                                  ' Cancel; the close box asks with its own text.
                                  Dim meldungen = Bedienen(Sub()
                                                               f.cmdExit.PerformClick()
                                                               f.ProgrammBeendenToolStripMenuItem.PerformClick()
                                                               f.Close()
                                                           End Sub, DialogResult.No, DialogResult.No, DialogResult.Cancel)
                                  Assert.Equal({"Soll das Programm beendet werden?", "Soll das Programm beendet werden?", "Programm beenden ?"}, meldungen)
                                  Assert.True(f.Visible)
                                  ' Yes on the button disposes the window.
                                  Bedienen(Sub() f.cmdExit.PerformClick(), DialogResult.Yes)
                                  Assert.True(f.IsDisposed)
                              End Sub)
    End Sub

    <Fact>
    Public Sub Zeile_wird_geschrieben_ersetzt_gelesen_und_entfernt()
        Ausführen(kern, betr, Sub()
                                  ' All 45 positions are filled so the written row's field count
                                  ' can be checked.
                                  For i As Integer = 1 To 45
                                      moMain.kErn(i) = "Wert " & i
                                  Next
                                  moMain.kErn(1) = "00003"
                                  moMain.kErn(2) = "Jürgen Größe"
                                  ' The first write of ID 00003 appends a row; the second write
                                  ' with the same ID replaces it, so the file stays at three rows
                                  ' with the first two untouched.
                                  moMain.schreibeKernDat("00003")
                                  moMain.kErn(44) = "geändert"
                                  moMain.schreibeKernDat("00003")
                                  Assert.Equal(3, Zeilen(moMain.kernDat).Length)
                                  Assert.Equal({kern(0), kern(1)}, Zeilen(moMain.kernDat).Take(2).ToArray())
                                  Assert.Equal(45, Zeilen(moMain.kernDat)(2).Split(moMain.Trennzeichen).Length)
                                  ' Clearing positions 0 to 45 means the values checked after
                                  ' leseKernDatDS can only come from the file.
                                  Array.Clear(moMain.kErn, 0, 46)
                                  ' Reading by ID refills kErn from the stored row, including the
                                  ' changed field 44 and the last field 45.
                                  moMain.leseKernDatDS("00003")
                                  Assert.Equal("Jürgen Größe", moMain.kErn(2))
                                  Assert.Equal("geändert", moMain.kErn(44))
                                  Assert.Equal("Wert 45", moMain.kErn(45))

                                  moMain.bEtr(1) = "00002"
                                  moMain.bEtr(2) = "00001"
                                  ' The write finds the row with this client and Betreuung pair
                                  ' and replaces it in place, in the middle of the file; the
                                  ' expected row holds only the positions set here.
                                  moMain.bEtr(531) = "letztes"
                                  moMain.schreibeBetrDat("00002", "00001")
                                  Assert.Equal({betr(0), Zeile(531, 1, "00002", 2, "00001", 531, "letztes"), betr(2)}, Zeilen(moMain.betrDat))
                                  ' Removing by client and Betreuung ID leaves the other client's
                                  ' row and the other Betreuung of 00002.
                                  moMain.entferneBetrDatDS("00002", "00001")
                                  Assert.Equal({betr(0), betr(2)}, Zeilen(moMain.betrDat))
                                  ' After 00001 is removed, the first client row belongs to 00002.
                                  moMain.entferneKernDatDS("00001")
                                  Assert.Equal("00002", moMain.getDSPara(Zeilen(moMain.kernDat)(0), 1))
                              End Sub)
    End Sub

    <Fact>
    Public Sub Höchste_ID_und_Feld_hinter_dem_Zeilenende()
        Ausführen({}, {}, Sub()
                              ' With empty files both maxima are 0, so a first new ID would be 1.
                              Assert.Equal(0, moMain.getMaxKernID())
                              Assert.Equal(0, moMain.getMaxBetrID("00001"))
                          End Sub)
        Ausführen({kern(1), kern(0)}, betr, Sub()
                                                ' With the rows in reverse order the result is still
                                                ' 2, not the ID of the last row.
                                                Assert.Equal(2, moMain.getMaxKernID())
                                                ' Betreuung maxima are per client: 00002 has IDs 1
                                                ' and 2, while 00001 has only 1.
                                                Assert.Equal(2, moMain.getMaxBetrID("00002"))
                                                Assert.Equal(1, moMain.getMaxBetrID("00001"))
                                                ' formatiereID pads 3 to five digits, 00003.
                                                Assert.Equal("00003", moMain.formatiereID(moMain.getMaxKernID() + 1))
                                                Assert.Equal("Anna", moMain.getDSPara(kern(0), 2))
                                                ' A position beyond the 45 fields of the row gives
                                                ' an empty string.
                                                Assert.Equal("", moMain.getDSPara(kern(0), 46))
                                            End Sub)
    End Sub

End Class
