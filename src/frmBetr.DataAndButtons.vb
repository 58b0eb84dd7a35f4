' Moves one record between the shared string array bEtr and this form's controls, and handles the
' form's navigation buttons. datenInFrm reads bEtr slots 3 to 73 into two labels, two combo boxes
' and three groups of check boxes. frmToDBArray writes slots 5 to 73 back, so both methods must
' walk the same slot layout. Each group ends in a flag slot whose value is held by which button of
' a toggle pair is visible; a set flag makes the save blank that group's slots. OK saves and
' returns to frmStart, Exit returns after a confirmation without saving, and the other buttons
' hide this form behind a section form.
Partial Public Class frmBetr
    Inherits System.Windows.Forms.Form

#Region "Alle Felder in frm ausfüllen"
    ''' <summary>
    ''' Fills the controls by raising i by one before each read, so the order of statements fixes
    ''' the slot layout. Slots 3 and 4 are the period labels, 5 and 6 the combo boxes and 7 to 12
    ''' CheckBox1 to 6, with the first flag at 13. Slots 14 to 32 hold the cb81 boxes, 33 the second
    ''' flag, 34 to 72 the cb82 boxes and 73 the third flag. bEtr needs an entry at index 73 or the
    ''' last reads throw. Adding a control here without the same change in frmToDBArray shifts every
    ''' later slot.
    ''' </summary>
    Private Sub datenInFrm()
        ' Starting at 2 makes the first increment land on slot 3; slots 0 to 2 are never read
        ' here.
        Dim i As Integer = 2 'BetrID überspringen und auch EvalDaten außen vor lassen

        'alle Felder ausfüllen
        i = i + 1
        ' The labels show slots 3 and 4 as stored; frmToDBArray never writes these two slots back.
        lblBetrBeg.Text = bEtr(i)
        i = i + 1
        ' cmdBetrEnd treats the text "offen" in slot 4, in any letter case, as a missing end date.
        lblBetrEnd.Text = bEtr(i)

        i = i + 1
        combo24.Text = bEtr(i)

        i = i + 1
        combo25.Text = bEtr(i)

        i = i + 1
        ' CheckBox1 to CheckBox6 come from slots 7 to 12, the six slots frmToDBArray blanks when
        ' the first group's flag is set.
        setCB(CheckBox1, bEtr(i))
        i = i + 1
        setCB(CheckBox2, bEtr(i))
        i = i + 1
        setCB(CheckBox3, bEtr(i))
        i = i + 1
        setCB(CheckBox4, bEtr(i))
        i = i + 1
        setCB(CheckBox5, bEtr(i))
        i = i + 1
        setCB(CheckBox6, bEtr(i))

        i = i + 1
        'offen oder nicht?
        If bEtr(i) = "1" Then
            ' The click handlers are called directly with Nothing as sender and e, which they do
            ' not use. Only the exact string "1" hides cmd80setNE and shows cmd80setE; any other
            ' value, the empty string included, does the reverse. frmToDBArray reads that
            ' visibility back, so slot 13 holds either "1" or "" after a load and save.
            cmd80setNE_Click(Nothing, Nothing)
        Else
            cmd80setE_Click(Nothing, Nothing)
        End If

        i = i + 1
        ' The 19 cb81 boxes fill slots 14 to 32; the second flag follows at slot 33.
        setCB(cb81_1, bEtr(i))
        i = i + 1
        setCB(cb81_2, bEtr(i))
        i = i + 1
        setCB(cb81_3, bEtr(i))
        i = i + 1
        setCB(cb81_4, bEtr(i))
        i = i + 1
        setCB(cb81_5, bEtr(i))
        i = i + 1
        setCB(cb81_6, bEtr(i))
        i = i + 1
        setCB(cb81_7, bEtr(i))
        i = i + 1
        setCB(cb81_8, bEtr(i))
        i = i + 1
        setCB(cb81_9, bEtr(i))
        i = i + 1
        setCB(cb81_10, bEtr(i))
        i = i + 1
        setCB(cb81_11, bEtr(i))
        i = i + 1
        setCB(cb81_12, bEtr(i))
        i = i + 1
        setCB(cb81_13, bEtr(i))
        i = i + 1
        setCB(cb81_14, bEtr(i))
        i = i + 1
        setCB(cb81_15, bEtr(i))
        i = i + 1
        setCB(cb81_16, bEtr(i))
        i = i + 1
        setCB(cb81_17, bEtr(i))
        i = i + 1
        setCB(cb81_18, bEtr(i))
        i = i + 1
        setCB(cb81_19, bEtr(i))

        i = i + 1
        'offen oder nicht?
        If bEtr(i) = "1" Then
            ' Slot 33 sets the cb81 button pair by the same rule: "1" hides cmd81setNE, and
            ' anything else shows it.
            cmd81setNE_Click(Nothing, Nothing)
        Else
            cmd81setE_Click(Nothing, Nothing)
        End If

        i = i + 1
        ' The 39 cb82 boxes fill slots 34 to 72 in order, so cb82_39 comes from slot 72.
        setCB(cb82_1, bEtr(i))
        i = i + 1
        setCB(cb82_2, bEtr(i))
        i = i + 1
        setCB(cb82_3, bEtr(i))
        i = i + 1
        setCB(cb82_4, bEtr(i))
        i = i + 1
        setCB(cb82_5, bEtr(i))
        i = i + 1
        setCB(cb82_6, bEtr(i))
        i = i + 1
        setCB(cb82_7, bEtr(i))
        i = i + 1
        setCB(cb82_8, bEtr(i))
        i = i + 1
        setCB(cb82_9, bEtr(i))

        i = i + 1
        setCB(cb82_10, bEtr(i))
        i = i + 1
        setCB(cb82_11, bEtr(i))
        i = i + 1
        setCB(cb82_12, bEtr(i))
        i = i + 1
        setCB(cb82_13, bEtr(i))
        i = i + 1
        setCB(cb82_14, bEtr(i))
        i = i + 1
        setCB(cb82_15, bEtr(i))
        i = i + 1
        setCB(cb82_16, bEtr(i))
        i = i + 1
        setCB(cb82_17, bEtr(i))
        i = i + 1
        setCB(cb82_18, bEtr(i))
        i = i + 1
        setCB(cb82_19, bEtr(i))

        i = i + 1
        setCB(cb82_20, bEtr(i))
        i = i + 1
        setCB(cb82_21, bEtr(i))
        i = i + 1
        setCB(cb82_22, bEtr(i))
        i = i + 1
        setCB(cb82_23, bEtr(i))
        i = i + 1
        setCB(cb82_24, bEtr(i))
        i = i + 1
        setCB(cb82_25, bEtr(i))
        i = i + 1
        setCB(cb82_26, bEtr(i))
        i = i + 1
        setCB(cb82_27, bEtr(i))
        i = i + 1
        setCB(cb82_28, bEtr(i))
        i = i + 1
        setCB(cb82_29, bEtr(i))

        i = i + 1
        setCB(cb82_30, bEtr(i))
        i = i + 1
        setCB(cb82_31, bEtr(i))
        i = i + 1
        setCB(cb82_32, bEtr(i))
        i = i + 1
        setCB(cb82_33, bEtr(i))
        i = i + 1
        setCB(cb82_34, bEtr(i))
        i = i + 1
        setCB(cb82_35, bEtr(i))
        i = i + 1
        setCB(cb82_36, bEtr(i))
        i = i + 1
        setCB(cb82_37, bEtr(i))
        i = i + 1
        setCB(cb82_38, bEtr(i))

        i = i + 1
        setCB(cb82_39, bEtr(i))
        ' Slot 73 is the last slot read; it sets the cb82 button pair the same way slots 13 and 33
        ' set theirs.
        i = i + 1
        'offen oder nicht?
        If bEtr(i) = "1" Then
            cmd82setNE_Click(Nothing, Nothing)
        Else
            cmd82setE_Click(Nothing, Nothing)
        End If


    End Sub
#End Region

#Region "Alle Felder aus frm ins DBArr speichern"
    ''' <summary>
    ''' Writes the controls back in the same slot order that datenInFrm reads them, then turns each
    ''' group's button pair into its flag slot. Slots 3 and 4 are not written, so the period stays
    ''' as it is in bEtr. When a flag is set, the group's slots are blanked in the array only; the
    ''' check boxes on the form keep their ticks.
    ''' </summary>
    Private Sub frmToDBArray()

        ' aktBetrID is copied from slot 2 before any slot is written; slot 2 itself is not changed
        ' here.
        aktBetrID = bEtr(2)

        ' Starting at 4 makes the first write land on slot 5, the slot datenInFrm fills combo24
        ' from.
        Dim i As Integer = 4 'Betreuungsanfang und Betreuungsende außen vor lassen

        i = i + 1
        bEtr(i) = combo24.Text
        i = i + 1
        bEtr(i) = combo25.Text

        i = i + 1
        ' Whatever getCB returns for a box is stored in its slot unchanged.
        bEtr(i) = getCB(CheckBox1)
        i = i + 1
        bEtr(i) = getCB(CheckBox2)
        i = i + 1
        bEtr(i) = getCB(CheckBox3)
        i = i + 1
        bEtr(i) = getCB(CheckBox4)
        i = i + 1
        bEtr(i) = getCB(CheckBox5)
        i = i + 1
        bEtr(i) = getCB(CheckBox6)

        i = i + 1
        'offen oder nicht?
        If cmd80setNE.Visible = True Then
            ' A visible cmd80setNE means the first group is not flagged. Slot 13 is then emptied,
            ' and slots 7 to 12 keep the values just written.
            bEtr(i) = ""
        Else
            'ALLE Angaben in diesem Abschnitt löschen
            bEtr(i) = "1"
            ' With i at 13, j from 1 to 6 blanks slots 12 down to 7, which are exactly CheckBox1
            ' to CheckBox6. This count must equal the group's box count, or a neighbouring slot
            ' gets blanked or a box slot is missed.
            For j As Integer = 1 To 6
                bEtr(i - j) = ""
            Next
        End If

        i = i + 1
        bEtr(i) = getCB(cb81_1)
        i = i + 1
        bEtr(i) = getCB(cb81_2)
        i = i + 1
        bEtr(i) = getCB(cb81_3)
        i = i + 1
        bEtr(i) = getCB(cb81_4)
        i = i + 1
        bEtr(i) = getCB(cb81_5)
        i = i + 1
        bEtr(i) = getCB(cb81_6)
        i = i + 1
        bEtr(i) = getCB(cb81_7)
        i = i + 1
        bEtr(i) = getCB(cb81_8)
        i = i + 1
        bEtr(i) = getCB(cb81_9)
        i = i + 1
        bEtr(i) = getCB(cb81_10)
        i = i + 1
        bEtr(i) = getCB(cb81_11)
        i = i + 1
        bEtr(i) = getCB(cb81_12)
        i = i + 1
        bEtr(i) = getCB(cb81_13)
        i = i + 1
        bEtr(i) = getCB(cb81_14)
        i = i + 1
        bEtr(i) = getCB(cb81_15)
        i = i + 1
        bEtr(i) = getCB(cb81_16)
        i = i + 1
        bEtr(i) = getCB(cb81_17)
        i = i + 1
        bEtr(i) = getCB(cb81_18)
        i = i + 1
        bEtr(i) = getCB(cb81_19)

        i = i + 1
        'offen oder nicht?
        If cmd81setNE.Visible = True Then
            ' The visibility of cmd81setNE, not any check box, decides slot 33.
            bEtr(i) = ""
        Else
            'ALLE Angaben in diesem Abschnitt löschen
            bEtr(i) = "1"
            ' With i at 33, j from 1 to 19 blanks slots 32 down to 14, the cb81 boxes, and leaves
            ' the first flag at slot 13 untouched.
            For j As Integer = 1 To 19
                bEtr(i - j) = ""
            Next
        End If

        i = i + 1
        ' cb82_1 to cb82_39 go to slots 34 to 72 in order, matching datenInFrm.
        bEtr(i) = getCB(cb82_1)
        i = i + 1
        bEtr(i) = getCB(cb82_2)
        i = i + 1
        bEtr(i) = getCB(cb82_3)
        i = i + 1
        bEtr(i) = getCB(cb82_4)
        i = i + 1
        bEtr(i) = getCB(cb82_5)
        i = i + 1
        bEtr(i) = getCB(cb82_6)
        i = i + 1
        bEtr(i) = getCB(cb82_7)
        i = i + 1
        bEtr(i) = getCB(cb82_8)
        i = i + 1
        bEtr(i) = getCB(cb82_9)

        i = i + 1
        bEtr(i) = getCB(cb82_10)
        i = i + 1
        bEtr(i) = getCB(cb82_11)
        i = i + 1
        bEtr(i) = getCB(cb82_12)
        i = i + 1
        bEtr(i) = getCB(cb82_13)
        i = i + 1
        bEtr(i) = getCB(cb82_14)
        i = i + 1
        bEtr(i) = getCB(cb82_15)
        i = i + 1
        bEtr(i) = getCB(cb82_16)
        i = i + 1
        bEtr(i) = getCB(cb82_17)
        i = i + 1
        bEtr(i) = getCB(cb82_18)
        i = i + 1
        bEtr(i) = getCB(cb82_19)

        i = i + 1
        bEtr(i) = getCB(cb82_20)
        i = i + 1
        bEtr(i) = getCB(cb82_21)
        i = i + 1
        bEtr(i) = getCB(cb82_22)
        i = i + 1
        bEtr(i) = getCB(cb82_23)
        i = i + 1
        bEtr(i) = getCB(cb82_24)
        i = i + 1
        bEtr(i) = getCB(cb82_25)
        i = i + 1
        bEtr(i) = getCB(cb82_26)
        i = i + 1
        bEtr(i) = getCB(cb82_27)
        i = i + 1
        bEtr(i) = getCB(cb82_28)
        i = i + 1
        bEtr(i) = getCB(cb82_29)

        i = i + 1
        bEtr(i) = getCB(cb82_30)
        i = i + 1
        bEtr(i) = getCB(cb82_31)
        i = i + 1
        bEtr(i) = getCB(cb82_32)
        i = i + 1
        bEtr(i) = getCB(cb82_33)
        i = i + 1
        bEtr(i) = getCB(cb82_34)
        i = i + 1
        bEtr(i) = getCB(cb82_35)
        i = i + 1
        bEtr(i) = getCB(cb82_36)
        i = i + 1
        bEtr(i) = getCB(cb82_37)
        i = i + 1
        bEtr(i) = getCB(cb82_38)

        i = i + 1
        bEtr(i) = getCB(cb82_39)
        i = i + 1
        'offen oder nicht?
        If cmd82setNE.Visible = True Then
            ' An unflagged cb82 group leaves slot 73 empty and keeps the 39 box values just
            ' written.
            bEtr(i) = ""
        Else
            'ALLE Angaben in diesem Abschnitt löschen
            bEtr(i) = "1"
            ' With i at 73, j from 1 to 39 blanks slots 72 down to 34, the cb82 boxes, and leaves
            ' the second flag at slot 33 untouched.
            For j As Integer = 1 To 39
                bEtr(i - j) = ""
            Next
        End If
    End Sub
#End Region

#Region "OK, EXIT, ..."
    ''' <summary>
    ''' The controls are copied into bEtr first. Then feedBack records the outcome and frmStart is
    ''' shown, and only after that is this form closed.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'alle Felder aus frm ins DBArr speichern
        frmToDBArray()
        feedBack = "frmBetr.OK"
        frmStart.Show()
        ' isClosingGewollt is set before Close so it already reads True while the form closes; the
        ' Exit path sets it the same way.
        isClosingGewollt = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Leaves without calling frmToDBArray, so control values changed in this form are not copied
    ''' into bEtr. The user must first answer Yes; No keeps the form open and unchanged.
    ''' </summary>
    Private Sub cmdExit_Click(sender As System.Object, e As System.EventArgs) Handles cmdExit.Click
        Dim xl As MsgBoxResult
        xl = MsgBox("Sollen die Änderungen seit Beginn der Bearbeitung dieser Betreuung verworfen werden?",
                    MsgBoxStyle.Question Or MsgBoxStyle.YesNo,
                    progName)

        If xl = MsgBoxResult.Yes Then
            feedBack = "frmBetr.Exit"
            frmStart.Show()
            isClosingGewollt = True
            Me.Close()
        Else
            'nichts machen
        End If
    End Sub
#End Region

#Region "Abschnitte"
    ''' <summary>
    ''' Each section button shows its own form and hides this one instead of closing it. The
    ''' controls keep their values, and feedBack and isClosingGewollt are not touched. The same
    ''' pattern repeats for every section button below.
    ''' </summary>
    Private Sub cmdVorerfahrung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVorerfahrung.Click
        frmVorerfahrung.Show()
        Me.Hide()
    End Sub
    Private Sub cmdHauptdrogen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHauptdrogen.Click
        frmHauptdrogen.Show()
        Me.Hide()
    End Sub
    Private Sub cmdHauptdrogenGS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHauptDrogenGS.Click
        frmHauptdrogenGS.Show()
        Me.Hide()
    End Sub
    Private Sub cmdVerlaudoKonsum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerlaudoKonsum.Click
        frmVerlauDoKonsum.Show()
        Me.Hide()
    End Sub
    Private Sub cmdVerlaudoKonsumGS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerlaudoKonsumGS.Click
        frmVerlaudoKonsumGS.Show()
        Me.Hide()
    End Sub
    Private Sub cmdVerlaudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerlaudo.Click
        frmVerlauDo.Show()
        Me.Hide()
    End Sub
    Private Sub cmdVerlauDoGesundheit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerlauDoGesundheit.Click
        frmVerlauDoGesundheit.Show()
        Me.Hide()
    End Sub
    Private Sub cmdDiagnose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDiagnose.Click
        frmDiagnosen.Show()
        Me.Hide()
    End Sub
#Region "SubApps"
    ''' <summary>
    ''' Opens frmDatenEnde only when slot 4 is not the text "offen". LCase makes the test ignore
    ''' letter case, so "Offen" and "OFFEN" also block it. Any other value, the empty string
    ''' included, passes.
    ''' </summary>
    Private Sub cmdBetrEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBetrEnd.Click
        If LCase(bEtr(4)) = "offen" Then
            Dim xl As MsgBoxResult
            xl = MsgBox("Bitte zuerst Datum für das Betreuungsende eingeben",
            MsgBoxStyle.OkOnly Or MsgBoxStyle.Information,
                    progName)
        Else
            'zum Frm wechseln
            frmDatenEnde.Show()
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Opens frmBetreuungszeitraum modally; ShowDialog returns only after the dialog closes, and
    ''' this form stays visible behind it. isAusFrmBetr is set to True first so it already holds
    ''' while the dialog runs; nothing here resets it.
    ''' </summary>
    Private Sub cmdBetrZeitraumVerändern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBetrZeitraumVerändern.Click
        isAusFrmBetr = True
        frmBetreuungszeitraum.ShowDialog()
    End Sub
#End Region
#End Region

#Region "'offen' machen/zumachen"
    ''' <summary>
    ''' Each handler pair keeps exactly one button of its pair visible. A hidden cmd80setNE is the
    ''' flagged state, in which frmToDBArray writes "1" to slot 13 and blanks the group. datenInFrm
    ''' calls these handlers to restore the state.
    ''' </summary>
    Private Sub cmd80setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd80setNE.Click
        cmd80setNE.Visible = False
        cmd80setE.Visible = True
    End Sub
    ''' <summary>
    ''' A visible cmd80setNE is the unflagged state, saved as an empty slot 13. Neither handler
    ''' changes the check boxes.
    ''' </summary>
    Private Sub cmd80setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd80setE.Click
        cmd80setNE.Visible = True
        cmd80setE.Visible = False
    End Sub
    ''' <summary>
    ''' Same pair logic for the cb81 group, saved to slot 33.
    ''' </summary>
    Private Sub cmd81setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd81setNE.Click
        cmd81setNE.Visible = False
        cmd81setE.Visible = True
    End Sub
    Private Sub cmd81setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd81setE.Click
        cmd81setNE.Visible = True
        cmd81setE.Visible = False
    End Sub
    ''' <summary>
    ''' Same pair logic for the cb82 group, saved to slot 73.
    ''' </summary>
    Private Sub cmd82setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd82setNE.Click
        cmd82setNE.Visible = False
        cmd82setE.Visible = True
    End Sub
    Private Sub cmd82setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd82setE.Click
        cmd82setNE.Visible = True
        cmd82setE.Visible = False
    End Sub
#End Region

#Region "bei cb chk changed"
    ''' <summary>
    ''' Makes cb82_39 exclusive: ticking it clears cb82_1 to cb82_38. Each cleared box raises its
    ''' own CheckedChanged, but those handlers act only on a tick, so no loop starts. Unticking
    ''' cb82_39 changes nothing else.
    ''' </summary>
    Private Sub cb82_39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_39.CheckedChanged
        If cb82_39.Checked = True Then
            cb82_1.Checked = False
            cb82_2.Checked = False
            cb82_3.Checked = False
            cb82_4.Checked = False
            cb82_5.Checked = False
            cb82_6.Checked = False
            cb82_7.Checked = False
            cb82_8.Checked = False
            cb82_9.Checked = False
            cb82_10.Checked = False
            cb82_11.Checked = False
            cb82_12.Checked = False
            cb82_13.Checked = False
            cb82_14.Checked = False
            cb82_15.Checked = False
            cb82_16.Checked = False
            cb82_17.Checked = False
            cb82_18.Checked = False
            cb82_19.Checked = False
            cb82_20.Checked = False
            cb82_21.Checked = False
            cb82_22.Checked = False
            cb82_23.Checked = False
            cb82_24.Checked = False
            cb82_25.Checked = False
            cb82_26.Checked = False
            cb82_27.Checked = False
            cb82_28.Checked = False
            cb82_29.Checked = False
            cb82_30.Checked = False
            cb82_31.Checked = False
            cb82_32.Checked = False
            cb82_33.Checked = False
            cb82_34.Checked = False
            cb82_35.Checked = False
            cb82_36.Checked = False
            cb82_37.Checked = False
            cb82_38.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Ticking any of cb82_1 to cb82_38 clears cb82_39, and this one-line rule repeats for each of
    ''' them. The CheckedChanged that follows on cb82_39 finds it unchecked and does nothing, so the
    ''' other ticks stay. Unticking a box leaves cb82_39 as it is.
    ''' </summary>
    Private Sub cb82_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_1.CheckedChanged
        If cb82_1.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_2.CheckedChanged
        If cb82_2.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_3.CheckedChanged
        If cb82_3.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_4.CheckedChanged
        If cb82_4.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_5.CheckedChanged
        If cb82_5.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_6.CheckedChanged
        If cb82_6.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_7.CheckedChanged
        If cb82_7.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_8.CheckedChanged
        If cb82_8.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_9.CheckedChanged
        If cb82_9.Checked = True Then cb82_39.Checked = False
    End Sub

    ''' <summary>
    ''' Same rule for cb82_10 to cb82_19.
    ''' </summary>
    Private Sub cb82_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_10.CheckedChanged
        If cb82_10.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_11.CheckedChanged
        If cb82_11.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_12.CheckedChanged
        If cb82_12.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_13.CheckedChanged
        If cb82_13.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_14.CheckedChanged
        If cb82_14.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_15.CheckedChanged
        If cb82_15.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_16.CheckedChanged
        If cb82_16.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_17.CheckedChanged
        If cb82_17.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_18.CheckedChanged
        If cb82_18.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_19.CheckedChanged
        If cb82_19.Checked = True Then cb82_39.Checked = False
    End Sub

    ''' <summary>
    ''' Same rule for cb82_20 to cb82_29.
    ''' </summary>
    Private Sub cb82_20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_20.CheckedChanged
        If cb82_20.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_21.CheckedChanged
        If cb82_21.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_22.CheckedChanged
        If cb82_22.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_23.CheckedChanged
        If cb82_23.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_24.CheckedChanged
        If cb82_24.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_25.CheckedChanged
        If cb82_25.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_26.CheckedChanged
        If cb82_26.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_27.CheckedChanged
        If cb82_27.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_28.CheckedChanged
        If cb82_28.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_29.CheckedChanged
        If cb82_29.Checked = True Then cb82_39.Checked = False
    End Sub

    ''' <summary>
    ''' Same rule for cb82_30 to cb82_38.
    ''' </summary>
    Private Sub cb82_30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_30.CheckedChanged
        If cb82_30.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_31.CheckedChanged
        If cb82_31.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_32.CheckedChanged
        If cb82_32.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_33.CheckedChanged
        If cb82_33.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_34.CheckedChanged
        If cb82_34.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_35.CheckedChanged
        If cb82_35.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_36.CheckedChanged
        If cb82_36.Checked = True Then cb82_39.Checked = False
    End Sub
    Private Sub cb82_37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_37.CheckedChanged
        If cb82_37.Checked = True Then cb82_39.Checked = False
    End Sub
    ''' <summary>
    ''' cb82_38 is the last box covered; a new box in the group needs its own handler here and a
    ''' line in the cb82_39 handler, or the two boxes can both stay ticked.
    ''' </summary>
    Private Sub cb82_38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb82_38.CheckedChanged
        If cb82_38.Checked = True Then cb82_39.Checked = False
    End Sub
#End Region

End Class
