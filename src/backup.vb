' Makes a timestamped backup of the server's Config folder and local database file, either as a
' zip archive or as a plain folder copy in the configured output directory. A timer's Elapsed
' event calls BeginBackup, which awaits Start and, on success, stores the backup time in the
' config. Start first prunes older backups for this server name, then copies the sources into a
' fixed temp folder and hands off to AsyncBackup. AsyncBackup runs backupLogic.zipData on a worker
' thread. Results pass back as string dictionaries whose "success" value is a Boolean rendered by
' CStr.
Imports System.IO
Imports System.Threading.Tasks
Imports Telerik.WinControls.Zip.Extensions

Module Backup

    ''' <summary>
    ''' Module-wide timer that ConfigTimer replaces each time it runs.
    ''' </summary>
    Friend tmrBackup As New Timers.Timer

    Friend Sub ConfigTimer()

        ' Stop the current instance before replacing it, so the old timer can no longer raise
        ' BeginBackup.
        tmrBackup.Stop()

        ' The configured interval is in minutes and Timers.Timer takes milliseconds, so an
        ' Interval of 30 gives 30 * 60 * 1000 = 1,800,000.
        tmrBackup = New Timers.Timer(modConfig.Config.Backup.Interval * 60 * 1000) ' minutes

        AddHandler tmrBackup.Elapsed, AddressOf BeginBackup

    End Sub

    ''' <summary>
    ''' Elapsed handler that logs the failure message from Start, or records the completion time and
    ''' saves the config on success.
    ''' </summary>
    Friend Async Function BeginBackup(sender As Object, e As Timers.ElapsedEventArgs) As Task(Of Boolean)

        Dim bData = Await Backup.Start()

        ' "success" holds CStr(True) or CStr(False), so CBool turns it back into a Boolean.
        If Not CBool(bData("success")) Then

            GameLog("ERROR: Unable to complete backup - " & bData("error_message"))
            Return False

        Else

            modConfig.Config.Backup.LastBackup = Now()
            modConfig.Write()

            Return True

        End If

    End Function

    ''' <summary>
    ''' Returns "success" plus, on failure, "error_message". A failed zip or copy returns
    ''' AsyncBackup's dictionary instead, which also carries "error_detail" and "time".
    ''' </summary>
    Friend Async Function Start() As Task(Of Dictionary(Of String, String))

        Dim returnVal As New Dictionary(Of String, String)
        Dim compress As Boolean = True
        ' The format becomes "yyyyMMddHHmmss" once the colons are removed, giving a fixed-width,
        ' sortable name part.
        Dim timeStamp As String = Date.Now.ToString("yyyyMMddHH:mm:ss".Replace(":", "")) ' cant have colons in filename :I
        ' Nothing is pruned or written unless the destination folder already exists.
        If modConfig.Config.Backup.OutputPath = "" Or Not System.IO.Directory.Exists(modConfig.Config.Backup.OutputPath) Then

            GameLog("Unable to begin backup, invalid 'Destination Folder'.")
            returnVal.Add("success", CStr(False))
            returnVal.Add("error_message", "Unable to begin backup, invalid 'Destination Folder'.")

            Return returnVal

        End If


        Try

            If modConfig.Config.Backup.DeleteOld = True Then

                If modConfig.Config.Backup.Compression = True Then

                    ' we're backing up to zip files
                    Dim files = New DirectoryInfo(modConfig.Config.Backup.OutputPath).GetFiles("*.zip") _
                                    .Where(Function(x) x.Name.StartsWith(ServerConfig.Connection.ServerName)) _
                                    .OrderBy(Function(x) x.CreationTime)
                    ' Counts backups deleted so far. The total comes from the listing taken before
                    ' any deletion, so deleted entries stay in files.Count.
                    Dim counter = 0
                    For Each file In files

                        If file.Name.StartsWith(ServerConfig.Connection.ServerName) Then

                            ' Pruning stops when fewer than KeepAmount remain, which leaves
                            ' KeepAmount - 1 old backups so the new one brings the total to
                            ' KeepAmount. With 5 files and KeepAmount 3, the checks go 5, 4 and 3
                            ' (all deleted), then 2 < 3 ends the loop.
                            If files.Count - counter < modConfig.Config.Backup.KeepAmount Then Exit For

                            counter += 1

                            ' For names built as ServerName_timestamp.zip, the part after the
                            ' server name's underscore is the timestamp, even when the name holds
                            ' underscores of its own. A name with no underscore there throws here,
                            ' and the Catch below reports it.
                            Dim uniqueID = file.Name.Substring(ServerConfig.Connection.ServerName.Length).Split("_"c)(1).Replace(".zip", "")
                            ' Also removes any other top-level file in the output folder whose
                            ' name carries "_" followed by the same timestamp.
                            Dim filePattern = $"*_{uniqueID}*.*"
                            Dim filesToDel = IO.Directory.GetFiles(modConfig.Config.Backup.OutputPath, filePattern,
                                                                   IO.SearchOption.TopDirectoryOnly).ToList()
                            filesToDel.ForEach(Sub(fName)
                                                   IO.File.Delete(fName)
                                               End Sub)

                        End If

                    Next

                Else

                    ' we're backing up to folders
                    Dim folders = New DirectoryInfo(modConfig.Config.Backup.OutputPath) _
                                      .GetDirectories(ServerConfig.Connection.ServerName & "*") _
                                      .OrderBy(Function(x) x.CreationTime)
                    ' Same oldest-first pruning as the zip branch, applied to backup folders.
                    Dim counter = 0
                    For Each folder In folders

                        If folder.Name.StartsWith(ServerConfig.Connection.ServerName) Then

                            If folders.Count - counter < modConfig.Config.Backup.KeepAmount Then Exit For

                            counter += 1
                            ' The folder is deleted before its name is parsed, so the timestamp is
                            ' taken from the name alone.
                            My.Computer.FileSystem.DeleteDirectory(modConfig.Config.Backup.OutputPath & "\" _
                                                                       & folder.Name,
                                                                   FileIO.DeleteDirectoryOption.DeleteAllContents)

                            Dim uniqueID = folder.Name.Substring(ServerConfig.Connection.ServerName.Length).Split("_"c)(1).Replace(".zip", "")
                            Dim filePattern = $"*_{uniqueID}*.*"
                            Dim filesToDel = IO.Directory.GetFiles(modConfig.Config.Backup.OutputPath, filePattern,
                                                                   IO.SearchOption.TopDirectoryOnly).ToList()
                            filesToDel.ForEach(Sub(fName)
                                                   IO.File.Delete(fName)
                                               End Sub)

                        End If

                    Next

                End If

            End If

        Catch ex As Exception

            GameLog("ERROR: Exception while deleting old backups: " & ex.Message)
            LogException(ex)
            returnVal.Add("success", CStr(False))
            returnVal.Add("error_message", ex.Message)

            Return returnVal

        End Try

        Dim c_level As IO.Compression.CompressionLevel

        ' Maps the stored setting to a level: 0 gives none, 1 gives fastest, 2 gives optimal, and
        ' any other value falls back to fastest.
        Select Case modConfig.Config.Backup.CompressionType

            Case 0
                c_level = IO.Compression.CompressionLevel.NoCompression
            Case 1
                c_level = IO.Compression.CompressionLevel.Fastest
            Case 2
                c_level = IO.Compression.CompressionLevel.Optimal
            Case Else
                c_level = IO.Compression.CompressionLevel.Fastest

        End Select

        ' The name is built as ServerName_timestamp.zip, which is the shape the pruning above
        ' parses. The folder mode strips ".zip" to get its folder name.
        Dim backupDest As String = modConfig.Config.Backup.OutputPath & "\" & ServerConfig.Connection.ServerName _
                                   & "_" & timeStamp & ".zip"

        Try

            ' copy the important config files to a temp directory, so its safely copied while the server
            ' is running. We just copy the entire folder so we dont have to maintain a list.
            Dim tempPath = IO.Path.GetTempPath() & "tempbackup"
            ' Clears any leftover temp copy so that files from an earlier run are not included in
            ' this backup.
            If System.IO.Directory.Exists(tempPath) Then

                My.Computer.FileSystem.DeleteDirectory(tempPath, FileIO.DeleteDirectoryOption.DeleteAllContents)

            End If

            ' backup config folder and the local database
            My.Computer.FileSystem _
                          .CopyDirectory(modConfig.Config.InstallFolder & "\Config", tempPath & "\Config", True)
            ' The database file is copied alongside Config into the temp folder, so both end up in
            ' one archive or folder.
            My.Computer.FileSystem _
                          .CopyFile(modConfig.Config.InstallFolder & "\.cyreza-server.db", tempPath & "\.cyreza-server.db",
                                    True)

            ' Keyed Collection that carries the settings to zipData, where each value is read back
            ' by its key.
            Dim cParams As New Collection
            cParams.Add(modConfig.Config.Backup.Compression, "compress")
            cParams.Add(c_level, "c_level")
            cParams.Add(backupDest, "destination")
            cParams.Add(tempPath, "source")

            ' The temp folder is deleted only after this await finishes, because the zip reads
            ' from it.
            Dim zipResult = Await Backup.AsyncBackup(cParams)

            ' now we cleanup our tempbackup.
            My.Computer.FileSystem.DeleteDirectory(tempPath, FileIO.DeleteDirectoryOption.DeleteAllContents)

            ' A zip or copy that failed is reported as this backup's failure.
            If Not CBool(zipResult("success")) Then Return zipResult

        Catch ex As Exception

            GameLog("Error during server backup of config files: " & ex.Message)
            LogException(ex)
            returnVal.Add("success", CStr(False))
            returnVal.Add("error_message", ex.Message)

            Return returnVal

        End Try

        ' Reached only when pruning succeeded and the zip or copy reported success.
        returnVal.Add("success", CStr(True))

        Return returnVal

    End Function

    ''' <summary>
    ''' Awaits zipData on the thread pool, then stamps the result with "time" and "success". Both
    ''' keys are added on every path, after any error keys.
    ''' </summary>
    Private Async Function AsyncBackup(zipParams As Collection) As Task(Of Dictionary(Of String, String))

        Dim bLogic As New backupLogic With {.zParams = zipParams, .rData = New Dictionary(Of String, String),
                                            .success = True}

        Try

            ' zipData catches its own exceptions and sets success to False. This Catch handles
            ' anything that escapes it.
            Await Task.Run(Sub() bLogic.zipData())

        Catch ex As Exception

            GameLog("ERROR: Unable to perform backup!")
            LogException(ex)
            bLogic.success = False
            bLogic.rData.Add("error_message", "Unable to perform backup!")
            bLogic.rData.Add("error_detail", ex.Message)

        End Try

        Dim timestamp As String = Date.Now.ToString("yyyy-MM-dd @ HH:mm:ss")
        bLogic.rData.Add("time", timestamp)
        bLogic.rData.Add("success", CStr(bLogic.success))

        Return bLogic.rData

    End Function

    ''' <summary>
    ''' Holds the parameters, the success flag and the result dictionary, which the worker thread
    ''' and AsyncBackup share.
    ''' </summary>
    Private Class backupLogic

        Public zParams As Collection
        Public success As Boolean
        Public rData As Dictionary(Of String, String)

        Public Sub zipData()

            Try

                ' In compressed mode the archive is built from the same fixed temp path that Start
                ' fills, not from the "source" entry.
                If zParams("compress") = True Then

                    Dim tempPath As String = IO.Path.GetTempPath() & "tempbackup"
                    ZipFile.CreateFromDirectory(tempPath, CStr(zParams("destination")), CInt(zParams("c_level")),
                                                False)

                Else

                    ' In uncompressed mode the temp folder is copied to the destination path minus
                    ' ".zip", giving a folder named ServerName_timestamp.
                    My.Computer.FileSystem.CopyDirectory(CStr(zParams("source")), zParams("destination") _
                                                             .replace(".zip", ""), True)


                End If

            Catch ex As Exception

                success = False
                rData.Add("error_message", "Exception while writing the backup!")
                rData.Add("error_detail", ex.Message)
                GameLog("ERROR: Exception while writing the backup!")
                LogException(ex)

            End Try

        End Sub

    End Class

End Module
