Partial Public Class frmHauptdrogen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Values are copied out of the controls by frmToDBArray before the form closes, so the copy
    ''' still sees what the user entered. isClosingGewollt is set before Close(), so any check of it
    ''' made while the form closes already sees True.
    ''' </summary>
    Private Sub cmdOK_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        frmToDBArray()
        My.Forms.frmBetr.Show()
        isClosingGewollt = True
        Close()
    End Sub

    ''' <summary>
    ''' frmToDBArray is never called here, so Yes leaves without copying the form back and No keeps
    ''' the form open untouched. Slots that the Sonstiges LostFocus handlers already cleared
    ''' directly in bEtr stay cleared, which is what their warning text tells the user.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Dim Antwort As MsgBoxResult = MsgBox("Sollen die Änderungen seit Fensteröffnung verworfen werden?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, progName)
        If Antwort = MsgBoxResult.Yes Then
            My.Forms.frmBetr.Show()
            isClosingGewollt = True
            Close()
        End If
    End Sub

    ' ##### wechselrichtiger sichtbarkeit von paare elementen     #####

    Private Sub cmd14setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd14setNE.Click
        ' Each NE/E pair works as a two-state switch: clicking the visible button hides it and
        ' shows its partner, so after either handler of a pair runs exactly one of the two is
        ' visible. The pairs 15, 16, 17 and 17_1 below follow the same pattern.
        cmd14setNE.Visible = False
        cmd14setE.Visible = True
    End Sub
    Private Sub cmd14setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd14setE.Click
        cmd14setNE.Visible = True
        cmd14setE.Visible = False
    End Sub
    Private Sub cmd15setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd15setNE.Click
        cmd15setNE.Visible = False
        cmd15setE.Visible = True
    End Sub
    Private Sub cmd15setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd15setE.Click
        cmd15setNE.Visible = True
        cmd15setE.Visible = False
    End Sub
    Private Sub cmd16setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd16setNE.Click
        cmd16setNE.Visible = False
        cmd16setE.Visible = True
    End Sub
    Private Sub cmd16setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd16setE.Click
        cmd16setNE.Visible = True
        cmd16setE.Visible = False
    End Sub
    Private Sub cmd17setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd17setNE.Click
        cmd17setNE.Visible = False
        cmd17setE.Visible = True
    End Sub
    Private Sub cmd17setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd17setE.Click
        cmd17setNE.Visible = True
        cmd17setE.Visible = False
    End Sub
    Private Sub cmd17_1setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd17_1setNE.Click
        cmd17_1setNE.Visible = False
        cmd17_1setE.Visible = True
    End Sub
    Private Sub cmd17_1setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd17_1setE.Click
        cmd17_1setNE.Visible = True
        cmd17_1setE.Visible = False
    End Sub


    ' ##### primärschlüssel der sonstigen hauptdrogen darf nicht null sein (s.u., verlässt grundtabelle)
    ' ##### leertext statt null

    Private Sub tbsonstiges1_gotfocus(ByVal snder As Object, ByVal e As System.EventArgs) Handles tbSonstiges1.GotFocus
        ' The text on entry is kept in sonstigTextMerk so LostFocus can put it back if the user
        ' cancels. If the box showed the placeholder it is emptied for typing, and isSonstigNull
        ' records that the field held no real name, which lets LostFocus skip the delete warning.
        sonstigTextMerk = tbSonstiges1.Text
        If tbSonstiges1.Text = SonstigesLeerText Then
            tbSonstiges1.Text = ""
            isSonstigNull = True
        Else
            isSonstigNull = False
        End If
    End Sub
    ''' <summary>
    ''' Same as the first field, and it writes to the same two shared fields, so sonstigTextMerk and
    ''' isSonstigNull always describe whichever Sonstiges box most recently got focus.
    ''' </summary>
    Private Sub tbsonstiges2_gotfocus(ByVal snder As Object, ByVal e As System.EventArgs) Handles tbSonstiges2.GotFocus
        sonstigTextMerk = tbSonstiges2.Text
        If tbSonstiges2.Text = SonstigesLeerText Then
            tbSonstiges2.Text = ""
            isSonstigNull = True
        Else
            isSonstigNull = False
        End If
    End Sub

    ''' <summary>
    ''' Runs when the first Sonstiges box loses focus. Any non-empty text hides panelSonstiges1, and
    ''' the typed name is not written to bEtr(116) here. An empty box means the extra problem is
    ''' being removed, and its row is cleared.
    ''' </summary>
    Private Sub tbSonstiges1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSonstiges1.LostFocus
        Dim Antwort As MsgBoxResult
        Dim tp As String = tbSonstiges1.Text
        If tp <> "" Then
            panelSonstiges1.Visible = False
        End If
        ' Example: the box held "X" on entry (isSonstigNull False) and the user deleted it, so a
        ' warning appears. On Cancel the text goes back to "X", nothing is cleared and the handler
        ' exits. On OK, or when the box had shown the placeholder on entry, execution falls
        ' through to the clearing below without a prompt.
        If tp = "" Then
            If Not isSonstigNull Then
                isSonstigNull = False
                ' The prompt names the value stored in bEtr(116), not the box text, which is empty
                ' at this point.
                Antwort = MsgBox("Alle Einträge, die in dieser Betreuung für Problem '" & bEtr(116) & "' werden gelöscht, was auch per Klick auf 'Verwerfen' nicht mehr rückgängig gemacht werden kann. Fortfahren ?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, progName)
                If Antwort <> MsgBoxResult.Ok Then
                    tbSonstiges1.Text = sonstigTextMerk
                    Antwort = MsgBox("Nichts wurde verändert", MsgBoxStyle.Information, progName)
                    Exit Sub
                End If
            End If
            ' The placeholder goes back into the box and the panel reappears. Then everything tied
            ' to this problem is blanked: name slot 116, the row controls with suffix _10
            ' (tb15_10, tb16_10, combo17_1_10) and slots 214 and 266. These are blanked directly,
            ' not through frmToDBArray, which is why Exit cannot restore them.
            tbSonstiges1.Text = SonstigesLeerText
            panelSonstiges1.Visible = True
            bEtr(116) = ""
            tb15_10.Text = ""
            tb16_10.Text = ""
            combo17_1_10.Text = ""
            bEtr(214) = ""
            bEtr(266) = ""
        End If
    End Sub

    ''' <summary>
    ''' Mirror of tbSonstiges1_LostFocus for the second extra problem, using panelSonstiges2, name
    ''' slot 117 and the row with suffix _11.
    ''' </summary>
    Private Sub tbSonstiges2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSonstiges2.LostFocus
        Dim Antwort As MsgBoxResult
        Dim tp As String = tbSonstiges2.Text
        If tp <> "" Then
            panelSonstiges2.Visible = False
        End If
        If tp = "" Then
            If Not isSonstigNull Then
                isSonstigNull = False
                Antwort = MsgBox("Alle Einträge, die in dieser Betreuung für Problem '" & bEtr(117) & "' werden gelöscht, was auch per Klick auf 'Verwerfen' nicht mehr rückgängig gemacht werden kann. Fortfahren ?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, progName)
                If Antwort <> MsgBoxResult.Ok Then
                    tbSonstiges2.Text = sonstigTextMerk
                    Antwort = MsgBox("Nichts wurde verändert", MsgBoxStyle.Information, progName)
                    Exit Sub
                End If
            End If
            tbSonstiges2.Text = SonstigesLeerText
            panelSonstiges2.Visible = True
            ' Each slot here is one above its counterpart in the first handler (117/215/267
            ' against 116/214/266), and the row controls use suffix _11 instead of _10. Keep both
            ' handlers in step if the layout changes.
            bEtr(117) = ""
            tb15_11.Text = ""
            tb16_11.Text = ""
            combo17_1_11.Text = ""
            bEtr(215) = ""
            bEtr(267) = ""
        End If
    End Sub


    ' ##### verhindern von zahlen > 99 und ungültigen zeichen  #####
    Private Sub tb15_1_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_1.Leave
        ' Typing a number unchecks the paired checkbox before validation runs. Unchecking fires
        ' cb15_1_CheckedChanged, but that handler only acts when Checked is True, so the text is
        ' not erased. Example: "150" unchecks cb15_1, then validateTB rejects it and empties the
        ' box, leaving both the box empty and the checkbox unchecked.
        If tb15_1.Text <> "" Then
            cb15_1.Checked = False
        End If
        validateTB(tb15_1)
    End Sub
    Private Sub tb15_2_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_2.Leave
        If tb15_2.Text <> "" Then
            cb15_2.Checked = False
        End If
        validateTB(tb15_2)
    End Sub
    Private Sub tb15_3_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_3.Leave
        If tb15_3.Text <> "" Then
            cb15_3.Checked = False
        End If
        validateTB(tb15_3)
    End Sub
    Private Sub tb15_4_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_4.Leave
        If tb15_4.Text <> "" Then
            cb15_4.Checked = False
        End If
        validateTB(tb15_4)
    End Sub
    Private Sub tb15_5_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_5.Leave
        If tb15_5.Text <> "" Then
            cb15_5.Checked = False
        End If
        validateTB(tb15_5)
    End Sub
    Private Sub tb15_6_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_6.Leave
        If tb15_6.Text <> "" Then
            cb15_6.Checked = False
        End If
        validateTB(tb15_6)
    End Sub
    Private Sub tb15_7_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_7.Leave
        If tb15_7.Text <> "" Then
            cb15_7.Checked = False
        End If
        validateTB(tb15_7)
    End Sub
    Private Sub tb15_8_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_8.Leave
        If tb15_8.Text <> "" Then
            cb15_8.Checked = False
        End If
        validateTB(tb15_8)
    End Sub
    Private Sub tb15_9_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_9.Leave
        If tb15_9.Text <> "" Then
            cb15_9.Checked = False
        End If
        validateTB(tb15_9)
    End Sub
    Private Sub tb15_10_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_10.Leave
        If tb15_10.Text <> "" Then
            cb15_10.Checked = False
        End If
        validateTB(tb15_10)
    End Sub
    Private Sub tb15_11_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_11.Leave
        If tb15_11.Text <> "" Then
            cb15_11.Checked = False
        End If
        validateTB(tb15_11)
    End Sub
    ''' <summary>
    ''' The tb16 row has a twelfth entry, tb16_12, with no tb15 counterpart among these handlers.
    ''' Otherwise each handler follows the same uncheck-then-validate order as the tb15 ones.
    ''' </summary>
    Private Sub tb16_1_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_1.Leave
        If tb16_1.Text <> "" Then
            cb16_1.Checked = False
        End If
        validateTB(tb16_1)
    End Sub
    Private Sub tb16_2_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_2.Leave
        If tb16_2.Text <> "" Then
            cb16_2.Checked = False
        End If
        validateTB(tb16_2)
    End Sub
    Private Sub tb16_3_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_3.Leave
        If tb16_3.Text <> "" Then
            cb16_3.Checked = False
        End If
        validateTB(tb16_3)
    End Sub
    Private Sub tb16_4_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_4.Leave
        If tb16_4.Text <> "" Then
            cb16_4.Checked = False
        End If
        validateTB(tb16_4)
    End Sub
    Private Sub tb16_5_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_5.Leave
        If tb16_5.Text <> "" Then
            cb16_5.Checked = False
        End If
        validateTB(tb16_5)
    End Sub
    Private Sub tb16_6_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_6.Leave
        If tb16_6.Text <> "" Then
            cb16_6.Checked = False
        End If
        validateTB(tb16_6)
    End Sub
    Private Sub tb16_7_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_7.Leave
        If tb16_7.Text <> "" Then
            cb16_7.Checked = False
        End If
        validateTB(tb16_7)
    End Sub
    Private Sub tb16_8_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_8.Leave
        If tb16_8.Text <> "" Then
            cb16_8.Checked = False
        End If
        validateTB(tb16_8)
    End Sub
    Private Sub tb16_9_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_9.Leave
        If tb16_9.Text <> "" Then
            cb16_9.Checked = False
        End If
        validateTB(tb16_9)
    End Sub
    Private Sub tb16_10_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_10.Leave
        If tb16_10.Text <> "" Then
            cb16_10.Checked = False
        End If
        validateTB(tb16_10)
    End Sub
    Private Sub tb16_11_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_11.Leave
        If tb16_11.Text <> "" Then
            cb16_11.Checked = False
        End If
        validateTB(tb16_11)
    End Sub
    Private Sub tb16_12_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_12.Leave
        If tb16_12.Text <> "" Then
            cb16_12.Checked = False
        End If
        validateTB(tb16_12)
    End Sub


    ' ##### keine eingabe einer zahl größer als 99 und sonderzeichen #####
    Private Sub validateTB(ByVal c As Control)
        With c
            If Mid(.Name, 1, 4) = "tb15" Or Mid(.Name, 1, 4) = "tb16" Then
                If .Text = "" Then Exit Sub
                If Not isGanzzahlZwischen(.Text, 0, 99) Then
                    ' Refresh() repaints the yellow background before the modal MsgBox blocks the
                    ' message loop, so the highlight is visible while the warning is shown. The
                    ' second Refresh repaints white once it closes.
                    .BackColor = Color.Yellow
                    .Refresh()
                    MsgBox("Bitte eine Zahl zwischen 0 und 99 eingeben", MsgBoxStyle.Exclamation, progName)
                    .BackColor = Color.White
                    .Refresh()
                    ' The bad value is dropped rather than kept for correction, and focus returns
                    ' to the same box so the user re-enters it. Example: "abc" turns the box
                    ' yellow, shows the warning, then leaves it empty with focus.
                    .Text = ""
                    .Focus()
                    Exit Sub
                End If
            End If
        End With
    End Sub


    ' ##### checkbox für leer text gecheckt, dann text ungültig #####
    Private Sub cb15_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_1.CheckedChanged
        ' This is the reverse of the Leave handlers: checking the box empties the number. Emptying
        ' the text does not touch the checkbox, because the Leave handlers only uncheck it for
        ' non-empty text. The reachable states are therefore checked with empty text, unchecked
        ' with a number, or unchecked with empty text.
        If cb15_1.Checked Then
            tb15_1.Text = ""
        End If
    End Sub
    Private Sub cb15_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_2.CheckedChanged
        If cb15_2.Checked Then
            tb15_2.Text = ""
        End If
    End Sub
    Private Sub cb15_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_3.CheckedChanged
        If cb15_3.Checked Then
            tb15_3.Text = ""
        End If
    End Sub
    Private Sub cb15_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_4.CheckedChanged
        If cb15_4.Checked Then
            tb15_4.Text = ""
        End If
    End Sub
    Private Sub cb15_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_5.CheckedChanged
        If cb15_5.Checked Then
            tb15_5.Text = ""
        End If
    End Sub
    Private Sub cb15_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_6.CheckedChanged
        If cb15_6.Checked Then
            tb15_6.Text = ""
        End If
    End Sub
    Private Sub cb15_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_7.CheckedChanged
        If cb15_7.Checked Then
            tb15_7.Text = ""
        End If
    End Sub
    Private Sub cb15_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_8.CheckedChanged
        If cb15_8.Checked Then
            tb15_8.Text = ""
        End If
    End Sub
    Private Sub cb15_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_9.CheckedChanged
        If cb15_9.Checked Then
            tb15_9.Text = ""
        End If
    End Sub
    Private Sub cb15_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_10.CheckedChanged
        If cb15_10.Checked Then
            tb15_10.Text = ""
        End If
    End Sub
    Private Sub cb15_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb15_11.CheckedChanged
        If cb15_11.Checked Then
            tb15_11.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the tb16 row, including tb16_12, whose checkbox cb16_12 has no tb15
    ''' counterpart.
    ''' </summary>
    Private Sub cb16_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_1.CheckedChanged
        If cb16_1.Checked Then
            tb16_1.Text = ""
        End If
    End Sub
    Private Sub cb16_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_2.CheckedChanged
        If cb16_2.Checked Then
            tb16_2.Text = ""
        End If
    End Sub
    Private Sub cb16_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_3.CheckedChanged
        If cb16_3.Checked Then
            tb16_3.Text = ""
        End If
    End Sub
    Private Sub cb16_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_4.CheckedChanged
        If cb16_4.Checked Then
            tb16_4.Text = ""
        End If
    End Sub
    Private Sub cb16_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_5.CheckedChanged
        If cb16_5.Checked Then
            tb16_5.Text = ""
        End If
    End Sub
    Private Sub cb16_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_6.CheckedChanged
        If cb16_6.Checked Then
            tb16_6.Text = ""
        End If
    End Sub
    Private Sub cb16_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_7.CheckedChanged
        If cb16_7.Checked Then
            tb16_7.Text = ""
        End If
    End Sub
    Private Sub cb16_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_8.CheckedChanged
        If cb16_8.Checked Then
            tb16_8.Text = ""
        End If
    End Sub
    Private Sub cb16_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_9.CheckedChanged
        If cb16_9.Checked Then
            tb16_9.Text = ""
        End If
    End Sub
    Private Sub cb16_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_10.CheckedChanged
        If cb16_10.Checked Then
            tb16_10.Text = ""
        End If
    End Sub
    Private Sub cb16_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_11.CheckedChanged
        If cb16_11.Checked Then
            tb16_11.Text = ""
        End If
    End Sub
    Private Sub cb16_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb16_12.CheckedChanged
        If cb16_12.Checked Then
            tb16_12.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' InStr returns the 1-based position of Trennzeichen, or 0 when it is absent, so any
    ''' occurrence anywhere in the name is rejected. Only the string Trennzeichen is looked for,
    ''' even though the message speaks of special characters in general. The name is emptied rather
    ''' than restored, and focus goes back to the box.
    ''' </summary>
    Private Sub tbSonstiges1_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSonstiges1.Leave
        With tbSonstiges1
            If InStr(.Text, Trennzeichen) <> 0 Then
                .BackColor = Color.Yellow
                MsgBox("Bitte keine Sonderzeichen eintragen", MsgBoxStyle.Exclamation, progName)
                .BackColor = Color.White
                .Text = ""
                .Focus()
            End If
        End With
    End Sub
    ''' <summary>
    ''' Same Trennzeichen check for the second Sonstiges name; a rejected name is emptied and focus
    ''' goes back to tbSonstiges2.
    ''' </summary>
    Private Sub tbSonstiges2_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSonstiges2.Leave
        With tbSonstiges2
            If InStr(.Text, Trennzeichen) <> 0 Then
                .BackColor = Color.Yellow
                MsgBox("Bitte keine Sonderzeichen eintragen", MsgBoxStyle.Exclamation, progName)
                .BackColor = Color.White
                .Text = ""
                .Focus()
            End If
        End With
    End Sub

End Class
