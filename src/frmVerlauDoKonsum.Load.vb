' Prepares and fills the form on load, and cancels any close unless isClosingGewollt on moMain is
' set.
Imports System.ComponentModel

Partial Public Class frmVerlauDoKonsum
    Inherits System.Windows.Forms.Form

    Private Sub frmVerlauDoKonsum_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Call initFrm()
        Call datenToFrm()
    End Sub

    Private Sub Form_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        ' The flag is cleared after one allowed close, so every later close must set it again
        ' first.
        If moMain.isClosingGewollt = True Then
            moMain.isClosingGewollt = False
        Else
            e.Cancel = True
        End If
    End Sub

End Class
