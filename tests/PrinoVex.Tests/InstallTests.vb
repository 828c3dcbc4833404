Imports System.IO.Compression
Imports PrinoVex.modConfig

<Collection("web")>
Public Class InstallTests

    ''' <summary>
    ''' Points the SteamCMD download at the address of the web fixture shared by the "web"
    ''' collection.
    ''' </summary>
    Public Sub New(web As WebStandIn)
        Global.PrinoVex.My.MySettings.Default("SteamCMDDownloadUrl") = web.Address & "steamcmd.zip"
    End Sub

    <Fact>
    Public Sub SteamCmdIsDownloadedOnlyIntoAFolderThatExists()
        Dim folder = NewFolder()
        Dim download = Path.Combine(Path.GetTempPath(), "steamcmd.zip")
        ' Deleted first so the check after the failed call shows nothing was downloaded.
        File.Delete(download)
        Dim captions As New List(Of String)
        AnswerMessageBox(DialogResult.OK, captions)
        ' A folder that does not exist gives False after exactly one message box.
        Assert.False(modSteamCMD.Download(Path.Combine(folder, "missing")))
        Assert.Single(captions)
        Assert.False(File.Exists(download))

        Assert.True(modSteamCMD.Download(folder))
        Assert.True(File.Exists(Path.Combine(folder, "steamcmd.exe")))
        ' Download ends by starting "steamcmd.exe +quit" without waiting; it ends before other
        ' tests list the processes.
        Assert.True(Eventually(Function()
                                   Using pgrep = Process.Start(New ProcessStartInfo("pgrep", "-f ""steamcmd.exe \+quit""") With {.UseShellExecute = False})
                                       pgrep.WaitForExit()
                                       ' pgrep exits with 1 when no process matches, so this waits
                                       ' until the started steamcmd has quit.
                                       Return pgrep.ExitCode = 1
                                   End Using
                               End Function))
    End Sub

    <Fact>
    Public Sub GameServerIsInstalledForTheChosenBranchUnlessItRuns()
        Dim folder = NewFolder()
        ZipFile.ExtractToDirectory(RepositoryFile("stubs", "web", "steamcmd.zip"), folder)
        Config.SteamCMDFolder = folder
        Dim install = Path.Combine(folder, "server")
        Dim manifest = Path.Combine(install, "steamapps", "appmanifest_1502300.acf")

        ' Installing for EXPERIMENTAL and then STABLE must leave the manifest naming the
        ' experimental and then the public branch.
        Assert.True(modServer.Install(install, False, "EXPERIMENTAL", Nothing))
        Assert.True(File.Exists(Path.Combine(install, "CYREZA_Dedicated_Server.exe")))
        Assert.Contains("""experimental""", File.ReadAllText(manifest))
        Assert.True(modServer.Install(install, False, "STABLE", Nothing))
        Assert.Contains("""public""", File.ReadAllText(manifest))

        WhileServerRuns(install, "", Sub()
                                         ' Waits until the server is seen running, then Install
                                         ' must refuse and return False.
                                         Assert.True(Eventually(Function() modUtils.IsRunning()))
                                         Assert.False(modServer.Install(install, False, "STABLE", Nothing))
                                     End Sub)
    End Sub

End Class
