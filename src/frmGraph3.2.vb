Partial Public Class frmGraph3
    Inherits System.Windows.Forms.Form

End Class
