Partial Class frmWordFinder
    Inherits System.Windows.Forms.Form

End Class
