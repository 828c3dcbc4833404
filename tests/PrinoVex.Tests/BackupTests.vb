Imports System.IO.Compression
Imports System.Threading.Tasks
Imports PrinoVex.modConfig
Imports PrinoVex.modServer

Public Class BackupTests

    <Fact>
    Public Async Function BackupZipsConfigAndDatabaseAndKeepsTheNewestOfThatServer() As Task
        ' Three old Night_Watch zips and one Harbour zip, all empty, with two to keep.
        Dim output = ServerWithOldBackups(True, Sub(name) File.WriteAllText(name & ".zip", ""))

        Dim result = Await Backup.Start()

        ' success comes back as the text "True", not a Boolean.
        Assert.Equal("True", result("success"))
        ' Names sort by the timestamp they carry, so the last is the new backup and the other
        ' survivor is the newest old one.
        Dim zips = Directory.GetFiles(output, "Night_Watch_*.zip").OrderBy(Function(f) f).ToArray()
        Assert.Equal(2, zips.Length)
        ' Backups of another server are left alone even when old ones are deleted.
        Assert.True(File.Exists(Path.Combine(output, "Harbour_20250101000000.zip")))
        Using zip = ZipFile.OpenRead(zips.Last())
            ' Separators are made forward slashes so entry names compare the same on every
            ' platform.
            Assert.Equal({".cyreza-server.db", "Config/ServerConfig.txt"}, zip.Entries.Select(Function(e) e.FullName.Replace("\", "/")).OrderBy(Function(n) n))
        End Using
    End Function

    <Fact>
    Public Async Function BackupToFoldersBeforeAnyQueryKeepsTheNewestOfThatServer() As Task
        Dim output = ServerWithOldBackups(False, Sub(name) Directory.CreateDirectory(name))
        ' No server query has run yet, so the backup must manage without the queried server info.
        GSI.ServerInfo = Nothing

        Dim result = Await Backup.Start()

        Assert.Equal("True", result("success"))
        Dim folders = Directory.GetDirectories(output, "Night_Watch_*").OrderBy(Function(f) f).ToArray()
        ' Of the three old folders only the newest is kept beside the new one, two in all.
        Assert.Equal({"Night_Watch_20260103000000", Path.GetFileName(folders.Last())}, folders.Select(Function(f) Path.GetFileName(f)))
        Assert.True(Directory.Exists(Path.Combine(output, "Harbour_20250101000000")))
        Assert.True(File.Exists(Path.Combine(folders.Last(), "Config", "ServerConfig.txt")))
        Assert.True(File.Exists(Path.Combine(folders.Last(), ".cyreza-server.db")))
    End Function

    ' An installed server named Night_Watch with three old backups of its own and one of another
    ' server, set to keep two; returns the backup folder.
    Private Function ServerWithOldBackups(compress As Boolean, makeBackup As Action(Of String)) As String
        Dim folder = NewFolder()
        Dim install = Path.Combine(folder, "server")
        Directory.CreateDirectory(Path.Combine(install, "Config"))
        File.WriteAllText(Path.Combine(install, "Config", "ServerConfig.txt"), "serverName=""Night_Watch""")
        File.WriteAllText(Path.Combine(install, ".cyreza-server.db"), "")
        Dim output = Path.Combine(folder, "backups")
        Directory.CreateDirectory(output)
        For Each name In {"Night_Watch_20260101000000", "Night_Watch_20260102000000", "Night_Watch_20260103000000", "Harbour_20250101000000"}
            makeBackup(Path.Combine(output, name))
            ' Spaces the old backups' file times 20 ms apart, in the same order as their names.
            Threading.Thread.Sleep(20)
        Next
        ' Config is loaded first and then set by hand for the test.
        modConfig.Read()
        Config.InstallFolder = install
        Config.Backup.OutputPath = output
        Config.Backup.Compression = compress
        Config.Backup.DeleteOld = True
        Config.Backup.KeepAmount = 2
        ServerConfig.Connection.ServerName = "Night_Watch"
        Return output
    End Function

    <Fact>
    Public Async Function BackupFailsWithoutItsDestinationFolderOrWhenItsZipIsNotWritten() As Task
        Dim output = ServerWithOldBackups(True, Sub(name) File.WriteAllText(name & ".zip", ""))
        Config.Backup.DeleteOld = False
        ' DeleteOld is off and the destination does not exist, so the start fails with that exact
        ' message.
        Config.Backup.OutputPath = Path.Combine(output, "missing")

        Dim result = Await Backup.Start()

        Assert.Equal("False", result("success"))
        Assert.Equal("Unable to begin backup, invalid 'Destination Folder'.", result("error_message"))

        ' A backup made in the same second as an earlier one finds that one's zip in its place.
        Config.Backup.OutputPath = output
        ' Six names, this second and the next five, cover a backup that begins up to five seconds
        ' later.
        For seconds = 0 To 5
            File.WriteAllText(Path.Combine(output, "Night_Watch_" & Date.Now.AddSeconds(seconds).ToString("yyyyMMddHHmmss") & ".zip"), "")
        Next
        ' Cleared so the next assert shows the failed backup recorded no time.
        Config.Backup.LastBackup = ""

        Assert.False(Await Backup.BeginBackup(Nothing, Nothing))
        Assert.Equal("", Config.Backup.LastBackup)
    End Function

    <Fact>
    Public Sub ReplacingTheBackupTimerStopsTheOldOne()
        NewFolder()
        modConfig.Read()
        Backup.ConfigTimer()
        Dim replaced = Backup.tmrBackup
        ' Started so that a disabled timer afterwards shows the second ConfigTimer stopped it.
        replaced.Start()

        Backup.ConfigTimer()

        Assert.False(replaced.Enabled)
        Assert.NotSame(replaced, Backup.tmrBackup)
    End Sub

End Class
