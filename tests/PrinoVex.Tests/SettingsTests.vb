Imports PrinoVex.modConfig
Imports PrinoVex.modServer

''' <summary>
''' Reads and saves ServerConfig.txt, both directly and through the settings dialogs, and
''' round-trips the backup settings through stna.dat.
''' </summary>
Public Class SettingsTests

    Private Shared Function ServerConfigFile(ParamArray lines As String()) As String
        Dim folder = NewFolder()
        Directory.CreateDirectory(Path.Combine(folder, "Config"))
        Dim file = Path.Combine(folder, "Config", "ServerConfig.txt")
        IO.File.WriteAllLines(file, lines)
        ' Points the program at the new folder, so settings and ReadINIFile/WriteINIFile use this
        ' file.
        Config.InstallFolder = folder
        Return file
    End Function

    <Fact>
    Public Sub ServerSettingsShowTheFileAndSaveTheChanges()
        ' Keys are matched without regard to case and written back in their usual casing, as the
        ' checks after saving show. startingMonth=4 shows as May, so the month list counts from
        ' zero.
        Dim file = ServerConfigFile("// kept as it is", "SERVERNAME=""Night Watch""", "daycycleinminutes=30", "startingMonth=4",
                                    "fortificationStartingStrength=5", "worldName=Pine Valley", "modMenu=off")
        Dim captions As New List(Of String)

        Using settings As New FrmServerSettings()
            settings.Show()
            Assert.Equal("Night Watch", settings.txtServerName.Text)
            Assert.Equal({30D, 5D}, {settings.spnDayCycleInMinutes.Value, settings.spnFortificationStartingStrength.Value})
            Assert.Equal("May", settings.cmbStartingMonth.Text)

            settings.txtServerName.Text = "Day Shift"
            settings.cmbStartingMonth.SelectedIndex = 7
            ' The handler is set before the click because saving opens a modal box, and the timer
            ' answers it from inside that box's loop.
            AnswerMessageBox(DialogResult.OK, captions)
            ClickCommand(settings.cbarSettings, "cbarSettingsSave")
        End Using

        ' Exactly one box, captioned Server Config, appears during the save.
        Assert.Equal({"Server Config"}, captions)
        Dim saved = IO.File.ReadAllLines(file)
        ' A comment line keeps its place at the top of the file.
        Assert.Equal("// kept as it is", saved(0))
        For Each line In {"serverName=""Day Shift""", "startingMonth=7", "dayCycleInMinutes=30", "fortificationStartingStrength=5", "worldName=Pine Valley", "modMenu=off"}
            Assert.Contains(line, saved)
        Next
    End Sub

    <Fact>
    Public Sub ServerConfigLinesWithoutEqualsAreSkippedAndValuesKeepTheirEquals()
        ' The line without an equals sign is dropped. Splitting happens only at the first equals
        ' sign, so welcomeMessage keeps "pvp=off", and its quotes are removed on read and put back
        ' on write.
        Dim file = ServerConfigFile("serverName=""Night Watch""", "no equals sign here", "welcomeMessage=""Rules: pvp=off""", "queryPort=27016")
        Assert.True(ReadINIFile())
        Assert.Equal({"Rules: pvp=off", "27016"}, {ServerConfig.Multiplayer.WelcomeMessage, ServerConfig.Connection.QueryPort})

        Assert.True(WriteINIFile())
        Dim saved = IO.File.ReadAllLines(file)
        Assert.Contains("welcomeMessage=""Rules: pvp=off""", saved)
        Assert.DoesNotContain(saved, Function(line) line.StartsWith("no equals"))
    End Sub

    <Fact>
    Public Sub ServerSettingsWithoutTheFileCloseAndWriteNone()
        ' The new folder has no Config/ServerConfig.txt, so reading it fails.
        Config.InstallFolder = NewFolder()
        Dim captions As New List(Of String)

        ' Set before the form is built, because the read error box appears while the form opens.
        AnswerMessageBox(DialogResult.OK, captions)
        Using settings As New FrmServerSettings()
            settings.Show()
        End Using

        Assert.Equal({"Reading Server Config"}, captions)
        ' Closing after the failed read writes no file.
        Assert.False(File.Exists(Path.Combine(Config.InstallFolder, "Config", "ServerConfig.txt")))
    End Sub

    <Fact>
    Public Sub BackupSettingsShowTheSavedOnesAndSaveChangesOnClosing()
        ' A fresh current folder means modConfig.Read starts without any stna.dat.
        NewFolder()
        modConfig.Read()
        Config.Backup.KeepAmount = 5
        ' Compression type 2 is shown as Optimal in the dialog.
        Config.Backup.CompressionType = 2
        modConfig.Write()

        Using dialog As New frmBackup()
            dialog.Show()
            Assert.Equal("Optimal", dialog.cmbBackupCompressionType.Text)
            Assert.Equal({360D, 5D}, {dialog.nudBackupInterval.Value, dialog.nudBackupKeepMax.Value})

            dialog.nudBackupInterval.Value = 90
            dialog.cmbBackupCompressionType.SelectedIndex = 0
            ' Closing the dialog is what saves: interval 90, compression index 0, and keep count 5
            ' unchanged.
            dialog.Close()
        End Using

        ' Clearing Interval proves the 90 below comes from the file and not from memory.
        Config.Backup.Interval = 0
        Assert.True(modConfig.Read())
        Assert.Equal({90, 0, 5}, {Config.Backup.Interval, Config.Backup.CompressionType, Config.Backup.KeepAmount})
    End Sub

End Class
