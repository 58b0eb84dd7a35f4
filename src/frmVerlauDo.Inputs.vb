' Handles input events for the form. It validates typed numbers, keeps groups of checkboxes and
' radio buttons from contradicting each other, copies values from the b-suffixed controls to their
' e-suffixed partners, and mirrors the text of a hovered combo into lblLupe. In groups 54 and 55
' one checkbox (cb54?_1, cb55?_6) excludes all the others. The CheckedChanged handlers enforce
' this in both directions, so a Checked change made from code runs them too. The tb56 text boxes
' and their two radio buttons exclude each other in the same way, through KeyPress and
' CheckedChanged. Numbers are checked when focus leaves the field, and a failed check clears the
' field and returns focus to it.
Option Explicit On

Partial Public Class frmVerlauDo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts either text that exactly matches one list entry or text for which
    ''' isGanzzahlZwischen(.Text, 0, 999) holds. A list match returns before the numeric test, so a
    ''' non-numeric list entry passes.
    ''' </summary>
    Private Sub combo49e_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo49e.Leave

        With combo49e
            ' Items is zero-based, hence the loop from 1 to Count reading Items(i - 1). With an
            ' empty list the loop does not run and only the numeric test applies.
            For i = 1 To .Items.Count
                If .Text = .Items(i - 1).ToString Then
                    Exit Sub
                End If
            Next i

            ' The Then branch is empty, so only a failed test acts. Empty text also reaches this
            ' test, because no empty check comes before it.
            If isGanzzahlZwischen(.Text, 0, 999) Then
            Else
                ' The yellow background marks the field while the modal message box is open.
                ' Afterwards the text is cleared and focus is returned, so a rejected value is
                ' never kept.
                .BackColor = Color.Yellow
                MsgBox("Bitte eine ganze Zahl kleiner 1000 eingeben oder einen Wert aus der Auswahlliste auswählen", MsgBoxStyle.Exclamation, progName)
                .BackColor = Color.White
                .Text = ""
                .Focus()
            End If
        End With

    End Sub

    ' ************************************************
    ' pairs d 54
    Private Sub cb54b_1_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54b_1.CheckedChanged
        ' cb54b_1 excludes every other box of the group. Unchecking them here fires their own
        ' handlers, but those act only when their box becomes checked, so nothing cascades back to
        ' cb54b_1.
        If cb54b_1.Checked Then
            cb54b_2.Checked = False
            cb54b_4.Checked = False
            cb54b_5.Checked = False
            cb54b_6.Checked = False
            cb54b_7.Checked = False
            cb54b_8.Checked = False
            cb54b_8a.Checked = False
            cb54b_9.Checked = False
            cb54b_10.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as cb54b_1, for the e-suffixed group 54.
    ''' </summary>
    Private Sub cb54e_1_CheckedChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles cb54e_1.CheckedChanged
        If cb54e_1.Checked Then
            cb54e_2.Checked = False
            cb54e_4.Checked = False
            cb54e_5.Checked = False
            cb54e_6.Checked = False
            cb54e_7.Checked = False
            cb54e_8.Checked = False
            cb54e_8a.Checked = False
            cb54e_9.Checked = False
            cb54e_10.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' In group 55 the exclusive box is cb55b_6. Checking it clears _1 to _5, whose handlers then
    ''' do nothing because they react only to becoming checked.
    ''' </summary>
    Private Sub cb55b_6_CheckedChanged(ByVal sender As System.Object, _
                   ByVal e As System.EventArgs) Handles cb55b_6.CheckedChanged
        If cb55b_6.Checked Then
            cb55b_1.Checked = False
            cb55b_2.Checked = False
            cb55b_3.Checked = False
            cb55b_4.Checked = False
            cb55b_5.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the e-suffixed group 55.
    ''' </summary>
    Private Sub cb55e_6_CheckedChanged(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles cb55e_6.CheckedChanged
        If cb55e_6.Checked Then
            cb55e_1.Checked = False
            cb55e_2.Checked = False
            cb55e_3.Checked = False
            cb55e_4.Checked = False
            cb55e_5.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Counterpart of the exclusive box: checking any ordinary box of group 54 clears cb54b_1. If
    ''' cb54b_1 was ticked, its handler then runs with Checked False and does nothing. Several
    ''' ordinary boxes may be ticked together; for example, checking _2 and then _5 leaves both
    ''' ticked and _1 cleared.
    ''' </summary>
    Private Sub cb54b_2_CheckedChanged(ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles cb54b_2.CheckedChanged
        If cb54b_2.Checked Then cb54b_1.Checked = False
    End Sub

    Private Sub cb54b_4_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54b_4.CheckedChanged
        If cb54b_4.Checked Then cb54b_1.Checked = False
    End Sub

    Private Sub cb54b_5_CheckedChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles cb54b_5.CheckedChanged
        If cb54b_5.Checked Then cb54b_1.Checked = False
    End Sub

    Private Sub cb54b_6_CheckedChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles cb54b_6.CheckedChanged
        If cb54b_6.Checked Then cb54b_1.Checked = False
    End Sub

    Private Sub cb54b_7_CheckedChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles cb54b_7.CheckedChanged
        If cb54b_7.Checked Then cb54b_1.Checked = False
    End Sub

    Private Sub cb54b_8_CheckedChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles cb54b_8.CheckedChanged
        If cb54b_8.Checked Then cb54b_1.Checked = False
    End Sub

    Private Sub cb54b_8a_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54b_8a.CheckedChanged
        If cb54b_8a.Checked Then cb54b_1.Checked = False
    End Sub

    Private Sub cb54b_9_CheckedChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles cb54b_9.CheckedChanged
        If cb54b_9.Checked Then cb54b_1.Checked = False
    End Sub

    Private Sub cb54b_10_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54b_10.CheckedChanged
        If cb54b_10.Checked Then cb54b_1.Checked = False
    End Sub

    ''' <summary>
    ''' The e-suffixed handlers mirror the b-suffixed ones and clear cb54e_1 whenever an ordinary
    ''' box is checked.
    ''' </summary>
    Private Sub cb54e_2_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54e_2.CheckedChanged
        If cb54e_2.Checked Then cb54e_1.Checked = False
    End Sub

    Private Sub cb54e_4_CheckedChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles cb54e_4.CheckedChanged
        If cb54e_4.Checked Then cb54e_1.Checked = False
    End Sub

    Private Sub cb54e_5_CheckedChanged(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles cb54e_5.CheckedChanged
        If cb54e_5.Checked Then cb54e_1.Checked = False
    End Sub

    Private Sub cb54e_6_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54e_6.CheckedChanged
        If cb54e_6.Checked Then cb54e_1.Checked = False
    End Sub

    Private Sub cb54e_7_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54e_7.CheckedChanged
        If cb54e_7.Checked Then cb54e_1.Checked = False
    End Sub

    Private Sub cb54e_8_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54e_8.CheckedChanged
        If cb54e_8.Checked Then cb54e_1.Checked = False
    End Sub

    Private Sub cb54e_8a_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54e_8a.CheckedChanged
        If cb54e_8a.Checked Then cb54e_1.Checked = False
    End Sub

    Private Sub cb54e_9_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54e_9.CheckedChanged
        If cb54e_9.Checked Then cb54e_1.Checked = False
    End Sub

    Private Sub cb54e_10_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb54e_10.CheckedChanged
        If cb54e_10.Checked Then cb54e_1.Checked = False
    End Sub


    ' ************************************************
    ' pairs d 55

    Private Sub cb55b_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb55b_1.CheckedChanged
        ' The ordinary boxes of group 55 clear the exclusive cb55b_6 in the same way.
        If cb55b_1.Checked Then cb55b_6.Checked = False
    End Sub

    Private Sub cb55b_2_CheckedChanged(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles cb55b_2.CheckedChanged
        If cb55b_2.Checked Then cb55b_6.Checked = False
    End Sub

    Private Sub cb55b_3_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb55b_3.CheckedChanged
        If cb55b_3.Checked Then cb55b_6.Checked = False
    End Sub

    Private Sub cb55b_4_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb55b_4.CheckedChanged
        If cb55b_4.Checked Then cb55b_6.Checked = False
    End Sub

    Private Sub cb55b_5_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb55b_5.CheckedChanged
        If cb55b_5.Checked Then cb55b_6.Checked = False
    End Sub

    ''' <summary>
    ''' Same behaviour for the e-suffixed group 55.
    ''' </summary>
    Private Sub cb55e_1_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb55e_1.CheckedChanged
        If cb55e_1.Checked Then cb55e_6.Checked = False
    End Sub

    Private Sub cb55e_2_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb55e_2.CheckedChanged
        If cb55e_2.Checked Then cb55e_6.Checked = False
    End Sub

    Private Sub cb55e_3_CheckedChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles cb55e_3.CheckedChanged
        If cb55e_3.Checked Then cb55e_6.Checked = False
    End Sub

    Private Sub cb55e_4_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb55e_4.CheckedChanged
        If cb55e_4.Checked Then cb55e_6.Checked = False
    End Sub

    Private Sub cb55e_5_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cb55e_5.CheckedChanged
        If cb55e_5.Checked Then cb55e_6.Checked = False
    End Sub

    ''' <summary>
    ''' The two radio buttons and tb56b form one choice: checking either radio clears the other and
    ''' empties the text. Clearing Text from code does not raise KeyPress, so the radios stay as
    ''' set.
    ''' </summary>
    Private Sub rb56b_keineHaft_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rb56b_keineHaft.CheckedChanged
        If rb56b_keineHaft.Checked Then
            rb56b_NE.Checked = False
            tb56b.Text = ""
        End If
    End Sub

    Private Sub rb56b_NE_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rb56b_NE.CheckedChanged
        If rb56b_NE.Checked Then
            rb56b_keineHaft.Checked = False
            tb56b.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same arrangement for the e-suffixed controls.
    ''' </summary>
    Private Sub rb56e_keineHaft_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rb56e_keineHaft.CheckedChanged
        If rb56e_keineHaft.Checked Then
            rb56e_NE.Checked = False
            tb56e.Text = ""
        End If
    End Sub

    Private Sub rb56e_NE_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rb56e_NE.CheckedChanged
        If rb56e_NE.Checked Then
            rb56e_keineHaft.Checked = False
            tb56e.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Filters keystrokes to digits and Backspace, and makes typing a digit cancel both radio
    ''' buttons.
    ''' </summary>
    Private Sub tb56b_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb56b.KeyPress
        Dim keyascii As Integer
        keyascii = Asc(e.KeyChar)
        ' Codes 48 to 57 are the characters 0 to 9, and 8 is Backspace. Any other key is swallowed
        ' by setting e.Handled. For example, typing a (97) is dropped and typing 5 (53) is
        ' accepted.
        If (keyascii < 48 Or keyascii > 57) And keyascii <> 8 Then
            e.Handled = True
        Else
            ' Backspace only deletes, so it leaves the radio buttons alone. A digit means a number
            ' is being entered, so it unchecks both radios.
            If keyascii <> 8 Then
                rb56b_keineHaft.Checked = False
                rb56b_NE.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter for tb56e and its radio buttons.
    ''' </summary>
    Private Sub tb56e_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb56e.KeyPress
        Dim keyascii As Integer
        keyascii = Asc(e.KeyChar)
        If (keyascii < 48 Or keyascii > 57) And keyascii <> 8 Then
            e.Handled = True
        Else
            If keyascii <> 8 Then
                rb56e_keineHaft.Checked = False
                rb56e_NE.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The range check is left to validateTB on Leave, because KeyPress alone lets through any
    ''' number of digits, such as 1234.
    ''' </summary>
    Private Sub tb56b_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb56b.Leave
        validateTB(tb56b)
    End Sub

    Private Sub tb56e_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb56e.Leave
        validateTB(tb56e)
    End Sub


    ''' <summary>
    ''' Fills each empty e-suffixed field from its b-suffixed partner and never overwrites a field
    ''' that already holds a value.
    ''' </summary>
    Private Sub cmdSpaltenKopieren_1_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) Handles cmdSpaltenKopieren_1.Click
        If combo37e.Text = "" Then combo37e.Text = combo37b.Text
        If combo38e.Text = "" Then combo38e.Text = combo38b.Text
        If combo39e.Text = "" Then combo39e.Text = combo39b.Text
        If combo39e_1.Text = "" Then combo39e_1.Text = combo39b_1.Text
        ' The text box and its checkbox are copied as a pair, and only when the e side has neither
        ' text nor a tick. This way the two are never taken from different sides.
        If tb39e_2.Text = "" And Not cb39e_2.Checked Then
            tb39e_2.Text = tb39b_2.Text
            cb39e_2.Checked = cb39b_2.Checked
        End If
        If tb39e_3.Text = "" And Not cb39e_3.Checked Then
            tb39e_3.Text = tb39b_3.Text
            cb39e_3.Checked = cb39b_3.Checked
        End If
        If tb39e_4.Text = "" And Not cb39e_4.Checked Then
            tb39e_4.Text = tb39b_4.Text
            cb39e_4.Checked = cb39b_4.Checked
        End If
        If combo40e.Text = "" Then combo40e.Text = combo40b.Text
        If combo41e.Text = "" Then combo41e.Text = combo41b.Text
        If combo41e_1.Text = "" Then combo41e_1.Text = combo41b_1.Text
        If tb42e.Text = "" And Not cb42e.Checked Then
            tb42e.Text = tb42b.Text
            cb42e.Checked = cb42b.Checked
        End If
        If tb43e.Text = "" And Not cb43e.Checked Then
            tb43e.Text = tb43b.Text
            cb43e.Checked = cb43b.Checked
        End If
        If tb43e_1.Text = "" And Not cb43e_1.Checked Then
            tb43e_1.Text = tb43b_1.Text
            cb43e_1.Checked = cb43b_1.Checked
        End If
        If combo44e.Text = "" Then combo44e.Text = combo44b.Text

        If combo46e.Text = "" Then combo46e.Text = combo46b.Text
        If combo47e.Text = "" Then combo47e.Text = combo47b.Text
        If combo48e.Text = "" Then combo48e.Text = combo48b.Text
        ' Setting Text from code does not raise Leave, so the copied value skips the combo49e
        ' check.
        If combo49e.Text = "" Then combo49e.Text = combo49b.Text
        If combo50e.Text = "" Then combo50e.Text = combo50b.Text
        If combo51e.Text = "" Then combo51e.Text = combo51b.Text
        If combo52e.Text = "" Then combo52e.Text = combo52b.Text
        If combo53e.Text = "" Then combo53e.Text = combo53b.Text
        If combo53e_1.Text = "" Then combo53e_1.Text = combo53b_1.Text
    End Sub

    Private Sub cmdSpaltenKopieren_2_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles cmdSpaltenKopieren_2.Click


        ' Group 54 on the e side is touched here only when none of its ordinary boxes is ticked; a
        ' ticked one means a choice has already been made there.
        If Not (cb54e_2.Checked Or cb54e_4.Checked Or cb54e_5.Checked _
        Or cb54e_6.Checked Or cb54e_7.Checked Or cb54e_8.Checked _
        Or cb54e_8a.Checked Or cb54e_9.Checked Or cb54e_10.Checked) Then
            ' With cb54e_1 also clear, the visibility of the two e-side set buttons is taken from
            ' the b side, but only if cmd54esetNE is shown at that moment.
            If Not cb54e_1.Checked Then
                If cmd54esetNE.Visible Then
                    cmd54esetNE.Visible = cmd54bsetNE.Visible
                    cmd54esetE.Visible = cmd54bsetE.Visible
                End If
            End If
            ' This reads the visibility that was just copied, so if cmd54bsetNE is hidden the
            ' exclusive box is not copied. For example, with cb54b_1 ticked, the e side empty and
            ' both NE buttons visible, cb54e_1 becomes ticked and the block below is skipped.
            If cmd54esetNE.Visible Then
                If Not cb54e_1.Checked Then cb54e_1.Checked = cb54b_1.Checked
            End If
        End If
        ' Merges the ordinary boxes by OR, each one only where it is still unticked. The block is
        ' skipped when cb54e_1 is ticked, whether before or just now, so the exclusive rule holds.
        ' For example, with _2 and _5 ticked on the b side and the e side empty, _2 and _5 become
        ' ticked on the e side, and each tick clears cb54e_1 through its handler.
        If Not cb54e_1.Checked Then
            If Not cb54e_2.Checked Then cb54e_2.Checked = cb54b_2.Checked
            If Not cb54e_4.Checked Then cb54e_4.Checked = cb54b_4.Checked
            If Not cb54e_5.Checked Then cb54e_5.Checked = cb54b_5.Checked
            If Not cb54e_6.Checked Then cb54e_6.Checked = cb54b_6.Checked
            If Not cb54e_7.Checked Then cb54e_7.Checked = cb54b_7.Checked
            If Not cb54e_8.Checked Then cb54e_8.Checked = cb54b_8.Checked
            If Not cb54e_8a.Checked Then cb54e_8a.Checked = cb54b_8a.Checked
            If Not cb54e_9.Checked Then cb54e_9.Checked = cb54b_9.Checked
            If Not cb54e_10.Checked Then cb54e_10.Checked = cb54b_10.Checked
        End If
        ' Same steps for group 55, where _6 is the exclusive box.
        If Not (cb55e_1.Checked Or cb55e_2.Checked Or cb55e_3.Checked _
        Or cb55e_4.Checked Or cb55e_5.Checked) Then
            If Not cb55e_6.Checked Then
                If cmd55esetNE.Visible Then
                    cmd55esetNE.Visible = cmd55bsetNE.Visible
                    cmd55esetE.Visible = cmd55bsetE.Visible
                End If
            End If
            If cmd55esetNE.Visible Then
                If Not cb55e_6.Checked Then cb55e_6.Checked = cb55b_6.Checked
            End If
        End If
        If Not cb55e_6.Checked Then
            If Not cb55e_1.Checked Then cb55e_1.Checked = cb55b_1.Checked
            If Not cb55e_2.Checked Then cb55e_2.Checked = cb55b_2.Checked
            If Not cb55e_3.Checked Then cb55e_3.Checked = cb55b_3.Checked
            If Not cb55e_4.Checked Then cb55e_4.Checked = cb55b_4.Checked
            If Not cb55e_5.Checked Then cb55e_5.Checked = cb55b_5.Checked
        End If
        ' Copies the number and both radio states only when the e side is entirely empty. A radio
        ' set to True here runs its handler, which empties tb56e again and clears the other radio,
        ' so the copy keeps the same exclusivity as the b side.
        If tb56e.Text = "" And Not rb56e_keineHaft.Checked And Not rb56e_NE.Checked Then
            tb56e.Text = tb56b.Text
            rb56e_keineHaft.Checked = rb56b_keineHaft.Checked
            rb56e_NE.Checked = rb56b_NE.Checked
        End If

    End Sub

    ''' <summary>
    ''' Shows the text of the hovered combo box in lblLupe, using leer when that text is empty, so
    ''' the label is not blank while a combo is hovered.
    ''' </summary>
    Private Sub comboLinkeSpalte_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo46e.MouseEnter, combo47e.MouseEnter, combo48e.MouseEnter, combo49e.MouseEnter, combo50e.MouseEnter, combo51e.MouseEnter, combo52e.MouseEnter, combo53e.MouseEnter, combo53e_1.MouseEnter, combo49b.MouseEnter, combo44b.MouseEnter, combo46b.MouseEnter, combo47b.MouseEnter, combo48b.MouseEnter, combo50b.MouseEnter, combo51b.MouseEnter, combo52b.MouseEnter, combo53b.MouseEnter, combo53b_1.MouseEnter, combo37b.MouseEnter, combo38b.MouseEnter, combo39b.MouseEnter, combo39b_1.MouseEnter, combo40b.MouseEnter, combo41b.MouseEnter, combo41b_1.MouseEnter, combo37e.MouseEnter, combo38e.MouseEnter, combo39e.MouseEnter, combo39e_1.MouseEnter, combo40e.MouseEnter, combo41e.MouseEnter, combo41e_1.MouseEnter, combo44e.MouseEnter
        ' sender is always one of the combos listed in Handles, so the conversion to Control
        ' succeeds.
        Dim c As Control = sender
        lblLupe.Text = c.Text
        If lblLupe.Text = "" Then lblLupe.Text = "leer"
    End Sub

    Private Sub comboLinkeSpalte_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo46e.MouseLeave, combo47e.MouseLeave, combo48e.MouseLeave, combo49e.MouseLeave, combo50e.MouseLeave, combo51e.MouseLeave, combo52e.MouseLeave, combo53e.MouseLeave, combo53e_1.MouseLeave, combo49b.MouseLeave, combo44b.MouseLeave, combo46b.MouseLeave, combo47b.MouseLeave, combo48b.MouseLeave, combo50b.MouseLeave, combo51b.MouseLeave, combo52b.MouseLeave, combo53b.MouseLeave, combo53b_1.MouseLeave, combo37b.MouseLeave, combo38b.MouseLeave, combo39b.MouseLeave, combo39b_1.MouseLeave, combo40b.MouseLeave, combo41b.MouseLeave, combo41b_1.MouseLeave, combo37e.MouseLeave, combo38e.MouseLeave, combo39e.MouseLeave, combo39e_1.MouseLeave, combo40e.MouseLeave, combo41e.MouseLeave, combo41e_1.MouseLeave, combo44e.MouseLeave
        Dim c As Control = sender
        ' Clears the label when the pointer leaves, so the label shows text only while a combo is
        ' hovered.
        lblLupe.Text = ""
    End Sub


    ''' <summary>
    ''' Shared Leave check for text boxes. Empty text is accepted and returns at once, so a field
    ''' may stay blank.
    ''' </summary>
    Private Sub validateTB(ByVal c As Control)
        With c
            If .Text = "" Then Exit Sub
            ' Only controls whose Name starts with tb56 are range-checked; any other control
            ' passes unchanged.
            If Mid(.Name, 1, 4) = "tb56" Then ' 0..999 
                If Not isGanzzahlZwischen(.Text, 0, 999) Then
                    .BackColor = Color.Yellow
                    ' Refresh paints the yellow background before the modal message box blocks the
                    ' UI thread, and the second Refresh paints it white again after the box
                    ' closes.
                    .Refresh()
                    MsgBox("Bitte eine Zahl zwischen 0 und 999 eingeben", MsgBoxStyle.Exclamation, progName)
                    .BackColor = Color.White
                    .Refresh()
                    .Text = ""
                    .Focus()
                    Exit Sub
                End If
            End If
        End With
    End Sub

End Class
