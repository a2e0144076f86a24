' Contacts > Directions: the window that the main menu shows.
Public Class Form_UMDirections
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Directions"
    End Sub

End Class
