Partial Class frmParam
    Inherits System.Windows.Forms.Form

End Class
