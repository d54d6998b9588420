' Stand-in for the maker's utility library (stigzler.utility, not served): the updater. It reads
' the update server's XML, compares its version with the running program's, downloads and unpacks
' the payload into the program's folder and counts the download in a statistics file over FTP.
Imports System.IO.Compression
Imports System.Net
Imports System.Windows.Forms
Imports System.Xml

Namespace stigzler.utility

    Public Enum LogEventType
        Information
        Warning
        [Error]
    End Enum

    Public Class LogMessage
        Public Property LogLevel As Integer
        Public Property LogEventType As LogEventType
        Public Property Message As String
    End Class

    Public Class Updater

        ''' <summary>Raised after every step, with the step in LogMessage.</summary>
        Public Event LogUpdated()

        Public Property LogMessage As New LogMessage
        Public Property PromptUser As Boolean
        Public Property ConfirmUpdate As Boolean
        Public Property Restart As Boolean
        Public Property RemoteConfigUri As String
        Public Property BaseUri As String
        Public Property Payload As String
        Public Property SecurityToken As String
        Public Property FTPUsername As String
        Public Property FTPPassword As String
        Public Property FTPStatsAddress As String
        Public Property KeepStatsViaFTP As Boolean
        Public Property FTPUseAltDomain As Boolean
        Public Property FTPDomainAlt As String

        ''' <summary>
        ''' 0: updated; 1: up to date; 2: the server's token is not ours; 3: the user declined.
        ''' Network and file errors are logged and thrown. The running program is the one that calls.
        ''' </summary>
        <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
        Public Function Update() As Integer
            Dim localVersion As Version = Reflection.Assembly.GetCallingAssembly().GetName().Version
            Try
                Report(1, LogEventType.Information, "Reading " & RemoteConfigUri)
                Dim config As New XmlDocument
                Using client As New WebClient
                    config.LoadXml(client.DownloadString(RemoteConfigUri))
                End Using
                Dim remoteToken As String = config.SelectSingleNode("//SecurityToken")?.InnerText
                If remoteToken <> SecurityToken Then
                    Report(1, LogEventType.Error, "Security token of the update server does not match")
                    Return 2
                End If
                Dim remoteVersion As New Version(config.SelectSingleNode("//Version").InnerText)
                Report(2, LogEventType.Information, "Running version " & localVersion.ToString & ", offered version " & remoteVersion.ToString)
                If remoteVersion <= localVersion Then
                    Report(1, LogEventType.Information, "Up to date")
                    Return 1
                End If
                If ConfirmUpdate AndAlso MessageBox.Show("Version " & remoteVersion.ToString & " is available. Update now?", "Update", MessageBoxButtons.YesNo) <> DialogResult.Yes Then
                    Report(1, LogEventType.Warning, "Update declined by the user")
                    Return 3
                End If

                Dim zipFile As String = Path.GetTempFileName
                Report(1, LogEventType.Information, "Downloading " & BaseUri & Payload)
                Using client As New WebClient
                    client.DownloadFile(BaseUri & Payload, zipFile)
                End Using
                Dim appFolder As String = AppDomain.CurrentDomain.BaseDirectory
                Using archive As ZipArchive = IO.Compression.ZipFile.OpenRead(zipFile)
                    For Each entry As ZipArchiveEntry In archive.Entries
                        Dim target As String = Path.GetFullPath(Path.Combine(appFolder, entry.FullName))
                        If entry.Name = "" Then
                            Directory.CreateDirectory(target)
                        Else
                            Directory.CreateDirectory(Path.GetDirectoryName(target))
                            entry.ExtractToFile(target, True)
                            Report(2, LogEventType.Information, "Unpacked " & entry.FullName)
                        End If
                    Next
                End Using
                File.Delete(zipFile)

                If KeepStatsViaFTP Then CountDownload()

                Report(1, LogEventType.Information, "Updated to version " & remoteVersion.ToString)
                If Restart Then Application.Restart()
                Return 0
            Catch ex As Exception
                Report(1, LogEventType.Error, ex.Message)
                Throw
            End Try
        End Function

        ''' <summary>Adds one download to the statistics XML on the FTP server.</summary>
        Private Sub CountDownload()
            Dim address As New UriBuilder(FTPStatsAddress)
            If FTPUseAltDomain Then address.Host = FTPDomainAlt
            Report(2, LogEventType.Information, "Counting the download at " & address.Uri.ToString)
            Dim stats As New XmlDocument
            Using client As New WebClient With {.Credentials = New NetworkCredential(FTPUsername, FTPPassword)}
                Try
                    stats.LoadXml(client.DownloadString(address.Uri))
                Catch ex As WebException
                    stats.LoadXml("<DownloadStats><Downloads>0</Downloads></DownloadStats>")
                End Try
                Dim count As XmlNode = stats.SelectSingleNode("//Downloads")
                count.InnerText = (CInt(count.InnerText) + 1).ToString
                client.UploadString(address.Uri, stats.OuterXml)
                Report(1, LogEventType.Information, "Downloads counted: " & count.InnerText)
            End Using
        End Sub

        Private Sub Report(Level As Integer, EventType As LogEventType, Message As String)
            LogMessage = New LogMessage With {.LogLevel = Level, .LogEventType = EventType, .Message = Message}
            RaiseEvent LogUpdated()
        End Sub

    End Class

End Namespace
