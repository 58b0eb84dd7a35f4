Partial Class frmVerlauDo
    Inherits System.Windows.Forms.Form

End Class
