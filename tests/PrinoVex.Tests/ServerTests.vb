Imports PrinoVex.modConfig
Imports PrinoVex.modServer

''' <summary>
''' Queries a running server process over its query port, and starts and stops the server from the
''' main window's command bar.
''' </summary>
Public Class ServerTests

    ''' <summary>
    ''' An install folder holding the game server stand-in, set to answer queries on port.
    ''' </summary>
    Private Shared Function InstalledServer(port As Integer) As String
        Dim folder = NewFolder()
        InstallDedicatedServer(folder)
        Directory.CreateDirectory(Path.Combine(folder, "Config"))
        File.WriteAllLines(Path.Combine(folder, "Config", "ServerConfig.txt"),
                           {"serverName=""Night Watch""", "serverIP=127.0.0.1", $"queryPort={port}", "worldName=Pine Valley"})
        ' Later code that reads Config.InstallFolder, such as ReadINIFile and the server start,
        ' finds this folder and its ServerConfig.txt.
        Config.InstallFolder = folder
        Return folder
    End Function

    <Fact>
    Public Sub QueryFillsPlayersAndServerInfo()
        Dim port = FreePort()
        Dim folder = InstalledServer(port)
        ' Each line gives name, score and time in seconds, so Bo ends up with a score of 3 and a
        ' time of 30.5 seconds.
        File.WriteAllLines(Path.Combine(folder, "players.txt"), {"Ana,12,90", "Bo,3,30.5"})
        WhileServerRuns(folder, "-mc 24", Sub()
                                              ' Loads the queryPort written by InstalledServer, so
                                              ' QueryServer asks the port this server listens on.
                                              ReadINIFile()
                                              ' The process starts without waiting, so the test
                                              ' polls until it answers before querying; otherwise
                                              ' QueryServer could see no server.
                                              Assert.True(Eventually(Function() QM.GetServerInfo("127.0.0.1", CUShort(port)) IsNot Nothing))

                                              QueryServer()
                                              Assert.Equal({"Ana", "Bo"}, GSI.Players.Select(Function(p) p.Name))
                                              Assert.Equal({12, 3}, GSI.Players.Select(Function(p) p.Info.Score))
                                              Assert.Equal(TimeSpan.FromSeconds(30.5), GSI.Players(1).Info.Time)
                                              Assert.Equal({"Night Watch", "Pine Valley"}, {GSI.ServerInfo.Name, GSI.ServerInfo.Map})
                                              ' Two players come from players.txt, and 24 comes
                                              ' from the -mc argument passed at start.
                                              Assert.Equal({2, 24}, {GSI.ServerInfo.Players, GSI.ServerInfo.MaxPlayers})
                                          End Sub)
    End Sub

    <Fact>
    Public Sub PlayersAreNothingWithoutHostPortOrAnswer()
        ' Nothing is returned for an empty host, for port 0, and for a free port where nobody
        ' answers.
        Assert.Null(QM.GetPlayers("", 27015))
        Assert.Null(QM.GetPlayers("127.0.0.1", 0))
        Assert.Null(QM.GetPlayers("127.0.0.1", CUShort(FreePort())))
    End Sub

    <Fact>
    Public Sub StartServerRunsTheServerAndStopServerEndsIt()
        InstalledServer(FreePort())
        ' With the startup query off, the test checks only that the process starts.
        Config.QueryServerOnStartup = False
        Using main As New frmMain()
            ClickCommand(main.RadCommandBar1, "cbarMainServerStart")
        End Using

        Assert.True(Eventually(Function() modUtils.IsRunning()))
        ' The stop must succeed and the process must then vanish within the Eventually window.
        Assert.True(ForceStopServer())
        Assert.True(Eventually(Function() Not modUtils.IsRunning()))
    End Sub

End Class
