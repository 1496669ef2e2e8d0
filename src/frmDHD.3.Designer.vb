Partial Class frmDHD
    Inherits System.Windows.Forms.Form

End Class
