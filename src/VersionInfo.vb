''' <summary>
''' What the update server's version file announces; read by UpdateChecker.CheckForUpdates.
''' </summary>
Public Class VersionInfo
    Public Property Version As String
    Public Property ReleaseNotes As String
    Public Property Mandatory As Boolean
    ''' <summary>Address of the update package (a zip) that DownloadAndUpdate fetches.</summary>
    Public Property DownloadUrl As String
End Class
