' Builds a yearly export for one facility number: a data file and a report file in a dated
' subfolder of the working directory. cmdOK_Click checks the inputs, builds the folder and file
' names and calls schreibeExport. That function reads the care records, keeps the cases active in
' the chosen year, finds each case's core record by its first field, and writes one export line
' per case plus a report with a header and a "RegNr-HivCode" list. The window only closes after
' moMain.isClosingGewollt is set, which both buttons do before returning to frmStart.
Imports System.IO
Imports System.String
Imports System.ComponentModel

Public Class frmExport
    ''' <summary>
    ''' Filled in initFrm. The arrays get resFeld.Length + 1 slots, so index 0 stays empty and
    ''' entries start at index 1.
    ''' </summary>
    Public resFeld() As String
    Public stadtTeilText() As String
    Public stadtTeilCode() As String

    Private exportVerz As String
    Private dateiE As String
    Private dateiR As String
    Private heute As Date

    Private Sub frmExport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initFrm()
    End Sub

    ''' <summary>
    ''' Cancels every close that was not announced through the flag. The flag is reset at once, so
    ''' the next unannounced close is blocked again.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.FormClosing

        If moMain.isClosingGewollt Then
            moMain.isClosingGewollt = False
        Else
            e.Cancel = True
        End If

    End Sub

    Private Sub initFrm()
        Me.Text = moMain.progName

        lblExpVerzeichnis.Text = moMain.workVerz

        lblExportLäuft.Visible = False
        heute = Date.Today
        'Exportjahr eintragen (2000 bis 5 Jahre in die Zukunft)
        For i As Integer = 2000 To heute.Year + 5
            comboExpJahr.Items.Add(i)
        Next

        'Einrichtungsnummern
        For i As Integer = 0 To 999
            ' Entries run from "000" to "999", so the facility number always has three digits.
            comboEinrichtungsnummer.Items.Add(getNullaufgefüllt(i, 3))
        Next

        resFeld = My.Resources.Stadtteil_to_ExpCode.Split(vbCr)
        ReDim stadtTeilText(resFeld.Length)
        ReDim stadtTeilCode(resFeld.Length)

        For counter = 1 To resFeld.Length
            Dim eintrag As String
            Dim pos As Integer

            eintrag = resFeld(counter - 1)
            pos = InStr(eintrag, ";")
            ' InStr is 1-based. For the entry "xAB;7", pos is 4, the text is Substring(1, 2) =
            ' "AB" and the code is Substring(4) = "7". The first character is always skipped, and
            ' an entry without ";" gives pos 0, which makes Substring throw.
            stadtTeilText(counter) = eintrag.Substring(1, pos - 2)
            stadtTeilCode(counter) = eintrag.Substring(pos)
        Next
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim resultStr As String

        ' Both fields are checked here because the folder name, the file names and the
        ' registration numbers are built from them.
        If (comboEinrichtungsnummer.Text = "") Or (comboExpJahr.Text = "") Then
            MsgBox("Einrichtungsnummer und Exportjahr sind Pflichtfelder und müssen ausgefüllt werden", MsgBoxStyle.Information, moMain.progName)
            Exit Sub
        End If
        Panel1.Enabled = False
        lblExportLäuft.Visible = True
        heute = Date.Today

        ' For year 2023 exported on 5 March 2024, the folder is "Export2023vom05032024\". The
        ' four-digit year needs no padding, so it is kept whole.
        exportVerz = moMain.workVerz & "Export" & comboExpJahr.Text & "vom" & getNullaufgefüllt(heute.Day, 2) & getNullaufgefüllt(heute.Month, 2) & getNullaufgefüllt(heute.Year, 2) & "\"
        dateiR = exportVerz & "R" & comboExpJahr.Text & comboEinrichtungsnummer.Text & ".txt"
        dateiE = exportVerz & "E" & comboExpJahr.Text & comboEinrichtungsnummer.Text & ".txt"

        ' Does nothing if the folder already exists. Files with the same name are then
        ' overwritten, because the writers open with append False.
        System.IO.Directory.CreateDirectory(exportVerz)

        ' The Integer count returned by schreibeExport is converted to String here.
        resultStr = schreibeExport(dateiR, dateiE, comboExpJahr.Text)
        lblExportLäuft.Visible = False
        MsgBox("Export erfolgreich erstellt" & Chr(13) & "(" & resultStr & " Datensätze)", MsgBoxStyle.Information, moMain.progName)


        frmStart.Show()

        ' Must be set before Close so that Form_Closing lets the close through.
        moMain.isClosingGewollt = True

        Me.Close()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Dim antwort As MsgBoxResult

        ' Any answer other than Yes keeps the form open.
        antwort = MsgBox("Ist es richtig, daß der Export nicht durchgeführt werden soll?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, moMain.progName)
        If antwort <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        frmStart.Show()

        moMain.isClosingGewollt = True

        Me.Close()
    End Sub

    Private Function schreibeExport(ByVal dateiR As String, ByVal dateiE As String, ByVal jahr As String) As String
        Dim datenSatz As String
        Dim hivCode As String
        Dim dsKern As String
        Dim sr As System.IO.StreamReader = Nothing
        Dim swExp As System.IO.StreamWriter = Nothing
        Dim swRep As System.IO.StreamWriter = Nothing
        Dim regNr As String
        Dim datumErst As String
        Dim datumBeend As String
        Dim kopfZeile As String
        Dim isGefunden As Boolean
        Dim zaehler As Integer
        Dim repKopfFeld() As String

        Try
        'Betreuungsdaten lesen
        sr = New StreamReader(moMain.betrDat, moMain.enc)
        dsKern = ""
        'Export-Datei anlegen
        swExp = New StreamWriter(dateiE, False, moMain.enc)
        swRep = New StreamWriter(dateiR, False, moMain.enc)
        isGefunden = False
        zaehler = 0
        ReDim repKopfFeld(9)
        swExp.WriteLine(getExpVarZeile())
        Do While sr.Peek <> -1 'über alle Betreuungs-Datensätze:
            datenSatz = sr.ReadLine
            datumErst = moMain.getDSPara(datenSatz, 3)
            datumBeend = moMain.getDSPara(datenSatz, 4)
            ' jahr is a string and is converted implicitly for the comparison. For 2023, a case
            ' from 2021 to 2022 is skipped, while a case from 2021 that is still "offen" is
            ' included.
            If Year(datumErst) <= jahr Then 'Erstkontakt der Fall ist im Exportjahr oder davor
                If (LCase(datumBeend) = "offen") OrElse (Year(datumBeend) >= jahr) Then
                    ' Fall wurde vor Ende des Exportjahres weitergeführt oder ist im Exportjahr beendet worden.
                    isGefunden = False
                    Dim sr2 As System.IO.StreamReader
                    ' The core file is reopened and read from the start for each selected case.
                    ' The scan stops at the first record whose field 1 matches.
                    sr2 = New StreamReader(moMain.kernDat, moMain.enc)
                    Do While (sr2.Peek() <> -1) AndAlso (Not isGefunden)
                        dsKern = sr2.ReadLine() 'hole Kerndaten des gerade behandelten Falles
                        If moMain.getDSPara(dsKern, 1) = moMain.getDSPara(datenSatz, 1) Then
                            'RegNr in Kerndaten gefunden:
                            isGefunden = True
                        End If
                    Loop
                    sr2.Close()
                    If Not isGefunden Then
                        ' If no core record is found, dsKern is emptied so that getHIVCode and
                        ' getExportDS get empty fields instead of the file's last line.
                        dsKern = ""
                    End If
                    hivCode = moMain.getHIVCode(moMain.getDSPara(dsKern, 3), moMain.getDSPara(dsKern, 2), moMain.getDSPara(dsKern, 33), moMain.getDSPara(dsKern, 34))
                    ' For facility "007", zaehler 0 and year "2023" this gives "007.0000/23".
                    ' After the increment, zaehler equals the number of cases written.
                    regNr = comboEinrichtungsnummer.Text & "." & getNullaufgefüllt(zaehler, 4) & "/" & Mid(comboExpJahr.Text, 3, 2)
                    zaehler = zaehler + 1
                    swExp.WriteLine(moExport.getExportDS(comboEinrichtungsnummer.Text, regNr, dsKern, datenSatz))
                    ' Indexes 1 to 9 hold the report header, so case lines start at index 10.
                    ' Index 0 is never used.
                    ReDim Preserve repKopfFeld(9 + zaehler)
                    repKopfFeld(zaehler + 9) = regNr & "-" & hivCode
                End If
            End If
        Loop

        ' Missing form fields are replaced by placeholder text, so every header line is always
        ' present.
        repKopfFeld(1) = "BADO " & jahr
        kopfZeile = "Einrichtung: "
        If tbBeratungsstelle.Text <> "" Then
            kopfZeile = kopfZeile & tbBeratungsstelle.Text & ", "
        Else
            kopfZeile = kopfZeile & "<Name nicht angegeben>, "
        End If
        If tbStraße.Text <> "" Then
            kopfZeile = kopfZeile & tbStraße.Text & ", "
        Else
            kopfZeile = kopfZeile & "<Straße nicht angegeben>, "
        End If
        If tbOrt.Text <> "" Then
            kopfZeile = kopfZeile & tbOrt.Text
        Else
            kopfZeile = kopfZeile & "<Ort nicht angegeben>"
        End If

        repKopfFeld(2) = kopfZeile


        kopfZeile = "erstellt von: "
        If tbBearbeiter.Text <> "" Then
            kopfZeile = kopfZeile & tbBearbeiter.Text & ", "
        Else
            kopfZeile = kopfZeile & "<Bearbeiter nicht angegeben>, "
        End If
        If tbTelefonnummer.Text <> "" Then
            kopfZeile = kopfZeile & tbTelefonnummer.Text
        Else
            kopfZeile = kopfZeile & "<Telefonnummer nicht angegeben>"
        End If

        repKopfFeld(3) = kopfZeile


        repKopfFeld(4) = "am: " & Date.Today
        repKopfFeld(5) = moMain.progName
        repKopfFeld(6) = "Anzahl Datensätze: " & zaehler
        repKopfFeld(7) = "Windows"
        repKopfFeld(8) = "RegNr.-HivCode"
        repKopfFeld(9) = ""

        ' Writes the header first and then the case lines in the order they were read.
        For i As Integer = 1 To (9 + zaehler)
            swRep.WriteLine(repKopfFeld(i))
        Next

        Return zaehler
        Finally
            ' The writers are closed even when an error occurs, which flushes what was written.
            ' The error itself still goes back to the caller.
            If swExp IsNot Nothing Then swExp.Close()
            If swRep IsNot Nothing Then swRep.Close()
            If sr IsNot Nothing Then sr.Close()
        End Try
    End Function

    ''' <summary>
    ''' Adds stellen - Len(wert) leading zeros, so (7, 3) gives "007". If wert is already as long or
    ''' longer, the loop does not run and wert is returned unchanged.
    ''' </summary>
    Private Function getNullaufgefüllt(ByVal wert As String, ByVal stellen As Integer) As String
        Dim erg As String = ""
        For counter = 1 To stellen - Len(wert)
            erg = "0" & erg
        Next
        erg = erg & wert
        Return erg
    End Function

    Private Function getExpVarZeile() As String
        Dim ergString As String = ""
        Dim tempStr As String = ""
        Dim tempChar As String = ""

        Dim varFeld() As String
        Dim FeldEinträge As String

        FeldEinträge = My.Resources.ExportVariablen

        ' Joins the resource lines with tabs, then removes every CR and LF. For example "A\r\nB"
        ' becomes "A\r\tB" and then "A\tB", which is the single column-header line written first
        ' to the export file.
        varFeld = FeldEinträge.Split(vbLf)
        For i As Integer = 0 To varFeld.Length - 2
            tempStr = tempStr & varFeld(i) & vbTab
        Next i
        tempStr = tempStr & varFeld(varFeld.Length - 1)

        For i As Integer = 1 To tempStr.Length
            tempChar = Mid(tempStr, i, 1)
            If (Asc(tempChar) <> 10) And (Asc(tempChar) <> 13) Then
                ergString = ergString & tempChar
            End If
        Next i
        Return ergString
    End Function

End Class
