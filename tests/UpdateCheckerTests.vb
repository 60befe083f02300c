Public Class UpdateCheckerTests
    ' Points the UpdateUrl setting of this test run's config file at the given address.
    Friend Shared Sub SetUpdateUrl(url As String)
        Dim map As New ExeConfigurationFileMap With {.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}
        Dim config As Configuration = ConfigurationManager.OpenMappedExeConfiguration(map, ConfigurationUserLevel.None)
        config.AppSettings.Settings.Remove("UpdateUrl")
        config.AppSettings.Settings.Add("UpdateUrl", url)
        config.Save()
        ConfigurationManager.RefreshSection("appSettings")
    End Sub

    ' Points the UpdateUrl setting at a version file announcing the given version.
    Private Shared Sub AnnounceVersion(version As String)
        Dim file As String = Path.Combine(Path.GetTempPath(), "version.xml")
        System.IO.File.WriteAllText(file, $"<VersionInfo><Version>{version}</Version><ReleaseNotes>Notas</ReleaseNotes><Mandatory>true</Mandatory><DownloadUrl>update.zip</DownloadUrl></VersionInfo>")
        SetUpdateUrl(file)
    End Sub

    <Fact>
    Public Sub CheckForUpdatesOffersOnlyANewerVersion()
        AnnounceVersion("1.1.0.0")
        Dim info As VersionInfo = UpdateChecker.CheckForUpdates()
        Assert.Equal("1.1.0.0", info.Version)
        Assert.Equal("Notas", info.ReleaseNotes)
        Assert.True(info.Mandatory)
        Assert.Equal("update.zip", info.DownloadUrl)

        AnnounceVersion("1.0.0.0")
        Assert.Null(UpdateChecker.CheckForUpdates())
    End Sub

    <Fact>
    Public Sub CheckForUpdatesGivesNothingWhenNoServerAnswers()
        SetUpdateUrl("http://localhost:1/version.xml")
        Assert.Null(UpdateChecker.CheckForUpdates())
    End Sub

    <Fact>
    Public Sub DownloadAndUpdateReplacesTheProgramsFiles()
        Dim installed As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "update-test.txt")
        System.IO.File.WriteAllText(installed, "1.0.0.0")
        Dim package As String = Path.Combine(Path.GetTempPath(), "update-test.zip")
        Using archive As New ZipArchive(System.IO.File.Create(package), ZipArchiveMode.Create),
              writer As New StreamWriter(archive.CreateEntry("update-test.txt").Open())
            writer.Write("1.1.0.0")
        End Using

        UpdateChecker.DownloadAndUpdate(New VersionInfo With {.DownloadUrl = package})

        Assert.Equal("1.1.0.0", System.IO.File.ReadAllText(installed))
    End Sub
End Class
