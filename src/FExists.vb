' Checks for files and folders tied to a GAMS installation and, depending on the result, offers to
' open the GAMS download page and closes or focuses application forms. GamsFileExists probes fixed
' install paths for gamside.exe. When none match, it asks the user whether to install. On Yes it
' opens the browser, ensures the gamsdir\projdir folder under My Documents through GamsdirExists,
' and closes the main menu. FolderExists and FileExists show the same install prompt when the
' given path exists. Move copies a file only when its source exists.
Imports System.IO
Imports System.Environment


Module FExists
    Sub FolderExists(ByVal FolderPath As String)

        Dim prc As New Process()
        Dim Gams_instalation As String
        Gams_instalation = "http://www.gams.com/"


        ' The prompt appears only when the folder is present; a missing folder leads to no action
        ' at all.
        If Directory.Exists(FolderPath) Then
            Select Case MsgBox("GAMS software is not installed in your computer. SEEP application requires the installation of GAMS sotware" _
                               & "." _
                               & "Do you want to installed GAMS ", MsgBoxStyle.YesNo)
                Case MsgBoxResult.Yes
                    Process.Start("http://www.gams.com/download/")
                    ' Answering Yes closes Form_LongM after launching the default browser on the
                    ' download page.
                    Form_LongM.Close()

                Case MsgBoxResult.No
                    Form_MainMenu.Focus()
            End Select

        Else

        End If
    End Sub
    Sub FileExists(ByVal FolderPath As String)

        Dim prc As New Process()

        ' A present file triggers the install prompt, while a missing one gets only an
        ' informational notice that the file does not exist.
        If IO.File.Exists(FolderPath) Then
            Select Case MsgBox("GAMS software is not installed in your computer. SEEP application requires the installation of GAMS sotware" _
                               & "." _
                               & "Do you want to installed GAMS ", MsgBoxStyle.YesNo)
                Case MsgBoxResult.Yes
                    Process.Start("http://www.gams.com/download/")
                    Form_LongM.Close()

                Case MsgBoxResult.No
                    Form_MainMenu.Focus()
            End Select
        Else
            MsgBox("O ficheiro não existe", MsgBoxStyle.Information)
        End If
    End Sub

    Sub GamsFileExists()
        ' On a 64-bit system each release is looked for in both Program Files folders for 23.6 and
        ' 23.7, and in both win64 and win32 folders from 23.8 on. A 32-bit system checks only the
        ' first or win32 location.
        If Environment.Is64BitOperatingSystem = True Then
            ' The empty branches mean a match was found and nothing more happens; only the final
            ' Else reacts. Or evaluates both sides, which is harmless here because File.Exists has
            ' no side effects.
            If IO.File.Exists("C:\Program Files\GAMS23.6\gamside.exe") Or IO.File.Exists("C:\Program Files (x86)\GAMS23.6\gamside.exe") Then

            ElseIf IO.File.Exists("C:\Program Files\GAMS23.7\gamside.exe") Or IO.File.Exists("C:\Program Files (x86)\GAMS23.7\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win64\23.8\gamside.exe") Or IO.File.Exists("C:\GAMS\win32\23.8\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win64\23.9\gamside.exe") Or IO.File.Exists("C:\GAMS\win32\23.9\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win64\24.0\gamside.exe") Or IO.File.Exists("C:\GAMS\win32\24.0\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win64\24.1\gamside.exe") Or IO.File.Exists("C:\GAMS\win32\24.1\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win64\24.2\gamside.exe") Or IO.File.Exists("C:\GAMS\win32\24.2\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win64\24.3\gamside.exe") Or IO.File.Exists("C:\GAMS\win32\24.3\gamside.exe") Then
            Else
                ' Form_MainMenu is closed whichever answer the user gives.
                Select Case MsgBox("GAMS software is not installed in your computer. SEEP application requires the installation of GAMS sotware to get the results. Do you want to installed GAMS " _
                                   , MsgBoxStyle.YesNo)
                    Case MsgBoxResult.Yes
                        Process.Start("http://www.gams.com/download/")
                        ' The project folder is created before the form closes, so it exists once
                        ' Yes is chosen, whether or not GAMS is then installed.
                        GamsdirExists()
                        Form_MainMenu.Close()

                    Case MsgBoxResult.No
                        Form_MainMenu.Close()
                End Select
            End If
        Else
            ' Only these single paths are tried here, so an install found only under a win64
            ' folder does not count on a 32-bit system.
            If IO.File.Exists("C:\Program Files\GAMS23.6\gamside.exe") Then
            ElseIf IO.File.Exists("C:\Program Files\GAMS23.7\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win32\23.8\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win32\23.9\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win32\24.0\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win32\24.1\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win32\24.2\gamside.exe") Then
            ElseIf IO.File.Exists("C:\GAMS\win32\24.3\gamside.exe") Then
            Else
                Select Case MsgBox("GAMS software is not installed in your computer. SEEP application requires the installation of GAMS sotware to get the results. Do you want to installed GAMS " _
                                   , MsgBoxStyle.YesNo)
                    Case MsgBoxResult.Yes
                        Process.Start("http://www.gams.com/download/")
                        GamsdirExists()
                        Form_MainMenu.Close()

                    Case MsgBoxResult.No
                        Form_MainMenu.Close()
                End Select
            End If
        End If
    End Sub

    Sub GamsdirExists()
            ' Returning early leaves an existing folder and its contents untouched.
            If System.IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir") Then
                Exit Sub

            End If
            ' One call creates both gamsdir and projdir when either is missing.
            System.IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\gamsdir\projdir")
        End Sub

    ''' <summary>
    ''' The file is copied rather than moved, so path1 remains in place. File.Copy without overwrite
    ''' throws if path2 already exists, and a missing source is skipped silently.
    ''' </summary>
    Sub Move(path1 As String, path2 As String)

        If IO.File.Exists(path1) Then
            System.IO.File.Copy(path1, path2)
        End If
    End Sub
    
End Module
