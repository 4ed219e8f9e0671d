Partial Public Class frmHensyu
    Inherits System.Windows.Forms.Form

End Class
