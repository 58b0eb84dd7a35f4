''' <summary>
''' Course of gambling, PC and internet use at the start of care and now. It reads and writes bEtr
''' slots 304 to 343 in four columns of the nine kinds of frmHauptdrogenGS, each followed by its
''' "nicht erhoben" flag: frequency at the start (304-312, 313), amount at the start (314-322,
''' 323), frequency at the end (324-332, 333) and amount at the end (334-342, 343).
''' </summary>
Public Class frmVerlaudoKonsumGS

    Private Sub frmVerlaudoKonsumGS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call initFrm()
        Call datenToFrm()
    End Sub

    ''' <summary>
    ''' Closing is cancelled unless OK or Verwerfen set isClosingGewollt first; the flag is reset on
    ''' each close.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        If isClosingGewollt Then
            isClosingGewollt = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub initFrm()
        Me.Text = progName
        Me.lblNameKlient.Text = kErn(2) & " " & kErn(3) & " - Betreuungszeitraum: " & _
        bEtr(3) & "-" & bEtr(4)
    End Sub

    ''' <summary>
    ''' The four columns in slot order, nine boxes each.
    ''' </summary>
    Private Function getSpalten() As TextBox()()
        Return New TextBox()() { _
            New TextBox() {tbGSbh_1, tbGSbh_2, tbGSbh_3, tbGSbh_4, tbGSbh_5, tbGSbh_6, tbGSbh_7, tbGSbh_8, tbGSbh_9}, _
            New TextBox() {tbGSbm_1, tbGSbm_2, tbGSbm_3, tbGSbm_4, tbGSbm_5, tbGSbm_6, tbGSbm_7, tbGSbm_8, tbGSbm_9}, _
            New TextBox() {tbGSeh_1, tbGSeh_2, tbGSeh_3, tbGSeh_4, tbGSeh_5, tbGSeh_6, tbGSeh_7, tbGSeh_8, tbGSeh_9}, _
            New TextBox() {tbGSem_1, tbGSem_2, tbGSem_3, tbGSem_4, tbGSem_5, tbGSem_6, tbGSem_7, tbGSem_8, tbGSem_9}}
    End Function

    ''' <summary>
    ''' The setNE buttons of the four columns, in slot order; a hidden one marks its column as not
    ''' collected.
    ''' </summary>
    Private Function getSetNEButtons() As Button()
        Return New Button() {cmdGSbhsetNE, cmdGSbmsetNE, cmdGSehsetNE, cmdGSemsetNE}
    End Function

    Private Sub datenToFrm()
        Dim n As Integer = 304
        For Each spalte As TextBox() In getSpalten()
            For i As Integer = 0 To 8
                spalte(i).Text = bEtr(n + i)
            Next
            n += 10
        Next
        ' Only "1" in a flag slot (313, 323, 333, 343) puts the overlay back over its column.
        If bEtr(313) = "1" Then Call cmdGSbhsetNE_Click(Nothing, Nothing) Else Call cmdGSbhsetE_Click(Nothing, Nothing)
        If bEtr(323) = "1" Then Call cmdGSbmsetNE_Click(Nothing, Nothing) Else Call cmdGSbmsetE_Click(Nothing, Nothing)
        If bEtr(333) = "1" Then Call cmdGSehsetNE_Click(Nothing, Nothing) Else Call cmdGSehsetE_Click(Nothing, Nothing)
        If bEtr(343) = "1" Then Call cmdGSemsetNE_Click(Nothing, Nothing) Else Call cmdGSemsetE_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Writes the same slots datenToFrm reads. A column marked "nicht erhoben" gets the flag "1"
    ''' and its nine values are stored empty.
    ''' </summary>
    Private Sub frmToDBArray()
        Dim n As Integer = 304
        Dim setNE() As Button = getSetNEButtons()
        Dim k As Integer = 0
        For Each spalte As TextBox() In getSpalten()
            For i As Integer = 0 To 8
                If setNE(k).Visible Then
                    bEtr(n + i) = spalte(i).Text
                Else
                    bEtr(n + i) = ""
                End If
            Next
            If setNE(k).Visible Then
                bEtr(n + 9) = ""
            Else
                bEtr(n + 9) = "1"
            End If
            n += 10
            k += 1
        Next
    End Sub

    Private Sub cmdOK_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Call frmToDBArray()
        frmBetr.Show()
        isClosingGewollt = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without frmToDBArray, so bEtr keeps the values it had when the window opened.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Dim pubAntw As MsgBoxResult
        pubAntw = MsgBox("Sollen die Änderungen seit Fensteröffnung verworfen werden?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, progName)
        If Not pubAntw = MsgBoxResult.Yes Then
            Exit Sub
        End If
        frmBetr.Show()
        isClosingGewollt = True
        Me.Close()
    End Sub

    Private Sub cmdGSbhsetNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGSbhsetNE.Click
        Me.cmdGSbhsetNE.Visible = False
        Me.cmdGSbhsetE.Visible = True
    End Sub
    Private Sub cmdGSbhsetE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGSbhsetE.Click
        Me.cmdGSbhsetNE.Visible = True
        Me.cmdGSbhsetE.Visible = False
    End Sub
    Private Sub cmdGSbmsetNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGSbmsetNE.Click
        Me.cmdGSbmsetNE.Visible = False
        Me.cmdGSbmsetE.Visible = True
    End Sub
    Private Sub cmdGSbmsetE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGSbmsetE.Click
        Me.cmdGSbmsetNE.Visible = True
        Me.cmdGSbmsetE.Visible = False
    End Sub
    Private Sub cmdGSehsetNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGSehsetNE.Click
        Me.cmdGSehsetNE.Visible = False
        Me.cmdGSehsetE.Visible = True
    End Sub
    Private Sub cmdGSehsetE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGSehsetE.Click
        Me.cmdGSehsetNE.Visible = True
        Me.cmdGSehsetE.Visible = False
    End Sub
    Private Sub cmdGSemsetNE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGSemsetNE.Click
        Me.cmdGSemsetNE.Visible = False
        Me.cmdGSemsetE.Visible = True
    End Sub
    Private Sub cmdGSemsetE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGSemsetE.Click
        Me.cmdGSemsetNE.Visible = True
        Me.cmdGSemsetE.Visible = False
    End Sub

    Private Sub tbGS_leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        tbGSbh_1.Leave, tbGSbh_2.Leave, tbGSbh_3.Leave, tbGSbh_4.Leave, tbGSbh_5.Leave, tbGSbh_6.Leave, tbGSbh_7.Leave, tbGSbh_8.Leave, tbGSbh_9.Leave, _
        tbGSbm_1.Leave, tbGSbm_2.Leave, tbGSbm_3.Leave, tbGSbm_4.Leave, tbGSbm_5.Leave, tbGSbm_6.Leave, tbGSbm_7.Leave, tbGSbm_8.Leave, tbGSbm_9.Leave, _
        tbGSeh_1.Leave, tbGSeh_2.Leave, tbGSeh_3.Leave, tbGSeh_4.Leave, tbGSeh_5.Leave, tbGSeh_6.Leave, tbGSeh_7.Leave, tbGSeh_8.Leave, tbGSeh_9.Leave, _
        tbGSem_1.Leave, tbGSem_2.Leave, tbGSem_3.Leave, tbGSem_4.Leave, tbGSem_5.Leave, tbGSem_6.Leave, tbGSem_7.Leave, tbGSem_8.Leave, tbGSem_9.Leave
        Call validateTB(sender)
    End Sub

    ''' <summary>
    ''' As in frmVerlauDoKonsum: a frequency (tbGS.h_) is a number of days from 0 to 30, an amount
    ''' (tbGS.m_) a number from 0 to 99. Empty text means no answer; anything else is cleared.
    ''' </summary>
    Private Sub validateTB(ByVal c As Control)
        Dim max As Integer = 99
        With c
            If .Text = "" Then Exit Sub
            If Mid(.Name, 6, 1) = "h" Then max = 30
            If Not isGanzzahlZwischen(.Text, 0, max) Then
                .BackColor = Color.Yellow
                .Refresh()
                MsgBox("Bitte eine Zahl zwischen 0 und " & max & " eingeben", MsgBoxStyle.Exclamation, progName)
                .BackColor = Color.White
                .Refresh()
                .Text = ""
                .Focus()
            End If
        End With
    End Sub

End Class
