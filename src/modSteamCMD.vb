' Gets SteamCMD into a given folder. Download checks that the folder exists, fetches the ZIP from
' the URL in My.Settings into the user's temp folder, and then calls Install. Install unpacks that
' same temp file and starts the extracted steamcmd.exe once. Both report problems with a message
' box and return False, so callers only need the Boolean result.
Imports System.IO
Imports System.Net
Imports SharpCompress.Archives
Imports SharpCompress.Common

Module modSteamCMD

    ''' <summary>
    ''' Download steamCMD
    ''' </summary>
    Friend Function Download(installFolder As String) As Boolean
        If Not Directory.Exists(installFolder) Then
            MsgBox("Unable to locate SteamCMD folder: " & installFolder & ", create the folder and please try again.", MsgBoxStyle.Critical)
            Return False
        End If

        ' WebClient.DownloadFile blocks until the file is written and replaces any earlier
        ' steamcmd.zip; a network error throws instead of returning False.
        Using client As New WebClient()
            client.DownloadFile(My.Settings.SteamCMDDownloadUrl, Path.GetTempPath() & "\steamcmd.zip")
        End Using

        If Not File.Exists(Path.GetTempPath & "\steamcmd.zip") Then
            MsgBox("Unable to locate SteamCMD ZIP file, please try downloading it again.", MsgBoxStyle.Critical)
            Return False
        End If

        Return Install(installFolder)
    End Function


    Friend Function Install(installFolder As String) As Boolean
        Using archive = ArchiveFactory.Open(Path.GetTempPath & "\steamcmd.zip")
        For Each entry In archive.Entries
            If Not entry.IsDirectory Then
                Console.WriteLine(entry.Key)
                ' Full paths keep the archive's folder layout under installFolder, and Overwrite
                ' lets a reinstall replace existing files.
                Dim extractionOptions = New ExtractionOptions With {
                    .ExtractFullPath = True,
                    .Overwrite = True
                }
                entry.WriteToDirectory(installFolder, extractionOptions)
            End If
        Next
        End Using

        If Not File.Exists(installFolder & "\steamcmd.exe") Then
            MsgBox("Unable to locate file " & installFolder & "\steamcmd.exe, please try downloading it again.", MsgBoxStyle.Critical)
            Return False
        Else
            Dim exeCommand As New System.Diagnostics.ProcessStartInfo
            exeCommand.Arguments = "+quit"
            exeCommand.WorkingDirectory = installFolder
            exeCommand.FileName = installFolder & "\steamcmd.exe"
            ' Started with +quit so SteamCMD runs its startup and exits; Install returns True
            ' without waiting for it to finish.
            System.Diagnostics.Process.Start(exeCommand)
        End If

        Return True
    End Function


End Module
