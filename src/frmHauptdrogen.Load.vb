' On load, initFrm runs before datenToFrm; closing is cancelled unless moMain.isClosingGewollt is
' True.
Imports System.ComponentModel
Partial Public Class frmHauptdrogen
    Inherits System.Windows.Forms.Form

    Private Sub frmHauptdrogen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        initFrm()
        datenToFrm()

    End Sub

    Private Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles Me.FormClosing
        ' The flag is reset, so each later close needs it set again.
        If moMain.isClosingGewollt = True Then moMain.isClosingGewollt = False : Exit Sub
        e.Cancel = True
    End Sub

End Class
