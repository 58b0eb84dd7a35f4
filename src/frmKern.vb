''' <summary>
''' Lets the user view and edit one record's core fields, which are kept in the shared array kErn in
''' slots 1 to 45 and mirrored into the form controls. On load, initFrm parses a street-and-district
''' resource into parallel arrays and fills every combo list, then datenToFrm copies kErn slot by
''' slot into the controls. frmToDBArray writes the controls back in the same slot order when OK is
''' clicked, so the two methods must stay aligned slot for slot. Leaving the street box narrows the
''' district list to the districts paired with that street. The form may only close after OK or Exit
''' has set the shared isClosingGewollt flag; both also set feedBack and show frmStart again.
''' </summary>
Public Class frmKern
    Implements IComparer

    ''' <summary>
    ''' Street names from the resource, indexed from 1 and parallel to stadtTeil, so sTraße(i) and
    ''' stadtTeil(i) come from the same resource line. Index 0 and the last index are never filled.
    ''' </summary>
    Private sTraße() As String
    Private stadtTeil() As String
    ''' <summary>
    ''' Districts currently offered in combo5, starting at index 1. They are either every distinct
    ''' district or only the districts of the chosen street, and the array is rebuilt each time that
    ''' list changes.
    ''' </summary>
    Private aktStadtteil() As String
    ''' <summary>
    ''' Street for which combo5 was last rebuilt. It starts empty, so leaving an unchanged or
    ''' still-empty street box does nothing.
    ''' </summary>
    Private straßeMerk As String = ""

#Region "Comparer-Klasse"
    ''' <summary>
    ''' Passes y before x, so any sort that uses this form as its comparer gets case-insensitive
    ''' descending order.
    ''' </summary>
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare

        ' Antwort als ICASIP-Ergebnis an die Collection zurückgeben. 
        Return (New CaseInsensitiveComparer).Compare(y, x)

    End Function
#End Region

    Private Sub frmKern_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        initFrm()
        datenToFrm()
    End Sub
    ''' <summary>
    ''' Cancels every close unless isClosingGewollt was set just before. The flag is reset at once,
    ''' so the next close attempt, for example from the title bar, is blocked again.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        If isClosingGewollt Then
            isClosingGewollt = False
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the lookup arrays and combo lists. The ID is put back into kErn(1) first because
    ''' datenToFrm, called at the end, reads aktKernID from that slot.
    ''' </summary>
    Private Sub initFrm()

        Me.Text = progName

        kErn(1) = aktKernID
        ' Each resource line is read as one character to skip, then the street up to the first
        ' ';', then the district. Every line needs a ';' at position 2 or later, or Substring
        ' throws.
        Dim SzS() As String = My.Resources.SzS.Split(ControlChars.NewLine)
        Dim anzStraßen As Integer = SzS.Length
        ReDim sTraße(0 To anzStraßen + 1)
        ReDim stadtTeil(0 To anzStraßen + 1)
        For i As Integer = 1 To anzStraßen
            Dim aktzeile As String = SzS(i - 1)
            Dim teiler As Integer = InStr(aktzeile, ";")
            ' Worked example: for a line whose ';' sits at 1-based position 5, Substring(1, 3)
            ' takes characters 2 to 4 and Substring(5) takes everything after the ';'.
            sTraße(i) = aktzeile.Substring(1, teiler - 2)
            stadtTeil(i) = aktzeile.Substring(teiler)
        Next

        With comboStraße.Items
            .Add("")
            .Add("nicht erhoben")
            Dim sAktuel As String = ""
            For i As Integer = 1 To anzStraßen
                ' Only repeats of the directly preceding street are skipped, so each street
                ' appears once only if its resource lines are consecutive.
                If sTraße(i) <> sAktuel Then
                    .Add(sTraße(i))
                    sAktuel = sTraße(i)
                End If
            Next
        End With

        With combo5
            ' Index 0 stays Nothing; Array.Sort puts Nothing first, so the loop from 1 still sees
            ' every real district.
            Dim sortStadtTeil(0 To anzStraßen) As String
            For i As Integer = 1 To anzStraßen
                sortStadtTeil(i) = stadtTeil(i)
            Next
            Array.Sort(sortStadtTeil)
            Dim sAktu As String = ""
            Dim iz As Integer = 0
            aktStadtteil = Nothing
            For i As Integer = 1 To anzStraßen
                ' After sorting, equal districts are adjacent, so comparing with the previous one
                ' is enough to keep each district once. Index 0 of aktStadtteil is left unused.
                If sortStadtTeil(i) <> sAktu Then
                    iz += 1
                    ReDim Preserve aktStadtteil(0 To iz)
                    aktStadtteil(iz) = sortStadtTeil(i)
                    sAktu = sortStadtTeil(i)
                End If
            Next
            ' These four fixed choices always head the district list, ahead of the resource
            ' districts.
            .Items.Add("")
            .Items.Add("nicht erhoben")
            .Items.Add("außerhalb Hamburg")
            .Items.Add("ohne festen Wohnsitz")
            For i As Integer = 1 To iz
                .Items.Add(aktStadtteil(i))
            Next
        End With

        With Me.combo2.Items
            .AddRange(New String() {"", "Klient mit eigenständiger Suchtproblematik", "Problematik von Personen im sozialen Umfeld", "nicht erhoben"})
        End With
        With combo2_1.Items
            .AddRange(New String() {"", "Partner", "Kind", "Geschwister", "Eltern(teil)", "Freunde", "Andere", "nicht erhoben"})
        End With
        With Me.combo3.Items
            .AddRange(New String() {"", "männlich", "weiblich", "nicht erhoben"})
        End With
        With Me.combo6.Items
            .AddRange(New String() {"", "deutsch", "EU - Europäische Union", "andere Staatsangehörigkeit", "nicht erhoben"})
        End With
        With Me.combo7.Items
            .AddRange(New String() {"", "kein Migrationshintergrund", "selbst migriert", "als Kind von Migranten geboren", "nicht erhoben"})
        End With
        With Me.combo7_1.Items
            .AddRange(New String() {"", "ja", "nein", "nicht erhoben"})
        End With
        With Me.combo8.Items
            .AddRange(New String() {"", "ja", "nein", "nicht erhoben"})
        End With
        With Me.combo9.Items
            .AddRange(New String() {"", "ja", "nein", "nicht erhoben"})
        End With
        With Me.combo10.Items
            .AddRange(New String() {"", "ja", "nein", "nicht erhoben"})
        End With
        With Me.combo11.Items
            .AddRange(New String() {"", "ja", "nein", "nicht erhoben"})
        End With
        With Me.combo12.Items
            .AddRange(New String() {"", "ja", "nein", "nicht erhoben"})
        End With
        With Me.combo12_1.Items
            .AddRange(New String() {"", "ja", "nein", "nicht erhoben"})
        End With
        With Me.combo13.Items
            .AddRange(New String() {"", "ja", "nein", "nicht erhoben"})
        End With

        datenToFrm()

    End Sub

    ''' <summary>
    ''' Fills the controls from kErn in slot order 1 to 45; frmToDBArray must use the same order.
    ''' Slots 22 and 32 hold a "1" flag that chooses which of two toggle buttons is shown for
    ''' sections 2.2 and 2.3.
    ''' </summary>
    Private Sub datenToFrm()
        ' in kErn steht die Ergebniszeile aus der DB für die lfdNr aktuell
        Dim iletzte As Integer = 1
        aktKernID = kErn(iletzte)

        iletzte += 1 ' iletzte = 2
        tbVorname.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 3
        tbNachname.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 4
        comboStraße.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 5
        tbPLZ.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 6
        tbOrt.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 7
        combo2.Text = kErn(iletzte)
        ' The same rule is applied in combo2_SelectedIndexChanged, so the button also follows
        ' later changes by the user.
        cmdAngehörigerSichtbar.Visible = (combo2.Text = "Klient mit eigenständiger Suchtproblematik")

        iletzte += 1 ' iletzte = 8
        combo2_1.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 9
        setCB(cb2_2_1, kErn(iletzte))

        iletzte += 1 ' iletzte = 10
        setCB(cb2_2_2, kErn(iletzte))

        iletzte += 1 ' iletzte = 11
        setCB(cb2_2_3, kErn(iletzte))

        iletzte += 1 ' iletzte = 12
        setCB(cb2_2_4, kErn(iletzte))

        iletzte += 1 ' iletzte = 13
        setCB(cb2_2_5, kErn(iletzte))

        iletzte += 1 ' iletzte = 14
        setCB(cb2_2_6, kErn(iletzte))

        iletzte += 1 ' iletzte = 15
        setCB(cb2_2_7, kErn(iletzte))

        iletzte += 1 ' iletzte =16
        setCB(cb2_2_8, kErn(iletzte))

        iletzte += 1 ' iletzte = 17
        setCB(cb2_2_9, kErn(iletzte))

        iletzte += 1 ' iletzte = 18
        tb2_2_10.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 19
        tb2_2_11.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 20
        setCB(cb2_2_12, kErn(iletzte))

        iletzte += 1 ' iletzte = 21
        setCB(cb2_2_13, kErn(iletzte))

        iletzte += 1 ' iletzte = 22
        ' For "1", cmd2_2setNE_Click hides cmd2_2setNE and shows cmd2_2setE; frmToDBArray later
        ' reads that visible button to write "1" back.
        If kErn(iletzte) = "1" Then
            cmd2_2setNE_Click(Nothing, Nothing)
        Else
            cmd2_2setE_Click(Nothing, Nothing)
        End If

        iletzte += 1 ' iletzte = 23
        setCB(cb2_3_1, kErn(iletzte))

        iletzte += 1 ' iletzte = 24
        setCB(cb2_3_2, kErn(iletzte))

        iletzte += 1 ' iletzte = 25
        setCB(cb2_3_3, kErn(iletzte))

        iletzte += 1 ' iletzte = 26
        setCB(cb2_3_4, kErn(iletzte))

        iletzte += 1 ' iletzte = 27
        setCB(cb2_3_5, kErn(iletzte))

        iletzte += 1 ' iletzte = 28
        setCB(cb2_3_6, kErn(iletzte))

        iletzte += 1 ' iletzte = 29
        setCB(cb2_3_7, kErn(iletzte))

        iletzte += 1 ' iletzte = 30
        setCB(cb2_3_8, kErn(iletzte))

        iletzte += 1 ' iletzte =31
        setCB(cb2_3_9, kErn(iletzte))

        iletzte += 1 ' iletzte = 32
        If kErn(iletzte) = "1" Then
            cmd2_3setNE_Click(Nothing, Nothing)
        Else
            cmd2_3setE_Click(Nothing, Nothing)
        End If

        iletzte += 1 ' iletzte = 33
        combo3.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 34
        ' "unbekannt" leaves cmdGebBekannt visible, and any other value leaves cmdGebUnbekannt
        ' visible. frmToDBArray keys on that same visibility.
        If kErn(iletzte) = "unbekannt" Then
            cmdGebUnbekannt_click(Nothing, Nothing)
        Else
            cmdGebBekannt_click(Nothing, Nothing)
            ' Only text that parses as a date goes into the picker; anything else leaves the
            ' picker's current value.
            If IsDate(kErn(iletzte)) Then
                dtpGeburtstag.Text = kErn(iletzte)
            End If
        End If

        iletzte += 1 ' iletzte = 35
        ' Rebuilds the district list for the loaded street before the stored district is set. On
        ' later calls with the same street, the straßeMerk check returns at once.
        comboStraße_leave(Nothing, Nothing)
        combo5.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 36
        combo6.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 37
        combo7.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 38
        combo7_1.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 39
        combo8.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 40
        combo9.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 41
        combo10.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 42
        combo11.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 43
        combo12.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 44
        combo12_1.Text = kErn(iletzte)

        iletzte += 1 ' iletzte = 45
        combo13.Text = kErn(iletzte)

    End Sub

    ''' <summary>
    ''' Writes the controls back into kErn in the same slot order that datenToFrm reads.
    ''' </summary>
    Private Sub frmToDBArray()

        Dim iletzte As Integer = 1
        kErn(iletzte) = aktKernID

        iletzte += 1 ' iletzte = 2
        kErn(iletzte) = tbVorname.Text

        iletzte += 1 ' iletzte = 3
        kErn(iletzte) = tbNachname.Text

        iletzte += 1 ' iletzte = 4
        kErn(iletzte) = comboStraße.Text

        iletzte += 1 ' iletzte = 5
        kErn(iletzte) = tbPLZ.Text

        iletzte += 1 ' iletzte = 6
        kErn(iletzte) = tbOrt.Text

        iletzte += 1 ' iletzte = 7
        kErn(iletzte) = combo2.Text

        Dim i As Integer
        Dim fehle As Boolean
        ' fehle is False only for the own-addiction choice. In that case the section fields in
        ' slots 8 to 21 and 23 to 31 are stored as empty strings instead of the control values.
        If combo2.Text = "Klient mit eigenständiger Suchtproblematik" Then
            fehle = False
        Else
            fehle = True
        End If

        iletzte += 1 ' iletzte = 8
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = combo2_1.Text
        End If

        iletzte += 1 ' iletzte = 9
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_1)
        End If

        iletzte += 1 ' iletzte =10
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_2)
        End If

        iletzte += 1 ' iletzte =11
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_3)
        End If

        iletzte += 1 ' iletzte =12
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_4)
        End If

        iletzte += 1 ' iletzte =13
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_5)
        End If

        iletzte += 1 ' iletzte =14
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_6)
        End If

        iletzte += 1 ' iletzte =15
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_7)
        End If

        iletzte += 1 ' iletzte =16
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_8)
        End If

        iletzte += 1 ' iletzte =17
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_9)
        End If

        iletzte += 1 ' iletzte =18
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = tb2_2_10.Text
        End If

        iletzte += 1 ' iletzte =19
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = tb2_2_11.Text
        End If

        iletzte += 1 ' iletzte =20
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_12)
        End If

        iletzte += 1 ' iletzte =21
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_2_13)
        End If

        iletzte += 1 ' iletzte =22
        ' A visible cmd2_2setE means section 2.2 is marked as not recorded. Its flag is "1" only
        ' when fehle is True, and the loop below empties slots 21 down to 9, because iletzte minus
        ' i runs from 22-1 to 22-13.
        If cmd2_2setE.Visible Then
            If Not fehle Then
                kErn(iletzte) = ""
            Else
                kErn(iletzte) = "1"
            End If
            For i = 1 To 13
                kErn(iletzte - i) = ""
            Next
        Else
            kErn(iletzte) = ""
        End If

        iletzte += 1 ' iletzte =23
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_3_1)
        End If

        iletzte += 1 ' iletzte =24
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_3_2)
        End If

        iletzte += 1 ' iletzte =25
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_3_3)
        End If

        iletzte += 1 ' iletzte =26
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_3_4)
        End If

        iletzte += 1 ' iletzte =27
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_3_5)
        End If

        iletzte += 1 ' iletzte =28
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_3_6)
        End If

        iletzte += 1 ' iletzte =29
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_3_7)
        End If

        iletzte += 1 ' iletzte =30
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_3_8)
        End If

        iletzte += 1 ' iletzte =31
        If Not fehle Then
            kErn(iletzte) = ""
        Else
            kErn(iletzte) = getCB(cb2_3_9)
        End If

        iletzte += 1 ' iletzte =32
        ' Same rule for section 2.3: the flag goes in slot 32 and the loop empties slots 31 down
        ' to 23.
        If cmd2_3setE.Visible Then
            If Not fehle Then
                kErn(iletzte) = ""
            Else
                kErn(iletzte) = "1"
            End If
            For i = 1 To 9
                kErn(iletzte - i) = ""
            Next
        Else
            kErn(iletzte) = ""
        End If

        iletzte += 1 ' iletzte =33
        kErn(iletzte) = combo3.Text

        iletzte += 1 ' iletzte =34
        ' A visible cmdGebUnbekannt means a date was given, so the picker text is stored;
        ' otherwise the literal "unbekannt" is stored.
        If cmdGebUnbekannt.Visible Then
            kErn(iletzte) = dtpGeburtstag.Text
        Else
            kErn(iletzte) = "unbekannt"
        End If

        iletzte += 1 ' iletzte =35
        kErn(iletzte) = combo5.Text

        iletzte += 1 ' iletzte =36
        kErn(iletzte) = combo6.Text

        iletzte += 1 ' iletzte =37
        kErn(iletzte) = combo7.Text

        iletzte += 1 ' iletzte =38
        kErn(iletzte) = combo7_1.Text

        iletzte += 1 ' iletzte =39
        kErn(iletzte) = combo8.Text

        iletzte += 1 ' iletzte =40
        kErn(iletzte) = combo9.Text

        iletzte += 1 ' iletzte =41
        kErn(iletzte) = combo10.Text

        iletzte += 1 ' iletzte =42
        kErn(iletzte) = combo11.Text

        iletzte += 1 ' iletzte =43
        kErn(iletzte) = combo12.Text

        iletzte += 1 ' iletzte =44
        kErn(iletzte) = combo12_1.Text

        iletzte += 1 ' iletzte =45
        kErn(iletzte) = combo13.Text

    End Sub

    ''' <summary>
    ''' kErn is written before the form closes, and feedBack tells the caller which button ended the
    ''' dialog.
    ''' </summary>
    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        Dim sParam As String = ""

        frmToDBArray()
        feedBack = "frmKern.OK"
        frmStart.Show()
        ' Must be set before Close, or Form_Closing cancels the close.
        isClosingGewollt = True
        Me.Close()

    End Sub

    Private Sub cmdExit_click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Dim answerYN As MsgBoxResult = MsgBox("Sollen die Änderungen seit Fensteröffnung verworfen werden?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, progName)
        ' Any answer but Yes keeps the form open. On Yes, kErn is not rewritten, so the edits are
        ' not stored.
        If Not answerYN = vbYes Then Exit Sub

        feedBack = "frmKern.Exit"
        frmStart.Show()
        isClosingGewollt = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The two birth-date buttons swap visibility; which one is visible is the only record of the
    ''' known or unknown state.
    ''' </summary>
    Private Sub cmdGebUnbekannt_click(sender As Object, e As EventArgs) Handles cmdGebUnbekannt.Click
        cmdGebUnbekannt.Visible = False
        cmdGebBekannt.Visible = True
    End Sub

    Private Sub cmdGebBekannt_click(sender As Object, e As EventArgs) Handles cmdGebBekannt.Click
        cmdGebBekannt.Visible = False
        cmdGebUnbekannt.Visible = True
    End Sub

    ''' <summary>
    ''' Reloads combo5 after the street changes: an empty street or "nicht erhoben" brings back
    ''' every distinct district, while any other street offers only the districts paired with it in
    ''' the resource.
    ''' </summary>
    Private Sub comboStraße_leave(sender As Object, e As EventArgs) Handles comboStraße.Leave
        'anhand der Straße werden jetzt die Stadtteile sortiert angezeigt
        Dim aktParam As String
        Dim sortStadtTeil() As Object
        Dim iz As Integer = 0

        If comboStraße.Text = straßeMerk Then Exit Sub
        If comboStraße.Text = "" Or comboStraße.Text = "nicht erhoben" Then
            ' Auswahl wurde aufgehoben
            With combo5
                aktParam = .Text
                ' A real district selection is lost when the list is rebuilt, so the user is told.
                ' Only "nicht erhoben" is put back afterwards.
                If aktParam <> "" And aktParam <> "nicht erhoben" Then
                    MsgBox("Stadtteil-Wert wurde zurückgesetzt")
                End If
                .Items.Clear()
                ' stadtTeil.Length - 1 also counts the unfilled last slot. Its Nothing sorts to
                ' the front next to index 0, and in the loop Nothing compares equal to the empty
                ' sAktu, so it is not added.
                Dim anzZ As Integer = stadtTeil.Length - 1
                ReDim sortStadtTeil(0 To anzZ)
                For i As Integer = 1 To anzZ
                    sortStadtTeil(i) = stadtTeil(i)
                Next
                Array.Sort(sortStadtTeil)
                Dim sAktu As String = ""
                iz = 0
                aktStadtteil = Nothing
                For i As Integer = 1 To anzZ
                    If sortStadtTeil(i) <> sAktu Then
                        iz += 1
                        ReDim Preserve aktStadtteil(0 To iz)
                        aktStadtteil(iz) = sortStadtTeil(i)
                        sAktu = sortStadtTeil(i)
                    End If
                Next
                .Items.Add("")
                .Items.Add("nicht erhoben")
                .Items.Add("außerhalb Hamburg")
                .Items.Add("ohne festen Wohnsitz")
                For i As Integer = 1 To iz
                    .Items.Add(aktStadtteil(i))
                Next
                If aktParam = "nicht erhoben" Then .Text = "nicht erhoben"
            End With
            straßeMerk = comboStraße.Text
        Else
            ' Collects stadtTeil(i) for every resource line whose street matches exactly. With
            ' consecutive lines for one street that list X then Y, the items become the four fixed
            ' entries followed by X and Y.
            aktStadtteil = Nothing
            For i As Integer = 1 To sTraße.Length - 1

                If sTraße(i) = comboStraße.Text Then
                    iz += 1
                    ReDim Preserve aktStadtteil(0 To iz)
                    aktStadtteil(iz) = stadtTeil(i)
                End If
            Next
            Array.Sort(aktStadtteil)
            With combo5
                aktParam = .Text
                If aktParam <> "" And aktParam <> "nicht erhoben" Then
                    MsgBox("Stadtteil-Wert wurde zurückgesetzt")
                End If
                .Items.Clear()
                .Items.Add("")
                .Items.Add("nicht erhoben")
                .Items.Add("außerhalb Hamburg")
                .Items.Add("ohne festen Wohnsitz")
                For i As Integer = 1 To iz
                    .Items.Add(aktStadtteil(i))
                Next
                If aktParam = "nicht erhoben" Then .Text = "nicht erhoben"
            End With
            straßeMerk = comboStraße.Text
        End If
    End Sub

    ''' <summary>
    ''' Shows cmd2_2setE as the marker that section 2.2 is not recorded, which frmToDBArray and
    ''' datenToFrm both key on.
    ''' </summary>
    Private Sub cmd2_2setNE_Click(sender As Object, e As EventArgs) Handles cmd2_2setNE.Click
        cmd2_2setNE.Visible = False
        cmd2_2setE.Visible = True
    End Sub

    Private Sub cmd2_2setE_Click(sender As Object, e As EventArgs) Handles cmd2_2setE.Click
        cmd2_2setNE.Visible = True
        cmd2_2setE.Visible = False
    End Sub

    Private Sub cmd2_3setNE_Click(sender As Object, e As EventArgs) Handles cmd2_3setNE.Click
        cmd2_3setNE.Visible = False
        cmd2_3setE.Visible = True
    End Sub

    Private Sub cmd2_3setE_Click(sender As Object, e As EventArgs) Handles cmd2_3setE.Click
        cmd2_3setNE.Visible = True
        cmd2_3setE.Visible = False
    End Sub

    Private Sub tbVorname_leave(sender As Object, e As EventArgs) Handles tbVorname.Leave
        validateTB(tbVorname)
    End Sub

    Private Sub tbnachname_leave(sender As Object, e As EventArgs) Handles tbNachname.Leave
        validateTB(tbNachname)
    End Sub

    Private Sub tbPLZ_leave(sender As Object, e As EventArgs) Handles tbPLZ.Leave
        validateTB(tbPLZ)
    End Sub

    Private Sub tbOrt_leave(sender As Object, e As EventArgs) Handles tbOrt.Leave
        validateTB(tbOrt)
    End Sub

    Private Sub tb2_2_10_leave(sender As Object, e As EventArgs) Handles tb2_2_10.Leave
        validateTB(tb2_2_10)
    End Sub

    Private Sub tb2_2_11_Leave(sender As Object, e As EventArgs) Handles tb2_2_11.Leave
        validateTB(tb2_2_11)
    End Sub

    ''' <summary>
    ''' Checks only controls whose Name starts with "tb" and skips empty text. When
    ''' isTextOhneTrennzeichen rejects the text, the field is cleared and gets the focus back.
    ''' </summary>
    Private Sub validateTB(c As Control)
        With c
            If .Text = "" Then Exit Sub
            If Mid(.Name, 1, 2) = "tb" Then
                If Not isTextOhneTrennzeichen(.Text) Then
                    .BackColor = Color.Yellow
                    ' The repaint makes the yellow background visible before the modal message box
                    ' blocks the form.
                    .Refresh()
                    MsgBox("Tabulator und " & Trennzeichen & " sind in diesem Feld nicht zulässig", vbExclamation, progName)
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
    ''' Shows cmdAngehörigerSichtbar only while the own-addiction choice is selected, the same rule
    ''' that datenToFrm applies on load.
    ''' </summary>
    Private Sub combo2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo2.SelectedIndexChanged
        cmdAngehörigerSichtbar.Visible = (combo2.Text = "Klient mit eigenständiger Suchtproblematik")
    End Sub
End Class
