''' <summary>
''' Tests UpdateChecker against a local HTTP server that answers one request with a version file,
''' and against a zip package written to the temp folder.
''' </summary>
Public Class UpdateCheckerTests
    ' Serves a version file announcing the given version at the UpdateUrl of the tests' App.config
    ' while the program checks for updates.
    Private Shared Function CheckAgainst(version As String) As VersionInfo
        Using listener As New Net.HttpListener()
            ' This address must match the UpdateUrl in the tests' App.config, and Start fails if
            ' the port is taken.
            listener.Prefixes.Add("http://localhost:8766/")
            listener.Start()
            Dim serving As Threading.Tasks.Task = Threading.Tasks.Task.Run(
                Sub()
                    ' GetContext blocks until one request arrives, so each call serves exactly one
                    ' check.
                    Dim response As Net.HttpListenerResponse = listener.GetContext().Response
                    Dim body As Byte() = Text.Encoding.UTF8.GetBytes($"<VersionInfo><Version>{version}</Version><ReleaseNotes>Notas</ReleaseNotes><Mandatory>true</Mandatory><DownloadUrl>update.zip</DownloadUrl></VersionInfo>")
                    response.OutputStream.Write(body, 0, body.Length)
                    response.Close()
                End Sub)
            Dim info As VersionInfo = UpdateChecker.CheckForUpdates()
            ' Waiting lets the response finish and surfaces any server error before the listener
            ' is disposed.
            serving.Wait()
            Return info
        End Using
    End Function

    <Fact>
    Public Sub CheckForUpdatesOffersOnlyANewerVersion()
        Dim info As VersionInfo = CheckAgainst("1.1.0.0")
        Assert.Equal("1.1.0.0", info.Version)
        Assert.Equal("Notas", info.ReleaseNotes)
        Assert.True(info.Mandatory)
        Assert.Equal("update.zip", info.DownloadUrl)

        Assert.Null(CheckAgainst("1.0.0.0"))
    End Sub

    <Fact>
    Public Sub CheckForUpdatesGivesNothingWhenNoServerAnswers()
        ' Outside CheckAgainst nothing listens at the tests' UpdateUrl.
        Assert.Null(UpdateChecker.CheckForUpdates())
    End Sub

    <Fact>
    Public Sub DownloadAndUpdateReplacesTheProgramsFiles()
        Dim installed As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "update-test.txt")
        System.IO.File.WriteAllText(installed, "1.0.0.0")
        Dim package As String = Path.Combine(Path.GetTempPath(), "update-test.zip")
        ' Disposing the writer and then the archive completes the zip before DownloadAndUpdate
        ' reads it.
        Using archive As New ZipArchive(System.IO.File.Create(package), ZipArchiveMode.Create),
              writer As New StreamWriter(archive.CreateEntry("update-test.txt").Open())
            writer.Write("1.1.0.0")
        End Using

        ' A local file path serves as DownloadUrl, so the package is read without a server.
        UpdateChecker.DownloadAndUpdate(New VersionInfo With {.DownloadUrl = package})

        Assert.Equal("1.1.0.0", System.IO.File.ReadAllText(installed))
    End Sub
End Class
