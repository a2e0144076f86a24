' Click handlers for the main menu, each opening another form modelessly through its default
' instance. The two problem-related items also call FExists.GamsFileExists and then show an
' informational message about special characters, always in that order after the form is shown.
Option Strict Off
Option Explicit On

Partial Public Class Form_MainMenu
    Inherits System.Windows.Forms.Form

    Private Sub IxtenorUniversityToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IxtenorUniversityToolStripMenuItem.Click
        Form_UMContacts.Show()
    End Sub

    Private Sub DirectionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DirectionsToolStripMenuItem.Click
        Form_UMDirections.Show()
    End Sub

    Private Sub SEPPProjectToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SEPPProjectToolStripMenuItem.Click
        Form_SEPP.Show()
    End Sub

    Private Sub SchedulingProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SchedulingProblemToolStripMenuItem.Click
        Form_ShortM.Show()
        ' Runs after Show returns, because Show does not block, so the newly opened form is
        ' already on screen when this check and the following modal message box appear.
        FExists.GamsFileExists()
        MsgBox("No special characters are authorized. Errors may occur. Example for a power units name: Replace carriço by carrico.", MsgBoxStyle.Information) 'Recommendation
    End Sub

    Private Sub GenerationExpansionProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GenerationExpansionProblemToolStripMenuItem.Click
        ' Same sequence as the scheduling handler; only the form that is opened differs.
        Form_LongM.Show()
        FExists.GamsFileExists()
        MsgBox("No special characters are authorized. Errors may occur. Example for a power units name: Replace carriço by carrico.", MsgBoxStyle.Information) ' Recommendation
    End Sub

End Class
