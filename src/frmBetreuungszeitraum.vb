Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel
Imports System.IO

Public Class frmBetreuungszeitraum
    Dim aktBetrBeg As String
    Dim aktBetrEnd As String
    Private Sub frmBetreuungszeitraum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = moMain.progName

        cmdOffen.Visible = False
        lblOffen.Visible = False
        cmdOffenEintragen.Visible = True
        cmdBetrEndVerdeck.Visible = True
        dtpBetrBeg.Enabled = True

        If moMain.isAusFrmBetr Then
            dtpBetrBeg.Value = frmBetr.lblBetrBeg.Text
            If LCase(frmBetr.lblBetrEnd.Text) = "offen" Then
                ' This is called directly only to switch the panel to the open-end state, and the
                ' arguments are not used.
                cmdOffenEintragen_Click(Nothing, Nothing)
            Else
                dtpBetrEnd.Value = frmBetr.lblBetrEnd.Text
            End If
        End If

    End Sub

    ''' <summary>
    ''' Every close without isClosingGewollt set is cancelled, including the window's own close
    ''' button. Resetting the flag permits only one close per setting.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.FormClosing
        If moMain.isClosingGewollt = True Then
            moMain.isClosingGewollt = False
        Else
            e.Cancel = True
        End If

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'es wurden KEINE neuen DS erzeugt, sondern nur vorhandene 'WIEDERBELEBT'
        Dim isOK As Boolean = False
        Dim obereSchranke As String

        'erst wurde nur der Betreuungsbeginn abgefragt, dann das Betr.ende
        If cmdBetrEndVerdeck.Visible = True Then
            ' The visible cover marks the first step. Only the begin is checked, and the end
            ' picker stays hidden until the begin passes.
            aktBetrBeg = dtpBetrBeg.Text

            obereSchranke = getObereSchrankeBetrEnd(moMain.aktKernID, aktBetrBeg)

            If obereSchranke = "-1" Then 'Betr.Beg liegt in bestehendem Betr.Zeitraum
                MsgBox("Dieses Datum liegt in einem bereits angelegten Betreuungszeitraum", MsgBoxStyle.Exclamation, Me.AcceptButton)
                Exit Sub
            Else
                ' Locking the begin keeps the value checked here equal to the one saved in the
                ' second step.
                cmdBetrEndVerdeck.Visible = False 'Anzeigen des Betr.Endes 
                'Zustand gilt für neue Anlage, Verlängerung oder stornierte Betreuung
                dtpBetrBeg.Enabled = False 'wenn Übernahme des 'zuckenden' Beg
            End If

        Else

            If cmdOffen.Visible = True Then
                aktBetrEnd = "offen"
            Else
                'nur bei aufgeklapptem Betr.Ende wird der aktuelle Wert aus dtp übergeben
                aktBetrEnd = dtpBetrEnd.Text
            End If
            'Kontrolle, ob Betr.Ende nicht vorm Betr.Beg liegt
            If datumsVergleich(aktBetrEnd, aktBetrBeg) = "kleiner" Then
                MsgBox("Das Betreuungsende darf nicht vorm Betreuungsanfang liegen", MsgBoxStyle.Exclamation, Me.AcceptButton)
                Exit Sub
            End If

            ' The bound is computed again because the result from the first step is not kept
            ' between clicks.
            obereSchranke = getObereSchrankeBetrEnd(moMain.aktKernID, aktBetrBeg)

            ' An open end is only accepted when no later period exists. A dated end must lie
            ' strictly before the next begin, so ending on that day is rejected.
            If LCase(aktBetrEnd) = "offen" And LCase(obereSchranke) = "offen" Then
                isOK = True
            End If
            If datumsVergleich(aktBetrEnd, obereSchranke) = "kleiner" Then
                isOK = True
            End If

            If isOK = False Then
                MsgBox("Dieses Datum liegt in einem bereits angelegten Betreuungszeitraum", MsgBoxStyle.Exclamation, Me.AcceptButton)
            End If

            If isOK Then
                moMain.bEtr(3) = aktBetrBeg
                moMain.bEtr(4) = aktBetrEnd
                If moMain.isAusFrmBetr = False Then
                    frmBetr.Show()
                End If
                frmBetr.lblBetrBeg.Text = moMain.bEtr(3)
                frmBetr.lblBetrEnd.Text = moMain.bEtr(4)
                If moMain.isAusFrmBetr = False Then
                    moMain.isClosingGewollt = True
                    ' The flag is set before closing the start form so that its Closing handler
                    ' lets it go. This dialog has disabled frmStart, and Mono ignores Close on a
                    ' disabled form, so it is enabled first.
                    frmStart.Enabled = True
                    frmStart.Close()
                End If
                moMain.isClosingGewollt = True
                Me.Close()
            End If

        End If

    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        'Abbruch des betreuers, also StartZustand laden, keine Betreuung anlegen oder verlängern
        If moMain.isAusFrmBetr Then
            MsgBox("Betreuungszeitraum wurde nicht verändert", MsgBoxStyle.Information, moMain.progName)
        Else
            moMain.feedBack = "frmBetreuungszeitraum.Exit"
            frmStart.sTeuerung()
            MsgBox("Es wurde keine neue Betreuung angelegt", MsgBoxStyle.Information, moMain.progName)
        End If
        moMain.isClosingGewollt = True
        Me.Close()

    End Sub

    Private Sub cmdOffenEintragen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOffenEintragen.Click
        cmdOffen.Visible = True
        lblOffen.Visible = True
        cmdOffenEintragen.Visible = False

    End Sub

    Private Sub cmdOffen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOffen.Click
        cmdOffen.Visible = False
        lblOffen.Visible = False
        cmdOffenEintragen.Visible = True

    End Sub

    ''' <summary>
    ''' Returns "offen" when no other period of this Kern.ID starts after betrBeg, "-1" when betrBeg
    ''' falls inside one, and otherwise the earliest later begin. The period with aktBetrID is
    ''' skipped so that an extension is not checked against itself.
    ''' </summary>
    Private Function getObereSchrankeBetrEnd(ByVal kernID As String, ByVal betrBeg As String) As String
        'sucht aus dem DS Kern: die minimale Schranke, 
        'die größer als der aktuell anzulegende(oder bei Verl. zu ändernde) Betr.Beg ist
        'genauer: prüft, ob Kern.ID bereits einen BetrID hat
        '         ist das der Fall, wird der früheste Betr.Beginn nach betrBeg begrenzend gewählt
        'Hinweis: bei mehreren bestehenden BetrZeitr sind u.U. weitere DS (mit geringsten Betr.Enddaten) zu prüfen
        Dim betreuBeg As String
        Dim betreuEnd As String
        Dim obereSchranke As String = "offen"


        Dim oStr As StreamReader
        Dim dsStr As String
        Dim isOK As Boolean
        Dim vergleich As String

        oStr = New StreamReader(moMain.betrDat, moMain.enc)
        While oStr.Peek <> -1
            dsStr = oStr.ReadLine
            isOK = False
            If Val(moMain.getDSPara(dsStr, 1)) = Val(kernID) Then
                If Val(moMain.getDSPara(dsStr, 2)) <> Val(moMain.aktBetrID) Then
                    isOK = True ' die KernID ist gefunden und die betrID ist anders als die, die bearbeitet wird (notwendig bei Verlängerung)
                End If
            End If

            If isOK Then
                betreuBeg = moMain.getDSPara(dsStr, 3)
                betreuEnd = moMain.getDSPara(dsStr, 4)

                vergleich = datumsVergleich(betreuBeg, betrBeg)

                If vergleich = "gleich" Then 'theoretisch recht unwahrscheinlich
                    ' mögliche Ursache: neuer betrBeg jetzt, meldet sich mit betrBeg von damals mit hohem Alter 
                    '(stimmt dann mit Bumerang überein)
                    obereSchranke = "-1" ' der betrBeg liegt im Betreuungszeitraum zu sehr sollte vom Startzustand abgefangen werden
                    'mit MsgBox -> NeueBetr verwerfen 
                    Exit While

                End If

                ' An earlier period overlaps unless its end is strictly before betrBeg, so an end
                ' on the same day counts as overlap and an open end always does.
                If vergleich = "kleiner" Then 'übrige Fälle scheinen berücksichtigt
                    'Kontrolle, ob Betr.ende noch vorm Betr.Beg zu liegen kommt
                    If datumsVergleich(betreuEnd, betrBeg) <> "kleiner" Then
                        'unteres Ende des gefundenen Beispiels ist größer als unteres Ende des anzulegenden Beispiels
                        obereSchranke = "-1"
                        Exit While
                    End If
                Else 'es muss nur aussortiert werden, die dann schon in der Bearbeitung wären
                    ' "offen" compares as later than any date, so the first later begin replaces
                    ' it and the smallest one is kept.
                    If datumsVergleich(betreuBeg, obereSchranke) = "kleiner" Then obereSchranke = betreuBeg
                End If
            End If

        End While
        oStr.Close()

        Return obereSchranke

    End Function

    ''' <summary>
    ''' Compares two dd.MM.yyyy strings by year, then month, then day, with "offen" later than any
    ''' date. Example: 05.03.2021 against 28.02.2021 has equal years and month 3 &gt; 2, so the
    ''' result is "groesser".
    ''' </summary>
    Private Function datumsVergleich(ByVal datum1 As String, ByVal datum2 As String) As String
        'Funktionswert: {kleiner|gleich|groesser}
        'datum1 und datum2 wird überprüft, ob ihr Wahrheitswert gleich, kleiner oder größer ist
        'kann vor allem wg. offen erforderlich werden
        Dim tag1 As Integer
        Dim tag2 As Integer
        Dim monat1 As Integer
        Dim monat2 As Integer
        Dim jahr1 As Integer
        Dim jahr2 As Integer
        Dim ausgabe As String

        datum1 = LCase(datum1)
        datum2 = LCase(datum2)
        If datum1 = "offen" And datum2 = "offen" Then
            Return "gleich"
        ElseIf datum1 = "offen" Then
            Return "groesser"
        ElseIf datum2 = "offen" Then
            Return "kleiner"
        End If

        ' The positions assume the dd.MM.yyyy text the pickers produce, and each part is converted
        ' to Integer on assignment.
        jahr1 = Mid(datum1, 7, 4)
        jahr2 = Mid(datum2, 7, 4)
        monat1 = Mid(datum1, 4, 2)
        monat2 = Mid(datum2, 4, 2)
        tag1 = Mid(datum1, 1, 2)
        tag2 = Mid(datum2, 1, 2)

        ' This stays "kleiner" unless the year, or within the same year the month, or within the
        ' same month the day of datum1 is larger or equal.
        ausgabe = "kleiner"

        If jahr1 > jahr2 Then
            ausgabe = "groesser"

        ElseIf jahr1 = jahr2 Then

            If monat1 > monat2 Then
                ausgabe = "groesser"

            ElseIf monat1 = monat2 Then

                If tag1 > tag2 Then
                    ausgabe = "groesser"

                ElseIf tag1 = tag2 Then
                    ausgabe = "gleich"

                End If

            End If

        End If


        Return ausgabe

    End Function

End Class 'frmBetreuungszeitraum
