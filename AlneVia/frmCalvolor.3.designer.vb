Partial Class frmCalvolor
    Inherits System.Windows.Forms.Form

End Class
