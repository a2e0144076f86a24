' Contacts > Ixtenor University: the window that the main menu shows.
Public Class Form_UMContacts
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Ixtenor University"
    End Sub

End Class
