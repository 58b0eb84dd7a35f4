''' <summary>
''' A form for editing the closing data of one support period. It reads its values from and writes
''' them back to the shared moMain.bEtr array, starting at index 506. Loading fills two dropdowns
''' and 22 checkboxes, then sets a two-button toggle. Only cmdOK copies the controls back into the
''' array; cmdExit leaves the array untouched. Both buttons show frmBetr and close this form through
''' a flag that Form_Closing checks. The last checkbox, cb86_17, and the other 21 checkboxes clear
''' each other, and the toggle decides whether the checkbox slots are saved or blanked.
''' </summary>
Public Class frmDatenEnde

    ''' <summary>
    ''' initFrm must run first, so the dropdown lists are filled before datenToFrm assigns their
    ''' stored texts.
    ''' </summary>
    Private Sub frmDatenEnde_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initFrm()
        datenToFrm()
    End Sub
    ''' <summary>
    ''' The window closes only when cmdOK or cmdExit has set isClosingGewollt just before calling
    ''' Close; any other close attempt is cancelled.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles MyBase.FormClosing
        If moMain.isClosingGewollt Then
            ' The flag is reset at once, so the next close attempt that does not come from the two
            ' buttons is blocked again.
            moMain.isClosingGewollt = False
        Else
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Sets the title, the header label and the fixed dropdown entries; it adds items without
    ''' clearing, so it is meant to run once per form instance.
    ''' </summary>
    Private Sub initFrm()
        Me.Text = moMain.progName
        ' Joins the client name from kErn(2) and kErn(3) with the period limits from bEtr(3) and
        ' bEtr(4).
        lblNameKlient.Text = moMain.kErn(2) + " " + moMain.kErn(3) + " - Betreuungszeitraum: " + moMain.bEtr(3) + "-" + moMain.bEtr(4)

        ' The leading empty entry stands for no answer. Only the entry text is saved, so rewording
        ' an item means older stored texts no longer match it.
        With combo83.Items
            .AddRange(New String() {"", _
                                "nicht erhoben", _
                                "Einmalkontakt", _
                                "zwei bis fünf Kontakte", _
                                "sechs bis zehn Kontakte", _
                                "elf bis dreißig Kontakte", _
                                "einunddreißig bis fünfzig Kontakte", _
                                "einundfünfzig bis hundert Kontakte", _
                                "über hundert Kontakte"})
        End With


        ' Same pattern as combo83: an empty first entry, then fixed texts that are saved as plain
        ' strings.
        With combo85.Items
            .AddRange(New String() {"", _
                                "nicht erhoben", _
                                "reguläre Beendigung", _
                                "Beendigung durch Weitervermittlung in andere Einrichtung", _
                                "Beendigung durch Einrichtung", _
                                "formelle Beendigung durch Klientin/en", _
                                "Beendigung durch Kontaktverlust über 2 Monate", _
                                "Haft", _
                                "Abschiebung/Haftverlegung/Haftentlassung", _
                                "Tod"})
        End With
    End Sub

    ''' <summary>
    ''' Array layout, which frmToDBArray must mirror exactly: 506 is combo83, 507 is combo85, 508 to
    ''' 529 are the 22 checkboxes in the order below (cb86_1 at 508 through cb86_17 at 529), and 530
    ''' is the toggle flag.
    ''' </summary>
    Private Sub datenToFrm()
        Dim z As Integer

        z = 506
        z = z + 0
        combo83.Text = moMain.bEtr(z)
        z = z + 1
        combo85.Text = moMain.bEtr(z)
        z = z + 1
        ' setCB turns the stored string into this checkbox's state; getCB in frmToDBArray does the
        ' reverse.
        moMain.setCB(cb86_1, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_2, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_3, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_3a, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_4, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_5, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_6, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_6a, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_7, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_7a, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_7b, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_7c, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_8, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_9, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_10, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_11, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_12, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_13, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_14, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_15, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_16, moMain.bEtr(z))
        z = z + 1
        moMain.setCB(cb86_17, moMain.bEtr(z))

        ' z is now 530. The button handlers are called directly with Nothing, because they do not
        ' use their arguments.
        z = z + 1
        ' "1" leaves cmd86setE visible and cmd86setNE hidden; any other value, empty included,
        ' gives the reverse.
        If moMain.bEtr(z) = "1" Then
            cmd86setNE_Click(Nothing, Nothing)
        Else
            cmd86setE_Click(Nothing, Nothing)
        End If


    End Sub


    ''' <summary>
    ''' Writes the controls back into the same slots that datenToFrm read from. Inserting or
    ''' reordering a control means changing both methods and the clearing loop below.
    ''' </summary>
    Private Sub frmToDBArray()
        Dim z As Integer

        z = 506
        z = z + 0
        moMain.bEtr(z) = combo83.Text
        z = z + 1
        moMain.bEtr(z) = combo85.Text
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_1)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_2)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_3)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_3a)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_4)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_5)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_6)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_6a)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_7)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_7a)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_7b)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_7c)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_8)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_9)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_10)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_11)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_12)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_13)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_14)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_15)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_16)
        z = z + 1
        moMain.bEtr(z) = moMain.getCB(cb86_17)

        z = z + 1
        ' The visible button carries the state: cmd86setE is visible exactly when the stored flag
        ' is "1".
        If cmd86setE.Visible Then
            moMain.bEtr(z) = "1" 'NE
            ' From z = 530 the loop clears 529 down to 508 (530 − 22), which are exactly the 22
            ' checkbox slots. The dropdown values at 506 and 507 are kept.
            For i As Integer = 1 To 22
                moMain.bEtr(z - i) = ""
            Next
        Else
            moMain.bEtr(z) = "" 'E
        End If


    End Sub

    ''' <summary>
    ''' The data is written before the form closes, and the flag is set right before Close so that
    ''' Form_Closing lets it through.
    ''' </summary>
    Private Sub cmdOK_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        frmToDBArray()
        frmBetr.Show()
        moMain.isClosingGewollt = True
        Me.Close()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Yes falls through to close the form; No returns and leaves the form open.
        Select Case MsgBox("Sollen die Änderungen seit Fensteröffnung verworfen werden?", vbQuestion + vbYesNo, moMain.progName)
        Case MsgBoxResult.Yes
        Case MsgBoxResult.No
            Exit Sub
        End Select
        ' Nothing is written to bEtr on this path, so all edits made since opening are lost.
        frmBetr.Show()
        moMain.isClosingGewollt = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The two buttons always swap visibility, so only one of them is visible at a time.
    ''' </summary>
    Private Sub cmd86setNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd86setNE.Click
        cmd86setNE.Visible = False
        cmd86setE.Visible = True
    End Sub

    Private Sub cmd86setE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd86setE.Click
        cmd86setNE.Visible = True
        cmd86setE.Visible = False
    End Sub

    ''' <summary>
    ''' cb86_17 excludes all others. Clearing them fires their handlers, but those act only on a
    ''' checked box, so no loop follows.
    ''' </summary>
    Private Sub cb86_17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_17.CheckedChanged
        If cb86_17.Checked Then
            cb86_1.Checked = False
            cb86_2.Checked = False
            cb86_3.Checked = False
            cb86_3a.Checked = False
            cb86_4.Checked = False
            cb86_5.Checked = False
            cb86_6.Checked = False
            cb86_6a.Checked = False
            cb86_7.Checked = False
            cb86_7a.Checked = False
            cb86_7b.Checked = False
            cb86_7c.Checked = False
            cb86_8.Checked = False
            cb86_9.Checked = False
            cb86_10.Checked = False
            cb86_11.Checked = False
            cb86_12.Checked = False
            cb86_13.Checked = False
            cb86_14.Checked = False
            cb86_15.Checked = False
            cb86_16.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Each of these handlers unchecks cb86_17 when its own box gets checked. The CheckedChanged
    ''' event this raises on cb86_17 does nothing, because that box is then unchecked.
    ''' </summary>
    Private Sub cb86_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_1.CheckedChanged
        If cb86_1.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_2.CheckedChanged
        If cb86_2.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_3.CheckedChanged
        If cb86_3.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_3a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_3a.CheckedChanged
        If cb86_3a.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_4.CheckedChanged
        If cb86_4.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_5.CheckedChanged
        If cb86_5.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_6.CheckedChanged
        If cb86_6.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_6a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_6a.CheckedChanged
        If cb86_6a.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_7.CheckedChanged
        If cb86_7.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_7a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_7a.CheckedChanged
        If cb86_7a.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_7b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_7b.CheckedChanged
        If cb86_7b.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_7c_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_7c.CheckedChanged
        If cb86_7c.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_8.CheckedChanged
        If cb86_8.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_9.CheckedChanged
        If cb86_9.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_10.CheckedChanged
        If cb86_10.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_11.CheckedChanged
        If cb86_11.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_12.CheckedChanged
        If cb86_12.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_13.CheckedChanged
        If cb86_13.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_14.CheckedChanged
        If cb86_14.Checked Then cb86_17.Checked = False
    End Sub

    Private Sub cb86_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_15.CheckedChanged
        If cb86_15.Checked Then cb86_17.Checked = False
    End Sub

    ''' <summary>
    ''' Adding a checkbox means adding a handler like this one, a line in the cb86_17 list, a slot
    ''' in both mapping methods and a higher count in the clearing loop.
    ''' </summary>
    Private Sub cb86_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb86_16.CheckedChanged
        If cb86_16.Checked Then cb86_17.Checked = False
    End Sub

End Class
