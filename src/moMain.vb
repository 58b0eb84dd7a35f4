''' <summary>
''' Shared state of the program and the two data files. kernDat holds one line per client (kErn
''' 1 to 45), betrDat one line per care period (bEtr 1 to 531); the fields of a line are separated
''' by Trennzeichen, field 1 is the client ID and, in betrDat, field 2 the care period ID.
''' </summary>
Module moMain

    Public progName As String = "proBADO2"
    ''' <summary>
    ''' Tells frmStart.sTeuerung what to do next; sTeuerung resets it to "".
    ''' </summary>
    Public feedBack As String = ""
    Public isClosingGewollt As Boolean = False
    Public isAusFrmBetr As Boolean = False
    Public aktKernID As String = ""
    Public aktBetrID As String = ""

    ' Index 0 stays unused in both records.
    Public kErn(45) As String
    Public bEtr(531) As String

    Public Const Trennzeichen As Char = "|"c
    Public enc As System.Text.Encoding = New System.Text.UTF8Encoding(False)

    ' The data files lie in the program's own folder.
    Public workVerz As String = Application.StartupPath & "\"
    Public kernDat As String = workVerz & "kernDat.txt"
    Public betrDat As String = workVerz & "betreuungenDat.txt"
    Public kernDatBak As String = workVerz & "kernDat_bak.txt"
    Public betrDatBak As String = workVerz & "betreuungenDat_bak.txt"

    ''' <summary>
    ''' Field n of a data line, counted from 1; "" past the last field.
    ''' </summary>
    Public Function getDSPara(ByVal zeile As String, ByVal n As Integer) As String
        Dim felder() As String = zeile.Split(Trennzeichen)
        If n < 1 Or n > felder.Length Then Return ""
        Return felder(n - 1)
    End Function

    Public Sub leseKernDatDS(ByVal kernID As String)
        leseFelder(findeZeile(kernDat, kernID, ""), kErn)
    End Sub

    Public Sub leseBetrDatDS(ByVal kernID As String, ByVal betrID As String)
        leseFelder(findeZeile(betrDat, kernID, betrID), bEtr)
    End Sub

    ''' <summary>
    ''' Fills ziel(1) onwards with the fields of zeile, "" past its end; Nothing (no such line) empties ziel.
    ''' The line is split once, not once per field as getDSPara would.
    ''' </summary>
    Private Sub leseFelder(ByVal zeile As String, ByVal ziel() As String)
        If zeile Is Nothing Then zeile = ""
        Dim felder() As String = zeile.Split(Trennzeichen)
        For i As Integer = 1 To ziel.Length - 1
            If i <= felder.Length Then ziel(i) = felder(i - 1) Else ziel(i) = ""
        Next
    End Sub

    Public Sub schreibeKernDat(ByVal kernID As String)
        ersetzeZeile(kernDat, kernID, "", String.Join(Trennzeichen, kErn, 1, 45))
    End Sub

    Public Sub schreibeBetrDat(ByVal kernID As String, ByVal betrID As String)
        ersetzeZeile(betrDat, kernID, betrID, String.Join(Trennzeichen, bEtr, 1, 531))
    End Sub

    Public Sub entferneKernDatDS(ByVal kernID As String)
        ersetzeZeile(kernDat, kernID, "", Nothing)
    End Sub

    Public Sub entferneBetrDatDS(ByVal kernID As String, ByVal betrID As String)
        ersetzeZeile(betrDat, kernID, betrID, Nothing)
    End Sub

    Public Function getMaxKernID() As Integer
        Dim maxID As Integer = 0
        For Each zeile As String In System.IO.File.ReadAllLines(kernDat, enc)
            If Val(getDSPara(zeile, 1)) > maxID Then maxID = Val(getDSPara(zeile, 1))
        Next
        Return maxID
    End Function

    ''' <summary>
    ''' Care period IDs are counted per client.
    ''' </summary>
    Public Function getMaxBetrID(ByVal kernID As String) As Integer
        Dim maxID As Integer = 0
        For Each zeile As String In System.IO.File.ReadAllLines(betrDat, enc)
            If getDSPara(zeile, 1) = kernID And Val(getDSPara(zeile, 2)) > maxID Then maxID = Val(getDSPara(zeile, 2))
        Next
        Return maxID
    End Function

    Public Function formatiereID(ByVal n As Integer) As String
        Return Format(n, "00000")
    End Function

    ''' <summary>
    ''' "ja" when one of the client's care periods has the end "offen", else "".
    ''' </summary>
    Public Function getKlientHatOffeneBetreuung(ByVal kernID As String) As String
        For Each zeile As String In System.IO.File.ReadAllLines(betrDat, enc)
            If getDSPara(zeile, 1) = kernID And LCase(getDSPara(zeile, 4)) = "offen" Then Return "ja"
        Next
        Return ""
    End Function

    Public Function getCB(ByVal cb As CheckBox) As String
        If cb.Checked Then Return "1"
        Return ""
    End Function

    Public Sub setCB(ByVal cb As CheckBox, ByVal wert As String)
        cb.Checked = (wert = "1")
    End Sub

    ''' <summary>
    ''' True when text is a whole number from min to max. A max of 0 sets no upper bound, so
    ''' (text, 0, 0) tells the callers whether a rejected entry was a number at all.
    ''' </summary>
    Public Function isGanzzahlZwischen(ByVal text As String, ByVal min As Long, ByVal max As Long) As Boolean
        Dim zahl As Long
        If Not Long.TryParse(text, Globalization.NumberStyles.AllowLeadingSign, Nothing, zahl) Then Return False
        Return zahl >= min And (max = 0 Or zahl <= max)
    End Function

    Public Function isTextOhneTrennzeichen(ByVal text As String) As Boolean
        Return InStr(text, vbTab) = 0 And InStr(text, Trennzeichen) = 0
    End Function

    ''' <summary>
    ''' The anonymous case code of the HIV report: third letter and letter count of the first name,
    ''' the same of the last name, then sex and birth year coded as moExport.getExportDS codes them.
    ''' </summary>
    Public Function getHIVCode(ByVal nachname As String, ByVal vorname As String, ByVal geschlecht As String, ByVal geburtsdatum As String) As String
        Dim code As String = getHIVNamensteil(vorname) & getHIVNamensteil(nachname)
        Select Case geschlecht
            Case "männlich"
                code &= "1"
            Case "weiblich"
                code &= "2"
            Case "nicht erhoben"
                code &= "-88"
            Case ""
                code &= "-99"
            Case Else
                code &= "FEHLER"
        End Select
        If geburtsdatum = "unbekannt" Then
            Return code & "-88"
        ElseIf geburtsdatum = "" Then
            Return code & "-99"
        End If
        Return code & Mid(geburtsdatum, 7, 4)
    End Function

    ''' <summary>
    ''' Only the first part of a double name counts; umlauts are written out (Ä = AE) and so count as
    ''' two letters; a count above 9 is written 0.
    ''' </summary>
    Private Function getHIVNamensteil(ByVal name As String) As String
        Dim teil As String = UCase(Trim(name)).Split("-"c, " "c)(0)
        teil = teil.Replace("Ä", "AE").Replace("Ö", "OE").Replace("Ü", "UE").Replace("ß", "SS")
        Dim anzahl As Integer = teil.Length
        If anzahl > 9 Then anzahl = 0
        Return Mid(teil, 3, 1) & anzahl
    End Function

    ''' <summary>
    ''' The line of kernID (and betrID, where it is not "") or Nothing.
    ''' </summary>
    Private Function findeZeile(ByVal datei As String, ByVal kernID As String, ByVal betrID As String) As String
        For Each zeile As String In System.IO.File.ReadAllLines(datei, enc)
            If istZeile(zeile, kernID, betrID) Then Return zeile
        Next
        Return Nothing
    End Function

    Private Function istZeile(ByVal zeile As String, ByVal kernID As String, ByVal betrID As String) As Boolean
        Return getDSPara(zeile, 1) = kernID And (betrID = "" Or getDSPara(zeile, 2) = betrID)
    End Function

    ''' <summary>
    ''' Replaces the record's line by neueZeile, adds it at the end when there is none, or removes
    ''' it when neueZeile is Nothing. All other lines stay as they were.
    ''' </summary>
    Private Sub ersetzeZeile(ByVal datei As String, ByVal kernID As String, ByVal betrID As String, ByVal neueZeile As String)
        Dim zeilen As New List(Of String)
        Dim isGefunden As Boolean = False
        For Each zeile As String In System.IO.File.ReadAllLines(datei, enc)
            If istZeile(zeile, kernID, betrID) Then
                isGefunden = True
                If neueZeile IsNot Nothing Then zeilen.Add(neueZeile)
            Else
                zeilen.Add(zeile)
            End If
        Next
        If Not isGefunden And neueZeile IsNot Nothing Then zeilen.Add(neueZeile)
        System.IO.File.WriteAllLines(datei, zeilen, enc)
    End Sub

End Module
