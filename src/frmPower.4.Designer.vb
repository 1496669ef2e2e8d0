Partial Class frmPower
    Inherits System.Windows.Forms.Form

End Class
