Option Strict On
Partial Public Class frmTuika
    Inherits System.Windows.Forms.Form

End Class
