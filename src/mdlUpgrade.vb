''' <summary>
''' Runs the update check end to end. Both files land in the program's folder under the names given,
''' replacing any earlier copy, and every outcome, including network, file and parse errors, ends in
''' one message box.
''' </summary>
Module mdlUpgrade

    'Downloads the version file; when the server's version (its first line) is newer, downloads
    'the program file beside the program too.
    Public Sub HttpAutoUpgrade(ByVal S_verURL As String, ByVal S_verFile As String, ByVal S_exeURL As String, ByVal S_exeFile As String, ByVal S_현재버젼 As String)
        Dim S_verPath As String = IO.Path.Combine(My.Application.Info.DirectoryPath, S_verFile)
        Dim S_exePath As String = IO.Path.Combine(My.Application.Info.DirectoryPath, S_exeFile)

        Try
            Using wc As New Net.WebClient()
                wc.DownloadFile(S_verURL, S_verPath)
                Dim S_서버버젼 As String = Trim(IO.File.ReadAllLines(S_verPath)(0))

                ' Version compares number by number, so "2.0.10" is newer than "2.0.5". A first
                ' line that is not two to four dot-separated numbers throws here, as does an empty
                ' version file at ReadAllLines(...)(0), and both land in the Catch.
                If New Version(S_서버버젼) > New Version(S_현재버젼) Then
                    wc.DownloadFile(S_exeURL, S_exePath)
                    MsgBox("Version " & S_서버버젼 & " downloaded : " & S_exePath)
                Else
                    MsgBox("The program is up to date (V" & S_현재버젼 & ")")
                End If
            End Using
        Catch ex As Exception
            MsgBox("Upgrade failed : " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Module
