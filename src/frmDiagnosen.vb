' Edits a block of 30 consecutive entries of the array bEtr, indexes 476 to 505, in a form, then
' returns to frmBetr. On load, initFrm fills the combo lists and datenToFrm copies the array
' entries into the controls. cmdOK_Click writes them back through frmToDBArray, in exactly the
' same index order. cmdExit_Click leaves the array untouched. Either button closes the form only
' by setting moMain.isClosingGewollt first, because Form_Closing cancels every other close. The
' three diagnosis groups 79_2, 79_3 and 79_4 are checked on leaving each text box by
' isDiagnoseRechtEingegeben, and each group's "keine Diagnose" checkbox and its four text boxes
' clear each other.
Imports System.ComponentModel

Public Class frmDiagnosen


    ''' <summary>
    ''' initFrm must run before datenToFrm so that the combo lists exist before the stored texts are
    ''' assigned to them.
    ''' </summary>
    Private Sub frmDiagnosen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initFrm()
        datenToFrm()
    End Sub
    ''' <summary>
    ''' Blocks every close, including the window's close box, unless a button of this form has just
    ''' set the flag.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing

        If moMain.isClosingGewollt Then
            ' Resets the flag, so the next close not started by cmdOK or cmdExit is cancelled
            ' again.
            moMain.isClosingGewollt = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub initFrm()
        Me.Text = moMain.progName
        ' The label is built from kErn(2), kErn(3), bEtr(3) and bEtr(4), joined with fixed text.
        lblNameKlient.Text = moMain.kErn(2) & " " & moMain.kErn(3) & " - Betreuungszeitraum: " & moMain.bEtr(3) & "-" & moMain.bEtr(4)
        ' Each list starts with an empty item, so a field can be set back to "" and stored as ""
        ' in bEtr.
        combo21b.Items.AddRange(New Object() {"", "nicht erhoben", "ja", "nein"})
        combo21e.Items.AddRange(New Object() {"", "nicht erhoben", "ja", "nein"})
        combo21b_1.Items.AddRange(New Object() {"", "nicht erhoben", "ja", "nein"})
        combo21e_1.Items.AddRange(New Object() {"", "nicht erhoben", "ja", "nein"})
        combo21b_2.Items.AddRange(New Object() {"", "nicht erhoben", "ja", "nein"})
        combo21e_2.Items.AddRange(New Object() {"", "nicht erhoben", "ja", "nein"})
        ' The 22b/22e pair uses the substitution list; the _1 and _2 pairs share a six-step scale
        ' from "gar nicht" to "sehr hoch".
        combo22b.Items.AddRange(New Object() {"", "nicht erhoben", "Methadon", "Polamidon", "Buprenorphin, Subutex", "Codein, DHC", "Heroin", "nicht substituiert"})
        combo22e.Items.AddRange(New Object() {"", "nicht erhoben", "Methadon", "Polamidon", "Buprenorphin, Subutex", "Codein, DHC", "Heroin", "nicht substituiert"})
        combo22b_1.Items.AddRange(New Object() {"", "nicht erhoben", "gar nicht", "wenig", "mittel", "hoch", "sehr hoch"})
        combo22e_1.Items.AddRange(New Object() {"", "nicht erhoben", "gar nicht", "wenig", "mittel", "hoch", "sehr hoch"})
        combo22b_2.Items.AddRange(New Object() {"", "nicht erhoben", "gar nicht", "wenig", "mittel", "hoch", "sehr hoch"})
        combo22e_2.Items.AddRange(New Object() {"", "nicht erhoben", "gar nicht", "wenig", "mittel", "hoch", "sehr hoch"})

    End Sub

    ''' <summary>
    ''' Maps bEtr(476..505) onto the controls. Any change to the order or count here must be
    ''' repeated in frmToDBArray, or values land in the wrong fields.
    ''' </summary>
    Private Sub datenToFrm()
        Dim i As Integer = 476


            i += 0
            ' Indexes 476 to 487 hold the twelve combos as begin/end pairs: 21, 21_1, 21_2, 22,
            ' 22_1, 22_2.
            combo21b.Text = bEtr(i)
            i += 1
            combo21e.Text = bEtr(i)
            i += 1
            combo21b_1.Text = bEtr(i)
            i += 1
            combo21e_1.Text = bEtr(i)
            i += 1
            combo21b_2.Text = bEtr(i)
            i += 1
            combo21e_2.Text = bEtr(i)
            i += 1
            combo22b.Text = bEtr(i)
            i += 1
            combo22e.Text = bEtr(i)
            i += 1
            combo22b_1.Text = bEtr(i)
            i += 1
            combo22e_1.Text = bEtr(i)
            i += 1
            combo22b_2.Text = bEtr(i)
            i += 1
            combo22e_2.Text = bEtr(i)

            i += 1
            ' Indexes 488 to 491 fill the four text boxes of group 79_2.
            tb79_2a.Text = bEtr(i)
            i += 1
            tb79_2b.Text = bEtr(i)
            i += 1
            tb79_2c.Text = bEtr(i)
            i += 1
            tb79_2d.Text = bEtr(i)

            i += 1
            ' Index 492 goes to the checkbox. It is set after the text boxes because their
            ' TextChanged handlers uncheck it when the text is non-empty, so the stored checkbox
            ' value must be applied last.
            setCB(cb79_2e, bEtr(i))
            i += 1
            ' Index 493 is the group's flag. "1" leaves cmd79_2setE visible; any other value,
            ' including "", leaves cmd79_2setNE visible.
            If bEtr(i) = "1" Then
                cmd79_2setNE_Click(Nothing, Nothing)
            Else
                cmd79_2setE_Click(Nothing, Nothing)
            End If

            i += 1
            ' Group 79_3 uses the same six-slot layout: 494 to 497 are the texts, 498 the
            ' checkbox, 499 the flag.
            tb79_3a.Text = bEtr(i)
            i += 1
            tb79_3b.Text = bEtr(i)
            i += 1
            tb79_3c.Text = bEtr(i)
            i += 1
            tb79_3d.Text = bEtr(i)

            i += 1
            setCB(cb79_3e, bEtr(i))
            i += 1
            If bEtr(i) = "1" Then
                cmd79_3setNE_Click(Nothing, Nothing)
            Else
                cmd79_3setE_Click(Nothing, Nothing)
            End If

            i += 1
            ' Group 79_4 uses 500 to 503 for the texts, 504 for the checkbox and 505 for the flag.
            tb79_4a.Text = bEtr(i)
            i += 1
            tb79_4b.Text = bEtr(i)
            i += 1
            tb79_4c.Text = bEtr(i)
            i += 1
            tb79_4d.Text = bEtr(i)

            i += 1
            setCB(cb79_4e, bEtr(i))
            i += 1
            If bEtr(i) = "1" Then
                cmd79_4setNE_Click(Nothing, Nothing)
            Else
                cmd79_4setE_Click(Nothing, Nothing)
            End If

    End Sub

    ''' <summary>
    ''' Writes the controls back to bEtr(476..505), mirroring datenToFrm slot for slot. Only the
    ''' flag slots are derived rather than copied.
    ''' </summary>
    Private Sub frmToDBArray()
        Dim i As Integer = 476
        Dim j As Integer
            i += 0
            bEtr(i) = combo21b.Text
            i += 1
            bEtr(i) = combo21e.Text
            i += 1
            bEtr(i) = combo21b_1.Text
            i += 1
            bEtr(i) = combo21e_1.Text
            i += 1
            bEtr(i) = combo21b_2.Text
            i += 1
            bEtr(i) = combo21e_2.Text
            i += 1
            bEtr(i) = combo22b.Text
            i += 1
            bEtr(i) = combo22e.Text
            i += 1
            bEtr(i) = combo22b_1.Text
            i += 1
            bEtr(i) = combo22e_1.Text
            i += 1
            bEtr(i) = combo22b_2.Text

            i += 1
            bEtr(i) = combo22e_2.Text
            i += 1
            bEtr(i) = tb79_2a.Text
            i += 1
            bEtr(i) = tb79_2b.Text
            i += 1
            bEtr(i) = tb79_2c.Text
            i += 1
            bEtr(i) = tb79_2d.Text

            i += 1
            bEtr(i) = getCB(cb79_2e)
            i += 1
            ' When cmd79_2setE is visible, the flag at 493 becomes "1" and j = 1 to 5 clears
            ' bEtr(492) down to bEtr(488). The checkbox and the four texts are therefore stored
            ' empty, whatever the controls show.
            If cmd79_2setE.Visible Then
                bEtr(i) = "1"
                For j = 1 To 5
                    bEtr(i - j) = ""
                Next
            Else
                ' Otherwise the flag is stored as "", which datenToFrm reads as "not 1".
                bEtr(i) = ""
            End If

            i += 1
            bEtr(i) = tb79_3a.Text
            i += 1
            bEtr(i) = tb79_3b.Text
            i += 1
            bEtr(i) = tb79_3c.Text
            i += 1
            bEtr(i) = tb79_3d.Text

            i += 1
            bEtr(i) = getCB(cb79_3e)
            i += 1
            ' Same rule for group 79_3: the flag goes to 499, and 498 down to 494 are cleared.
            If cmd79_3setE.Visible Then
                bEtr(i) = "1"
                For j = 1 To 5
                    bEtr(i - j) = ""
                Next
            Else
                bEtr(i) = ""
            End If

            i += 1
            bEtr(i) = tb79_4a.Text
            i += 1
            bEtr(i) = tb79_4b.Text
            i += 1
            bEtr(i) = tb79_4c.Text
            i += 1
            bEtr(i) = tb79_4d.Text
            i += 1
            bEtr(i) = getCB(cb79_4e)
            i += 1
            ' Same rule for group 79_4: the flag goes to 505, and 504 down to 500 are cleared.
            If cmd79_4setE.Visible Then
                bEtr(i) = "1"
                For j = 1 To 5
                    bEtr(i - j) = ""
                Next
            Else
                bEtr(i) = ""
            End If
    End Sub

    ''' <summary>
    ''' Writes the array first and then shows frmBetr, so frmBetr is shown only after bEtr holds the
    ''' edited values.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' hier nur die Daten für den Abgleich eintragen
        frmToDBArray()

        ' Übergabe der Daten
        frmBetr.Show()
        ' Must be set right before Close; otherwise Form_Closing cancels the close.
        moMain.isClosingGewollt = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Discards edits simply by not calling frmToDBArray, since the controls are the only place the
    ''' edits live.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Dim response As MsgBoxResult = MsgBox("Sollen die Änderungen seit Fensteröffnung verworfen werden?", _
                                               MsgBoxStyle.Question + MsgBoxStyle.YesNo, moMain.progName)
        ' On "Nein" the form stays open with the edits intact.
        If response = vbNo Then Exit Sub
        frmBetr.Show()
        moMain.isClosingGewollt = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each setNE/setE pair toggles so that exactly one button of the pair is visible. datenToFrm
    ''' calls these with Nothing arguments to restore the state, and frmToDBArray reads the setE
    ''' button's visibility back.
    ''' </summary>
    Private Sub cmd79_2setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd79_2setNE.Click
        cmd79_2setNE.Visible = False
        cmd79_2setE.Visible = True
    End Sub

    Private Sub cmd79_2setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd79_2setE.Click
        cmd79_2setNE.Visible = True
        cmd79_2setE.Visible = False

    End Sub

    Private Sub cmd79_3setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd79_3setNE.Click
        cmd79_3setNE.Visible = False
        cmd79_3setE.Visible = True
    End Sub

    Private Sub cmd79_3setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd79_3setE.Click
        cmd79_3setNE.Visible = True
        cmd79_3setE.Visible = False
    End Sub

    Private Sub cmd79_4setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd79_4setNE.Click
        cmd79_4setNE.Visible = False
        cmd79_4setE.Visible = True
    End Sub

    Private Sub cmd79_4setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd79_4setE.Click
        cmd79_4setNE.Visible = True
        cmd79_4setE.Visible = False
    End Sub

    ''' <summary>
    ''' Copies each begin value into its end field only where the end field is empty, so end values
    ''' already entered are kept.
    ''' </summary>
    Private Sub cmdSpaltenKopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpaltenKopieren.Click
        ' Spalte "Beginn" nach "Aktuell" kopieren,
        ' wenn "Aktuell" leer

        If combo21e.Text = "" Then combo21e.Text = combo21b.Text
        If combo21e_1.Text = "" Then combo21e_1.Text = combo21b_1.Text
        If combo21e_2.Text = "" Then combo21e_2.Text = combo21b_2.Text

        If combo22e.Text = "" Then combo22e.Text = combo22b.Text
        If combo22e_1.Text = "" Then combo22e_1.Text = combo22b_1.Text
        If combo22e_2.Text = "" Then combo22e_2.Text = combo22b_2.Text

    End Sub

    ' "keine Diagnose" checkbox
    Private Sub cb79_2e_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb79_2e.CheckedChanged
        ' Clearing the texts raises their TextChanged handlers, but these only uncheck for
        ' non-empty text, so the checkbox stays checked.
        If cb79_2e.Checked = True Then
            tb79_2a.Text = ""
            tb79_2b.Text = ""
            tb79_2c.Text = ""
            tb79_2d.Text = ""
        End If
    End Sub

    Private Sub cb79_3e_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb79_3e.CheckedChanged
        If cb79_3e.Checked = True Then
            tb79_3a.Text = ""
            tb79_3b.Text = ""
            tb79_3c.Text = ""
            tb79_3d.Text = ""
        End If
    End Sub

    Private Sub cb79_4e_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb79_4e.CheckedChanged
        If cb79_4e.Checked = True Then
            tb79_4a.Text = ""
            tb79_4b.Text = ""
            tb79_4c.Text = ""
            tb79_4d.Text = ""
        End If
    End Sub


    ' "keine Diagnose" delete checkbox
    Private Sub tb79_2a_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_2a.TextChanged
        ' Typing anything into one of the group's boxes unchecks "keine Diagnose". Together with
        ' the CheckedChanged handler, this keeps a checked box and text in the same group from
        ' being filled at the same time.
        If tb79_2a.Text <> "" Then cb79_2e.Checked = False
    End Sub

    Private Sub tb79_2b_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_2b.TextChanged
        If tb79_2b.Text <> "" Then cb79_2e.Checked = False
    End Sub

    Private Sub tb79_2c_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_2c.TextChanged
        If tb79_2c.Text <> "" Then cb79_2e.Checked = False
    End Sub

    Private Sub tb79_2d_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_2d.TextChanged
        If tb79_2d.Text <> "" Then cb79_2e.Checked = False
    End Sub

    Private Sub tb79_3a_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_3a.TextChanged
        If tb79_3a.Text <> "" Then cb79_3e.Checked = False
    End Sub

    Private Sub tb79_3b_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_3b.TextChanged
        If tb79_3b.Text <> "" Then cb79_3e.Checked = False
    End Sub

    Private Sub tb79_3c_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_3c.TextChanged
        If tb79_3c.Text <> "" Then cb79_3e.Checked = False
    End Sub

    Private Sub tb79_3d_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_3d.TextChanged
        If tb79_3d.Text <> "" Then cb79_3e.Checked = False
    End Sub

    Private Sub tb79_4a_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_4a.TextChanged
        If tb79_4a.Text <> "" Then cb79_4e.Checked = False
    End Sub

    Private Sub tb79_4b_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_4b.TextChanged
        If tb79_4b.Text <> "" Then cb79_4e.Checked = False
    End Sub

    Private Sub tb79_4c_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_4c.TextChanged
        If tb79_4c.Text <> "" Then cb79_4e.Checked = False
    End Sub

    Private Sub tb79_4d_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_4d.TextChanged
        If tb79_4d.Text <> "" Then cb79_4e.Checked = False
    End Sub


    ''' <summary>
    ''' Every diagnosis text box is validated when focus leaves it; the group is chosen in
    ''' validiereDiagnoseTB from the control's name.
    ''' </summary>
    Private Sub tb79_2a_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_2a.Leave
        validiereDiagnoseTB(tb79_2a)
    End Sub

    Private Sub tb79_2b_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_2b.Leave
        validiereDiagnoseTB(tb79_2b)
    End Sub

    Private Sub tb79_2c_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_2c.Leave
        validiereDiagnoseTB(tb79_2c)
    End Sub

    Private Sub tb79_2d_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_2d.Leave
        validiereDiagnoseTB(tb79_2d)
    End Sub

    Private Sub tb79_3a_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_3a.Leave
        validiereDiagnoseTB(tb79_3a)
    End Sub

    Private Sub tb79_3b_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_3b.Leave
        validiereDiagnoseTB(tb79_3b)
    End Sub

    Private Sub tb79_3c_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_3c.Leave
        validiereDiagnoseTB(tb79_3c)
    End Sub

    Private Sub tb79_3d_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_3d.Leave
        validiereDiagnoseTB(tb79_3d)
    End Sub

    Private Sub tb79_4a_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_4a.Leave
        validiereDiagnoseTB(tb79_4a)
    End Sub

    Private Sub tb79_4b_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_4b.Leave
        validiereDiagnoseTB(tb79_4b)
    End Sub

    Private Sub tb79_4c_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_4c.Leave
        validiereDiagnoseTB(tb79_4c)
    End Sub

    Private Sub tb79_4d_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb79_4d.Leave
        validiereDiagnoseTB(tb79_4d)
    End Sub

    ''' <summary>
    ''' Chooses the validation mode from the control's name: group 79_2 passes "F", group 79_3
    ''' passes "G" and group 79_4 passes "", which demands a leading letter. Any other control
    ''' leaves res at "" and nothing happens.
    ''' </summary>
    Private Sub validiereDiagnoseTB(ByVal c As Control)
        Dim res As String = ""
        With c
            Select Case c.Name
                Case "tb79_2a", "tb79_2b", "tb79_2c", "tb79_2d"
                Case Else : GoTo weiter
            End Select
            res = isDiagnoseRechtEingegeben("F", .Text)

            GoTo nachtest
weiter:
            Select Case c.Name
                Case "tb79_3a", "tb79_3b", "tb79_3c", "tb79_3d"
                Case Else : GoTo weiter2
            End Select
            res = isDiagnoseRechtEingegeben("G", .Text)

            GoTo nachtest
weiter2:
            Select Case c.Name
                Case "tb79_4a", "tb79_4b", "tb79_4c", "tb79_4d"
                Case Else : GoTo weiter3
            End Select
            res = isDiagnoseRechtEingegeben("", .Text)
weiter3:
nachtest:
            ' A non-empty result is an error message; valid or empty input returns "".
            If res <> "" Then
                .BackColor = Color.Yellow
                ' Refresh repaints the yellow background before the modal message box blocks the
                ' form.
                .Refresh()
                MsgBox(res, MsgBoxStyle.Exclamation, moMain.progName)
                ' The wrong entry is discarded and focus returns to the box. The emptied text does
                ' not uncheck the checkbox, because TextChanged ignores "".
                .Text = ""
                .BackColor = Color.White
                .Refresh()
                .Focus()
            End If
        End With
    End Sub


    ''' <summary>
    ''' Returns "" for empty or valid input, otherwise the message to show. With buchstabe "F" or
    ''' "G" the letter is implied and only digits are typed; with "" the first character is the
    ''' letter itself.
    ''' </summary>
    Private Function isDiagnoseRechtEingegeben(ByVal buchstabe As String, _
                                               ByVal wert As String) As String
        ' prüft, ob Daten im richtigen Format (Datenfeld mit Maske!) eingegeben wurden

        ' bei F-Diagnosen ob F10 bis F19 OK

        ' überprüft, ob in erster Maskenziffer ein (großer) Buchstabe steht 
        '       ins Feld paßt und einer der Fnn.nn-Fälle vorliegt
        'F01.1[2] F01.11[1] F01.2[2] F01.21[1] F01.1 F01.2 F01.11 F01.21
        Dim i As Integer, s As String, d As String, p As Integer
        Dim hi As String = "", lo As String = ""
        Dim RetValF As String = "In diesem Feld sind nur folgende Formate zulässig:" & vbCr _
                    & vbCr & "nn.nn" & vbCr & "nn.n" & vbCr & "nn" & vbCr _
                    & "n.nn" & vbCr & "n.n" & vbCr & "n" & vbCr _
                    & vbCr & "n: Ziffer"
        Dim RetValG As String = "In diesem Feld sind nur folgende Formate zulässig:" & vbCr _
                    & vbCr & "Bnn.nn" & vbCr & "Bnn.n" & vbCr & "Bnn" & vbCr _
                    & "Bn.nn" & vbCr & "Bn.n" & vbCr & "Bn" & vbCr _
                    & vbCr & "B: Buchstabe, n: Ziffer"
        s = wert
        ' Empty input is always accepted, so a field can be left blank.
        If Len(s) = 0 Then Return ""

        ' The first character must be an uppercase A to Z; it is kept in d and removed from s.
        ' Example: "Z7.1" gives d = "Z" and s = "7.1", while "a7" is rejected because lowercase
        ' fails isDiagBuchstabe.
        If buchstabe = "" Then
            ' wird in Betreuungs-Diagnosefelder verwendet, hier kann ein Buchstabe reinverlangt werden
            If isDiagBuchstabe(Mid(s, 1, 1)) Then
                d = Mid(s, 1, 1)
                ' For a single letter such as "Z", s becomes "" and later fails the length check
                ' on hi.
                s = Mid(s, 2, Len(s) - 1)
            Else
                Return "In diesem Feld muß an erster Stelle ein (Groß-)Buchstabe stehen"
            End If

        Else
            d = buchstabe
        End If

        ' Splits at the first dot only. "12.3.4" gives hi = "12" and lo = "3.4", which then fails
        ' the digit check on lo.
        p = InStr(s, ".")
        If p = 0 Then
            ' kein Punkt enthalten
            hi = s
        Else
            ' Punkt gefunden, hi und lo aufbereiten
            For i = 1 To p - 1
                hi = hi & Mid(s, i, 1)
            Next
            For i = p + 1 To Len(s)
                lo = lo & Mid(s, i, 1)
            Next

        End If
        ' The part before the dot needs one or two characters. With buchstabe "", RetValG is
        ' shown, listing the letter formats; otherwise RetValF, listing digits only.
        If Len(hi) < 1 Or Len(hi) > 2 Then
            ' nn, oder n zulässig
            If buchstabe = "" Then
                Return RetValG
            Else
                Return RetValF
            End If
        End If

        ' prüfen, daß der hi-Anteil aus Ziffern (für Maskenfelder) besteht
        For i = 1 To Len(hi)
            If Not isZiffer(Mid(hi, i, 1)) Then
                If buchstabe = "" Then
                    Return RetValG
                Else
                    Return RetValF
                End If
            End If
        Next

        If p = 0 Then
            ' vorne soll n sein, wenn p=0 ist, keine weiteren Ziffern danach
            If Not lo = "" Then
                If buchstabe = "" Then
                    Return RetValG
                Else
                    Return RetValF
                End If
            End If
        Else
            ' wenn p da, dann vorne n oder nn, hinten n oder nn zulässig
            If Len(lo) < 1 Or Len(lo) > 2 Then
                If buchstabe = "" Then
                    Return RetValG
                Else
                    Return RetValF
                End If
            End If
            ' prüfen, daß der lo-Anteil aus Ziffern (für Maskenfelder) besteht
            For i = 1 To Len(lo)
                If Not isZiffer(Mid(lo, i, 1)) Then
                    If buchstabe = "" Then
                        Return RetValG
                    Else
                        Return RetValF
                    End If
                End If
            Next
        End If

        If buchstabe = "F" Then
            ' hier F-Error prüfen: 10 bis 19 verboten, 63.0 und 50 verboten
            If Val(hi) >= 10 And Val(hi) <= 19 Or _
                hi = "50" Or (hi = "63" And Val(lo) = 0) Then
                Return "In diesem Feld sind die Diagnosen F10 bis F19, F50 und F63.0 nicht zulässig"
            End If

        ElseIf buchstabe = "G" Then
            ' G ist OK
        ElseIf buchstabe = "" Then
            ' For letter fields the format is checked first and the letter afterwards, so "F32.1"
            ' passes the format test and is then refused here.
            If d = "F" Or d = "G" Then
                Return "In diesem Feld sind F- und G-Diagnosen nicht zulässig"
            End If
        End If

        Return ""

    End Function


    Private Function isDiagnoseRechtEingegeben1(ByVal buchstabe As String, _
                                                ByVal wert As String) As String
        'buchstabe: F oder G oder irgendwas
        'wert:      Diagnosewert
        ' prüft, ob Daten im richtigen Format (Datenfeld mit Maske!) eingegeben wurden
        Dim i As Integer
        Dim ziffern(6) As String, hi As String
        If wert = "" Then Return ""

        If buchstabe = "F" Then
            ' bei F-Diagnosen ob F10 bis F19 OK
            'F01.1[2] F01.11[1] F01.2[2] F01.21[1]

            ' Längentest
            If Len(wert) <> 5 Then
                Return "In dieses Feld bitte in folgendem Format eingeben: 'nn.nn'"
            End If

            ' Zerlegen und auf Ziffern überprüfen
            For i = 1 To 5
                ziffern(i) = Mid(wert, i, 1)
                If i = 3 Then
                    ' Punkt vorschreiben
                    If ziffern(i) <> "." Then
                        Return "In dieses Feld bitte in folgendem Format eingeben: 'nn.nn'"
                    End If
                Else
                    ' Ziffer überprüfen
                    If Not IsNumeric(ziffern(i)) Then
                        Return "In dieses Feld bitte in folgendem Format eingeben: 'nn.nn'"
                    End If
                End If
            Next

            ' hier auf die 19-Sache prüfen (F10 bis F19 sind verboten), 50 und 63.0 auch
            hi = Mid(wert, 1, 2)
            Select Case hi
                Case 10 To 19, 50
                    Return "In diesem Feld sind die Diagnosen F10 bis F19, F50 und F63.0 nicht zulässig"
            End Select
            If Mid(wert, 1, 4) = "63.0" Then
                Return "In diesem Feld sind die Diagnosen F10 bis F19, F50 und F63.0 nicht zulässig"
            End If


        ElseIf buchstabe = "G" Then
            ' bei G nur Basisformat prüfen
            ' Längentest
            If Len(wert) <> 5 Then
                Return "In dieses Feld bitte in folgendem Format eingeben: 'nn.nn'"
            End If

            ' Zerlegen und auf Ziffern überprüfen
            For i = 1 To 5
                ziffern(i) = Mid(wert, i, 1)
                If i = 3 Then
                    ' Punkt vorschreiben
                    If ziffern(i) <> "." Then
                        Return "In dieses Feld bitte in folgendem Format eingeben: 'nn.nn'"
                    End If
                Else
                    ' Ziffer überprüfen
                    If Not IsNumeric(ziffern(i)) Then
                        Return "In dieses Feld bitte in folgendem Format eingeben: 'nn.nn'"
                    End If
                End If
            Next

        Else
            ' Sxx.yy Test (S irgendein Buchstabe!)
            If Len(wert) <> 6 Then
                Return "In dieses Feld bitte in folgendem Format eingeben: 'Snn.nn'"
            End If

            ' auf F und G Beginnbuchstaben checken
            If UCase(Mid(wert, 1, 1)) <> "F" And _
               UCase(Mid(wert, 1, 1)) <> "G" Then
                Return "In diesem Feld sind keine F- und G-Diagnosen zulässig"
            End If

        End If

        ' Zerlegen und auf Ziffern überprüfen
        For i = 1 To 5
            ziffern(i) = Mid(wert, i, 1)
            If i = 3 Then
                ' Punkt vorschreiben
                If ziffern(i) <> "." Then
                    Return "In dieses Feld bitte in folgendem Format eingeben: 'nn.nn'"
                End If
            Else
                ' Ziffer überprüfen
                If Not IsNumeric(ziffern(i)) Then
                    Return "In dieses Feld bitte in folgendem Format eingeben: 'nn.nn'"
                End If
            End If
        Next
        Return ""

    End Function


    ''' <summary>
    ''' True only for a single character whose code is 48 to 57, the ASCII digits "0" to "9"; longer
    ''' or empty strings return False.
    ''' </summary>
    Private Function isZiffer(ByVal wert As String) As Boolean
        Dim i As Integer = 0
        If Len(wert) <> 1 Then Return False
        i = Asc(wert)
        If i < 48 OrElse i > 57 Then Return False
        Return True
    End Function

    ''' <summary>
    ''' True only for a single character whose code is 65 to 90, the uppercase ASCII letters "A" to
    ''' "Z".
    ''' </summary>
    Private Function isDiagBuchstabe(ByVal wert As String) As Boolean
        If Len(wert) <> 1 Then Return False
        If Asc(wert) < 65 OrElse Asc(wert) > 90 Then Return False
        Return True
    End Function


    Private Sub Label21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub
End Class
