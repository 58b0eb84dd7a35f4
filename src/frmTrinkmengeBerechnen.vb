''' <summary>
''' Works out one column of frmVerlauDoKonsum.trinkmenge: rows 1 to 5 hold the millilitres of five
''' drinks per day as entered, row 0 the grams of pure alcohol they make.
''' </summary>
Public Class frmTrinkmengeBerechnen

    ''' <summary>
    ''' Column of frmVerlauDoKonsum.trinkmenge this dialog edits: 1 start of care, 2 end of care.
    ''' </summary>
    Public wertfürBeginnEnde As Integer

    ' Alcohol by volume of the drinks in tbTrink_1 to tbTrink_5.
    Private ReadOnly volProzent() As Double = {5, 11, 40, 25, 5.5}

    Private Function getMengenFelder() As TextBox()
        Return New TextBox() {tbTrink_1, tbTrink_2, tbTrink_3, tbTrink_4, tbTrink_5}
    End Function

    ''' <summary>
    ''' The default instance is only hidden after ShowDialog, so Load runs once. The column and its
    ''' stored amounts are therefore taken each time the dialog becomes visible.
    ''' </summary>
    Private Sub frmTrinkmengeBerechnen_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.Text = moMain.progName
        Dim felder() As TextBox = getMengenFelder()
        For i As Integer = 1 To 5
            felder(i - 1).Text = frmVerlauDoKonsum.trinkmenge(i, wertfürBeginnEnde)
        Next
    End Sub

    ''' <summary>
    ''' Millilitres × vol.-% × 0.8 g/ml, summed over the five drinks and rounded to whole grams. An
    ''' empty entry counts as 0.
    ''' </summary>
    Private Function getGramm() As Integer
        Dim gramm As Double = 0
        Dim felder() As TextBox = getMengenFelder()
        For i As Integer = 0 To 4
            gramm += Val(felder(i).Text) * volProzent(i) / 100 * 0.8
        Next
        Return CInt(Math.Round(gramm))
    End Function

    Private Sub tbTrink_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTrink_1.TextChanged, tbTrink_2.TextChanged, tbTrink_3.TextChanged, tbTrink_4.TextChanged, tbTrink_5.TextChanged
        lblGramm.Text = getGramm() & " g reiner Alkohol pro Tag"
    End Sub

    Private Sub tbTrink_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTrink_1.Leave, tbTrink_2.Leave, tbTrink_3.Leave, tbTrink_4.Leave, tbTrink_5.Leave
        validateTB(sender)
    End Sub

    ''' <summary>
    ''' Empty or a whole number of millilitres from 0 to 9999; anything else is refused and cleared.
    ''' </summary>
    Private Function validateTB(ByVal c As Control) As Boolean
        With c
            If .Text = "" Or isGanzzahlZwischen(.Text, 0, 9999) Then Return True
            .BackColor = Color.Yellow
            .Refresh()
            MsgBox("Bitte eine Zahl zwischen 0 und 9999 eingeben", MsgBoxStyle.Exclamation, progName)
            .BackColor = Color.White
            .Refresh()
            .Text = ""
            .Focus()
            Return False
        End With
    End Function

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim felder() As TextBox = getMengenFelder()
        For Each tb As TextBox In felder
            If Not validateTB(tb) Then Exit Sub
        Next
        For i As Integer = 1 To 5
            frmVerlauDoKonsum.trinkmenge(i, wertfürBeginnEnde) = felder(i - 1).Text
        Next
        frmVerlauDoKonsum.trinkmenge(0, wertfürBeginnEnde) = CStr(getGramm())
        frmVerlauDoKonsum.werteFrmTrinkmengeAus()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves trinkmenge as it was.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

End Class
