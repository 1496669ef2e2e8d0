Partial Class frmFKD
    Inherits System.Windows.Forms.Form

End Class
