Partial Class frmGraph1
    Inherits System.Windows.Forms.Form

End Class
