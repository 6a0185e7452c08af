Module mdlUpgrade

    'Downloads the version file; when the server's version (its first line) is newer, downloads
    'the program file beside the program too.
    Public Sub HttpAutoUpgrade(ByVal S_verURL As String, ByVal S_verFile As String, ByVal S_exeURL As String, ByVal S_exeFile As String, ByVal S_현재버젼 As String)
        Dim S_폴더 As String = My.Application.Info.DirectoryPath

        Try
            Using wc As New Net.WebClient()
                wc.DownloadFile(S_verURL, IO.Path.Combine(S_폴더, S_verFile))
                Dim S_서버버젼 As String = Trim(IO.File.ReadAllLines(IO.Path.Combine(S_폴더, S_verFile))(0))

                If New Version(S_서버버젼) > New Version(S_현재버젼) Then
                    wc.DownloadFile(S_exeURL, IO.Path.Combine(S_폴더, S_exeFile))
                    MsgBox("Version " & S_서버버젼 & " downloaded : " & IO.Path.Combine(S_폴더, S_exeFile))
                Else
                    MsgBox("The program is up to date (V" & S_현재버젼 & ")")
                End If
            End Using
        Catch ex As Exception
            MsgBox("Upgrade failed : " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Module
