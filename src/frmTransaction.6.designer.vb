Partial Class frmTransaction
    Inherits System.Windows.Forms.Form

End Class
