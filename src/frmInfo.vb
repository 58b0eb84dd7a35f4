Public Class frmInfo

    Private Sub frmInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = moMain.progName
        lblProgName.Text = moMain.progName
    End Sub

    ''' <summary>
    ''' frmStart was only hidden, so it comes back with its lists as they were, whether the window
    ''' is left by OK or by its close box.
    ''' </summary>
    Private Sub frmInfo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmStart.Show()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

End Class
