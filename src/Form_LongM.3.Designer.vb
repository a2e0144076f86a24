Partial Class Form_LongM
    Inherits System.Windows.Forms.Form

End Class
