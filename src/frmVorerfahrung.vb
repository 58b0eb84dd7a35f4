''' <summary>
''' Edits one contiguous block of the shared moMain.bEtr string array, indexes 74 to 106, through
''' checkboxes, a pair of toggle buttons and ten textbox/radio-button groups. Load copies the array
''' into the controls, OK copies the controls back and returns to frmBetr, and Cancel returns after
''' confirmation without writing anything. Every close is cancelled unless moMain.isClosingGewollt
''' was set to True just before Close, so the form can only be left through those two buttons. The
''' CheckedChanged and Leave handlers keep choices exclusive: cb26_22 against cb26_1 to cb26_21, and
''' each textbox against its two code radio buttons.
''' </summary>
Public Class frmVorerfahrung

    ''' <summary>
    ''' Sets the title and label first, then fills the controls from moMain.bEtr. datenToFrm sets
    ''' radio buttons directly, so their handlers below already run during load and empty the
    ''' textbox of any group loaded with a code.
    ''' </summary>
    Private Sub frmVorerfahrung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initFrm()
        datenToFrm()
    End Sub
    ''' <summary>
    ''' The flag works as a one-shot pass: a close that follows a button setting isClosingGewollt
    ''' goes through and resets it to False. The next close attempt, from the title bar or
    ''' elsewhere, is cancelled again.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.FormClosing
        If moMain.isClosingGewollt Then
            moMain.isClosingGewollt = False
        Else
            ' Abfangen des normalen Schließvorgangs
            e.Cancel = True
        End If
    End Sub
    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""

    Private Sub initFrm()

        Me.Text = moMain.progName
        ' The label joins kErn(2) and kErn(3) with a space, then bEtr(3) and bEtr(4) with a dash.
        ' None of these indexes lie in the 74 to 106 block this form edits, and the form never
        ' writes them.
        lblNameKlient.Text = moMain.kErn(2) & " " & moMain.kErn(3) & " - Betreuungszeitraum: " & moMain.bEtr(3) & "-" & moMain.bEtr(4)

    End Sub
    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""

    Private Sub datenToFrm()

        ' Sammelpositionen 74 - Vorerfahrung

        Dim w As Integer = 74

        ' Index 74 is the first slot of the block, so checkbox cb26_n is read from bEtr(73 + n):
        ' cb26_1 uses 74 and cb26_22 uses 95. The w += 1 steps must stay in the same order as in
        ' frmToDBArray, or values land in the wrong controls.
        w += 0
        moMain.setCB(cb26_1, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_2, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_3, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_4, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_5, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_6, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_7, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_8, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_9, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_10, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_11, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_12, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_13, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_14, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_15, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_16, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_17, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_18, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_19, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_20, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_21, moMain.bEtr(w))
        w += 1
        moMain.setCB(cb26_22, moMain.bEtr(w))
        w += 1
        ' Slot 96 is a flag. "1" calls cmd26setNE_Click, which hides cmd26setNE and shows
        ' cmd26setE; any other value calls cmd26setE_Click and shows cmd26setNE instead.
        ' frmToDBArray reads this state back from cmd26setNE.Visible. Passing Nothing for sender
        ' and e works because both handlers ignore their arguments.
        If moMain.bEtr(w) = "1" Then
            cmd26setNE_Click(Nothing, Nothing)
        Else
            cmd26setE_Click(Nothing, Nothing)
        End If
        '###################################################

        w += 1
        ' Slots 97 to 106 each hold either one of two codes or free text. "-77" checks the _Null
        ' radio button, "-88" checks the _NE one, and anything else, including an empty string,
        ' goes into the textbox with no radio button set by this code. Slot order: 97 tb27, 98
        ' tb28, 99 tb29, 100 tb29_1, 101 tb30, 102 tb31, 103 tb32, 104 tb32_1, 105 tb33, 106 tb34.
        If moMain.bEtr(w) = "-77" Then
            rb27_Null.Checked = True
        ElseIf moMain.bEtr(w) = "-88" Then
            rb27_NE.Checked = True
        Else
            tb27.Text = moMain.bEtr(w)
        End If

        w += 1
        If moMain.bEtr(w) = "-77" Then
            rb28_Null.Checked = True
        ElseIf moMain.bEtr(w) = "-88" Then
            rb28_NE.Checked = True
        Else
            tb28.Text = moMain.bEtr(w)
        End If

        w += 1
        If moMain.bEtr(w) = "-77" Then
            rb29_Null.Checked = True
        ElseIf moMain.bEtr(w) = "-88" Then
            rb29_NE.Checked = True
        Else
            tb29.Text = moMain.bEtr(w)
        End If

        ' Slot 100 belongs to the 29_1 group. Each suffixed group takes the slot right after its
        ' base group, which moves every later group along by one.
        w += 1
        If moMain.bEtr(w) = "-77" Then
            rb29_1_Null.Checked = True
        ElseIf moMain.bEtr(w) = "-88" Then
            rb29_1_NE.Checked = True
        Else
            tb29_1.Text = moMain.bEtr(w)
        End If

        w += 1
        If moMain.bEtr(w) = "-77" Then
            rb30_Null.Checked = True
        ElseIf moMain.bEtr(w) = "-88" Then
            rb30_NE.Checked = True
        Else
            tb30.Text = moMain.bEtr(w)
        End If

        w += 1
        If moMain.bEtr(w) = "-77" Then
            rb31_Null.Checked = True
        ElseIf moMain.bEtr(w) = "-88" Then
            rb31_NE.Checked = True
        Else
            tb31.Text = moMain.bEtr(w)
        End If

        w += 1
        If moMain.bEtr(w) = "-77" Then
            rb32_Null.Checked = True
        ElseIf moMain.bEtr(w) = "-88" Then
            rb32_NE.Checked = True
        Else
            tb32.Text = moMain.bEtr(w)
        End If

        ' Slot 104 holds the 32_1 group, which leaves 105 and 106 for tb33 and tb34 at the end of
        ' the block.
        w += 1
        If moMain.bEtr(w) = "-77" Then
            rb32_1_Null.Checked = True
        ElseIf moMain.bEtr(w) = "-88" Then
            rb32_1_NE.Checked = True
        Else
            tb32_1.Text = moMain.bEtr(w)
        End If

        w += 1
        If moMain.bEtr(w) = "-77" Then
            rb33_Null.Checked = True
        ElseIf moMain.bEtr(w) = "-88" Then
            rb33_NE.Checked = True
        Else
            tb33.Text = moMain.bEtr(w)
        End If

        w += 1
        If moMain.bEtr(w) = "-77" Then
            rb34_Null.Checked = True
        ElseIf moMain.bEtr(w) = "-88" Then
            rb34_NE.Checked = True
        Else
            tb34.Text = moMain.bEtr(w)
        End If

    End Sub
    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
    Private Sub frmToDBArray()

        ' Mirrors datenToFrm with the same index walk from 74: cb26_n goes to 73 + n, the flag to
        ' 96 and the ten groups to 97 through 106. Both methods must change together.
        Dim w As Integer = 74

        w += 0
        moMain.bEtr(w) = moMain.getCB(cb26_1)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_2)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_3)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_4)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_5)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_6)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_7)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_8)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_9)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_10)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_11)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_12)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_13)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_14)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_15)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_16)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_17)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_18)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_19)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_20)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_21)
        w += 1
        moMain.bEtr(w) = moMain.getCB(cb26_22)
        w += 1

        ' datenToFrm leaves cmd26setNE visible for any flag other than "1". That state is saved as
        ' an empty flag, and the checkbox values written above are kept.
        If cmd26setNE.Visible = True Then  'Erhoben
            moMain.bEtr(w) = ""
        Else  'nicht erhoben
            ' The other state stores "1" and overwrites the 22 checkbox slots just written. With w
            ' at 96, ii running from 1 to 22 empties indexes 95 down to 74, so checkbox ticks are
            ' not kept when this state is saved.
            moMain.bEtr(w) = "1"
            For ii As Integer = 1 To 22
                moMain.bEtr(w - ii) = ""
            Next
        End If


        '###################################################

        w += 1
        ' Each group stores its radio-button code first and falls back to the textbox text. With
        ' no radio button checked, an empty textbox therefore saves an empty string. _Null is
        ' tested before _NE, so "-77" would win if both were checked.
        If rb27_Null.Checked = True Then
            moMain.bEtr(w) = "-77"
        ElseIf rb27_NE.Checked = True Then
            moMain.bEtr(w) = "-88"
        Else
            moMain.bEtr(w) = tb27.Text
        End If

        w += 1
        If rb28_Null.Checked = True Then
            moMain.bEtr(w) = "-77"
        ElseIf rb28_NE.Checked = True Then
            moMain.bEtr(w) = "-88"
        Else
            moMain.bEtr(w) = tb28.Text
        End If

        w += 1
        If rb29_Null.Checked = True Then
            moMain.bEtr(w) = "-77"
        ElseIf rb29_NE.Checked = True Then
            moMain.bEtr(w) = "-88"
        Else
            moMain.bEtr(w) = tb29.Text
        End If

        w += 1
        If rb29_1_Null.Checked = True Then
            moMain.bEtr(w) = "-77"
        ElseIf rb29_1_NE.Checked = True Then
            moMain.bEtr(w) = "-88"
        Else
            moMain.bEtr(w) = tb29_1.Text
        End If

        w += 1
        If rb30_Null.Checked = True Then
            moMain.bEtr(w) = "-77"
        ElseIf rb30_NE.Checked = True Then
            moMain.bEtr(w) = "-88"
        Else
            moMain.bEtr(w) = tb30.Text
        End If

        w += 1
        If rb31_Null.Checked = True Then
            moMain.bEtr(w) = "-77"
        ElseIf rb31_NE.Checked = True Then
            moMain.bEtr(w) = "-88"
        Else
            moMain.bEtr(w) = tb31.Text
        End If

        w += 1
        If rb32_Null.Checked = True Then
            moMain.bEtr(w) = "-77"
        ElseIf rb32_NE.Checked = True Then
            moMain.bEtr(w) = "-88"
        Else
            moMain.bEtr(w) = tb32.Text
        End If

        w += 1
        If rb32_1_Null.Checked = True Then
            moMain.bEtr(w) = "-77"
        ElseIf rb32_1_NE.Checked = True Then
            moMain.bEtr(w) = "-88"
        Else
            moMain.bEtr(w) = tb32_1.Text
        End If

        w += 1
        If rb33_Null.Checked = True Then
            moMain.bEtr(w) = "-77"
        ElseIf rb33_NE.Checked = True Then
            moMain.bEtr(w) = "-88"
        Else
            moMain.bEtr(w) = tb33.Text
        End If

        w += 1
        If rb34_Null.Checked = True Then
            moMain.bEtr(w) = "-77"
        ElseIf rb34_NE.Checked = True Then
            moMain.bEtr(w) = "-88"
        Else
            moMain.bEtr(w) = tb34.Text
        End If

    End Sub
    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
    Private Sub cmdOK_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' The controls must be written back before Close. The flag is set immediately before Close
        ' because Form_Closing consumes it; without it the close would be cancelled while frmBetr
        ' is already shown.
        frmToDBArray()
        frmBetr.Show()
        moMain.isClosingGewollt = True
        Me.Close()

    End Sub
    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click

        ' On Yes nothing is written to moMain.bEtr, because only frmToDBArray writes the array, so
        ' the values from the last load remain. On No the form simply stays open.
        Dim mb As MsgBoxResult = MsgBox("Sollen die Änderungen seit Fensteröffnung verworfen werden?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, moMain.progName)
        If mb = MsgBoxResult.Yes Then
            frmBetr.Show()
            moMain.isClosingGewollt = True
            Me.Close()
        ElseIf mb = MsgBoxResult.No Then
        End If
    End Sub
    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""

    Private Sub cmd26setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd26setNE.Click
        ' cmd26setNE and cmd26setE act as a single toggle: after either handler runs, exactly one
        ' of them is visible. frmToDBArray reads the state from cmd26setNE.Visible alone.
        cmd26setNE.Visible = False
        cmd26setE.Visible = True
    End Sub

    Private Sub cmd26setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd26setE.Click
        cmd26setNE.Visible = True
        cmd26setE.Visible = False
    End Sub

    Private Sub cb26_22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_22.CheckedChanged
        ' Unchecking cb26_1 to cb26_21 fires their handlers, but those only act when their box
        ' becomes checked, so nothing chains back to cb26_22. Unchecking cb26_22 itself leaves the
        ' other boxes as they are.
        If cb26_22.Checked Then

            cb26_1.Checked = False
            cb26_2.Checked = False
            cb26_3.Checked = False
            cb26_4.Checked = False
            cb26_5.Checked = False
            cb26_6.Checked = False
            cb26_7.Checked = False
            cb26_8.Checked = False
            cb26_9.Checked = False
            cb26_10.Checked = False
            cb26_11.Checked = False
            cb26_12.Checked = False
            cb26_13.Checked = False
            cb26_14.Checked = False
            cb26_15.Checked = False
            cb26_16.Checked = False
            cb26_17.Checked = False
            cb26_18.Checked = False
            cb26_19.Checked = False
            cb26_20.Checked = False
            cb26_21.Checked = False

        End If
    End Sub

    ''' <summary>
    ''' Each of cb26_1 to cb26_21 clears cb26_22 when it becomes checked. The resulting cb26_22
    ''' event finds that box unchecked and does nothing, so the two sides cannot undo each other.
    ''' </summary>
    Private Sub cb26_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_1.CheckedChanged
        If cb26_1.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_2.CheckedChanged
        If cb26_2.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_3.CheckedChanged
        If cb26_3.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_4.CheckedChanged
        If cb26_4.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_5.CheckedChanged
        If cb26_5.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_6.CheckedChanged
        If cb26_6.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_7.CheckedChanged
        If cb26_7.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_8.CheckedChanged
        If cb26_8.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_9.CheckedChanged
        If cb26_9.Checked Then
            cb26_22.Checked = False
        End If

    End Sub

    Private Sub cb26_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_10.CheckedChanged
        If cb26_10.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_11.CheckedChanged
        If cb26_11.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_12.CheckedChanged
        If cb26_12.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_13.CheckedChanged
        If cb26_13.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_14.CheckedChanged
        If cb26_14.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_15.CheckedChanged
        If cb26_15.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_16.CheckedChanged
        If cb26_16.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_17.CheckedChanged
        If cb26_17.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_18.CheckedChanged
        If cb26_18.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_19.CheckedChanged
        If cb26_19.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    Private Sub cb26_20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_20.CheckedChanged
        If cb26_20.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' cb26_21 is the last box tied to cb26_22. A new checkbox in this block needs a matching
    ''' handler here, a line in the cb26_22 handler, and load and save lines at its own slot.
    ''' </summary>
    Private Sub cb26_21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb26_21.CheckedChanged

        If cb26_21.Checked Then
            cb26_22.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Choosing a code radio button empties the group's textbox, so frmToDBArray never sees a code
    ''' and leftover text at the same time. The handler ignores the unchecking event.
    ''' </summary>
    Private Sub rb27_Null_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb27_Null.CheckedChanged
        If rb27_Null.Checked Then
            tb27.Text = ""
        End If
    End Sub

    Private Sub rb27_NE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb27_NE.CheckedChanged
        If rb27_NE.Checked Then
            tb27.Text = ""
        End If
    End Sub

    Private Sub rb28_Null_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb28_Null.CheckedChanged
        If rb28_Null.Checked Then
            tb28.Text = ""
        End If
    End Sub

    Private Sub rb28_NE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb28_NE.CheckedChanged
        If rb28_NE.Checked Then
            tb28.Text = ""
        End If
    End Sub

    Private Sub rb29_Null_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb29_Null.CheckedChanged
        If rb29_Null.Checked Then
            tb29.Text = ""
        End If
    End Sub

    Private Sub rb29_NE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb29_NE.CheckedChanged
        If rb29_NE.Checked Then
            tb29.Text = ""
        End If
    End Sub

    Private Sub rb29_1_Null_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb29_1_Null.CheckedChanged
        If rb29_1_Null.Checked Then
            tb29_1.Text = ""
        End If
    End Sub

    Private Sub rb29_1_NE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb29_1_NE.CheckedChanged
        If rb29_1_NE.Checked Then
            tb29_1.Text = ""
        End If
    End Sub

    Private Sub rb30_Null_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb30_Null.CheckedChanged
        If rb30_Null.Checked Then
            tb30.Text = ""
        End If
    End Sub

    Private Sub rb30_NE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb30_NE.CheckedChanged
        If rb30_NE.Checked Then
            tb30.Text = ""
        End If
    End Sub

    Private Sub rb31_Null_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb31_Null.CheckedChanged
        If rb31_Null.Checked Then
            tb31.Text = ""
        End If
    End Sub

    Private Sub rb31_NE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb31_NE.CheckedChanged
        If rb31_NE.Checked Then
            tb31.Text = ""
        End If
    End Sub

    Private Sub rb32_Null_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb32_Null.CheckedChanged
        If rb32_Null.Checked Then
            tb32.Text = ""
        End If
    End Sub

    Private Sub rb32_NE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb32_NE.CheckedChanged
        If rb32_NE.Checked Then
            tb32.Text = ""
        End If
    End Sub

    Private Sub rb32_1_Null_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb32_1_Null.CheckedChanged
        If rb32_1_Null.Checked Then
            tb32_1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, ties this handler to rb32_1_NE.
    ''' </summary>
    Private Sub rb32_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb32_1_NE.CheckedChanged
        If rb32_1_NE.Checked Then
            tb32_1.Text = ""
        End If
    End Sub

    Private Sub rb33_Null_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb33_Null.CheckedChanged
        If rb33_Null.Checked Then
            tb33.Text = ""
        End If
    End Sub

    Private Sub rb33_NE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb33_NE.CheckedChanged
        If rb33_NE.Checked Then
            tb33.Text = ""
        End If
    End Sub

    Private Sub rb34_Null_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb34_Null.CheckedChanged
        If rb34_Null.Checked Then
            tb34.Text = ""
        End If
    End Sub

    Private Sub rb34_NE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb34_NE.CheckedChanged
        If rb34_NE.Checked Then
            tb34.Text = ""
        End If
    End Sub
    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""

    Private Sub tb27_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb27.Leave
        ' Leaving the textbox unchecks both code radio buttons even when the text was not changed.
        ' Tabbing through a group that held "-77" or "-88" therefore makes frmToDBArray save the
        ' textbox content instead, which is empty after the radio handler cleared it. Setting
        ' Checked to False fires the radio handlers, but they do nothing on uncheck, so the text
        ' reaches validation intact.
        rb27_Null.Checked = False
        rb27_NE.Checked = False
        validateTB(tb27)
    End Sub
    Private Sub tb28_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb28.Leave
        rb28_Null.Checked = False
        rb28_NE.Checked = False
        validateTB(tb28)
    End Sub
    Private Sub tb29_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb29.Leave
        rb29_Null.Checked = False
        rb29_NE.Checked = False
        validateTB(tb29)
    End Sub
    Private Sub tb29_1_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb29_1.Leave
        rb29_1_Null.Checked = False
        rb29_1_NE.Checked = False
        validateTB(tb29_1)
    End Sub
    Private Sub tb30_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb30.Leave
        rb30_Null.Checked = False
        rb30_NE.Checked = False
        validateTB(tb30)
    End Sub
    Private Sub tb31_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb31.Leave
        rb31_Null.Checked = False
        rb31_NE.Checked = False
        validateTB(tb31)
    End Sub
    Private Sub tb32_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb32.Leave
        rb32_Null.Checked = False
        rb32_NE.Checked = False
        validateTB(tb32)
    End Sub
    Private Sub tb32_1_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb32_1.Leave
        rb32_1_Null.Checked = False
        rb32_1_NE.Checked = False
        validateTB(tb32_1)
    End Sub
    Private Sub tb33_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb33.Leave
        rb33_Null.Checked = False
        rb33_NE.Checked = False
        validateTB(tb33)
    End Sub
    ''' <summary>
    ''' tb34 closes the ten groups, and every handler follows the same pattern. A new group needs
    ''' its own Leave handler and matching load and save blocks at the next slot.
    ''' </summary>
    Private Sub tb34_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb34.Leave
        rb34_Null.Checked = False
        rb34_NE.Checked = False
        validateTB(tb34)
    End Sub


    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""
    '"""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""""

    Private Sub validateTB(ByVal c As Control)

        With c
            ' Only controls whose Name starts with "t" are checked, and every caller here passes
            ' such a textbox. Empty text returns at once, so an empty field is accepted and saved
            ' as an empty string.
            If Mid(.Name, 1, 1) = "t" Then
                If .Text = "" Then Exit Sub
                ' The yellow background is painted with Refresh before the modal message box, so
                ' the rejected box stays marked while the message is open. It is set back to white
                ' afterwards.
                If moMain.isGanzzahlZwischen(.Text, 0, 32768) = False Then
                    .BackColor = Color.Yellow : .Refresh()
                    ' A second call with bounds 0 and 0 chooses the message. When it returns True,
                    ' the message names the 32768 limit; otherwise it asks for a number.
                    If moMain.isGanzzahlZwischen(.Text, 0, 0) = True Then
                        MsgBox("Bitte eine Zahl kleiner " & 32768 & " eingeben", MsgBoxStyle.Exclamation, moMain.progName)
                    Else
                        MsgBox("Bitte eine Zahl eingeben", MsgBoxStyle.Exclamation, moMain.progName)
                    End If
                    .BackColor = Color.White : .Refresh()
                    ' The rejected text is cleared and focus returns to the box, so a bad value is
                    ' never left to be saved. The now empty box passes validation on its next
                    ' Leave.
                    .Text = "" : .Focus()
                    Exit Sub
                End If
            End If
        End With

    End Sub


End Class
