' Main window of a server admin tool. On load it applies the theme, shows the licence and install
' dialogs when needed, reads the server's INI settings and points GSI at the server's IP and query
' port; Config.Backup is set before modConfig.Read, and the title and GSI target are only taken
' after ReadINIFile. A query timer, switched by swQueryServer or a toolbar button, polls the
' server on each tick and redraws the player grid and info labels from GSI. Other toolbar and menu
' items open dialogs, launch the dedicated server, or open log folders and the updates page
' through the shell.
Imports System.ComponentModel
Imports PrinoVex.modServer

Public Class frmMain
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Config.Backup = New Backup_
        modConfig.Read() 'Reads config file in read modConfig module

        Telerik.WinControls.ThemeResolutionService.LoadPackageFile(Application.StartupPath & "\themes\STNA.tssp")
        Telerik.WinControls.ThemeResolutionService.ApplicationThemeName = "STNA"

        Text = "CYREZA Admin, version " & ProductVersion

        If My.Settings.AgreedEULA = False Then
            FrmEULA.ShowDialog()
        End If

        cbarMainStripMain.OverflowButton.Visibility = Telerik.WinControls.ElementVisibility.Collapsed

        ' Either folder being empty is enough to send the user through the install dialog before
        ' any server settings are read.
        If Config.InstallFolder = "" Or Config.SteamCMDFolder = "" Then
            frmInstall.ShowDialog()
        End If

        ReadINIFile()

        ' The title is set again here because the server name only exists once ReadINIFile has
        ' filled ServerConfig.
        Text = "CYREZA Admin, version " & ProductVersion & " - " & ServerConfig.Connection.ServerName

        GSI.Host = ServerConfig.Connection.ServerIP

        ' An empty query port becomes 0; any other text is converted implicitly, so a non-numeric
        ' value would throw here.
        GSI.Port = If(ServerConfig.Connection.QueryPort <> "", ServerConfig.Connection.QueryPort, 0)

        'Backup timer, if enabled
        If Config.Backup.Enabled Then
            ' The backup timer is configured first and only then started, and only when backups
            ' are enabled.
            Backup.ConfigTimer()
            Backup.tmrBackup.Start()
        End If

        ' Setting the switch value may raise its ValueChanged handler, which writes the config
        ' file again.
        swQueryServer.Value = Config.QueryServerOnStartup
        tmrQueryServer.Enabled = Config.QueryServerOnStartup
    End Sub

    Private Sub frmMain_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub cbarMainServerConfig_Click(sender As Object, e As EventArgs) Handles cbarMainServerConfig.Click
        FrmServerSettings.ShowDialog()
    End Sub

    Private Sub cbarMainServerStop_Click(sender As Object, e As EventArgs) Handles cbarMainServerStop.Click
        ForceStopServer()
    End Sub

    Private Sub cbarMainServerStart_Click(sender As Object, e As EventArgs) Handles cbarMainServerStart.Click
        'Start Dedicated Server
        Dim info As New ProcessStartInfo(Config.InstallFolder & "\CYREZA_Dedicated_Server.exe")
        info.WindowStyle = ProcessWindowStyle.Minimized
        info.WorkingDirectory = Config.InstallFolder
        ' The configured maximum connection count is passed to the server through the -mc
        ' argument.
        info.Arguments = "-mc " & ServerConfig.Multiplayer.MaxConnections
        info.RedirectStandardOutput = False
        info.UseShellExecute = False
        info.CreateNoWindow = False

        Try
            Dim p As Process = Process.Start(info)
            ' Close only releases this process handle; the server keeps running and is not tracked
            ' afterwards.
            p.Close()
        Catch ex As Exception
            MsgBox("Error starting server: " & ex.Message)
            LogException(ex)
        Finally
            'Nothing
        End Try

        ' An immediate query fills GSI before the timer's first tick, so results appear at once.
        If Config.QueryServerOnStartup Then
            ' Start querying the server if enabled on startup
            QueryServer()
            tmrQueryServer.Enabled = True
        End If
    End Sub

    Private Sub mnuMainExitApp_Click(sender As Object, e As EventArgs) Handles mnuMainExitApp.Click
        Me.Close()
    End Sub

    Private Sub mnuMainShowEULA_Click(sender As Object, e As EventArgs) Handles mnuMainShowEULA.Click
        FrmEULA.ShowDialog()
    End Sub

    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        frmNews.ShowDialog()
    End Sub

    Private Sub cbarMainEditAccessGroups_Click(sender As Object, e As EventArgs) Handles cbarMainEditAccessGroups.Click
        FrmPermissions.ShowDialog()
    End Sub

    Private Sub cbarMainPresetViewer_Click(sender As Object, e As EventArgs) Handles cbarMainPresetViewer.Click
        FrmPresets.ShowDialog()
    End Sub

    Private Sub cbarMainConnectToServer_Click(sender As Object, e As EventArgs) Handles cbarMainConnectToServer.Click
        ' Toggle server query on and off
        tmrQueryServer.Enabled = Not tmrQueryServer.Enabled
    End Sub

    ' Timer tick event handler for querying the server
    Private Sub tmrQueryServer_Tick(sender As Object, e As EventArgs) Handles tmrQueryServer.Tick
        ' The query must run first, because both display methods read the data it leaves in GSI.
        QueryServer() ' Call the function to query the server
        DisplayPlayerList()
        DisplayServerInfo()
    End Sub

    Private Sub DisplayServerInfo()
        ' Nothing is shown until a query has returned server info.
        If IsNothing(GSI.ServerInfo) Then Exit Sub

        lblServerInfo.Text = $"{GSI.ServerInfo.Name} ({GSI.ServerInfo.Players}/{GSI.ServerInfo.MaxPlayers})"
        lblMapName.Text = GSI.ServerInfo.Map
        lblServerPing.Text = GSI.ServerInfo.Ping
        lblServerVersion.Text = GSI.ServerInfo.GameVersion
    End Sub

    Private Sub DisplayPlayerList()
        ' The grid is cleared and rebuilt on every tick, and its first column is always left
        ' blank.
        gridPlayers.Rows.Clear()
        For Each player In GSI.Players
            gridPlayers.Rows.Add("", player.Info.Name, player.Info.Score, player.Info.Time)
        Next
    End Sub

    Private Sub cbarMainInstall_Click(sender As Object, e As EventArgs) Handles cbarMainInstall.Click
        frmInstall.ShowDialog()
    End Sub

    Private Sub cbarMainNews_Click(sender As Object, e As EventArgs) Handles cbarMainNews.Click
        frmNews.ShowDialog()
    End Sub

    Private Sub cbarMainBackups_Click(sender As Object, e As EventArgs) Handles cbarMainBackups.Click
        frmBackup.ShowDialog()
    End Sub

    Private Sub mnuLogsGameServerLogs_Click(sender As Object, e As EventArgs) Handles mnuLogsGameServerLogs.Click
        ' Starting a folder path opens it in the shell's file browser.
        Process.Start(Config.InstallFolder & "\logs")
    End Sub

    Private Sub mnuLogsSTNALogs_Click(sender As Object, e As EventArgs) Handles mnuLogsSTNALogs.Click
        Process.Start(Application.StartupPath & "\logs")
    End Sub

    Private Sub mnuLogsGameServerFolder_Click(sender As Object, e As EventArgs) Handles mnuLogsGameServerFolder.Click
        Process.Start(Config.InstallFolder)
    End Sub

    Private Sub swQueryServer_ValueChanged(sender As Object, e As EventArgs) Handles swQueryServer.ValueChanged
        ' The choice is written to the config file at once, so it also applies on the next start.
        Config.QueryServerOnStartup = swQueryServer.Value
        tmrQueryServer.Enabled = Config.QueryServerOnStartup
        modConfig.Write()
    End Sub

    Private Sub mnuMainSTNAUpdates_Click(sender As Object, e As EventArgs) Handles mnuMainSTNAUpdates.Click
        ' The updates page opens in the default browser.
        Process.Start("https://www.prinovex.example/resources/cyreza-admin.16/updates")
    End Sub
End Class
