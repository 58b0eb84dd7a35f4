''' <summary>
''' Course of health and psyche at the start of care ("b") and now ("e"). It reads and writes bEtr
''' slots 428 to 475: the answers of combo56 to combo71, start and end side by side (428 to 459),
''' then seven illnesses at the start with their "nicht erhoben" flag (460 to 467) and the same at
''' the end (468 to 475). Answers are stored as the texts moExport codes.
''' </summary>
Public Class frmVerlauDoGesundheit

    Private Sub frmVerlauDoGesundheit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initFrm()
        datenToFrm()
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        ' Only a close after OK or Verwerfen set the flag goes through; the flag is reset at once.
        If moMain.isClosingGewollt = True Then
            moMain.isClosingGewollt = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub initFrm()
        Me.Text = moMain.progName
        lblNameKlient.Text = moMain.kErn(2) & " " & moMain.kErn(3) & " - Betreuungszeitraum: " & moMain.bEtr(3) & "-" & moMain.bEtr(4)

        For Each c As ComboBox In New ComboBox() {combo56b, combo56e, combo63b, combo63e, combo64b, combo64e, combo65b, combo65e, _
                                                  combo66b, combo66e, combo67b, combo67e, combo68b, combo68e, combo69b, combo69e, combo70b, combo70e}
            c.Items.AddRange(New Object() {"", "nicht erhoben", "gar nicht", "wenig", "mittel", "erheblich", "extrem"})
        Next
        ' combo57 and combo71 also take a typed number, the degree of disability or the number of
        ' suicide attempts.
        For Each c As ComboBox In New ComboBox() {combo57b, combo57e}
            c.Items.AddRange(New Object() {"", "nicht erhoben", "keine Behinderung", "Behindert, aber nicht beantragt"})
        Next
        For Each c As ComboBox In New ComboBox() {combo58b, combo58e, combo59b, combo59e}
            c.Items.AddRange(New Object() {"", "nicht erhoben", "ja", "nein", "kein Test bisher"})
        Next
        For Each c As ComboBox In New ComboBox() {combo60b, combo60e}
            c.Items.AddRange(New Object() {"", "nicht erhoben", "ja", "nein"})
        Next
        For Each c As ComboBox In New ComboBox() {combo61b, combo61e}
            c.Items.AddRange(New Object() {"", "nicht erhoben", "normal/saniert", "behandlungsbedürftig", "ruinös"})
        Next
        For Each c As ComboBox In New ComboBox() {combo62b, combo62e}
            c.Items.AddRange(New Object() {"", "nicht erhoben", "nie", "selten", "gelegentlich", "oft", "immer"})
        Next
        For Each c As ComboBox In New ComboBox() {combo71b, combo71e}
            c.Items.AddRange(New Object() {"", "nicht erhoben", "keine Suizidversuche"})
        Next
    End Sub

    ''' <summary>
    ''' The combos in slot order, 428 to 459.
    ''' </summary>
    Private Function getCombos() As ComboBox()
        Return New ComboBox() {combo56b, combo56e, combo57b, combo57e, combo58b, combo58e, combo59b, combo59e, _
                               combo60b, combo60e, combo61b, combo61e, combo62b, combo62e, combo63b, combo63e, _
                               combo64b, combo64e, combo65b, combo65e, combo66b, combo66e, combo67b, combo67e, _
                               combo68b, combo68e, combo69b, combo69e, combo70b, combo70e, combo71b, combo71e}
    End Function

    Private Function getCheckBoxenB() As CheckBox()
        Return New CheckBox() {cb72b_1, cb72b_2, cb72b_3, cb72b_4, cb72b_5, cb72b_6, cb72b_7}
    End Function

    Private Function getCheckBoxenE() As CheckBox()
        Return New CheckBox() {cb72e_1, cb72e_2, cb72e_3, cb72e_4, cb72e_5, cb72e_6, cb72e_7}
    End Function

    Private Sub datenToFrm()
        Dim i As Integer = 428
        For Each c As ComboBox In getCombos()
            c.Text = bEtr(i)
            i += 1
        Next
        ' i = 460
        For Each cb As CheckBox In getCheckBoxenB()
            setCB(cb, bEtr(i))
            i += 1
        Next
        If bEtr(i) = "1" Then
            cmd72bsetNE_Click(Nothing, Nothing)
        Else
            cmd72bsetE_Click(Nothing, Nothing)
        End If
        i += 1
        For Each cb As CheckBox In getCheckBoxenE()
            setCB(cb, bEtr(i))
            i += 1
        Next
        If bEtr(i) = "1" Then
            cmd72esetNE_Click(Nothing, Nothing)
        Else
            cmd72esetE_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Writes the slots datenToFrm reads. While a block's setE overlay is visible the block is not
    ''' collected: its flag becomes "1" and its seven boxes are stored empty.
    ''' </summary>
    Private Sub frmToDBArray()
        Dim i As Integer = 428
        Dim j As Integer
        For Each c As ComboBox In getCombos()
            bEtr(i) = c.Text
            i += 1
        Next
        For Each cb As CheckBox In getCheckBoxenB()
            bEtr(i) = getCB(cb)
            i += 1
        Next
        ' i = 467, the flag of the start block.
        bEtr(i) = ""
        If cmd72bsetE.Visible Then
            bEtr(i) = "1"
            For j = 1 To 7
                bEtr(i - j) = ""
            Next
        End If
        i += 1
        For Each cb As CheckBox In getCheckBoxenE()
            bEtr(i) = getCB(cb)
            i += 1
        Next
        ' i = 475, the flag of the end block.
        bEtr(i) = ""
        If cmd72esetE.Visible Then
            bEtr(i) = "1"
            For j = 1 To 7
                bEtr(i - j) = ""
            Next
        End If
    End Sub

    Private Sub cmdOK_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        frmToDBArray()
        frmBetr.Show()
        moMain.isClosingGewollt = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only Yes returns to frmBetr, and nothing is written to bEtr.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Dim q = MsgBox("Sollen die Änderungen seit Fensteröffnung verworfen werden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, progName)
        If q = MsgBoxResult.Yes Then
            frmBetr.Show()
            moMain.isClosingGewollt = True
            Me.Close()
        End If
    End Sub

    Private Sub cmd72bsetNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd72bsetNE.Click
        cmd72bsetNE.Visible = False
        cmd72bsetE.Visible = True
    End Sub
    Private Sub cmd72bsetE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd72bsetE.Click
        cmd72bsetNE.Visible = True
        cmd72bsetE.Visible = False
    End Sub
    Private Sub cmd72esetNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd72esetNE.Click
        cmd72esetNE.Visible = False
        cmd72esetE.Visible = True
    End Sub
    Private Sub cmd72esetE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd72esetE.Click
        cmd72esetNE.Visible = True
        cmd72esetE.Visible = False
    End Sub

    ''' <summary>
    ''' Text equal to a list entry is kept. Otherwise it must be a whole number, a degree of
    ''' disability up to 100 (combo57) or a number of suicide attempts up to 999 (combo71); anything
    ''' else is cleared and the box gets focus back.
    ''' </summary>
    Private Sub comboZahl_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo57b.Leave, combo57e.Leave, combo71b.Leave, combo71e.Leave
        Dim max As Integer = 999
        With CType(sender, ComboBox)
            For i As Integer = 1 To .Items.Count
                If .Text = .Items(i - 1).ToString Then Exit Sub
            Next
            If Mid(.Name, 6, 2) = "57" Then max = 100
            If isGanzzahlZwischen(.Text, 0, max) Then Exit Sub
            .BackColor = Color.Yellow
            MsgBox("Bitte eine ganze Zahl bis " & max & " eingeben oder einen Wert aus der Auswahlliste auswählen", MsgBoxStyle.Exclamation, progName)
            .BackColor = Color.White
            .Text = ""
            .Focus()
        End With
    End Sub

End Class
