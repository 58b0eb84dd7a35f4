' Fills the form when it loads and controls when it may close. Load calls initFrm first, which
' sets the title, the name label and the fixed choices of two combo boxes, and then calls
' datenInFrm. Closing is refused unless moMain.isClosingGewollt is set beforehand, so code
' elsewhere must set that flag before each close it allows.
Partial Public Class frmBetr
  Inherits System.Windows.Forms.Form

  Public WithEvents lblBetrBeg As System.Windows.Forms.Label
  Public WithEvents lblBetrEnd As System.Windows.Forms.Label

  Private Sub frmBetr_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Call initFrm()
    Call datenInFrm()
  End Sub

  Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
    ' The flag is cleared after use, so each close must be allowed again. When it is not set, the
    ' close is cancelled, including a close started by the user.
    If moMain.isClosingGewollt Then
      moMain.isClosingGewollt = False
    Else
      e.Cancel = True
    End If
  End Sub

  Private Sub initFrm()
    Me.Text = moMain.progName
    ' Two kErn entries, at indexes 2 and 3, are joined with a single space between them.
    lblName.Text = moMain.kErn(2) + " " + moMain.kErn(3)

    ' Kontaktaufnahme über :
    With combo24.Items
      ' AddRange appends, so running it again would duplicate the entries. The blank first entry
      ' takes index 0, "nicht erhoben" index 1, and the list has 17 entries in all, indexes 0 to
      ' 16.
      .AddRange(New String() {"", _
                              "nicht erhoben", _
                              "Justiz/JVA/Polizei/Gerichtshilfe", _
                              "Familie/Freund(in)/Partner(in)", _
                              "Arbeitgeber/Betrieb", _
                              "andere Klient(inn)en", _
                              "medizinische Versorgung, inklusive Psychiatrie", _
                              "Einrichtungen der Suchthilfe", _
                              "Selbsthilfegruppen", _
                              "Schule", _
                              "Einrichtungen der Jugendhilfe/Jugendamt", _
                              "Arbeitsgemeinschaft (ARGE)", _
                              "Arbeitsagentur", _
                              "Öffentliche Einrichtungen z.B. Sozial-, Wohnungs-, Gesundheitsamt, Kirche", _
                              "Straßenverkehrsbehörde/Führerscheinstelle", _
                              "sonstiges", _
                              "keine Kontaktempfehlung/Eigeninitiative"})

    End With

    'Kontakt ging aus von:
    With combo25.Items
      ' This list has its own order, so the same text has a different index here than in combo24.
      ' "Justiz" is index 4 here and index 2 there. The list has 12 entries, indexes 0 to 11.
      .AddRange(New String() {"", _
                              "nicht erhoben", _
                              "keine", _
                              "Krankenkasse/Rentenversicherer", _
                              "Justiz", _
                              "Arbeitgeber", _
                              "Arbeitsgemeinschaft (ARGE)", _
                              "Arbeitsagentur", _
                              "Schule", _
                              "Einrichtungen der Jugendhilfe/Jugendamt", _
                              "Straßenverkehrsbehörde/Führerscheinstelle", _
                              "sonstige öffentliche Einrichtungen"})

    End With

  End Sub

End Class
