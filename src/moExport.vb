''' <summary>
''' Builds one tab-separated export line per record by turning stored answers into export codes.
''' getExportDS first makes the two read calls, then walks kErn and bEtr in a fixed order and writes
''' each converted value into the next slot of the module-level expFeld array. At the end it joins
''' slot 1 through the last written slot, with a tab after each one. Column position comes only from
''' this order, so moving, inserting or dropping a block shifts every later column. Three private
''' helpers handle recurring answer kinds: empty becomes -99, the not-collected spellings become
''' -88, and unrecognised text becomes the literal FEHLER.
''' </summary>
Module moExport

    ''' <summary>
    ''' Field separator. It is also appended after the last field, so each returned line ends with a
    ''' tab.
    ''' </summary>
    Private Const expTrennzeichen As Char = ControlChars.Tab
    ''' <summary>
    ''' Upper bound of expFeld. Indices 1 through this value are usable; writing past it raises
    ''' IndexOutOfRangeException, so added fields must keep the total within this bound.
    ''' </summary>
    Private Const anzExportParameter As Integer = 573
    ''' <summary>
    ''' Shared buffer that outlives each call and is reused for every record. Slot 0 is never
    ''' written or joined. Because nothing clears it between calls, a slot that some path left
    ''' unassigned would carry the previous record's value into the line.
    ''' </summary>
    Private expFeld(anzExportParameter) As String

    ''' <summary>
    ''' Returns the export line for one record. einrichtungsNr and registrierNr go directly into
    ''' header fields, betrDS supplies the parameters for the read calls, and the remaining columns
    ''' come from kErn and bEtr. Every call writes the same expFeld, so two calls must not overlap.
    ''' </summary>
    Public Function getExportDS(ByVal einrichtungsNr As String, ByVal registrierNr As String, ByVal kernDS As String, ByVal betrDS As String) As String

        ' Variablen
        ' =========
        Dim ret As String = ""
        ' Slot being written. It is incremented before every write after the first, so after the
        ' final write it equals the number of fields in the line.
        Dim exportIndex As Integer
        ' z drives the repeated blocks, f drives the final join, and i drives the district lookup.
        Dim z, f, i As Integer

        ' Datensatz aufbereiten
        ' ---------------------
        leseKernDatDS(getDSPara(betrDS, 1))
        leseBetrDatDS(getDSPara(betrDS, 1), getDSPara(betrDS, 2))

        ' Numbering starts at 1 to match the join loop at the end, which also begins at 1.
        exportIndex = 1

        ' Kopfdaten
        ' ---------
        ' Einrichtungsnummer
        expFeld(exportIndex) = einrichtungsNr
        ' Each write is preceded by its own increment. A missing or doubled increment would shift
        ' every later column by one position.
        exportIndex += 1
        ' bEtr(1) and bEtr(2) become fields 2 and 3, between the two passed-in numbers, and are
        ' copied without conversion.
        expFeld(exportIndex) = bEtr(1)
        exportIndex += 1
        expFeld(exportIndex) = bEtr(2)
        exportIndex += 1
        expFeld(exportIndex) = registrierNr

        ' Kerndokumentation
        ' -----------------
        exportIndex += 1
        ' Single-choice answers follow one pattern: each known text gets its code, "nicht erhoben"
        ' gives -88, empty gives -99, and any other text gives FEHLER. A text that differs from a
        ' case label by a single character still produces a line, marked FEHLER in that column.
        Select Case kErn(7)
            Case "Klient mit eigenständiger Suchtproblematik"
                expFeld(exportIndex) = "1"
            Case "Problematik von Personen im sozialen Umfeld"
                expFeld(exportIndex) = "2"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select

        exportIndex += 1
        Select Case kErn(8)
            Case "Partner"
                expFeld(exportIndex) = "1"
            Case "Kind"
                expFeld(exportIndex) = "2"
            Case "Geschwister"
                expFeld(exportIndex) = "3"
            Case "Eltern(teil)"
                expFeld(exportIndex) = "4"
            Case "Freunde"
                expFeld(exportIndex) = "5"
            Case "Andere"
                expFeld(exportIndex) = "6"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select

        ' z = 1 to 9 reads kErn(9) through kErn(17), each through getExpCB.
        For z = 1 To 9
            exportIndex += 1
            expFeld(exportIndex) = getExpCB(kErn(8 + z))
        Next

        exportIndex += 1
        ' kErn(18) and kErn(19) are copied unchanged, so an empty value stays empty instead of
        ' becoming -99.
        expFeld(exportIndex) = kErn(18)
        exportIndex += 1
        expFeld(exportIndex) = kErn(19)
        ' Reads kErn(20) to kErn(22); the following loop continues with kErn(23) to kErn(32),
        ' leaving no gap before kErn(33).
        For z = 1 To 3
            exportIndex += 1
            expFeld(exportIndex) = getExpCB(kErn(19 + z))
        Next
        For z = 1 To 10
            exportIndex += 1
            expFeld(exportIndex) = getExpCB(kErn(22 + z))
        Next
        ' Geschlecht
        exportIndex += 1
        Select Case kErn(33)
            Case "männlich"
                expFeld(exportIndex) = "1"
            Case "weiblich"
                expFeld(exportIndex) = "2"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select

        ' Geburtsjahr
        exportIndex += 1
        ' m is reused as a scratch holder for the current source value throughout the rest of the
        ' method.
        Dim m As String = kErn(34)
        ' Only "unbekannt" counts as not collected here. Otherwise characters 7 to 10 are taken,
        ' so "15.03.1980" yields "1980", and a shorter value yields fewer characters or none
        ' rather than an error.
        If m = "unbekannt" Then
            expFeld(exportIndex) = "-88"
        ElseIf m = "" Then
            expFeld(exportIndex) = "-99"
        Else
            expFeld(exportIndex) = Mid(m, 7, 4)
        End If

        ' Wohnort
        exportIndex += 1
        m = kErn(35)
        ' An empty or single-space value counts as missing. The fixed texts are tested before the
        ' lookup, so they never reach it.
        If m = "" Or m = " " Then
            expFeld(exportIndex) = "-99"
        ElseIf m = "nicht erhoben" Then
            expFeld(exportIndex) = "-88"
        ElseIf m = "außerhalb Hamburg" Then
            expFeld(exportIndex) = "1"
        ElseIf m = "ohne festen Wohnsitz" Then
            expFeld(exportIndex) = "2"
        Else
            ' Looks the text up in the parallel arrays stadtTeilText and stadtTeilCode of
            ' frmExport. The first match wins and its code at the same index is exported.
            ' expFeld keeps the previous line's values, so the slot is cleared before the lookup.
            expFeld(exportIndex) = ""
            ' Index 0 of the lookup arrays is skipped. stadtTeilText must have at least as many
            ' elements as stadtTeilCode, or the comparison indexes past its end.
            For i = 1 To frmExport.stadtTeilCode.Length - 1
                If m = frmExport.stadtTeilText(i) Then
                    expFeld(exportIndex) = frmExport.stadtTeilCode(i)
                    Exit For
                End If
            Next
            ' An unmatched text shows a message box, but the field stays empty and the export
            ' continues. A run over many records can therefore stop at a dialog once per unmatched
            ' record.
            If expFeld(exportIndex) = "" Then
                MsgBox("Fehler: Stadtteilexport")
            End If
        End If

        ' Nationalität
        exportIndex += 1
        m = kErn(36)

        ' Nationality codes 1 to 3, with the same -88, -99 and FEHLER handling as the blocks
        ' before it.
        Select Case m
            Case "deutsch"
                expFeld(exportIndex) = "1"
            Case "EU - Europäische Union"
                expFeld(exportIndex) = "2"
            Case "andere Staatsangehörigkeit"
                expFeld(exportIndex) = "3"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select


        ' Migrationshintergrund
        exportIndex += 1
        m = kErn(37)

        Select Case m
            Case "kein Migrationshintergrund"
                expFeld(exportIndex) = "1"
            Case "selbst migriert"
                expFeld(exportIndex) = "2"
            Case "als Kind von Migranten geboren"
                expFeld(exportIndex) = "3"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select

        ' kErn(38) through kErn(45) are read as yes/no answers through getExpJaNeinNE.
        For z = 1 To 8
            exportIndex += 1
            expFeld(exportIndex) = getExpJaNeinNE(kErn(37 + z))
        Next
        For z = 1 To 9
            exportIndex += 1
            ' From here the source switches to bEtr; z = 1 to 9 reads bEtr(107) through bEtr(115).
            expFeld(exportIndex) = getExpCB(bEtr(106 + z))
        Next
        exportIndex += 1
        ' bEtr(116) and bEtr(117) are copied unchanged, with no -99 substitution for empty values.
        expFeld(exportIndex) = bEtr(116)
        exportIndex += 1
        expFeld(exportIndex) = bEtr(117)
        ' Reads bEtr(118) to bEtr(120), then bEtr(171) to bEtr(180). From here on the output order
        ' does not follow the bEtr index order.
        For z = 1 To 3
            exportIndex += 1
            expFeld(exportIndex) = getExpCB(bEtr(117 + z))
        Next
        For z = 1 To 10
            exportIndex += 1
            expFeld(exportIndex) = getExpCB(bEtr(170 + z))
        Next


        ' bEtr(121) through bEtr(131): "nie konsumiert" becomes -77, empty becomes -99, and any
        ' other value is passed through unchanged with no FEHLER check.
        For z = 1 To 11
            exportIndex += 1
            m = bEtr(120 + z)
            Select Case m
                Case "nie konsumiert"
                    expFeld(exportIndex) = "-77"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = m
            End Select
        Next
        exportIndex += 1
        ' bEtr(132) closes the block as a single value through getExpCB.
        expFeld(exportIndex) = getExpCB(bEtr(132))

        ' bEtr(181) through bEtr(189) use the same mapping as the block above, followed by
        ' bEtr(190) through getExpCB.
        For z = 1 To 9
            exportIndex += 1
            m = bEtr(180 + z)
            Select Case m
                Case "nie konsumiert"
                    expFeld(exportIndex) = "-77"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = m
            End Select
        Next
        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(190))

        ' bEtr(133) through bEtr(144): "keine Störung" is the -77 phrase here; other non-empty
        ' values pass through.
        For z = 1 To 12
            exportIndex += 1
            m = bEtr(132 + z)
            Select Case m
                Case "keine Störung"
                    expFeld(exportIndex) = "-77"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = m
            End Select
        Next
        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(145))

        ' bEtr(191) through bEtr(199) with the same mapping, followed by bEtr(200) through
        ' getExpCB.
        For z = 1 To 9
            exportIndex += 1
            m = bEtr(190 + z)
            Select Case m
                Case "keine Störung"
                    expFeld(exportIndex) = "-77"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = m
            End Select
        Next
        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(200))

        ' bEtr(146) through bEtr(154). The codes are 10 and 20 to 26, and only the listed texts
        ' and empty are accepted; anything else becomes FEHLER.
        For z = 1 To 9
            exportIndex += 1
            m = bEtr(145 + z)
            Select Case m
                Case "schädlicher Gebrauch"
                    expFeld(exportIndex) = "10"
                Case "Abh., ggw.abstinent"
                    expFeld(exportIndex) = "20"
                Case "Abh., ggw.abstinent in geschützter Umgebung"
                    expFeld(exportIndex) = "21"
                Case "Abh., ggw. abstinent mit Substitutionsmittel"
                    expFeld(exportIndex) = "22"
                Case "Abh., ggw. abstinent mit aversiven Med."
                    expFeld(exportIndex) = "23"
                Case "Abh., ggw. Substanzgebrauch"
                    expFeld(exportIndex) = "24"
                Case "Abh., ständiger Substanzgeb."
                    expFeld(exportIndex) = "25"
                Case "Abh., episodischer Substanzgebrauch"
                    expFeld(exportIndex) = "26"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        ' bEtr(155) uses codes 0 to 5 and 8. Code 0 is a real answer here, separate from the
        ' negative codes.
        exportIndex += 1
        m = bEtr(155)
        Select Case m
            Case "Anorexia nervosa"
                expFeld(exportIndex) = "0"
            Case "atypische Anorexia nervosa"
                expFeld(exportIndex) = "1"
            Case "Bulemia nervosa"
                expFeld(exportIndex) = "2"
            Case "atypische Bulemia nervosa"
                expFeld(exportIndex) = "3"
            Case "Essattacken bei anderen psychischen Störungen"
                expFeld(exportIndex) = "4"
            Case "Erbrechen bei anderen psychischen Störungen"
                expFeld(exportIndex) = "5"
            Case "sonstige Essstörungen"
                expFeld(exportIndex) = "8"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select

        ' bEtr(156) accepts only one text besides empty.
        exportIndex += 1
        m = bEtr(156)
        Select Case m
            Case "pathologisches Glücksspiel"
                expFeld(exportIndex) = "0"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(157))

        ' bEtr(158) through bEtr(169), each with two possible codes.
        For z = 1 To 12
            exportIndex += 1
            m = bEtr(157 + z)
            Select Case m
                Case "Probierkonsum"
                    expFeld(exportIndex) = "1"
                Case "riskanter Konsum"
                    expFeld(exportIndex) = "2"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(170))

        ' bEtr(201) through bEtr(217) pass through; only empty is replaced by -99.
        For z = 1 To 17
            exportIndex += 1
            m = bEtr(200 + z)
            If m = "" Then
                expFeld(exportIndex) = "-99"
            Else
                expFeld(exportIndex) = m
            End If
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(218))

        ' bEtr(304) through bEtr(312) pass through, followed by bEtr(313) through getExpCB.
        For z = 1 To 9
            exportIndex += 1
            m = bEtr(303 + z)
            If m = "" Then
                expFeld(exportIndex) = "-99"
            Else
                expFeld(exportIndex) = m
            End If
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(313))
        exportIndex += 1
        m = bEtr(219)
        ' Only empty input is changed here. "1", "-88" and any other text are all written as they
        ' stand.
        Select Case m
            Case "1"
                expFeld(exportIndex) = "1"
            Case "-88"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select

        ' bEtr(220) through bEtr(225) map to source codes 1 to 3.
        For z = 1 To 6
            exportIndex += 1
            m = bEtr(219 + z)
            Select Case m
                Case "Schwarzmarkt"
                    expFeld(exportIndex) = "1"
                Case "auf Rezept"
                    expFeld(exportIndex) = "2"
                Case "beides"
                    expFeld(exportIndex) = "3"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(226))
        exportIndex += 1
        m = bEtr(227)
        ' For bEtr(227), Val reads only leading digits, so "12 Jahre" gives 12 and text starting
        ' with a letter gives 0. The resulting Double is converted back to a string on assignment.
        Select Case m
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = Val(m)
        End Select

        ' bEtr(228) through bEtr(232) are copied verbatim, so an empty value stays empty.
        For z = 1 To 5
            exportIndex += 1
            expFeld(exportIndex) = bEtr(227 + z)
        Next

        ' Second group: bEtr(233) to bEtr(242) pass through, then bEtr(243) goes through getExpCB,
        ' bEtr(314) to bEtr(322) pass through, and bEtr(323) goes through getExpCB.
        For z = 1 To 10
            exportIndex += 1
            m = bEtr(232 + z)
            If m = "" Then
                expFeld(exportIndex) = "-99"
            Else
                expFeld(exportIndex) = m
            End If
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(243))

        For z = 1 To 9
            exportIndex += 1
            m = bEtr(313 + z)
            If m = "" Then
                expFeld(exportIndex) = "-99"
            Else
                expFeld(exportIndex) = m
            End If
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(323))

        ' bEtr(244) through bEtr(251) map to route codes 1 to 4, followed by bEtr(252) through
        ' getExpCB.
        For z = 1 To 8
            exportIndex += 1
            m = bEtr(243 + z)
            Select Case m
                Case "intravenös"
                    expFeld(exportIndex) = "1"
                Case "rauchen"
                    expFeld(exportIndex) = "2"
                Case "nasal"
                    expFeld(exportIndex) = "3"
                Case "oral"
                    expFeld(exportIndex) = "4"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(252))

        ' This follows the same sequence as the block starting at bEtr(201), without the single
        ' bEtr(219) field: bEtr(253) to bEtr(269), then bEtr(270), bEtr(324) to bEtr(332),
        ' bEtr(333), bEtr(271) to bEtr(276), bEtr(277), Val of bEtr(278), and bEtr(279) to
        ' bEtr(283).
        For z = 1 To 17
            exportIndex += 1
            m = bEtr(252 + z)
            If m = "" Then
                expFeld(exportIndex) = "-99"
            Else
                expFeld(exportIndex) = m
            End If
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(270))

        For z = 1 To 9
            exportIndex += 1
            m = bEtr(323 + z)
            If m = "" Then
                expFeld(exportIndex) = "-99"
            Else
                expFeld(exportIndex) = m
            End If
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(333))

        For z = 1 To 6
            exportIndex += 1
            m = bEtr(270 + z)
            Select Case m
                Case "Schwarzmarkt"
                    expFeld(exportIndex) = "1"
                Case "auf Rezept"
                    expFeld(exportIndex) = "2"
                Case "beides"
                    expFeld(exportIndex) = "3"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(277))
        exportIndex += 1
        m = bEtr(278)
        Select Case m
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = Val(m)
        End Select

        For z = 1 To 5
            exportIndex += 1
            expFeld(exportIndex) = bEtr(278 + z)
        Next

        ' Mirrors the group starting at bEtr(233): bEtr(284) to bEtr(293), then bEtr(294),
        ' bEtr(334) to bEtr(342), bEtr(343), route codes from bEtr(295) to bEtr(302), and
        ' bEtr(303).
        For z = 1 To 10
            exportIndex += 1
            m = bEtr(283 + z)
            If m = "" Then
                expFeld(exportIndex) = "-99"
            Else
                expFeld(exportIndex) = m
            End If
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(294))

        For z = 1 To 9
            exportIndex += 1
            m = bEtr(333 + z)
            If m = "" Then
                expFeld(exportIndex) = "-99"
            Else
                expFeld(exportIndex) = m
            End If
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(343))

        For z = 1 To 8
            exportIndex += 1
            m = bEtr(294 + z)
            Select Case m
                Case "intravenös"
                    expFeld(exportIndex) = "1"
                Case "rauchen"
                    expFeld(exportIndex) = "2"
                Case "nasal"
                    expFeld(exportIndex) = "3"
                Case "oral"
                    expFeld(exportIndex) = "4"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(303))

        For z = 1 To 6
            exportIndex += 1
            ' bEtr(476) through bEtr(481) go through getExpJaNeinNE.
            expFeld(exportIndex) = getExpJaNeinNE(bEtr(475 + z))
        Next

        For z = 1 To 2
            exportIndex += 1
            ' bEtr(482) and bEtr(483) share one list of substance texts.
            m = bEtr(481 + z)
            Select Case m
                Case "Methadon"
                    expFeld(exportIndex) = "1"
                Case "Polamidon"
                    expFeld(exportIndex) = "2"
                Case "Buprenorphin, Subutex"
                    expFeld(exportIndex) = "3"
                Case "Codein, DHC"
                    expFeld(exportIndex) = "4"
                Case "Heroin"
                    expFeld(exportIndex) = "5"
                Case "nicht substituiert"
                    expFeld(exportIndex) = "6"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        ' bEtr(484) through bEtr(487) use a five-step scale coded 1 to 5.
        For z = 1 To 4
            exportIndex += 1
            m = bEtr(483 + z)
            Select Case m
                Case "gar nicht"
                    expFeld(exportIndex) = "1"
                Case "wenig"
                    expFeld(exportIndex) = "2"
                Case "mittel"
                    expFeld(exportIndex) = "3"
                Case "hoch"
                    expFeld(exportIndex) = "4"
                Case "sehr hoch"
                    expFeld(exportIndex) = "5"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        exportIndex += 1
        m = bEtr(3)

        ' Takes characters 1-2, 4-5 and 7-10 and joins them with slashes, so "15.03.2020" becomes
        ' "15/03/2020". Whatever sits at positions 3 and 6 is dropped, and an empty value yields
        ' "//".
        expFeld(exportIndex) = Mid(m, 1, 2) & "/" & Mid(m, 4, 2) & "/" & Mid(m, 7, 4)

        exportIndex += 1
        m = bEtr(5)
        ' bEtr(5) uses codes 1 to 15; an exact text match is needed, including the long compound
        ' labels.
        Select Case m
            Case "Justiz/JVA/Polizei/Gerichtshilfe"
                expFeld(exportIndex) = "1"
            Case "Familie/Freund(in)/Partner(in)"
                expFeld(exportIndex) = "2"
            Case "Arbeitgeber/Betrieb"
                expFeld(exportIndex) = "3"
            Case "andere Klient(inn)en"
                expFeld(exportIndex) = "4"
            Case "medizinische Versorgung, inklusive Psychiatrie"
                expFeld(exportIndex) = "5"
            Case "Einrichtungen der Suchthilfe"
                expFeld(exportIndex) = "6"
            Case "Selbsthilfegruppen"
                expFeld(exportIndex) = "7"
            Case "Schule"
                expFeld(exportIndex) = "8"
            Case "Einrichtungen der Jugendhilfe/Jugendamt"
                expFeld(exportIndex) = "9"
            Case "Arbeitsgemeinschaft (ARGE)"
                expFeld(exportIndex) = "10"
            Case "Arbeitsagentur"
                expFeld(exportIndex) = "11"
            Case "Öffentliche Einrichtungen z.B. Sozial-, Wohnungs-, Gesundheitsamt, Kirche"
                expFeld(exportIndex) = "12"
            Case "Straßenverkehrsbehörde/Führerscheinstelle"
                expFeld(exportIndex) = "13"
            Case "sonstiges"
                expFeld(exportIndex) = "14"
            Case "keine Kontaktempfehlung/Eigeninitiative"
                expFeld(exportIndex) = "15"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select

        exportIndex += 1
        m = bEtr(6)
        Select Case m
            Case "keine"
                expFeld(exportIndex) = "1"
            Case "Krankenkasse/Rentenversicherer"
                expFeld(exportIndex) = "2"
            Case "Justiz"
                expFeld(exportIndex) = "3"
            Case "Arbeitgeber"
                expFeld(exportIndex) = "4"
            Case "Arbeitsgemeinschaft (ARGE)"
                expFeld(exportIndex) = "5"
            Case "Arbeitsagentur"
                expFeld(exportIndex) = "6"
            Case "Schule"
                expFeld(exportIndex) = "7"
            Case "Einrichtungen der Jugendhilfe/Jugendamt"
                expFeld(exportIndex) = "8"
            Case "Straßenverkehrsbehörde/Führerscheinstelle"
                expFeld(exportIndex) = "9"
            Case "sonstige öffentliche Einrichtungen"
                expFeld(exportIndex) = "10"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select

        For z = 1 To 23
            exportIndex += 1
            ' bEtr(74) through bEtr(96) go through getExpCB.
            expFeld(exportIndex) = getExpCB(bEtr(73 + z))
        Next

        exportIndex += 1
        ' bEtr(97) through bEtr(106) are each handled on their own with the same shape. Each has a
        ' phrase of its own stating absence, which becomes -77; "nicht erhoben" gives -88, empty
        ' gives -99, and any other value passes through. Three of them share the phrase "nicht
        ' substituiert gewesen".
        m = bEtr(97)
        Select Case m
            Case "kein Kontakt"
                expFeld(exportIndex) = "-77"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select

        exportIndex += 1
        m = bEtr(98)
        Select Case m
            Case "nicht substituiert gewesen"
                expFeld(exportIndex) = "-77"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select

        exportIndex += 1
        m = bEtr(99)
        Select Case m
            Case "nicht substituiert gewesen"
                expFeld(exportIndex) = "-77"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select

        exportIndex += 1
        m = bEtr(100)
        Select Case m
            Case "bisher keine PSB"
                expFeld(exportIndex) = "-77"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select

        exportIndex += 1
        m = bEtr(101)
        Select Case m
            Case "keine stationären Entzüge bisher"
                expFeld(exportIndex) = "-77"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select

        exportIndex += 1
        m = bEtr(102)
        Select Case m
            Case "keine ambulanten Entzüge bisher"
                expFeld(exportIndex) = "-77"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select


        exportIndex += 1
        m = bEtr(103)
        Select Case m
            Case "bisher keine stationären Rehabilitationen"
                expFeld(exportIndex) = "-77"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select

        exportIndex += 1
        m = bEtr(104)
        Select Case m
            Case "nicht substituiert gewesen"
                expFeld(exportIndex) = "-77"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select

        exportIndex += 1
        m = bEtr(105)
        Select Case m
            Case "bisher keine ambulanten Rehabilitationen"
                expFeld(exportIndex) = "-77"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select

        exportIndex += 1
        m = bEtr(106)
        Select Case m
            Case "bisher keine Teilnahme an Selbsthilfegruppen"
                expFeld(exportIndex) = "-77"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = m
        End Select


        ' From here most answers come in pairs: z = 1 to 2 reads two consecutive bEtr slots with
        ' the same mapping, starting with bEtr(344) and bEtr(345).
        For z = 1 To 2
            exportIndex += 1
            m = bEtr(343 + z)
            Select Case m
                Case "ledig"
                    expFeld(exportIndex) = "1"
                Case "verheiratet"
                    expFeld(exportIndex) = "2"
                Case "geschieden"
                    expFeld(exportIndex) = "3"
                Case "verwitwet"
                    expFeld(exportIndex) = "4"
                Case "eheähnliche Gemeinschaft"
                    expFeld(exportIndex) = "5"
                Case "dauerhaft getrennt lebend"
                    expFeld(exportIndex) = "6"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(345 + z)
            Select Case m
                Case "alleinstehend"
                    expFeld(exportIndex) = "1"
                Case "feste Beziehung, getrennt lebend"
                    expFeld(exportIndex) = "2"
                Case "feste Beziehung, zusammen lebend"
                    expFeld(exportIndex) = "3"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            expFeld(exportIndex) = getExpJaNeinNE(bEtr(347 + z))
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(349 + z)
            Select Case m
                Case "keine Person"
                    expFeld(exportIndex) = "1"
                Case "eine Person"
                    expFeld(exportIndex) = "2"
                Case "mehrere Personen"
                    expFeld(exportIndex) = "3"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        ' bEtr(352) through bEtr(357): "-88" and any other value pass through, and only empty
        ' becomes -99.
        For z = 1 To 6
            exportIndex += 1
            m = bEtr(351 + z)
            Select Case m
                Case "-88"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = m
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(357 + z)
            Select Case m
                Case "alleinlebend"
                    expFeld(exportIndex) = "1"
                Case "mit den Eltern"
                    expFeld(exportIndex) = "2"
                Case "alleine mit Kind(ern)"
                    expFeld(exportIndex) = "3"
                Case "mit Partner(in) allein"
                    expFeld(exportIndex) = "4"
                Case "mit Partner(in) und Kind(ern)"
                    expFeld(exportIndex) = "5"
                Case "mit Freund(inn)en"
                    expFeld(exportIndex) = "6"
                Case "anderes"
                    expFeld(exportIndex) = "7"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(359 + z)
            Select Case m
                Case "in eigener Wohnung"
                    expFeld(exportIndex) = "1"
                Case "vorübergehend bei Freund(inn)en"
                    expFeld(exportIndex) = "2"
                Case "bei Partner(in)"
                    expFeld(exportIndex) = "3"
                Case "bei Angehörigen"
                    expFeld(exportIndex) = "4"
                Case "betreutes Wohnen (Suchthilfeeinrichtung, Nachsorge)"
                    expFeld(exportIndex) = "5"
                Case "Öffentliche Erziehung, z.B. Jugendwohnung"
                    expFeld(exportIndex) = "6"
                Case "Klinik/Krankenhaus"
                    expFeld(exportIndex) = "7"
                Case "JVA/Haftanstalt"
                    expFeld(exportIndex) = "8"
                Case "Hotel/Pension/Unterkunft/Frauenhaus"
                    expFeld(exportIndex) = "9"
                Case "auf der Straße/auf Trebe"
                    expFeld(exportIndex) = "10"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            expFeld(exportIndex) = getExpJaNeinNE(bEtr(361 + z))
        Next

        For z = 1 To 6
            exportIndex += 1
            ' bEtr(364) through bEtr(369) go through getExpWertNELeer, so values are kept except
            ' for empty and the not-collected spellings.
            expFeld(exportIndex) = getExpWertNELeer(bEtr(363 + z))
        Next

        For z = 1 To 2
            exportIndex += 1
            ' Codes here start at 2; no text maps to 1.
            m = bEtr(369 + z)
            Select Case m
                Case "bei anderem Elternteil"
                    expFeld(exportIndex) = "2"
                Case "bei Großeltern"
                    expFeld(exportIndex) = "3"
                Case "in Pflegefamilie"
                    expFeld(exportIndex) = "4"
                Case "in öffentl.Erziehungseinrichtung"
                    expFeld(exportIndex) = "5"
                Case "im eigenen Haushalt"
                    expFeld(exportIndex) = "6"
                Case "sonstiges"
                    expFeld(exportIndex) = "7"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(371 + z)
            Select Case m
                Case "ohne Abschluss"
                    expFeld(exportIndex) = "1"
                Case "Sonderschulabschluss"
                    expFeld(exportIndex) = "2"
                Case "Hauptschulabschluss"
                    expFeld(exportIndex) = "3"
                Case "Mittlere Reife"
                    expFeld(exportIndex) = "4"
                Case "Fachhochschulreife oder höherwertiger Abschluss"
                    expFeld(exportIndex) = "5"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(373 + z)
            Select Case m
                Case "keine Ausbildung"
                    expFeld(exportIndex) = "1"
                Case "Ausbildung abgeschlossen"
                    expFeld(exportIndex) = "2"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        ' bEtr(376) and bEtr(377) use codes 1 to 10.
        For z = 1 To 2
            exportIndex += 1
            m = bEtr(375 + z)
            Select Case m
                Case "Vollzeit"
                    expFeld(exportIndex) = "1"
                Case "Teilzeit (regelmäßig)"
                    expFeld(exportIndex) = "2"
                Case "geringfügig beschäftigt"
                    expFeld(exportIndex) = "3"
                Case "Schüler(in)"
                    expFeld(exportIndex) = "4"
                Case "Student(in), Auszubildende(r)"
                    expFeld(exportIndex) = "5"
                Case "Bundeswehr, Zivildienst"
                    expFeld(exportIndex) = "6"
                Case "Rentner(in)"
                    expFeld(exportIndex) = "7"
                Case "erwerbslos/arbeitslos"
                    expFeld(exportIndex) = "8"
                Case "in Einrichtung (Krankenhaus, Gefängnis, Therapie o.ä.)"
                    expFeld(exportIndex) = "9"
                Case "Hausfrau/-mann"
                    expFeld(exportIndex) = "10"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            ' For bEtr(378) and bEtr(379), "nicht erwerbslos" becomes -77. m is already a String,
            ' so ToString passes it on unchanged.
            m = bEtr(377 + z)
            Select Case m
                Case "nicht erwerbslos"
                    expFeld(exportIndex) = "-77"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = m.ToString
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            ' bEtr(380) and bEtr(381) use codes 1 to 14.
            m = bEtr(379 + z)
            Select Case m
                Case "Einkommen aus Erwerbstätigkeit (Arbeitnehmer)"
                    expFeld(exportIndex) = "1"
                Case "Krankengeld"
                    expFeld(exportIndex) = "2"
                Case "Arbeitslosengeld (SGB III)"
                    expFeld(exportIndex) = "3"
                Case "Arbeitslosengeld II (SGB II)"
                    expFeld(exportIndex) = "4"
                Case "Ausbildungsvergütung/Umschulungsgeld/BAFÖG"
                    expFeld(exportIndex) = "5"
                Case "Grundsicherung (SGB XII)"
                    expFeld(exportIndex) = "6"
                Case "Rente"
                    expFeld(exportIndex) = "7"
                Case "Unterstützung durch Eltern/Verwandte"
                    expFeld(exportIndex) = "8"
                Case "Erziehungsgeld"
                    expFeld(exportIndex) = "9"
                Case "Unterstützung durch Partner(in)/Familieneinkommen (Hausfrau/-mann)"
                    expFeld(exportIndex) = "10"
                Case "Versorgung in einer Institution"
                    expFeld(exportIndex) = "11"
                Case "Einkommen aus selbstständiger Tätigkeit"
                    expFeld(exportIndex) = "12"
                Case "kein Einkommen/mittellos"
                    expFeld(exportIndex) = "13"
                Case "sonstiges"
                    expFeld(exportIndex) = "14"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 4
            exportIndex += 1
            ' bEtr(382) through bEtr(385) go through getExpJaNeinNE.
            expFeld(exportIndex) = getExpJaNeinNE(bEtr(381 + z))
        Next

        For z = 1 To 2
            exportIndex += 1
            ' For bEtr(386) and bEtr(387), the unclear-amount phrase becomes -77 and other
            ' non-empty values pass through.
            m = bEtr(385 + z)
            Select Case m
                Case "Schulden, Höhe der/dem Kl. unklar"
                    expFeld(exportIndex) = "-77"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = m
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(387 + z)
            Select Case m
                Case "Keine Schuldenregulierung notwendig"
                    expFeld(exportIndex) = "1"
                Case "Schuldenregulierung erforderlich"
                    expFeld(exportIndex) = "2"
                Case "Schuldenregulierung eingeleitet"
                    expFeld(exportIndex) = "3"
                Case "Schulden reguliert"
                    expFeld(exportIndex) = "4"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 36
            exportIndex += 1
            ' bEtr(390) through bEtr(425) are 36 values, each through getExpCB.
            expFeld(exportIndex) = getExpCB(bEtr(389 + z))
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(425 + z)
            Select Case m
                Case "keine Haft bisher"
                    expFeld(exportIndex) = "-77"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = m
            End Select
        Next

        ' bEtr(428) and bEtr(429) use a five-step scale whose upper labels are "erheblich" and
        ' "extrem", not the "hoch" and "sehr hoch" used for bEtr(484) to bEtr(487), so the two
        ' case lists are not interchangeable.
        For z = 1 To 2
            exportIndex += 1
            m = bEtr(427 + z)
            Select Case m
                Case "gar nicht"
                    expFeld(exportIndex) = "1"
                Case "wenig"
                    expFeld(exportIndex) = "2"
                Case "mittel"
                    expFeld(exportIndex) = "3"
                Case "erheblich"
                    expFeld(exportIndex) = "4"
                Case "extrem"
                    expFeld(exportIndex) = "5"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(429 + z)
            Select Case m
                Case "Behindert, aber nicht beantragt"
                    ' -66 appears only here, for the first listed text.
                    expFeld(exportIndex) = "-66"
                Case "keine Behinderung"
                    expFeld(exportIndex) = "-77"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = m
            End Select
        Next

        ' bEtr(432) through bEtr(435): "kein Test bisher" is code 3, not a negative code.
        For z = 1 To 4
            exportIndex += 1
            m = bEtr(431 + z)
            Select Case m
                Case "ja"
                    expFeld(exportIndex) = "1"
                Case "nein"
                    expFeld(exportIndex) = "2"
                Case "kein Test bisher"
                    expFeld(exportIndex) = "3"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            expFeld(exportIndex) = getExpJaNeinNE(bEtr(435 + z))
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(437 + z)
            Select Case m
                Case "normal/saniert"
                    expFeld(exportIndex) = "1"
                Case "behandlungsbedürftig"
                    expFeld(exportIndex) = "2"
                Case "ruinös"
                    expFeld(exportIndex) = "3"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            m = bEtr(439 + z)
            Select Case m
                Case "nie"
                    expFeld(exportIndex) = "1"
                Case "selten"
                    expFeld(exportIndex) = "2"
                Case "gelegentlich"
                    expFeld(exportIndex) = "3"
                Case "oft"
                    expFeld(exportIndex) = "4"
                Case "immer"
                    expFeld(exportIndex) = "5"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        ' bEtr(442) through bEtr(457) use the same scale as bEtr(428) and bEtr(429).
        For z = 1 To 16
            exportIndex += 1
            m = bEtr(441 + z)
            Select Case m
                Case "gar nicht"
                    expFeld(exportIndex) = "1"
                Case "wenig"
                    expFeld(exportIndex) = "2"
                Case "mittel"
                    expFeld(exportIndex) = "3"
                Case "erheblich"
                    expFeld(exportIndex) = "4"
                Case "extrem"
                    expFeld(exportIndex) = "5"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = "FEHLER"
            End Select
        Next

        For z = 1 To 2
            exportIndex += 1
            ' bEtr(458) and bEtr(459): "keine Suizidversuche" becomes -77, and counts pass
            ' through.
            m = bEtr(457 + z)
            Select Case m
                Case "keine Suizidversuche"
                    expFeld(exportIndex) = "-77"
                Case "nicht erhoben"
                    expFeld(exportIndex) = "-88"
                Case ""
                    expFeld(exportIndex) = "-99"
                Case Else
                    expFeld(exportIndex) = m
            End Select
        Next

        For z = 1 To 16
            exportIndex += 1
            ' bEtr(460) through bEtr(475) go through getExpCB.
            expFeld(exportIndex) = getExpCB(bEtr(459 + z))
        Next

        For z = 1 To 4
            exportIndex += 1
            ' For bEtr(488) through bEtr(491), the prefix test runs on the converted result, so
            ' only an empty source skips the "F" prefix; a stored 10 becomes F10.
            expFeld(exportIndex) = getExpWertNELeer(bEtr(487 + z))
            If expFeld(exportIndex) <> "-99" Then
                expFeld(exportIndex) = "F" & expFeld(exportIndex)
            End If
        Next

        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(492))
        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(493))
        For z = 1 To 4
            exportIndex += 1
            ' bEtr(494) through bEtr(497) follow the same rule with a "G" prefix.
            expFeld(exportIndex) = getExpWertNELeer(bEtr(493 + z))
            If expFeld(exportIndex) <> "-99" Then
                expFeld(exportIndex) = "G" & expFeld(exportIndex)
            End If
        Next
        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(498))
        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(499))
        For z = 1 To 4
            exportIndex += 1
            ' bEtr(500) through bEtr(503) are written through getExpWertNELeer without any prefix.
            expFeld(exportIndex) = getExpWertNELeer(bEtr(499 + z))
        Next
        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(504))
        exportIndex += 1
        expFeld(exportIndex) = getExpCB(bEtr(505))

        For z = 1 To 27
            exportIndex += 1
            ' bEtr(7) through bEtr(33), then bEtr(34) through bEtr(73), each through getExpCB.
            expFeld(exportIndex) = getExpCB(bEtr(6 + z))
        Next

        For z = 1 To 40
            exportIndex += 1
            expFeld(exportIndex) = getExpCB(bEtr(33 + z))
        Next

        exportIndex += 1
        ' bEtr(506) maps contact-count bands to codes 1 to 7.
        m = bEtr(506)
        Select Case m
            Case "Einmalkontakt"
                expFeld(exportIndex) = "1"
            Case "zwei bis fünf Kontakte"
                expFeld(exportIndex) = "2"
            Case "sechs bis zehn Kontakte"
                expFeld(exportIndex) = "3"
            Case "elf bis dreißig Kontakte"
                expFeld(exportIndex) = "4"
            Case "einunddreißig bis fünfzig Kontakte"
                expFeld(exportIndex) = "5"
            Case "einundfünfzig bis hundert Kontakte"
                expFeld(exportIndex) = "6"
            Case "über hundert Kontakte"
                expFeld(exportIndex) = "7"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select

        exportIndex += 1
        m = bEtr(4)
        ' For bEtr(4), "offen" in any letter case leaves the field empty, not -99. Other values
        ' get the same slash reformatting as bEtr(3), so an empty bEtr(4) becomes "//".
        If LCase(m) = "offen" Then
            expFeld(exportIndex) = ""
        Else
            expFeld(exportIndex) = Mid(m, 1, 2) & "/" & Mid(m, 4, 2) & "/" & Mid(m, 7, 4)
        End If

        exportIndex += 1
        ' bEtr(507) uses ending-type codes 1 to 8.
        m = bEtr(507)
        Select Case m
            Case "reguläre Beendigung"
                expFeld(exportIndex) = "1"
            Case "Beendigung durch Weitervermittlung in andere Einrichtung"
                expFeld(exportIndex) = "2"
            Case "Beendigung durch Einrichtung"
                expFeld(exportIndex) = "3"
            Case "formelle Beendigung durch Klientin/en"
                expFeld(exportIndex) = "4"
            Case "Beendigung durch Kontaktverlust über 2 Monate"
                expFeld(exportIndex) = "5"
            Case "Haft"
                expFeld(exportIndex) = "6"
            Case "Abschiebung/Haftverlegung/Haftentlassung"
                expFeld(exportIndex) = "7"
            Case "Tod"
                expFeld(exportIndex) = "8"
            Case "nicht erhoben"
                expFeld(exportIndex) = "-88"
            Case ""
                expFeld(exportIndex) = "-99"
            Case Else
                expFeld(exportIndex) = "FEHLER"
        End Select

        For z = 1 To 23
            exportIndex += 1
            ' bEtr(508) through bEtr(530) go through getExpCB.
            expFeld(exportIndex) = getExpCB(bEtr(507 + z))
        Next
        exportIndex += 1
        ' progName is written unconverted as the final field.
        expFeld(exportIndex) = progName

        ' Ergebnis: expTrennzeichen-separierter String

        For f = 1 To exportIndex
            ' Joins slots 1 through exportIndex, each followed by a tab, so a line with n fields
            ' contains n tabs with the last one at the end.
            ret = ret & expFeld(f) & expTrennzeichen
        Next
        Return ret

    End Function
    ''' <summary>
    ''' Accepts only "1" and empty: "1" stays "1", empty becomes -99, and anything else, including
    ''' "0", becomes FEHLER. An unanswered item must therefore be stored as empty, not as some false
    ''' marker.
    ''' </summary>
    Private Function getExpCB(ByVal wert As String) As String
        Dim ret As String = ""
        Select Case wert
            Case "1"
                ret = "1"
            Case ""
                ret = "-99"
            Case Else
                ret = "FEHLER"
        End Select
        Return ret
    End Function
    ''' <summary>
    ''' Maps ja to 1 and nein to 2, three not-collected spellings to -88, empty to -99, and
    ''' everything else to FEHLER. Matching is exact, so a spelling variant not listed here falls to
    ''' FEHLER.
    ''' </summary>
    Private Function getExpJaNeinNE(ByVal wert As String) As String
        Dim ret As String = ""
        Select Case wert
            Case "ja"
                ret = "1"
            Case "nein"
                ret = "2"
            Case "n. erh."
                ret = "-88"
            Case "n.erh."
                ret = "-88"
            Case "nicht erhoben"
                ret = "-88"
            Case ""
                ret = "-99"
            Case Else
                ret = "FEHLER"
        End Select
        Return ret
    End Function
    ''' <summary>
    ''' Passes the value through except for empty (-99) and the same three not-collected spellings
    ''' (-88). Unlike the other two helpers it never returns FEHLER.
    ''' </summary>
    Private Function getExpWertNELeer(ByVal wert As String) As String
        Dim ret As String = ""
        Select Case wert
            Case ""
                ret = "-99"
            Case "n. erh."
                ret = "-88"
            Case "n.erh."
                ret = "-88"
            Case "nicht erhoben"
                ret = "-88"
            Case Else
                ret = wert
        End Select
        Return ret
    End Function
End Module
