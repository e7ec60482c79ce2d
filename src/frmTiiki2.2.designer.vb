Partial Class frmTiiki2
    Inherits System.Windows.Forms.Form

End Class
