''' <summary>
''' Edits thirty consecutive entries of the shared bEtr array, slots 171 to 200, as three blocks of
''' nine answers each followed by one key slot. On load the form fills its check boxes and text
''' boxes from bEtr. Only cmdOK writes them back, through frmToDBArray, before returning to frmBetr;
''' cmdExit returns without writing. Each block has a pair of buttons whose visibility is what the
''' key slot stores and restores. In the second and third blocks a check box stands for a fixed
''' marker text and excludes its text box, which only accepts whole numbers checked against 0 and
''' 99.
''' </summary>
Public Class frmHauptdrogenGS

    ''' <summary>
    ''' Order matters: initFrm first puts all three button pairs into the default state, then
    ''' datenToFrm overrides each pair from its stored key.
    ''' </summary>
    Private Sub frmHauptdrogen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call initFrm()
        Call datenToFrm()
    End Sub
    ''' <summary>
    ''' Cancels every close, including the window's close box, unless isClosingGewollt is True. The
    ''' flag is reset here so that a later close request is blocked again until the flag is set
    ''' anew.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        If isClosingGewollt Then
            isClosingGewollt = False
        Else
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Sets the caption and header label and resets the three key button pairs to the state that
    ''' datenToFrm and frmToDBArray treat as an empty key: setNE visible, setE hidden.
    ''' </summary>
    Private Sub initFrm()
        Me.Text = progName
        ' Joins kErn entries 2 and 3 with a space and appends bEtr entries 3 and 4 separated by a
        ' hyphen.
        Me.lblNameKlient.Text = kErn(2) & " " & kErn(3) & " - Betreuungszeitraum: " & _
        bEtr(3) & "-" & bEtr(4)

        ' Calling the click handlers with Nothing reuses their visibility logic; neither handler
        ' looks at its arguments.
        Call cmd14_1setE_Click(Nothing, Nothing)
        Call cmd15_1setE_Click(Nothing, Nothing)
        Call cmd16_1setE_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Reads slots 171 to 200 in fixed order. The running index n must advance exactly as in
    ''' frmToDBArray, since each slot is tied to its control only by position. Layout: 171 to 179
    ''' hold block 14 and 180 its key, 181 to 189 hold block 15 and 190 its key, 191 to 199 hold
    ''' block 16 and 200 its key.
    ''' </summary>
    Private Sub datenToFrm()
        Dim n As Integer = 171

        n = n + 0
        ' The nine block-14 answers go through setCB here and getCB on saving, so both helpers
        ' must use the same stored representation.
        setCB(cb14_1_1, bEtr(n))
        n += 1
        setCB(cb14_1_2, bEtr(n))
        n += 1
        setCB(cb14_1_3, bEtr(n))
        n += 1
        setCB(cb14_1_4, bEtr(n))
        n += 1
        setCB(cb14_1_5, bEtr(n))
        n += 1
        setCB(cb14_1_6, bEtr(n))
        n += 1
        setCB(cb14_1_7, bEtr(n))
        n += 1
        setCB(cb14_1_8, bEtr(n))
        n += 1
        setCB(cb14_1_9, bEtr(n))
        n += 1
        ' Slot 180: a key of "1" shows setE and hides setNE. Any other value, including an empty
        ' string, keeps the default state.
        If bEtr(n) = "1" Then
            Call cmd14_1setNE_Click(Nothing, Nothing)
        Else
            Call cmd14_1setE_Click(Nothing, Nothing)
        End If

        ' Slot 181 starts block 15. A value equal to the marker "nie konsumiert" ticks the check
        ' box and leaves the text box as it is. Any other value, a number or an empty string, goes
        ' into the text box unchanged.
        n += 1
        If bEtr(n) = "nie konsumiert" Then
            ' Ticking the box here also raises CheckedChanged, whose handler empties tb15_1_1.
            cb15_1_1.Checked = True
        Else
            tb15_1_1.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "nie konsumiert" Then
            cb15_1_2.Checked = True
        Else
            tb15_1_2.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "nie konsumiert" Then
            cb15_1_3.Checked = True
        Else
            tb15_1_3.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "nie konsumiert" Then
            cb15_1_4.Checked = True
        Else
            tb15_1_4.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "nie konsumiert" Then
            cb15_1_5.Checked = True
        Else
            tb15_1_5.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "nie konsumiert" Then
            cb15_1_6.Checked = True
        Else
            tb15_1_6.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "nie konsumiert" Then
            cb15_1_7.Checked = True
        Else
            tb15_1_7.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "nie konsumiert" Then
            cb15_1_8.Checked = True
        Else
            tb15_1_8.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "nie konsumiert" Then
            cb15_1_9.Checked = True
        Else
            tb15_1_9.Text = bEtr(n)
        End If
        ' Slot 190 holds the block-15 key, read the same way as slot 180.
        n += 1
        If bEtr(n) = "1" Then
            Call cmd15_1setNE_Click(Nothing, Nothing)
        Else
            Call cmd15_1setE_Click(Nothing, Nothing)
        End If

        ' Slot 191 starts block 16, with the marker "keine Störung" in place of "nie konsumiert".
        ' The comparison is exact, so a stored text differing in case or spacing lands in the text
        ' box.
        n += 1
        If bEtr(n) = "keine Störung" Then
            cb16_1_1.Checked = True
        Else
            tb16_1_1.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "keine Störung" Then
            cb16_1_2.Checked = True
        Else
            tb16_1_2.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "keine Störung" Then
            cb16_1_3.Checked = True
        Else
            tb16_1_3.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "keine Störung" Then
            cb16_1_4.Checked = True
        Else
            tb16_1_4.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "keine Störung" Then
            cb16_1_5.Checked = True
        Else
            tb16_1_5.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "keine Störung" Then
            cb16_1_6.Checked = True
        Else
            tb16_1_6.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "keine Störung" Then
            cb16_1_7.Checked = True
        Else
            tb16_1_7.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "keine Störung" Then
            cb16_1_8.Checked = True
        Else
            tb16_1_8.Text = bEtr(n)
        End If
        n += 1
        If bEtr(n) = "keine Störung" Then
            cb16_1_9.Checked = True
        Else
            tb16_1_9.Text = bEtr(n)
        End If
        ' Slot 200, the last of the thirty, holds the block-16 key.
        n += 1
        If bEtr(n) = "1" Then
            Call cmd16_1setNE_Click(Nothing, Nothing)
        Else
            Call cmd16_1setE_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Writes the form back into slots 171 to 200 with the same index walk as datenToFrm. It is
    ''' called only from cmdOK, so bEtr keeps its loaded values when the form is left through
    ''' cmdExit.
    ''' </summary>
    Private Sub frmToDBArray()
        Dim n As Integer = 171
        Dim i As Integer

        n = n + 0
        bEtr(n) = getCB(cb14_1_1)
        n += 1
        bEtr(n) = getCB(cb14_1_2)
        n += 1
        bEtr(n) = getCB(cb14_1_3)
        n += 1
        bEtr(n) = getCB(cb14_1_4)
        n += 1
        bEtr(n) = getCB(cb14_1_5)
        n += 1
        bEtr(n) = getCB(cb14_1_6)
        n += 1
        bEtr(n) = getCB(cb14_1_7)
        n += 1
        bEtr(n) = getCB(cb14_1_8)
        n += 1
        bEtr(n) = getCB(cb14_1_9)
        n += 1
        '-- Ausstattung Key bei Frage 14_1 abfragen  --------
        If Me.cmd14_1setNE.Visible = True Then
            bEtr(n) = ""
        Else
            bEtr(n) = "1"
            For i = 1 To 9
                bEtr(n - i) = ""
            Next
        End If
        '-----------------------------------------------------

        n += 1
        ' The text is written first and then overwritten by the marker if the box is ticked, so a
        ' ticked box wins even if the text box still holds a value.
        bEtr(n) = tb15_1_1.Text
        If cb15_1_1.Checked Then
            bEtr(n) = "nie konsumiert"
        End If
        n += 1
        bEtr(n) = tb15_1_2.Text
        If cb15_1_2.Checked Then
            bEtr(n) = "nie konsumiert"
        End If
        n += 1
        bEtr(n) = tb15_1_3.Text
        If cb15_1_3.Checked Then
            bEtr(n) = "nie konsumiert"
        End If
        n += 1
        bEtr(n) = tb15_1_4.Text
        If cb15_1_4.Checked Then
            bEtr(n) = "nie konsumiert"
        End If
        n += 1
        bEtr(n) = tb15_1_5.Text
        If cb15_1_5.Checked Then
            bEtr(n) = "nie konsumiert"
        End If
        n += 1
        bEtr(n) = tb15_1_6.Text
        If cb15_1_6.Checked Then
            bEtr(n) = "nie konsumiert"
        End If
        n += 1
        bEtr(n) = tb15_1_7.Text
        If cb15_1_7.Checked Then
            bEtr(n) = "nie konsumiert"
        End If
        n += 1
        bEtr(n) = tb15_1_8.Text
        If cb15_1_8.Checked Then
            bEtr(n) = "nie konsumiert"
        End If
        n += 1
        bEtr(n) = tb15_1_9.Text
        If cb15_1_9.Checked Then
            bEtr(n) = "nie konsumiert"
        End If
        n += 1
        '-- Ausstattung Key bei Frage 15_1 abfragen  --------
        If Me.cmd15_1setNE.Visible = True Then
            bEtr(n) = ""
        Else
            bEtr(n) = "1"
            For i = 1 To 9
                bEtr(n - i) = ""
            Next
        End If
        '-----------------------------------------------------

        n += 1
        bEtr(n) = tb16_1_1.Text
        If cb16_1_1.Checked Then
            bEtr(n) = "keine Störung"
        End If
        n += 1
        bEtr(n) = tb16_1_2.Text
        If cb16_1_2.Checked Then
            bEtr(n) = "keine Störung"
        End If
        n += 1
        bEtr(n) = tb16_1_3.Text
        If cb16_1_3.Checked Then
            bEtr(n) = "keine Störung"
        End If
        n += 1
        bEtr(n) = tb16_1_4.Text
        If cb16_1_4.Checked Then
            bEtr(n) = "keine Störung"
        End If
        n += 1
        bEtr(n) = tb16_1_5.Text
        If cb16_1_5.Checked Then
            bEtr(n) = "keine Störung"
        End If
        n += 1
        bEtr(n) = tb16_1_6.Text
        If cb16_1_6.Checked Then
            bEtr(n) = "keine Störung"
        End If
        n += 1
        bEtr(n) = tb16_1_7.Text
        If cb16_1_7.Checked Then
            bEtr(n) = "keine Störung"
        End If
        n += 1
        bEtr(n) = tb16_1_8.Text
        If cb16_1_8.Checked Then
            bEtr(n) = "keine Störung"
        End If
        n += 1
        bEtr(n) = tb16_1_9.Text
        If cb16_1_9.Checked Then
            bEtr(n) = "keine Störung"
        End If
        n += 1
        '-- Ausstattung Key bei Frage 16_1 abfragen  --------
        If Me.cmd16_1setNE.Visible = True Then
            bEtr(n) = ""
        Else
            bEtr(n) = "1"
            For i = 1 To 9
                bEtr(n - i) = ""
            Next
        End If
        '-----------------------------------------------------

    End Sub
    ''' <summary>
    ''' Saves before showing frmBetr. It sets isClosingGewollt immediately before Close so that the
    ''' closing handler lets this close through.
    ''' </summary>
    Private Sub cmdOK_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Call frmToDBArray()
        frmBetr.Show()
        isClosingGewollt = True
        Me.Close()
    End Sub
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Dim pubAntw As MsgBoxResult
        ' Asks whether the changes made since the form opened should be discarded; any answer
        ' other than Yes keeps the form open.
        pubAntw = MsgBox("Sollen die Änderungen seit Fensteröffnung verworfen werden?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, progName)
        If Not pubAntw = MsgBoxResult.Yes Then
            Exit Sub
        End If
        ' Nothing is written to bEtr on this path, so edits made in the form are dropped and the
        ' array keeps what it held on load.
        frmBetr.Show()
        isClosingGewollt = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each pair swaps the visibility of its two buttons. Only this visibility records the block's
    ''' key, which frmToDBArray reads later.
    ''' </summary>
    Private Sub cmd14_1setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd14_1setNE.Click
        Me.cmd14_1setNE.Visible = False
        Me.cmd14_1setE.Visible = True
    End Sub
    ''' <summary>
    ''' Restores the default state, which frmToDBArray saves as an empty key and which keeps the
    ''' block's answers.
    ''' </summary>
    Private Sub cmd14_1setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd14_1setE.Click
        Me.cmd14_1setNE.Visible = True
        Me.cmd14_1setE.Visible = False
    End Sub
    Private Sub cmd15_1setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd15_1setNE.Click
        Me.cmd15_1setNE.Visible = False
        Me.cmd15_1setE.Visible = True
    End Sub
    Private Sub cmd15_1setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd15_1setE.Click
        Me.cmd15_1setNE.Visible = True
        Me.cmd15_1setE.Visible = False
    End Sub
    Private Sub cmd16_1setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd16_1setNE.Click
        Me.cmd16_1setNE.Visible = False
        Me.cmd16_1setE.Visible = True
    End Sub
    Private Sub cmd16_1setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd16_1setE.Click
        Me.cmd16_1setNE.Visible = True
        Me.cmd16_1setE.Visible = False
    End Sub
    ''' <summary>
    ''' Leaving a block-15 or block-16 text box with any text unticks its marker box before
    ''' validating, so text and marker never both stand. If validation then rejects the text, the
    ''' field ends up with neither.
    ''' </summary>
    Private Sub tb15_1_1_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_1_1.Leave
        If Not tb15_1_1.Text = "" Then cb15_1_1.Checked = False
        Call validateTB(tb15_1_1)
    End Sub
    Private Sub tb15_1_2_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_1_2.Leave
        If Not tb15_1_2.Text = "" Then cb15_1_2.Checked = False
        Call validateTB(tb15_1_2)
    End Sub
    Private Sub tb15_1_3_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_1_3.Leave
        If Not tb15_1_3.Text = "" Then cb15_1_3.Checked = False
        Call validateTB(tb15_1_3)
    End Sub
    Private Sub tb15_1_4_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_1_4.Leave
        If Not tb15_1_4.Text = "" Then cb15_1_4.Checked = False
        Call validateTB(tb15_1_4)
    End Sub
    Private Sub tb15_1_5_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_1_5.Leave
        If Not tb15_1_5.Text = "" Then cb15_1_5.Checked = False
        Call validateTB(tb15_1_5)
    End Sub
    Private Sub tb15_1_6_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_1_6.Leave
        If Not tb15_1_6.Text = "" Then cb15_1_6.Checked = False
        Call validateTB(tb15_1_6)
    End Sub
    Private Sub tb15_1_7_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_1_7.Leave
        If Not tb15_1_7.Text = "" Then cb15_1_7.Checked = False
        Call validateTB(tb15_1_7)
    End Sub
    Private Sub tb15_1_8_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_1_8.Leave
        If Not tb15_1_8.Text = "" Then cb15_1_8.Checked = False
        Call validateTB(tb15_1_8)
    End Sub
    Private Sub tb15_1_9_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb15_1_9.Leave
        If Not tb15_1_9.Text = "" Then cb15_1_9.Checked = False
        Call validateTB(tb15_1_9)
    End Sub
    Private Sub tb16_1_1_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_1_1.Leave
        If Not tb16_1_1.Text = "" Then cb16_1_1.Checked = False
        Call validateTB(tb16_1_1)
    End Sub
    Private Sub tb16_1_2_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_1_2.Leave
        If Not tb16_1_2.Text = "" Then cb16_1_2.Checked = False
        Call validateTB(tb16_1_2)
    End Sub
    Private Sub tb16_1_3_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_1_3.Leave
        If Not tb16_1_3.Text = "" Then cb16_1_3.Checked = False
        Call validateTB(tb16_1_3)
    End Sub
    Private Sub tb16_1_4_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_1_4.Leave
        If Not tb16_1_4.Text = "" Then cb16_1_4.Checked = False
        Call validateTB(tb16_1_4)
    End Sub
    Private Sub tb16_1_5_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_1_5.Leave
        If Not tb16_1_5.Text = "" Then cb16_1_5.Checked = False
        Call validateTB(tb16_1_5)
    End Sub
    Private Sub tb16_1_6_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_1_6.Leave
        If Not tb16_1_6.Text = "" Then cb16_1_6.Checked = False
        Call validateTB(tb16_1_6)
    End Sub
    Private Sub tb16_1_7_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_1_7.Leave
        If Not tb16_1_7.Text = "" Then cb16_1_7.Checked = False
        Call validateTB(tb16_1_7)
    End Sub
    Private Sub tb16_1_8_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_1_8.Leave
        If Not tb16_1_8.Text = "" Then cb16_1_8.Checked = False
        Call validateTB(tb16_1_8)
    End Sub
    Private Sub tb16_1_9_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb16_1_9.Leave
        If Not tb16_1_9.Text = "" Then cb16_1_9.Checked = False
        Call validateTB(tb16_1_9)
    End Sub
    ''' <summary>
    ''' Acts only on controls whose name starts with "tb15" or "tb16", which every caller here
    ''' passes. An empty text passes without a check.
    ''' </summary>
    Private Sub validateTB(ByVal c As Control)
        With c
            If Mid(.Name, 1, 4) = "tb15" Or Mid(.Name, 1, 4) = "tb16" Then
                If .Text = "" Then Exit Sub
                ' When isGanzzahlZwischen rejects the text for the bounds 0 and 99, the box turns
                ' yellow while the message shows, then is reset to white, emptied and given focus
                ' back. Refresh makes each colour paint before the modal message blocks the form.
                If Not isGanzzahlZwischen(.Text, 0, 99) Then
                    .BackColor = Color.Yellow
                    .Refresh()
                    MsgBox("Bitte eine Zahl zwischen 0 und 99 eingeben", MsgBoxStyle.Exclamation, progName)
                    .BackColor = Color.White
                    .Refresh()
                    .Text = ""
                    .Focus()
                    Exit Sub
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Ticking a marker box empties its text box. Unticking leaves the text alone, which lets the
    ''' leave handlers untick a box without losing the value just typed.
    ''' </summary>
    Private Sub cb15_1_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb15_1_1.CheckedChanged
        If cb15_1_1.Checked Then tb15_1_1.Text = ""
    End Sub
    Private Sub cb15_1_2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb15_1_2.CheckedChanged
        If cb15_1_2.Checked Then tb15_1_2.Text = ""
    End Sub
    Private Sub cb15_1_3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb15_1_3.CheckedChanged
        If cb15_1_3.Checked Then tb15_1_3.Text = ""
    End Sub
    Private Sub cb15_1_4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb15_1_4.CheckedChanged
        If cb15_1_4.Checked Then tb15_1_4.Text = ""
    End Sub
    Private Sub cb15_1_5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb15_1_5.CheckedChanged
        If cb15_1_5.Checked Then tb15_1_5.Text = ""
    End Sub
    Private Sub cb15_1_6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb15_1_6.CheckedChanged
        If cb15_1_6.Checked Then tb15_1_6.Text = ""
    End Sub
    Private Sub cb15_1_7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb15_1_7.CheckedChanged
        If cb15_1_7.Checked Then tb15_1_7.Text = ""
    End Sub
    Private Sub cb15_1_8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb15_1_8.CheckedChanged
        If cb15_1_8.Checked Then tb15_1_8.Text = ""
    End Sub
    Private Sub cb15_1_9_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb15_1_9.CheckedChanged
        If cb15_1_9.Checked Then tb15_1_9.Text = ""
    End Sub
    ''' <summary>
    ''' The block-16 boxes follow the same rule as block 15. Here a ticked box is saved as "keine
    ''' Störung".
    ''' </summary>
    Private Sub cb16_1_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb16_1_1.CheckedChanged
        If cb16_1_1.Checked Then tb16_1_1.Text = ""
    End Sub
    Private Sub cb16_1_2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb16_1_2.CheckedChanged
        If cb16_1_2.Checked Then tb16_1_2.Text = ""
    End Sub
    Private Sub cb16_1_3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb16_1_3.CheckedChanged
        If cb16_1_3.Checked Then tb16_1_3.Text = ""
    End Sub
    Private Sub cb16_1_4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb16_1_4.CheckedChanged
        If cb16_1_4.Checked Then tb16_1_4.Text = ""
    End Sub
    Private Sub cb16_1_5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb16_1_5.CheckedChanged
        If cb16_1_5.Checked Then tb16_1_5.Text = ""
    End Sub
    Private Sub cb16_1_6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb16_1_6.CheckedChanged
        If cb16_1_6.Checked Then tb16_1_6.Text = ""
    End Sub
    Private Sub cb16_1_7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb16_1_7.CheckedChanged
        If cb16_1_7.Checked Then tb16_1_7.Text = ""
    End Sub
    Private Sub cb16_1_8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb16_1_8.CheckedChanged
        If cb16_1_8.Checked Then tb16_1_8.Text = ""
    End Sub
    ''' <summary>
    ''' This is the last pair. Like the others, it only reacts to ticking, so loading a numeric
    ''' value into tb16_1_9 is never undone by this handler.
    ''' </summary>
    Private Sub cb16_1_9_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb16_1_9.CheckedChanged
        If cb16_1_9.Checked Then tb16_1_9.Text = ""
    End Sub

End Class
