''' <summary>
''' Maximizes this form and sets its title text when it first loads.
''' </summary>
Public Class Form_SEPP

    Private Sub Form_SEPP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Me.Text = "SEPP"
    End Sub
End Class
