Public Class UpdateChecker
    ''' <summary>
    ''' Reads the version file at the UpdateUrl setting; returns its info when it announces a
    ''' version newer than this program's, else Nothing (also when the server can't be reached).
    ''' </summary>
    Public Shared Function CheckForUpdates() As VersionInfo
        Dim info As VersionInfo
        Try
            Using client As New WebClient()
                Dim xml As String = client.DownloadString(ConfigurationManager.AppSettings("UpdateUrl"))
                info = CType(New XmlSerializer(GetType(VersionInfo)).Deserialize(New StringReader(xml)), VersionInfo)
            End Using
        Catch ex As WebException
            Return Nothing
        End Try

        If New Version(info.Version) > GetType(UpdateChecker).Assembly.GetName().Version Then
            Return info
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Downloads the update package and extracts it into the program's folder, replacing the
    ''' files there; the new files are used from the next start.
    ''' </summary>
    Public Shared Sub DownloadAndUpdate(info As VersionInfo)
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Using client As New WebClient(), archive As New ZipArchive(New MemoryStream(client.DownloadData(info.DownloadUrl)))
            For Each entry As ZipArchiveEntry In archive.Entries
                Dim target As String = Path.Combine(folder, entry.FullName)
                Directory.CreateDirectory(Path.GetDirectoryName(target))
                If entry.Name <> "" Then entry.ExtractToFile(target, True)
            Next
        End Using
    End Sub
End Class
