' Opens the combined-model form with a warning about input characters, and on closing deletes the
' files in the gamsdir\projdir folder under the user's Documents.
Imports System.IO
Partial Public Class Form_MainMenu
    Inherits System.Windows.Forms.Form

    Private Sub IntegratedProblemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntegratedProblemToolStripMenuItem.Click
        ' Show is modeless, so the message box below appears while the combined-model form stays
        ' open.
        Form_CombinedModel.Show()
        FExists.GamsFileExists()
        MsgBox("No special characters are authorized. Errors may occur. Example for a power units name: Replace carriço by carrico.", MsgBoxStyle.Information) 'Aviso para insercao de Dados
    End Sub


    Private Sub Form_MainMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim directory As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir"

        ' Only top-level files are deleted and subfolders are kept; if the folder is missing,
        ' GetFiles throws.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(directory, FileIO.SearchOption.SearchTopLevelOnly)

            System.IO.File.Delete(foundFile)

        Next
    End Sub

End Class
