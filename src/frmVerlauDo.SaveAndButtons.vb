' Copies this form's answers from combo boxes, text boxes, checkboxes and radio buttons into the
' shared array bEtr at fixed positions 344 through 427, and checks typed numbers when the user
' leaves a field. The OK button writes everything through frmToDBArray, shows frmBetr and closes
' the form. The exit button, once confirmed, shows frmBetr and closes without writing. Checkbox
' and Leave handlers keep each "-88" checkbox and its number box exclusive: checking clears the
' number, and typing a number unchecks the box. Four pairs of set buttons hold a state only
' through which button of the pair is visible, and frmToDBArray reads that visibility to decide
' whether to write the "1" marker.
Partial Class frmVerlauDo
    Inherits System.Windows.Forms.Form

    ' In ein Array überführen
    Private Sub frmToDBArray()
        ' Slots are filled strictly in sequence from 344, so a control's index depends on how many
        ' assignments come before it. Inserting, removing or reordering any assignment shifts
        ' every later index. The last value, from tb56e, lands at 427, which makes 84 slots in
        ' all.
        Dim i As Integer = 344
        i += 0
        ' alle Controls durcharbeiten

        bEtr(i) = combo37b.Text
        i += 1
        bEtr(i) = combo37e.Text
        i += 1

        bEtr(i) = combo38b.Text
        i += 1
        bEtr(i) = combo38e.Text
        i += 1

        bEtr(i) = combo39b.Text
        i += 1
        bEtr(i) = combo39e.Text
        i += 1
        bEtr(i) = combo39b_1.Text
        i += 1
        bEtr(i) = combo39e_1.Text
        i += 1
        ' A checked cb box stores the marker "-88" instead of the typed number. For example, with
        ' cb39b_2 checked, bEtr(352) becomes "-88" whatever tb39b_2 holds; unchecked, the raw text
        ' is stored, possibly empty.
        bEtr(i) = If(cb39b_2.Checked, "-88", tb39b_2.Text)
        i += 1
        bEtr(i) = If(cb39e_2.Checked, "-88", tb39e_2.Text)
        i += 1
        bEtr(i) = If(cb39b_3.Checked, "-88", tb39b_3.Text)
        i += 1
        bEtr(i) = If(cb39e_3.Checked, "-88", tb39e_3.Text)
        i += 1
        bEtr(i) = If(cb39b_4.Checked, "-88", tb39b_4.Text)
        i += 1
        bEtr(i) = If(cb39e_4.Checked, "-88", tb39e_4.Text)
        i += 1

        ' combo40b lands at 358, after the eight 39-group values at 350–357.
        bEtr(i) = combo40b.Text
        i += 1
        bEtr(i) = combo40e.Text
        i += 1

        bEtr(i) = combo41b.Text
        i += 1
        bEtr(i) = combo41e.Text
        i += 1
        bEtr(i) = combo41b_1.Text
        i += 1
        bEtr(i) = combo41e_1.Text
        i += 1

        ' tb42b through tb43e_1 fill 364–369 under the same "-88" rule as the 39 group.
        bEtr(i) = If(cb42b.Checked, "-88", tb42b.Text)
        i += 1
        bEtr(i) = If(cb42e.Checked, "-88", tb42e.Text)
        i += 1
        bEtr(i) = If(cb43b.Checked, "-88", tb43b.Text)
        i += 1
        bEtr(i) = If(cb43e.Checked, "-88", tb43e.Text)
        i += 1
        bEtr(i) = If(cb43b_1.Checked, "-88", tb43b_1.Text)
        i += 1
        bEtr(i) = If(cb43e_1.Checked, "-88", tb43e_1.Text)
        i += 1

        ' combo44b starts at 370; the combo pairs continue through combo53e_1 at 389, with no 45
        ' group in between.
        bEtr(i) = combo44b.Text
        i += 1
        bEtr(i) = combo44e.Text
        i += 1

        bEtr(i) = combo46b.Text
        i += 1
        bEtr(i) = combo46e.Text
        i += 1

        bEtr(i) = combo47b.Text
        i += 1
        bEtr(i) = combo47e.Text
        i += 1

        bEtr(i) = combo48b.Text
        i += 1
        bEtr(i) = combo48e.Text
        i += 1

        bEtr(i) = combo49b.Text
        i += 1
        bEtr(i) = combo49e.Text
        i += 1

        bEtr(i) = combo50b.Text
        i += 1
        bEtr(i) = combo50e.Text
        i += 1

        bEtr(i) = combo51b.Text
        i += 1
        bEtr(i) = combo51e.Text
        i += 1

        bEtr(i) = combo52b.Text
        i += 1
        bEtr(i) = combo52e.Text
        i += 1

        bEtr(i) = combo53b.Text
        i += 1
        bEtr(i) = combo53e.Text
        i += 1

        bEtr(i) = combo53b_1.Text
        i += 1
        bEtr(i) = combo53e_1.Text
        i += 1

        ' Ten checkbox values are read through moMain.getCB into 390–399. There is no cb54b_3, and
        ' cb54b_8a sits between 8 and 9, so the slot order is not the number order.
        bEtr(i) = moMain.getCB(cb54b_1)
        i += 1
        bEtr(i) = moMain.getCB(cb54b_2)
        i += 1
        bEtr(i) = moMain.getCB(cb54b_4)
        i += 1
        bEtr(i) = moMain.getCB(cb54b_5)
        i += 1
        bEtr(i) = moMain.getCB(cb54b_6)
        i += 1
        bEtr(i) = moMain.getCB(cb54b_7)
        i += 1
        bEtr(i) = moMain.getCB(cb54b_8)
        i += 1
        bEtr(i) = moMain.getCB(cb54b_8a)
        i += 1
        bEtr(i) = moMain.getCB(cb54b_9)
        i += 1
        bEtr(i) = moMain.getCB(cb54b_10)
        i += 1
        ' The eleventh slot, 400, defaults to empty and is set to "1" only in the branch below.
        bEtr(i) = ""
        ' cmd54bsetE is visible after cmd54bsetNE was clicked. In that case slot 400 gets "1" and
        ' offsets 1 to 10 blank 399 back to 390, so all ten checkbox values are discarded in
        ' favour of the marker.
        If cmd54bsetE.Visible Then
            bEtr(i) = "1" ' frmVerlauDoStat Checkbox "bis zum Schluss" entspricht der 11. Positions des restl Arrays ... 
            For checkbox_position = 1 To 10
                bEtr(i - checkbox_position) = ""
            Next
        Else
            ' Offsets 0 to 9 blank 400 down to 391, which leaves only cb54b_1's value at 390. A
            ' checked first checkbox therefore overrides the other nine, whatever they show.
            If cb54b_1.Checked Then
                For checkbox_position = 0 To 9
                    bEtr(i - checkbox_position) = ""
                Next
            End If
        End If

        ' The e block mirrors the b block: checkbox values at 401–410, marker slot 411, and the
        ' same two clearing rules.
        i += 1
        bEtr(i) = moMain.getCB(cb54e_1)
        i += 1
        bEtr(i) = moMain.getCB(cb54e_2)
        i += 1
        bEtr(i) = moMain.getCB(cb54e_4)
        i += 1
        bEtr(i) = moMain.getCB(cb54e_5)
        i += 1
        bEtr(i) = moMain.getCB(cb54e_6)
        i += 1
        bEtr(i) = moMain.getCB(cb54e_7)
        i += 1
        bEtr(i) = moMain.getCB(cb54e_8)
        i += 1
        bEtr(i) = moMain.getCB(cb54e_8a)
        i += 1
        bEtr(i) = moMain.getCB(cb54e_9)
        i += 1
        bEtr(i) = moMain.getCB(cb54e_10)
        i += 1
        bEtr(i) = ""
        If cmd54esetE.Visible Then
            ' Sets "1" at 411 and blanks 401–410.
            bEtr(i) = "1" ' frmVerlauDoStat Checkbox "bis zum Schluss" entspricht der 11. Positions des restl Arrays ... 
            For checkbox_position = 1 To 10
                bEtr(i - checkbox_position) = ""
            Next
        Else
            ' Keeps cb54e_1's value at 401 and blanks 402–411.
            If cb54e_1.Checked Then
                For checkbox_position = 0 To 9
                    bEtr(i - checkbox_position) = ""
                Next
            End If
        End If

        ' Six radio values go to 412–417, and the seventh slot, 418, takes the "1" marker.
        i += 1
        bEtr(i) = moMain.getCB(cb55b_1)
        i += 1
        bEtr(i) = moMain.getCB(cb55b_2)
        i += 1
        bEtr(i) = moMain.getCB(cb55b_3)
        i += 1
        bEtr(i) = moMain.getCB(cb55b_4)
        i += 1
        bEtr(i) = moMain.getCB(cb55b_5)
        i += 1
        bEtr(i) = moMain.getCB(cb55b_6)
        i += 1
        bEtr(i) = ""
        If cmd55bsetE.Visible Then
            ' Sets "1" at 418 and blanks 412–417.
            bEtr(i) = "1" ' frmVerlauDoStat Radio "bis zum Schluss" entspricht der 7. Positions des restl Arrays ... 
            For checkbox_position = 1 To 6
                bEtr(i - checkbox_position) = ""
            Next
        ElseIf cb55b_6.Checked Then
            For checkbox_position = 2 To 6
                bEtr(i - checkbox_position) = ""
            Next
        End If
        ' The e group uses 419–424 for values and 425 for the marker, with the same branches as
        ' the b group.
        i += 1
        bEtr(i) = moMain.getCB(cb55e_1)
        i += 1
        bEtr(i) = moMain.getCB(cb55e_2)
        i += 1
        bEtr(i) = moMain.getCB(cb55e_3)
        i += 1
        bEtr(i) = moMain.getCB(cb55e_4)
        i += 1
        bEtr(i) = moMain.getCB(cb55e_5)
        i += 1
        bEtr(i) = moMain.getCB(cb55e_6)
        i += 1
        bEtr(i) = ""
        If cmd55esetE.Visible Then
            bEtr(i) = "1" ' frmVerlauDoStat Radio "bis zum Schluss" entspricht der 7. Positions des restl Arrays ... 
            For checkbox_position = 1 To 6
                bEtr(i - checkbox_position) = ""
            Next
        ElseIf cb55e_6.Checked Then
            For checkbox_position = 2 To 6
                bEtr(i - checkbox_position) = ""
            Next
        End If
        i += 1
        ' Slot 426. A checked radio button stores its fixed text and ignores tb56b. With neither
        ' radio button checked, tb56b's text is stored, even when it is empty.
        If rb56b_keineHaft.Checked Then
            bEtr(i) = "keine Haft bisher"
        ElseIf rb56b_NE.Checked Then
            bEtr(i) = "nicht erhoben"
        Else
            bEtr(i) = tb56b.Text
        End If
        ' Slot 427 follows the same precedence for the e side.
        i += 1
        If rb56e_keineHaft.Checked Then
            bEtr(i) = "keine Haft bisher"
        ElseIf rb56e_NE.Checked Then
            bEtr(i) = "nicht erhoben"
        Else
            bEtr(i) = tb56e.Text
        End If

    End Sub

    ''' <summary>
    ''' Writes all answers into bEtr before switching back to frmBetr. Skipping frmToDBArray would
    ''' leave bEtr with the values it held when this form opened.
    ''' </summary>
    Private Sub cmdOK_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' Text auslesen und in DB Struktur überführen
        frmToDBArray()

        frmBetr.Show()
        ' The flag is set before Close so that it is already true while the form is closing.
        moMain.isClosingGewollt = True
        Me.Close()

    End Sub
    Private Sub cmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Any answer other than Yes leaves the form open and untouched.
        Dim q = MsgBox("Sollen die Änderungen seit Fensteröffnung verworfen werden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, progName)

        If q <> MsgBoxResult.Yes Then
        Else
            ' On Yes the form closes without calling frmToDBArray, so edits made since opening
            ' never reach bEtr.
            frmBetr.Show()
            moMain.isClosingGewollt = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' These handlers always swap the two buttons of a pair. The pair's state exists only as which
    ''' button is visible, and frmToDBArray tests the E button's Visible. If both buttons ever
    ''' became hidden or both visible, the saved marker would follow the E button alone.
    ''' </summary>
    Private Sub cmd54bsetNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd54bsetNE.Click
        cmd54bsetNE.Visible = False
        cmd54bsetE.Visible = True
    End Sub

    Private Sub cmd54bsetE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd54bsetE.Click
        cmd54bsetNE.Visible = True
        cmd54bsetE.Visible = False
    End Sub
    Private Sub cmd54esetNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd54esetNE.Click
        cmd54esetNE.Visible = False
        cmd54esetE.Visible = True
    End Sub

    Private Sub cmd54esetE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd54esetE.Click
        cmd54esetNE.Visible = True
        cmd54esetE.Visible = False
    End Sub

    ''' <summary>
    ''' The 55 pairs work the same way and drive the "1" marker at 418 and 425.
    ''' </summary>
    Private Sub cmd55bsetNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd55bsetNE.Click
        cmd55bsetNE.Visible = False
        cmd55bsetE.Visible = True
    End Sub
    Private Sub cmd55bsetE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd55bsetE.Click
        cmd55bsetNE.Visible = True
        cmd55bsetE.Visible = False
    End Sub
    Private Sub cmd55esetNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd55esetNE.Click
        cmd55esetNE.Visible = False
        cmd55esetE.Visible = True
    End Sub
    Private Sub cmd55esetE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd55esetE.Click
        cmd55esetNE.Visible = True
        cmd55esetE.Visible = False
    End Sub

    ''' <summary>
    ''' Checking the box empties tb42b, so the "-88" marker and a number are never kept together.
    ''' Unchecking does not restore the old text.
    ''' </summary>
    Private Sub cb42b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb42b.CheckedChanged
        If cb42b.Checked Then
            tb42b.Text = ""
        End If
    End Sub
    Private Sub cb42e_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb42e.CheckedChanged
        If cb42e.Checked Then
            tb42e.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same exclusivity for each 43 checkbox and its text box.
    ''' </summary>
    Private Sub cb43b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb43b.CheckedChanged
        If cb43b.Checked Then
            tb43b.Text = ""
        End If
    End Sub
    Private Sub cb43e_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb43e.CheckedChanged
        If cb43e.Checked Then
            tb43e.Text = ""
        End If
    End Sub
    Private Sub cb43b_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb43b_1.CheckedChanged
        If cb43b_1.Checked Then
            tb43b_1.Text = ""
        End If
    End Sub
    Private Sub cb43e_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb43e_1.CheckedChanged
        If cb43e_1.Checked Then
            tb43e_1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs on Leave, whatever the name says. Empty text skips validation and leaves cb42b as it
    ''' was. Any non-empty text unchecks cb42b first, even if the text then fails the check. That
    ''' does not clear the text, because the CheckedChanged handler only acts on checking.
    ''' </summary>
    Private Sub tb42b_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb42b.Leave
        With tb42b
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb42b.Checked = False
                ' Text that passes isGanzzahlZwischen with bounds 0 and 32768 is kept as typed.
                If isGanzzahlZwischen(.Text, 0, 32768) Then
                    Exit Sub
                Else
                    ' The box stays yellow only while the modal message is open. Afterwards the
                    ' text is emptied and focus returns, so a rejected value is never left for
                    ' frmToDBArray to store.
                    .BackColor = Color.Yellow

                    ' The choice between the two messages rests on a second isGanzzahlZwischen
                    ' call with bounds 0 and 0.
                    If isGanzzahlZwischen(.Text, 0, 0) Then
                        MsgBox("Bitte eine Zahl kleiner " & 32768 & " eingeben", MsgBoxStyle.Exclamation, progName)

                    Else
                        MsgBox("Bitte eine ganze Zahl eingeben", MsgBoxStyle.Exclamation, progName)
                    End If
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same validation as tb42b, applied to tb42e and cb42e.
    ''' </summary>
    Private Sub tb42e_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb42e.Leave
        With tb42e
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb42e.Checked = False
                If isGanzzahlZwischen(.Text, 0, 32768) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow

                    If isGanzzahlZwischen(.Text, 0, 0) Then
                        MsgBox("Bitte eine Zahl kleiner " & 32768 & " eingeben", MsgBoxStyle.Exclamation, progName)

                    Else
                        MsgBox("Bitte eine ganze Zahl eingeben", MsgBoxStyle.Exclamation, progName)
                    End If
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same validation for tb43b and cb43b.
    ''' </summary>
    Private Sub tb43b_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb43b.Leave
        With tb43b
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb43b.Checked = False
                If isGanzzahlZwischen(.Text, 0, 32768) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow

                    If isGanzzahlZwischen(.Text, 0, 0) Then
                        MsgBox("Bitte eine Zahl kleiner " & 32768 & " eingeben", MsgBoxStyle.Exclamation, progName)

                    Else
                        MsgBox("Bitte eine ganze Zahl eingeben", MsgBoxStyle.Exclamation, progName)
                    End If
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same validation for tb43e and cb43e.
    ''' </summary>
    Private Sub tb43e_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb43e.Leave
        With tb43e
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb43e.Checked = False
                If isGanzzahlZwischen(.Text, 0, 32768) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow

                    If isGanzzahlZwischen(.Text, 0, 0) Then
                        MsgBox("Bitte eine Zahl kleiner " & 32768 & " eingeben", MsgBoxStyle.Exclamation, progName)

                    Else
                        MsgBox("Bitte eine ganze Zahl eingeben", MsgBoxStyle.Exclamation, progName)
                    End If
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same validation for tb43b_1 and cb43b_1.
    ''' </summary>
    Private Sub tb43b_1_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb43b_1.Leave
        With tb43b_1
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb43b_1.Checked = False
                If isGanzzahlZwischen(.Text, 0, 32768) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow

                    If isGanzzahlZwischen(.Text, 0, 0) Then
                        MsgBox("Bitte eine Zahl kleiner " & 32768 & " eingeben", MsgBoxStyle.Exclamation, progName)

                    Else
                        MsgBox("Bitte eine ganze Zahl eingeben", MsgBoxStyle.Exclamation, progName)
                    End If
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same validation for tb43e_1 and cb43e_1.
    ''' </summary>
    Private Sub tb43e_1_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb43e_1.Leave
        With tb43e_1
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb43e_1.Checked = False
                If isGanzzahlZwischen(.Text, 0, 32768) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow

                    If isGanzzahlZwischen(.Text, 0, 0) Then
                        MsgBox("Bitte eine Zahl kleiner " & 32768 & " eingeben", MsgBoxStyle.Exclamation, progName)

                    Else
                        MsgBox("Bitte eine ganze Zahl eingeben", MsgBoxStyle.Exclamation, progName)
                    End If
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Each 39 checkbox empties its text box when checked, keeping the "-88" marker and a number
    ''' apart, as in the 42 and 43 groups.
    ''' </summary>
    Private Sub cb39b_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb39b_2.CheckedChanged
        If cb39b_2.Checked Then
            tb39b_2.Text = ""
        End If
    End Sub
    Private Sub cb39e_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb39e_2.CheckedChanged
        If cb39e_2.Checked Then
            tb39e_2.Text = ""
        End If
    End Sub


    Private Sub cb39b_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb39b_3.CheckedChanged
        If cb39b_3.Checked Then
            tb39b_3.Text = ""
        End If
    End Sub
    Private Sub cb39e_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb39e_3.CheckedChanged
        If cb39e_3.Checked Then
            tb39e_3.Text = ""
        End If
    End Sub


    Private Sub cb39b_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb39b_4.CheckedChanged
        If cb39b_4.Checked Then
            tb39b_4.Text = ""
        End If
    End Sub
    Private Sub cb39e_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb39e_4.CheckedChanged
        If cb39e_4.Checked Then
            tb39e_4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the 42/43 handlers, but with bounds 0 and 30 and a single message. For example,
    ''' "45" fails the check: cb39b_2 has already been unchecked, the message appears, and the text
    ''' is cleared, so frmToDBArray would store "".
    ''' </summary>
    Private Sub tb39b_2_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb39b_2.Leave
        With tb39b_2
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb39b_2.Checked = False
                If isGanzzahlZwischen(.Text, 0, 30) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow
                    MsgBox("Bitte eine ganze Zahl zwischen 0 und 30 eingeben", MsgBoxStyle.Exclamation, progName)
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With

    End Sub
    ''' <summary>
    ''' Same 0 to 30 check for tb39e_2.
    ''' </summary>
    Private Sub tb39e_2_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb39e_2.Leave
        With tb39e_2
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb39e_2.Checked = False
                If isGanzzahlZwischen(.Text, 0, 30) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow
                    MsgBox("Bitte eine ganze Zahl zwischen 0 und 30 eingeben", MsgBoxStyle.Exclamation, progName)
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same 0 to 30 check for tb39b_3.
    ''' </summary>
    Private Sub tb39b_3_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb39b_3.Leave
        With tb39b_3
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb39b_3.Checked = False
                If isGanzzahlZwischen(.Text, 0, 30) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow
                    MsgBox("Bitte eine ganze Zahl zwischen 0 und 30 eingeben", MsgBoxStyle.Exclamation, progName)
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same 0 to 30 check for tb39e_3.
    ''' </summary>
    Private Sub tb39e_3_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb39e_3.Leave
        With tb39e_3
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb39e_3.Checked = False
                If isGanzzahlZwischen(.Text, 0, 30) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow
                    MsgBox("Bitte eine ganze Zahl zwischen 0 und 30 eingeben", MsgBoxStyle.Exclamation, progName)
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same 0 to 30 check for tb39b_4.
    ''' </summary>
    Private Sub tb39b_4_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb39b_4.Leave
        With tb39b_4
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb39b_4.Checked = False
                If isGanzzahlZwischen(.Text, 0, 30) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow
                    MsgBox("Bitte eine ganze Zahl zwischen 0 und 30 eingeben", MsgBoxStyle.Exclamation, progName)
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same 0 to 30 check for tb39e_4.
    ''' </summary>
    Private Sub tb39e_4_TextChanged(ByVal sender As Object, ByVal e As Object) Handles tb39e_4.Leave
        With tb39e_4
            If .Text = "" Then
                ' Nichts machen - assume default in moMain ...
            Else
                cb39e_4.Checked = False
                If isGanzzahlZwischen(.Text, 0, 30) Then
                    Exit Sub
                Else
                    .BackColor = Color.Yellow
                    MsgBox("Bitte eine ganze Zahl zwischen 0 und 30 eingeben", MsgBoxStyle.Exclamation, progName)
                    .BackColor = Color.White
                    .Text = ""
                    .Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Text equal to any entry in the drop-down list is accepted as is. Only otherwise must it pass
    ''' isGanzzahlZwischen with bounds 0 and 999999999.
    ''' </summary>
    Private Sub combo53b_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo53b.Leave
        With combo53b
            For i As Integer = 1 To .Items.Count
                If .Text = .Items(i - 1) Then
                    Exit Sub
                End If
            Next

            If isGanzzahlZwischen(.Text, 0, 999999999) Then
                Exit Sub
            Else
                ' As with the text boxes, the message choice rests on a second call with bounds 0
                ' and 0. Rejected text is cleared and focus is returned.
                .BackColor = Color.Yellow

                If isGanzzahlZwischen(.Text, 0, 0) Then
                    MsgBox("Bitte eine Zahl unter " & 999999999 & " eingeben", MsgBoxStyle.Exclamation, progName)
                Else
                    MsgBox("Bitte eine ganze Zahl eingeben oder einen Wert aus der Auswahlliste auswählen", MsgBoxStyle.Exclamation, progName)
                End If

                .BackColor = Color.White
                .Text = ""
                .Focus()
            End If
        End With

    End Sub

    ''' <summary>
    ''' Same list-or-number check as combo53b, for combo53e.
    ''' </summary>
    Private Sub combo53e_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo53e.Leave
        With combo53e
            For i As Integer = 1 To .Items.Count
                If .Text = .Items(i - 1) Then
                    Exit Sub
                End If
            Next

            If isGanzzahlZwischen(.Text, 0, 999999999) Then
                Exit Sub
            Else
                .BackColor = Color.Yellow

                If isGanzzahlZwischen(.Text, 0, 0) Then
                    MsgBox("Bitte eine Zahl unter " & 999999999 & " eingeben", MsgBoxStyle.Exclamation, progName)
                Else
                    MsgBox("Bitte eine ganze Zahl eingeben oder einen Wert aus der Auswahlliste auswählen", MsgBoxStyle.Exclamation, progName)
                End If

                .BackColor = Color.White
                .Text = ""
                .Focus()
            End If
        End With
    End Sub

    ''' <summary>
    ''' The list match compares against each item's ToString. Numbers must pass bounds 0 and 999,
    ''' which matches the "kleiner 1000" message. Rejected text is cleared and focus is returned.
    ''' </summary>
    Private Sub combo49b_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo49b.Leave
        With combo49b
            For i As Integer = 1 To .Items.Count
                If .Text = .Items(i - 1).ToString Then
                    Exit Sub
                End If
            Next

            If isGanzzahlZwischen(.Text, 0, 999) Then
                Exit Sub
            Else
                .BackColor = Color.Yellow
                MsgBox("Bitte eine ganze Zahl kleiner 1000 eingeben oder einen Wert aus der Auswahlliste auswählen", MsgBoxStyle.Exclamation, progName)
                .BackColor = Color.White
                .Text = ""
                .Focus()
            End If
        End With
    End Sub
End Class
