Partial Class Form_ShortM
    Inherits System.Windows.Forms.Form

End Class
