' Opens the Info window from the main menu and checks that the main window is hidden while Info
' shows and comes back with the same client selected, whether Info is left by OK or closed.
Imports proBADO2

''' <summary>
''' The Info window of the main menu.
''' </summary>
Public Class InfoTests

    Private Shared ReadOnly kern() As String = {Zeile(45, 1, "00001", 3, "Zander"), Zeile(45, 1, "00002", 3, "Adler")}

    <Fact>
    Public Sub Info_zeigt_Name_und_Version_und_kehrt_zum_Hauptfenster_zurück()
        Ausführen(kern, {}, Sub()
                                Dim s As frmStart = Formulare.frmStart
                                s.Show()
                                ' The second row is selected, so a return that reset the list
                                ' would show 00001 instead of 00002.
                                s.lvwKern.Items(1).Selected = True
                                s.InfoToolStripMenuItem1.PerformClick()
                                Assert.False(s.Visible)
                                Assert.Equal("proBADO2 v1.0", Formulare.frmInfo.lblProgName.Text)
                                Formulare.frmInfo.cmdOK.PerformClick()
                                Assert.True(s.Visible)
                                Assert.Equal("00002", s.lvwKern.SelectedItems(0).Text)
                                s.InfoToolStripMenuItem1.PerformClick()
                                Formulare.frmInfo.Close()
                                Assert.True(s.Visible)
                            End Sub)
    End Sub

End Class
