' Main window of the client and care-record manager: it lists every client line of kernDat and,
' for the current client, the matching lines of betrDat, and keeps the shared IDs aktKernID and
' aktBetrID in step with the selection. Every state change passes through sTeuerung, which reads
' the shared feedBack string, does the matching file writes and list rebuilds, then clears
' feedBack. The cases named after frmKern and frmBetr are not set in this file, so their values
' must come from elsewhere. Edit buttons load a record into the shared arrays, open another form,
' set isClosingGewollt and close this one so Form_Closing lets it go without asking. Backups made
' on the first pass let the restore button roll the files back.
Option Strict On

Public Class frmStart

    ''' <summary>
    ''' Dispatches on feedBack; a value no case matches does nothing. The list builders must run
    ''' kern before betr, because schreibeLVWKern sets aktKernID and schreibeLVWBetr is then called
    ''' with it.
    ''' </summary>
    Public Sub sTeuerung()

        Select Case feedBack
            Case "anfang" 'Ablauf für den ersten Ausführungsdurchlauf
                ' gibt es eine Klientendatei? Wenn nein, eine Datei anlegen, die aber noch leer ist 
                If Not My.Computer.FileSystem.FileExists(kernDat) Then
                    ' Creating an empty file here means the StreamReaders in the list builders and
                    ' the CopyFile calls below find a file to open.
                    Dim objWriter As New System.IO.StreamWriter(kernDat, False, enc)
                    objWriter.Close()
                End If
                ' gibt es eine Betreuungsdatei? Wenn nein, eine Datei anlegen, die aber noch leer ist 
                If Not My.Computer.FileSystem.FileExists(betrDat) Then
                    Dim objWriter As New System.IO.StreamWriter(betrDat, False, enc)
                    objWriter.Close()
                End If
                ' _bak Files mit dem Zustand zu Sitzungsbeginn anlegen
                My.Computer.FileSystem.CopyFile(kernDat, kernDatBak, True)
                ' Both copies overwrite earlier backups, so cmdWiederherstellen always returns to
                ' the state at this point.
                My.Computer.FileSystem.CopyFile(betrDat, betrDatBak, True)
                ' Passing "" means no row matches unless a client ID is empty, so the first client
                ' becomes current, or aktKernID becomes "" when the file is empty.
                schreibeLVWKern("")
                schreibeLVWBetr(aktKernID, "")
                lblAktKernID.Text = aktKernID
                lblAktBetrID.Text = aktBetrID
            ' The deleted client no longer exists, so selection restarts at the first client.
            Case "frmStart.KernEntfernen"
                schreibeLVWKern("")
                schreibeLVWBetr(aktKernID, "")
            Case "frmStart.BetrEntfernen"
                ' After deleting a care record the same client stays current and the care
                ' selection falls back to the first remaining row.
                schreibeLVWKern(aktKernID)
                schreibeLVWBetr(aktKernID, "")
            Case "frmStart.lvwKern_click"
                ' lvwKern_click calls this only when an item is selected, so index 0 exists; Text
                ' is column 0, the client ID.
                aktKernID = lvwKern.SelectedItems(0).Text
                schreibeLVWBetr(aktKernID, "")
                lblAktKernID.Text = aktKernID
                lblAktBetrID.Text = aktBetrID
            Case "frmStart.lvwBetr_click"
                ' SubItems(1) is the care ID column; column 0 repeats the client ID (see
                ' schreibeLVWBetr).
                aktBetrID = lvwBetr.SelectedItems(0).SubItems(1).Text
                lblAktKernID.Text = aktKernID
                lblAktBetrID.Text = aktBetrID
            Case "frmKern.OK"
                ' The record is written before the lists are rebuilt, so the saved or new client
                ' appears and is reselected by its ID.
                schreibeKernDat(aktKernID)
                schreibeLVWKern(aktKernID)
                schreibeLVWBetr(aktKernID, "")
                lblAktKernID.Text = aktKernID
                lblAktBetrID.Text = aktBetrID
            Case "frmKern.Exit"
                schreibeLVWKern(aktKernID)
                schreibeLVWBetr(aktKernID, "")
                lblAktKernID.Text = aktKernID
                lblAktBetrID.Text = aktBetrID
                MsgBox("Nichts wurde verändert")
            Case "frmBetr.OK"
                ' Saving first lets schreibeLVWBetr find and reselect aktBetrID in the rebuilt
                ' list.
                schreibeBetrDat(aktKernID, aktBetrID)
                schreibeLVWKern(aktKernID)
                schreibeLVWBetr(aktKernID, aktBetrID)
                lblAktKernID.Text = aktKernID
                lblAktBetrID.Text = aktBetrID
            Case "frmBetr.Exit"
                schreibeLVWKern(aktKernID)
                schreibeLVWBetr(aktKernID, aktBetrID)
                lblAktKernID.Text = aktKernID
                lblAktBetrID.Text = aktBetrID
                MsgBox("Nichts wurde verändert")
        End Select
        ' Cleared so the next caller must set its own value; frmStart_load runs the "anfang" path
        ' only while feedBack is empty.
        feedBack = ""
    End Sub

    ''' <summary>
    ''' Rereads kernDat line by line, fills lvwKern and the client combo box, then selects the row
    ''' whose ID equals kernID. If there is no such row it selects the first row, and if the file is
    ''' empty it clears aktKernID. Setting Selected can raise SelectedIndexChanged, which re-enters
    ''' sTeuerung through lvwKern_click.
    ''' </summary>
    Private Sub schreibeLVWKern(ByVal kernID As String)
        Dim zeiL As String
        Dim klientID As String
        Dim anzahL As Integer
        Dim zeiER As Integer
        Dim kernDatString As New System.IO.StreamReader(kernDat, enc)
        Dim lvw As ListView = lvwKern
        Dim gesuchteKernID As Boolean
        lvw.Items.Clear()
        comboKlientenAuswählen.Items.Clear()
        Do While kernDatString.Peek() <> -1
            zeiL = kernDatString.ReadLine()
            klientID = getDSPara(zeiL, 1)
            ' Columns: field 1 as the ID, the open-care value from getKlientHatOffeneBetreuung,
            ' then field 3 and field 2 of the line.
            lvw.Items.Add(New ListViewItem(New String() {klientID, getKlientHatOffeneBetreuung(klientID), getDSPara(zeiL, 3), getDSPara(zeiL, 2)}))

            ' cmdKlientenAuswählen relies on this "field3, field2 (id:ID)" format and reads the ID
            ' as the five characters before the closing bracket.
            comboKlientenAuswählen.Items.Add(getDSPara(zeiL, 3) & ", " & getDSPara(zeiL, 2) & " (id:" & getDSPara(zeiL, 1) & ")")
        Loop
        kernDatString.Close()
        gesuchteKernID = False
        anzahL = lvw.Items.Count
        ' After Exit For, zeiER still holds the matching index; with no match the loop runs out
        ' and the flag stays False.
        For zeiER = 0 To anzahL - 1
            If lvw.Items(zeiER).Text = kernID Then
                gesuchteKernID = True
                Exit For
            End If
        Next zeiER

        If gesuchteKernID Then 'wenn gesuchtes DS schon gefunden wurde..
            lvw.Items(zeiER).Selected = True
            aktKernID = kernID
        Else '...wenn das Suchobjekt nicht gefunden wurde, dann ...
            ' With an empty file there is nothing to select, so aktKernID becomes "" and the
            ' buttons that check for it refuse to act.
            If anzahL > 0 Then
                lvw.Items(0).Selected = True
                aktKernID = lvw.SelectedItems(0).Text
            Else
                aktKernID = ""
            End If
        End If
        lvw = Nothing

    End Sub

    ''' <summary>
    ''' Lists only the betrDat lines whose field 1 equals kernID, as client ID, care ID, and fields
    ''' 3 and 4. It then selects the row whose care ID equals betrID, or else the first row, and
    ''' sets aktBetrID in the same way schreibeLVWKern sets aktKernID.
    ''' </summary>
    Private Sub schreibeLVWBetr(ByVal kernID As String, ByVal betrID As String)
        Dim zeiL As String
        Dim anzahL, zeiER As Integer
        Dim betrDatString As New System.IO.StreamReader(betrDat, enc)
        Dim istObjektVorhanden As Boolean = False
        Dim lvw As ListView = lvwBetr
        lvw.Items.Clear()
        Do While betrDatString.Peek <> -1
            zeiL = betrDatString.ReadLine()
            If getDSPara(zeiL, 1) = kernID Then
                lvw.Items.Add(New ListViewItem(New String() {getDSPara(zeiL, 1), getDSPara(zeiL, 2), getDSPara(zeiL, 3), getDSPara(zeiL, 4)})) '(kernID, betrID, betrBeg, betrEnd)
            End If
        Loop
        betrDatString.Close()
        istObjektVorhanden = False
        anzahL = lvw.Items.Count
        For zeiER = 0 To anzahL - 1
            ' Matches on the care ID column, not on column 0, which holds the same client ID for
            ' every row.
            If lvw.Items(zeiER).SubItems(1).Text = betrID Then
                istObjektVorhanden = True
                Exit For
            End If
        Next zeiER
        If istObjektVorhanden Then 'wenn Suchobjekt schon gefunden wurde..
            lvw.Items(zeiER).Selected = True
            aktBetrID = betrID
        Else '...wenn das Suchobjekt nicht gefunden wurde, dann ...
            If anzahL > 0 Then
                lvw.Items(0).Selected = True
                aktBetrID = lvw.SelectedItems(0).SubItems(1).Text
            Else
                aktBetrID = ""
            End If
        End If
        lvw = Nothing
    End Sub

    Private Sub frmStart_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Refresh()
    End Sub

    Private Sub frmStart_load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim zeiChen As String
        Dim v As String
        Dim versionNrRaw As String
        Dim zeiL, dots As Integer
        '####Auslesen und Setzen des Programmtitels und der Version
        versionNrRaw = ""
        dots = 0
        v = My.Application.Info.Version.ToString
        For zeiL = 1 To Len(v)
            zeiChen = Mid(v, zeiL, 1)
            If zeiChen = "." Then
                dots = dots + 1
                If dots = 2 Then
                    Exit For
                End If
            End If
            versionNrRaw = versionNrRaw & zeiChen
        Next
        progName = "proBADO2 v" & versionNrRaw
        '####Titel setzen
        Me.Text = progName
        ' When another form has set feedBack before this form is shown again, that value is kept
        ' and sTeuerung runs its case instead of the start-up path.
        If feedBack = "" Then ' nur beim ersten Durchgang!
            feedBack = "anfang"
        End If

        sTeuerung()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Buttons that close this form on purpose set isClosingGewollt first and pass straight
    ''' through. Any other close is cancelled and the user is asked; OK ends the whole application
    ''' with End, and Cancel leaves the form open.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        Dim antworT As MsgBoxResult
        If isClosingGewollt = True Then
            ' Abfrage schon durch
            ' Reset, so the next form's close box is blocked again until a button sets the flag.
            isClosingGewollt = False
        Else
            e.Cancel = True ' Abfrage noch nicht durch, daher hier abbrechen.
            antworT = MsgBox("Programm beenden ?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information)
            If antworT = MsgBoxResult.Ok Then
                End
            Else
                Exit Sub
            End If
        End If
    End Sub


    ''' <summary>
    ''' Each click flips between ascending and descending and installs a new ListViewComparer built
    ''' from the clicked column and the new order.
    ''' </summary>
    Private Sub lvwKern_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvwKern.ColumnClick
        Dim ihr As Integer
        With lvwKern
            ihr = e.Column
            Select Case .Sorting
                Case Windows.Forms.SortOrder.Ascending
                    .Sorting = Windows.Forms.SortOrder.Descending
                Case Else
                    .Sorting = Windows.Forms.SortOrder.Ascending
            End Select
            .ListViewItemSorter = New ListViewComparer(ihr, .Sorting)
        End With
    End Sub
    ''' <summary>
    ''' Same toggle as for lvwKern, applied to the care list.
    ''' </summary>
    Private Sub lvwBetr_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvwBetr.ColumnClick
        Dim ihr As Integer
        With lvwBetr
            ihr = e.Column
            Select Case .Sorting
                Case Windows.Forms.SortOrder.Ascending
                    .Sorting = Windows.Forms.SortOrder.Descending
                Case Else
                    .Sorting = Windows.Forms.SortOrder.Ascending
            End Select
            .ListViewItemSorter = New ListViewComparer(ihr, .Sorting)
        End With
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Dim antworT As MsgBoxResult
        antworT = MsgBox("Soll das Programm beendet werden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, progName)
        If antworT = MsgBoxResult.Yes Then
            ' Setting the flag lets Form_Closing accept this close without a second question.
            isClosingGewollt = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Copies the session-start backups over the live files. The lists are then rebuilt with the
    ''' current IDs, which stay selected if they still exist in the restored data and otherwise fall
    ''' back to the first rows.
    ''' </summary>
    Private Sub cmdWiederherstellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWiederherstellen.Click
        Dim dateiWiederHerstellungAntwort As MsgBoxResult
        dateiWiederHerstellungAntwort = MsgBox("Soll die Datenbank auf den Zustand des Sitzungsbeginns wiederhergestellt werden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, progName)
        If dateiWiederHerstellungAntwort = MsgBoxResult.Yes Then
            Try
                My.Computer.FileSystem.CopyFile(kernDatBak, kernDat, True)
                My.Computer.FileSystem.CopyFile(betrDatBak, betrDat, True)
            Catch ex As Exception
            End Try
            ' The lists show what the restored files hold.
            schreibeLVWKern(aktKernID)
            schreibeLVWBetr(aktKernID, aktBetrID)
            MsgBox("Die Datenbank ist auf den Zustand zu Sitzungsbeginn zurückgestellt", MsgBoxStyle.Information, progName)
        Else
            MsgBox("Nichts wurde verändert", MsgBoxStyle.Information, progName)
        End If
    End Sub
    ''' <summary>
    ''' SelectedIndexChanged also fires when a selection is removed, with nothing selected, and that
    ''' case must not reach sTeuerung.
    ''' </summary>
    Private Sub lvwKern_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwKern.SelectedIndexChanged
        If lvwKern.SelectedIndices.Count <> 0 Then
            feedBack = "frmStart.lvwKern_click"
            sTeuerung()
        End If
    End Sub
    Private Sub lvwBetr_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwBetr.SelectedIndexChanged
        If lvwBetr.SelectedIndices.Count <> 0 Then
            feedBack = "frmStart.lvwBetr_click"
            sTeuerung()
        End If
    End Sub

    ''' <summary>
    ''' Pulls the ID out of the combo text. For "B, A (id:00042)", with length 15, Mid starts at
    ''' position 10 and takes "00042". Texts shorter than 6 are ignored so the start position stays
    ''' at least 1.
    ''' </summary>
    Private Sub cmdKlientenAuswählen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKlientenAuswählen.Click
        Dim gesuchtesKlientenObjekt As String
        Dim zeiER As Integer
        gesuchtesKlientenObjekt = comboKlientenAuswählen.Text
        If Len(gesuchtesKlientenObjekt) < 6 Then
            Exit Sub
        End If
        gesuchtesKlientenObjekt = Mid(gesuchtesKlientenObjekt, Len(gesuchtesKlientenObjekt) - 5, 5)
        For zeiER = 0 To lvwKern.Items.Count - 1
            If lvwKern.Items(zeiER).Text = gesuchtesKlientenObjekt Then
                Exit For
            End If
        Next
        ' With no match the For loop leaves zeiER equal to Count. Selecting a row raises
        ' SelectedIndexChanged, and lvwKern_click then updates aktKernID and the care list.
        If zeiER < lvwKern.Items.Count Then
            lvwKern.Items(zeiER).Selected = True
        End If
    End Sub
    Private Sub cmdKernNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKernNeu.Click
        Dim zeiER As Integer

        ' The new ID is one above the highest existing client ID, formatted by formatiereID.
        aktKernID = formatiereID(getMaxKernID() + 1)
        'kErn leeren
        For zeiER = 1 To 45
            kErn(zeiER) = ""
        Next
        frmKern.Show()
        ' Set just before Close so Form_Closing does not ask about ending the program.
        isClosingGewollt = True
        Me.Close()

    End Sub


    Private Sub cmdKernBearbeiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKernBearbeiten.Click
        If aktKernID = "" Then
            MsgBox("Bitte zuerst einen Klienten auswählen, der bearbeitet werden soll")
            Exit Sub
        End If
        ' Fills the shared client record for aktKernID so frmKern opens with the stored values.
        leseKernDatDS(aktKernID)
        frmKern.Show()
        isClosingGewollt = True
        Me.Close()
    End Sub

    Private Sub cmdKernEntfernen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKernEntfernen.Click
        Dim antworT As MsgBoxResult
        Dim betrAnzahl, zeiER As Integer
        Dim entfernungsKernID As String
        Try 'wenn selektierter Index ungültig (wie z.B. bei Ausgangskonstellation), dann ex
            ' SelectedItems(0) throws when no client is selected, and the Catch turns that into a
            ' message.
            entfernungsKernID = lvwKern.SelectedItems(0).Text
        Catch ex As Exception
            MsgBox("Es wurde kein Klient ausgewählt, der entfernt werden könnte")
            Exit Sub
        End Try
        ' lvwBetr holds the care records of the client whose list was built last; these are the
        ' records counted and deleted below.
        betrAnzahl = lvwBetr.Items.Count
        If betrAnzahl = 0 Then
            antworT = MsgBox("Soll der Klient mit ID " & entfernungsKernID & " wirklich entfernt werden?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, progName)
        Else
            antworT = MsgBox("Soll der Klient mit ID " & entfernungsKernID & " wirklich entfernt werden?" & Chr(13) & "(Es werden " & CStr(betrAnzahl) & " Betreuungen gelöscht)", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, progName)
        End If
        If antworT = MsgBoxResult.Ok Then
            'Arry auslesen
            Dim arry(betrAnzahl) As String 'Index 0 wird nicht belegt
            ' The care IDs are copied out of the list before any deletion, so the loop below works
            ' on a fixed set of IDs.
            For zeiER = 1 To betrAnzahl
                arry(zeiER) = lvwBetr.Items(zeiER - 1).SubItems(1).Text
            Next zeiER
            'Arry verwenden
            For zeiER = 1 To betrAnzahl
                entferneBetrDatDS(entfernungsKernID, arry(zeiER))
            Next zeiER
            ' The care records are removed first and the client line last.
            entferneKernDatDS(entfernungsKernID)
            feedBack = "frmStart.KernEntfernen"
            sTeuerung()
        Else
            MsgBox("Nichts wurde verändert", MsgBoxStyle.Information, progName)
        End If
    End Sub

    Private Sub cmdBetrNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBetrNeu.Click
        Dim zeiER As Integer
        If aktKernID = "" Then
            MsgBox("Bitte vorher einen Klienten auswählen", MsgBoxStyle.Exclamation, progName)
        Else
            ' frmBetr shows the client's name from kErn, so the client is loaded as for editing.
            leseKernDatDS(aktKernID)
            'neue (lokale) ID erstellen
            aktBetrID = formatiereID(getMaxBetrID(aktKernID) + 1)
            'bEtr leeren
            bEtr(1) = aktKernID
            bEtr(2) = aktBetrID
            ' Slots 1 and 2 hold the client and care IDs; every other slot up to 531 is emptied so
            ' no values from an earlier record remain.
            For zeiER = 3 To 531
                bEtr(zeiER) = ""
            Next
            isAusFrmBetr = False
            ' ShowDialog is modal, so this form stays open, unlike the edit paths that close it.
            frmBetreuungszeitraum.ShowDialog()
        End If
    End Sub
    Private Sub cmdBetrBearbeiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBetrBearbeiten.Click
        Dim gesuchteBetrID As String
        Try
            ' SelectedItems(0) throws when nothing is selected; the Index lookup then reads the
            ' care ID from column 1 of that row.
            gesuchteBetrID = lvwBetr.Items(lvwBetr.SelectedItems(0).Index).SubItems(1).Text
        Catch ex As Exception
            MsgBox("Bitte zunächst eine Betreuung auswählen", MsgBoxStyle.Exclamation, progName)
            Exit Sub
        End Try
        aktBetrID = gesuchteBetrID
        'Laden muss immer Kern vor Betr kommen
        leseKernDatDS(aktKernID)
        leseBetrDatDS(aktKernID, aktBetrID)
        frmBetr.Show()
        ' The flag lets this form close silently while frmBetr takes over.
        isClosingGewollt = True
        Me.Close()

    End Sub

    Private Sub cmdBetrEntfernen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBetrEntfernen.Click
        Dim antworT As MsgBoxResult
        Dim entfernungsBetrID As String
        Try ' je nach Wert ein ex oder eben nicht
            entfernungsBetrID = lvwBetr.SelectedItems(0).SubItems(1).Text 'durch selectedItems(0)... wird übergeben, was angekl. wurde, .subitems(1) ist spalte der id... text ist der wert entsp id
        Catch ex As Exception
            MsgBox("Bitte zunächst eine Betreuung auswählen", MsgBoxStyle.Exclamation, progName)
            Exit Sub
        End Try
        antworT = MsgBox("Soll die Betreuung mit ID " & entfernungsBetrID & " des Klienten mit ID " & aktKernID & " wirklich entfernt werden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, progName)
        If antworT = MsgBoxResult.Yes Then
            ' The client stays current; only the care record is removed before the lists are
            ' rebuilt.
            entferneBetrDatDS(aktKernID, entfernungsBetrID)
            feedBack = "frmStart.BetrEntfernen" 'feedBack für sTeuerung
            sTeuerung()
        Else
            MsgBox("Nichts wurde verändert", MsgBoxStyle.Information, progName)
        End If
    End Sub

    Private Sub lvwKern_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwKern.DoubleClick
        ' A double click reuses the edit button, including its check that a client is current.
        cmdKernBearbeiten_Click(sender, e)
    End Sub
    Private Sub lvwBetr_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwBetr.DoubleClick
        cmdBetrBearbeiten_Click(sender, e)
    End Sub

    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        frmExport.Show()
        ' Hide leaves this form loaded and raises no FormClosing, so no exit question appears.
        Me.Hide()
    End Sub
    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        cmdExit_Click(sender, e)
    End Sub
    Private Sub InfoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem1.Click
        ' As with export, this form is hidden instead of closed.
        frmInfo.Show()
        Me.Hide()
    End Sub
End Class
