' Drives the drinking-amount dialog through the consumption form of a care record and checks both
' the calculated grams and what gets stored. Each test starts Ausführen with the two seed rows,
' opens the consumption form via ÖffneBetreuung, then uses Bedienen to click a target box and
' ImDialog to act inside the dialog while it is open. Values read inside the dialog handlers are
' copied into locals so they can be asserted after Bedienen returns. Storage is checked only after
' both the consumption form and the care form are confirmed, inner one first.
Imports proBADO2

''' <summary>
''' The drinking-amount dialog frmTrinkmengeBerechnen, opened from frmVerlauDoKonsum.
''' </summary>
Public Class TrinkmengeTests

    ''' <summary>
    ''' Seed rows handed to Ausführen as the starting data; the care row in betr repeats "00001"
    ''' from this row in its field 2 and gives a date range.
    ''' </summary>
    Private Shared ReadOnly kern() As String = {Zeile(45, 1, "00001", 2, "Anna", 3, "Zander")}
    Private Shared ReadOnly betr() As String = {Zeile(531, 1, "00001", 2, "00001", 3, "01.01.2020", 4, "31.12.2020")}

    <Fact>
    Public Sub Trinkmenge_wird_berechnet_zurückgeschrieben_und_gespeichert()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdVerlaudoKonsum.PerformClick()
                                  Dim k As frmVerlauDoKonsum = Formulare.frmVerlauDoKonsum
                                  Dim anzeige As String = ""
                                  ' Entering 1000 in the first amount and 200 in the second must
                                  ' show 58 g per day; the label is read before OK closes the
                                  ' dialog.
                                  Bedienen(Sub() Klick(k.tb20b_2), ImDialog(Of frmTrinkmengeBerechnen)(Sub(t)
                                                                                                            t.tbTrink_1.Text = "1000"
                                                                                                            t.tbTrink_2.Text = "200"
                                                                                                            anzeige = t.lblGramm.Text
                                                                                                            t.cmdOK.PerformClick()
                                                                                                        End Sub))
                                  Assert.Equal("58 g reiner Alkohol pro Tag", anzeige)
                                  Assert.Equal("58", k.tb20b_2.Text)
                                  Dim geöffnet As String = ""
                                  ' A second target box opens with empty inputs, so each box keeps
                                  ' its own set of amounts; 40 in the third amount alone yields
                                  ' 13.
                                  Bedienen(Sub() Klick(k.tb20e_2), ImDialog(Of frmTrinkmengeBerechnen)(Sub(t)
                                                                                                            geöffnet = t.tbTrink_1.Text
                                                                                                            t.tbTrink_3.Text = "40"
                                                                                                            t.cmdOK.PerformClick()
                                                                                                        End Sub))
                                  Assert.Equal("", geöffnet)
                                  Assert.Equal("13", k.tb20e_2.Text)
                                  ' Reopening the first box shows its earlier 1000; changing it to
                                  ' 0 and leaving with cmdExit must discard the change and keep
                                  ' 58.
                                  Bedienen(Sub() Klick(k.tb20b_2), ImDialog(Of frmTrinkmengeBerechnen)(Sub(t)
                                                                                                            geöffnet = t.tbTrink_1.Text
                                                                                                            t.tbTrink_1.Text = "0"
                                                                                                            t.cmdExit.PerformClick()
                                                                                                        End Sub))
                                  Assert.Equal("1000", geöffnet)
                                  Assert.Equal("58", k.tb20b_2.Text)
                                  ' Both forms are confirmed before Feld is read; fields 227 to
                                  ' 230 hold the first box's result and its three amounts, and
                                  ' 278, 279 and 281 hold the second box's result and amounts,
                                  ' with 280 not checked.
                                  k.cmdOK.PerformClick()
                                  Formulare.frmBetr.cmdOK.PerformClick()
                                  Assert.Equal({"58", "1000", "200", "", "13", "", "40"}, {Feld(227), Feld(228), Feld(229), Feld(230), Feld(278), Feld(279), Feld(281)})

                                  ÖffneBetreuung().cmdVerlaudoKonsum.PerformClick()
                                  k = Formulare.frmVerlauDoKonsum
                                  Assert.Equal({"58", "13"}, {k.tb20b_2.Text, k.tb20e_2.Text})
                                  Bedienen(Sub() Klick(k.tb20e_2), ImDialog(Of frmTrinkmengeBerechnen)(Sub(t)
                                                                                                            geöffnet = t.tbTrink_3.Text
                                                                                                            t.cmdExit.PerformClick()
                                                                                                        End Sub))
                                  Assert.Equal("40", geöffnet)
                              End Sub)
    End Sub

    <Fact>
    Public Sub Buchstaben_als_Menge_werden_abgewiesen()
        Ausführen(kern, betr, Sub()
                                  ÖffneBetreuung().cmdVerlaudoKonsum.PerformClick()
                                  Dim k As frmVerlauDoKonsum = Formulare.frmVerlauDoKonsum
                                  Dim geleert As String = Nothing
                                  ' Bedienen returns the messages shown during the interaction;
                                  ' leaving the first amount with letters must raise exactly one
                                  ' range message and clear that box.
                                  Dim meldungen = Bedienen(Sub() Klick(k.tb20b_2),
                                                           ImDialog(Of frmTrinkmengeBerechnen)(Sub(t)
                                                                                                    t.tbTrink_1.Text = "viel"
                                                                                                    Verlassen(t.tbTrink_1)
                                                                                                    geleert = t.tbTrink_1.Text
                                                                                                    t.tbTrink_2.Text = "500"
                                                                                                    t.cmdOK.PerformClick()
                                                                                                End Sub))
                                  Assert.Equal({"Bitte eine Zahl zwischen 0 und 9999 eingeben"}, meldungen)
                                  Assert.Equal("", geleert)
                                  ' trinkmenge lists the result first and then the amounts along
                                  ' its first index; the rejected entry stays empty, so only the
                                  ' 500 counts and gives 44.
                                  Assert.Equal({"44", "", "500"}, {k.trinkmenge(0, 1), k.trinkmenge(1, 1), k.trinkmenge(2, 1)})
                              End Sub)
    End Sub

End Class
