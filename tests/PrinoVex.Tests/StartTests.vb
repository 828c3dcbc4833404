Imports PrinoVex.modConfig

''' <summary>
''' Covers the first start through EULA and install, the stna.dat round trip, and saving EULA
''' consent.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStartShowsEulaThenInstallAndTitlesTheServer()
        Dim folder = NewFolder()
        Dim install = Path.Combine(folder, "server")
        Directory.CreateDirectory(Path.Combine(install, "Config"))
        File.WriteAllLines(Path.Combine(install, "Config", "ServerConfig.txt"), {"// first start", "serverName=""Night Watch""", "queryPort=27016"})
        ' With consent cleared, frmMain opens the EULA and then the install dialog, each modally.
        NotAgreedYet()

        ' Both handlers are queued before frmMain shows, and each fires inside its dialog's
        ' message loop.
        OnNextForm(Of FrmEULA)(Sub(eula)
                                   eula.chkAgree.Checked = True
                                   eula.btnAgree.PerformClick()
                               End Sub)
        OnNextForm(Of frmInstall)(Sub(dialog)
                                      dialog.txtInstallFolder.Text = install
                                      dialog.txtSteamCMDPath.Text = Path.Combine(folder, "steamcmd")
                                      dialog.Close()
                                  End Sub)
        Using main As New frmMain()
            main.Show()
            Assert.EndsWith(" - Night Watch", main.Text)
        End Using

        ' stna.dat is written to the current folder, which NewFolder set.
        Assert.True(File.Exists(Path.Combine(folder, "stna.dat")))
        Assert.Equal(install, Config.InstallFolder)
        ' A first start sets these defaults: STABLE build, interval 360, keep 8, compression 1.
        Assert.Equal("STABLE", Config.ServerBuild)
        Assert.Equal(360, Config.Backup.Interval)
        Assert.Equal(8, Config.Backup.KeepAmount)
        Assert.Equal(1, Config.Backup.CompressionType)
    End Sub

    <Fact>
    Public Sub ConfigKeepsPathsWithBackslashesAndQuotes()
        NewFolder()
        modConfig.Read()
        Config.InstallFolder = "C:\Games\CYREZA ""Main"" Server"
        Config.Backup.OutputPath = "\\nas\backups\"
        modConfig.Write()
        ' Clearing the folder proves the Read below restores it from stna.dat.
        Config.InstallFolder = ""

        Assert.True(modConfig.Read())
        Assert.Equal("C:\Games\CYREZA ""Main"" Server", Config.InstallFolder)
        Assert.Equal("\\nas\backups\", Config.Backup.OutputPath)

        ' A save that cannot write the file leaves the live paths as they were.
        Using lock = File.Open("stna.dat", FileMode.Open, FileAccess.Read, FileShare.None)
            ' The lock uses FileShare.None, so Write cannot open stna.dat.
            modConfig.Write()
        End Using
        Assert.Equal("C:\Games\CYREZA ""Main"" Server", Config.InstallFolder)
        Assert.Equal("\\nas\backups\", Config.Backup.OutputPath)
    End Sub

    <Fact>
    Public Sub AgreeingNeedsTheTickAndIsSaved()
        ' The returned settings are the live Default instance, so reading AgreedEULA sees what the
        ' form saved.
        Dim settings = NotAgreedYet()
        Dim captions As New List(Of String)
        Using eula As New FrmEULA()
            eula.Show()
            AnswerMessageBox(DialogResult.OK, captions)
            ' Without the tick, the click shows an STNA EULA box and leaves consent false.
            eula.btnAgree.PerformClick()
            Assert.Equal({"STNA EULA"}, captions)
            Assert.False(settings.AgreedEULA)

            eula.chkAgree.Checked = True
            eula.btnAgree.PerformClick()
        End Using
        ' Reload rereads the stored value, proving the agreement was saved and not just set in
        ' memory.
        settings.Reload()
        Assert.True(settings.AgreedEULA)
    End Sub

End Class
