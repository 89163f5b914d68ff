' Stand-in for AutoUpdater.NET (update check): reads the update XML (<item><version>..</version><url>..</url></item>)
' from a local path or URL, compares it with the assembly's version and reports the result; it installs nothing.
Imports System.Net
Imports System.Reflection
Imports System.Xml

Namespace AutoUpdaterDotNET

    Public Class UpdateInfoEventArgs
        Inherits EventArgs

        ' Set when the update XML could not be read; the other members except InstalledVersion are then empty.
        Public Property [Error] As Exception
        Public Property IsUpdateAvailable As Boolean
        Public Property CurrentVersion As String
        Public Property InstalledVersion As Version
        Public Property DownloadURL As String
    End Class

    Public Delegate Sub CheckForUpdateEventHandler(args As UpdateInfoEventArgs)

    Public Class AutoUpdater

        Public Shared Event CheckForUpdateEvent As CheckForUpdateEventHandler

        ' Checks at once (before returning) and raises CheckForUpdateEvent with the result.
        Public Shared Sub Start(appCast As String, myAssembly As Assembly)
            Dim args As New UpdateInfoEventArgs With {.InstalledVersion = myAssembly.GetName().Version}
            Try
                Dim doc As New XmlDocument()
                Using client As New WebClient()
                    doc.LoadXml(client.DownloadString(appCast))
                End Using
                Dim version = New Version(doc.SelectSingleNode("item/version").InnerText.Trim())
                Dim url = doc.SelectSingleNode("item/url")
                args.CurrentVersion = version.ToString()
                args.DownloadURL = If(url Is Nothing, Nothing, url.InnerText.Trim())
                args.IsUpdateAvailable = version > args.InstalledVersion
            Catch ex As Exception
                args.Error = ex
            End Try
            RaiseEvent CheckForUpdateEvent(args)
        End Sub

        ' Fetches the file at DownloadURL into the temp folder. False when there is no URL; throws when the fetch fails.
        Public Shared Function DownloadUpdate(args As UpdateInfoEventArgs) As Boolean
            If String.IsNullOrEmpty(args.DownloadURL) Then Return False
            Dim name = Path.GetFileName(New Uri(args.DownloadURL).LocalPath)
            If name = "" Then name = "update"
            Using client As New WebClient()
                client.DownloadFile(args.DownloadURL, Path.Combine(Path.GetTempPath(), name))
            End Using
            Return True
        End Function

    End Class

End Namespace
