Partial Class frmGarmin
    Inherits System.Windows.Forms.Form

End Class
