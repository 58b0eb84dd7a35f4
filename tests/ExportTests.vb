' Runs the yearly export through frmExport on a fixed set of clients and care periods, then reads
' back the two files it writes into a dated folder under workVerz: the tab-separated export file
' and the report file. Further tests cover the mandatory fields and closing the form, a care
' period without a client line alongside diagnosis texts that the export marks as FEHLER, and
' getHIVCode called on its own.
Imports proBADO2

''' <summary>
''' The yearly export (Datei › Export, frmExport and moExport) and the HIV case code.
''' </summary>
Public Class ExportTests

    ''' <summary>
    ''' Three clients: 00001 is complete, 00002 has "unbekannt" as birth date and no fixed residence
    ''' in field 35, and 00003 has only names and the place "Nirgendwo".
    ''' </summary>
    Private Shared ReadOnly kern() As String = {
        Zeile(45, 1, "00001", 2, "Jörg", 3, "Müller", 4, "Fuhlsbüttler Straße", 7, "Klient mit eigenständiger Suchtproblematik", 33, "männlich", 34, "15.03.1980", 35, "Ohlsdorf"),
        Zeile(45, 1, "00002", 2, "Anna", 3, "Zander", 33, "weiblich", 34, "unbekannt", 35, "ohne festen Wohnsitz"),
        Zeile(45, 1, "00003", 2, "Bert", 3, "Adler", 35, "Nirgendwo")}
    ''' <summary>
    ''' Four periods, of which only the last three reach into 2023, matching the three records the
    ''' export reports; the first ends on 31.12.2022.
    ''' </summary>
    Private Shared ReadOnly betr() As String = {
        Zeile(531, 1, "00001", 2, "00001", 3, "01.01.2021", 4, "31.12.2022"),
        Zeile(531, 1, "00001", 2, "00002", 3, "01.02.2023", 4, "offen", 5, "Schule"),
        Zeile(531, 1, "00003", 2, "00001", 3, "01.06.2022", 4, "30.06.2023"),
        Zeile(531, 1, "00002", 2, "00001", 3, "01.03.2023", 4, "31.03.2023")}

    ''' <summary>
    ''' Opens frmExport from frmStart's menu item.
    ''' </summary>
    Private Shared Function ÖffneExport() As frmExport
        Formulare.frmStart.Show()
        Formulare.frmStart.ExportToolStripMenuItem.PerformClick()
        Return Formulare.frmExport
    End Function

    <Fact>
    Public Sub Export_schreibt_Export_und_Berichtsdatei_der_Betreuungen_des_Jahres()
        Ausführen(kern, betr, Sub()
                                  Dim x As frmExport = ÖffneExport()
                                  Assert.False(Formulare.frmStart.Visible)
                                  x.comboEinrichtungsnummer.Text = "007"
                                  x.comboExpJahr.Text = "2023"
                                  x.tbBeratungsstelle.Text = "Beratung Nord"
                                  Dim meldungen = Bedienen(Sub() x.cmdOK.PerformClick())
                                  ' Both boxes appear in the same run: the district error comes
                                  ' first and does not stop the export of 3 records.
                                  Assert.Equal({"Fehler: Stadtteilexport", "Export erfolgreich erstellt" & vbCr & "(3 Datensätze)"}, meldungen)
                                  Assert.True(Formulare.frmStart.Visible)

                                  ' The folder name is built from the year and today's date as
                                  ' ddMMyyyy, so the test builds the same name.
                                  Dim verz As String = moMain.workVerz & "Export2023vom" & Date.Today.ToString("ddMMyyyy") & "\"
                                  Dim e() As String = Zeilen(verz & "E2023007.txt")
                                  Dim namen() As String = e(0).Split(CChar(vbTab))
                                  ' The header has 572 column names. Each data row ends with a
                                  ' tab, so its split gives exactly one cell per name only after
                                  ' trimming, and no cell may read FEHLER.
                                  Assert.Equal(572, namen.Length)
                                  Assert.Equal(4, e.Length)
                                  For Each datenZeile As String In e.Skip(1)
                                      Assert.EndsWith(vbTab, datenZeile)
                                      Assert.Equal(namen.Length, datenZeile.TrimEnd(CChar(vbTab)).Split(CChar(vbTab)).Length)
                                      Assert.DoesNotContain("FEHLER", datenZeile.Split(CChar(vbTab)))
                                  Next
                                  Dim wohnort As Integer = Array.IndexOf(namen, "kErn_35")
                                  ' The kErn_35 column, found by name, holds 411, empty and 2 for
                                  ' the three rows in file order.
                                  Assert.Equal({"411", "", "2"}, e.Skip(1).Select(Function(z) z.Split(CChar(vbTab))(wohnort)).ToArray())
                                  ' Each row starts with the facility number, client number,
                                  ' period number and a running registration number of the form
                                  ' facility.4 digits/2-digit year, counting from 0000.
                                  Assert.Equal({"007", "00001", "00002", "007.0000/23"}, e(1).Split(CChar(vbTab)).Take(4).ToArray())

                                  Dim r() As String = Zeilen(verz & "R2023007.txt")
                                  ' A missing street, place, author or phone is written as a
                                  ' bracketed placeholder. After the header lines and an empty
                                  ' line, each record is listed as its registration number joined
                                  ' to its HIV code by a hyphen.
                                  Assert.Equal({"BADO 2023", "Einrichtung: Beratung Nord, <Straße nicht angegeben>, <Ort nicht angegeben>",
                                                "erstellt von: <Bearbeiter nicht angegeben>, <Telefonnummer nicht angegeben>", "am: " & Date.Today.ToString("dd.MM.yyyy"),
                                                moMain.progName, "Anzahl Datensätze: 3", "Windows", "RegNr.-HivCode", "",
                                                "007.0000/23-E5E711980", "007.0001/23-R4L5-99-99", "007.0002/23-N4N62-88"}, r)
                              End Sub)
    End Sub

    ''' <summary>
    ''' Without the facility number or the year, cmdOK only raises the mandatory-field box; cmdExit
    ''' asks before closing.
    ''' </summary>
    <Fact>
    Public Sub Ohne_Einrichtungsnummer_oder_Jahr_wird_nichts_geschrieben_und_Abbrechen_fragt()
        Ausführen(kern, betr, Sub()
                                  Dim x As frmExport = ÖffneExport()
                                  x.comboExpJahr.Text = "2023"
                                  Dim meldungen = Bedienen(Sub()
                                                               x.cmdOK.PerformClick()
                                                               ' The second try clears the year and sets the
                                                               ' facility number, so each click misses one of the
                                                               ' two fields.
                                                               x.comboExpJahr.SelectedIndex = -1
                                                               x.comboEinrichtungsnummer.Text = "007"
                                                               x.cmdOK.PerformClick()
                                                           End Sub)
                                  Dim pflicht As String = "Einrichtungsnummer und Exportjahr sind Pflichtfelder und müssen ausgefüllt werden"
                                  Assert.Equal({pflicht, pflicht}, meldungen)
                                  ' Neither click creates a folder under workVerz.
                                  Assert.Empty(IO.Directory.GetDirectories(moMain.workVerz))
                                  ' The closing question is answered No first, which keeps the
                                  ' form, then Yes, which disposes it and shows frmStart again.
                                  Bedienen(Sub() x.cmdExit.PerformClick(), DialogResult.No)
                                  Assert.True(x.Visible)
                                  Bedienen(Sub() x.cmdExit.PerformClick(), DialogResult.Yes)
                                  Assert.True(x.IsDisposed)
                                  Assert.True(Formulare.frmStart.Visible)
                              End Sub)
    End Sub

    <Fact>
    Public Sub Betreuung_ohne_Klientenzeile_und_unbekannte_Diagnosen_übernehmen_nichts_aus_der_Zeile_davor()
        ' The second line belongs to client 00009, which has no line in the client file, and its
        ' diagnosis texts differ from those of the first line.
        Dim zwei() As String = {
            Zeile(531, 1, "00001", 2, "00001", 3, "01.02.2023", 4, "offen", 146, "schädlicher Gebrauch", 155, "Anorexia nervosa", 156, "pathologisches Glücksspiel"),
            Zeile(531, 1, "00009", 2, "00001", 3, "01.02.2023", 4, "offen", 146, "Missbrauch", 155, "Magersucht", 156, "ja")}
        Ausführen({kern(0)}, zwei, Sub()
                                       Dim x As frmExport = ÖffneExport()
                                       x.comboEinrichtungsnummer.Text = "007"
                                       x.comboExpJahr.Text = "2023"
                                       Assert.Equal({"Export erfolgreich erstellt" & vbCr & "(2 Datensätze)"}, Bedienen(Sub() x.cmdOK.PerformClick()))
                                       Dim verz As String = moMain.workVerz & "Export2023vom" & Date.Today.ToString("ddMMyyyy") & "\"
                                       Dim e() As String = Zeilen(verz & "E2023007.txt")
                                       Dim namen() As String = e(0).Split(CChar(vbTab))
                                       Dim spalten = {"kErn_33", "kErn_35", "bEtr_146", "bEtr_155", "bEtr_156"}.Select(Function(n) Array.IndexOf(namen, n))
                                       ' The first row gets codes for gender, place and the three
                                       ' diagnosis texts.
                                       Assert.Equal({"1", "411", "10", "0", "0"}, spalten.Select(Function(s) e(1).Split(CChar(vbTab))(s)).ToArray())
                                       ' The second row must not reuse them: the client fields are
                                       ' -99, and the unmatched texts give FEHLER.
                                       Assert.Equal({"-99", "-99", "FEHLER", "FEHLER", "FEHLER"}, spalten.Select(Function(s) e(2).Split(CChar(vbTab))(s)).ToArray())
                                       ' Its report entry is 007.0001/23-00-99-99, built without
                                       ' the first client's names.
                                       Assert.Equal("007.0001/23-00-99-99", Zeilen(verz & "R2023007.txt").Last())
                                   End Sub)
    End Sub

    ''' <summary>
    ''' Calls getHIVCode directly, without Ausführen or any form. The inputs are names with umlauts,
    ''' hyphens, ß and empty strings, and "unbekannt", "nicht erhoben" and empty values for gender
    ''' and birth date.
    ''' </summary>
    <Fact>
    Public Sub HIV_Code_aus_dritten_Buchstaben_Namenslängen_Geschlecht_und_Geburtsjahr()
        Assert.Equal("E5E711980", moMain.getHIVCode("Müller", "Jörg", "männlich", "15.03.1980"))
        Assert.Equal("N4Y521990", moMain.getHIVCode("Meyer-Lüdenscheidt", "Hans-Peter", "weiblich", "01.01.1990"))
        Assert.Equal("X0R7-88-88", moMain.getHIVCode("Strauß", "Maximilian", "nicht erhoben", "unbekannt"))
        Assert.Equal("20-99-99", moMain.getHIVCode("", "Al", "", ""))
    End Sub

End Class
