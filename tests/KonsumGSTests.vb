' Drives the gambling and PC course form from the care window and checks where its numeric boxes
' land in the Betreuung record. Going by the asserted slots, the columns bh, bm, eh and em start
' at 304, 314, 324 and 334, and box i of a column sits at its start plus i minus 1. The slots 313,
' 323, 333 and 343 stay empty unless a column is marked not collected, as 333 is in the second
' test. The form's OK returns to frmBetr, whose OK is pressed before slots are read.
Imports proBADO2

''' <summary>
''' The gambling/PC/internet course form frmVerlaudoKonsumGS, opened from frmBetr.
''' </summary>
Public Class KonsumGSTests

    Private Shared ReadOnly kern() As String = {Zeile(45, 1, "00001", 2, "Anna", 3, "Zander")}
    Private Shared ReadOnly betr() As String = {Zeile(531, 1, "00001", 2, "00001", 3, "01.01.2020", 4, "31.12.2020")}

    <Fact>
    Public Sub Werte_beider_Zeitpunkte_werden_gespeichert_und_wieder_gezeigt()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdVerlaudoKonsumGS.PerformClick()
                                  Dim g As frmVerlaudoKonsumGS = Formulare.frmVerlaudoKonsumGS
                                  Assert.False(Formulare.frmBetr.Visible)
                                  Assert.Equal("Anna Zander - Betreuungszeitraum: 01.01.2020-31.12.2020", g.lblNameKlient.Text)
                                  g.tbGSbh_2.Text = "x"
                                  g.tbGSbm_2.Text = "100"
                                  Dim meldungen = Bedienen(Sub()
                                                               Verlassen(g.tbGSbh_2)
                                                               Verlassen(g.tbGSbm_2)
                                                           End Sub)
                                  ' 'x' is not a number and 100 is above 99, so leaving each box
                                  ' gives the range message for its kind and empties it: bh boxes
                                  ' take 0 to 30, bm boxes 0 to 99.
                                  Assert.Equal({"Bitte eine Zahl zwischen 0 und 30 eingeben", "Bitte eine Zahl zwischen 0 und 99 eingeben"}, meldungen)
                                  Assert.Equal("", g.tbGSbh_2.Text & g.tbGSbm_2.Text)
                                  g.tbGSbh_1.Text = "12"
                                  g.tbGSbm_1.Text = "3"
                                  g.tbGSeh_1.Text = "4"
                                  g.tbGSem_1.Text = "1"
                                  g.tbGSbh_7.Text = "20"
                                  g.tbGSem_9.Text = "2"
                                  g.cmdOK.PerformClick()
                                  Assert.True(Formulare.frmBetr.Visible)
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  ' Worked slots: tbGSbh_7 is at 304 + 7 - 1 = 310, and tbGSem_9
                                  ' is at 334 + 9 - 1 = 342.
                                  Assert.Equal({"12", "20", "", "3", "", "4", "", "1", "2", ""},
                                               {304, 310, 313, 314, 323, 324, 333, 334, 342, 343}.Select(AddressOf Feld).ToArray())
                                  ÖffneBetreuung().cmdVerlaudoKonsumGS.PerformClick()
                                  g = Formulare.frmVerlaudoKonsumGS
                                  Assert.Equal({"12", "3", "4", "1", "20", "2"}, {g.tbGSbh_1.Text, g.tbGSbm_1.Text, g.tbGSeh_1.Text, g.tbGSem_1.Text, g.tbGSbh_7.Text, g.tbGSem_9.Text})
                              End Sub)
    End Sub

    <Fact>
    Public Sub Nicht_erhobene_Spalte_wird_leer_gespeichert_und_Verwerfen_schreibt_nichts()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdVerlaudoKonsumGS.PerformClick()
                                  Dim g As frmVerlaudoKonsumGS = Formulare.frmVerlaudoKonsumGS
                                  g.tbGSbh_1.Text = "12"
                                  g.tbGSeh_1.Text = "4"
                                  g.tbGSeh_5.Text = "9"
                                  ' Marking column eh as not collected empties the values already
                                  ' typed there (eh_1 at 324, eh_5 at 328) and sets 333 to 1,
                                  ' while bh keeps its 12.
                                  g.cmdGSehsetNE.PerformClick()
                                  g.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  Assert.Equal({"12", "", "", "", "1", ""}, {304, 313, 324, 328, 333, 343}.Select(AddressOf Feld).ToArray())
                                  ÖffneBetreuung().cmdVerlaudoKonsumGS.PerformClick()
                                  g = Formulare.frmVerlaudoKonsumGS
                                  ' On reload, eh offers the button to take the marking back, and
                                  ' bh, still collected, offers the button to mark it.
                                  Assert.True(g.cmdGSehsetE.Visible And g.cmdGSbhsetNE.Visible)
                                  g.tbGSbh_1.Text = "30"
                                  ' Discarding with Yes returns to frmBetr, and slot 304 keeps the
                                  ' saved 12 rather than 30.
                                  Bedienen(Sub() g.cmdExit.PerformClick(), DialogResult.Yes)
                                  Assert.True(Formulare.frmBetr.Visible)
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  Assert.Equal("12", Feld(304))
                              End Sub)
    End Sub

End Class
