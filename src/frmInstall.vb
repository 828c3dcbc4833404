' Edits the server install settings held in modConfig.Config: on Load they are copied into the
' controls, each folder pick is stored and written at once, and on Closing the text boxes and
' build radio are copied back and saved. The buttons download SteamCMD into the chosen path or
' install the game server, first offering a backup when a server already exists.
Imports System.ComponentModel
Imports Telerik.WinControls

Public Class frmInstall
    Private Sub DisplaySettings()
        txtInstallFolder.Text = modConfig.Config.InstallFolder
        txtSteamCMDPath.Text = modConfig.Config.SteamCMDFolder

        ' Any stored build other than "EXPERIMENTAL" leaves this radio unchecked.
        rdoExperimentalVersion.IsChecked = modConfig.Config.ServerBuild = "EXPERIMENTAL"
    End Sub

    Private Sub SaveSettings()
        modConfig.Write()
    End Sub

    Private Sub btnSetInstallFolder_Click(sender As Object, e As EventArgs) Handles btnSetInstallFolder.Click
        ofdMain.MultiSelect = False

        If ofdMain.ShowDialog() = DialogResult.OK Then
            ' The dialog's FileName becomes the folder, then the display is refreshed from config.
            modConfig.Config.InstallFolder = ofdMain.FileName
            SaveSettings()
            DisplaySettings()
        End If
    End Sub

    Private Sub btnSteamCMDInstall_Click(sender As Object, e As EventArgs) Handles btnSteamCMDInstall.Click
        If txtSteamCMDPath.Text = "" Then Return

        ' If creating the folder fails, the error is shown and logged, yet Download still runs
        ' with the same path.
        If Not IO.Directory.Exists(txtSteamCMDPath.Text) Then
            Try
                IO.Directory.CreateDirectory(txtSteamCMDPath.Text)
            Catch ex As Exception
                RadMessageBox.Show("Unable to create SteamCMD directory, try manually creating the install folder instead.", "Error Creating SteamCMD Folder", MessageBoxButtons.OK, Telerik.WinControls.RadMessageIcon.Error)
                LogException(ex)
            End Try
        End If

        modSteamCMD.Download(txtSteamCMDPath.Text)
    End Sub

    Private Sub btnSetSteamCMDPath_Click(sender As Object, e As EventArgs) Handles btnSetSteamCMDPath.Click
        ofdMain.MultiSelect = False

        If ofdMain.ShowDialog() = DialogResult.OK Then
            modConfig.Config.SteamCMDFolder = ofdMain.FileName
            SaveSettings()
            DisplaySettings()
        End If
    End Sub

    Private Sub frmInstall_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DisplaySettings()
    End Sub

    Private Sub frmInstall_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Whatever the boxes hold at closing overwrites config, so typed paths are kept too.
        modConfig.Config.ServerBuild = If(rdoExperimentalVersion.IsChecked, "EXPERIMENTAL", "STABLE")
        modConfig.Config.InstallFolder = txtInstallFolder.Text
        modConfig.Config.SteamCMDFolder = txtSteamCMDPath.Text
        SaveSettings()
    End Sub

    Private Async Sub btnInstallGameServer_Click(sender As Object, e As EventArgs) Handles btnInstallGameServer.Click
        ' A backup is offered only when the server executable is in the install folder and a
        ' backup output path is set.
        If IO.File.Exists(txtInstallFolder.Text & "\CYREZA_Dedicated_Server.exe") AndAlso Not modConfig.Config.Backup.OutputPath = "" Then
            If RadMessageBox.Show("Would you like to perform a backup before updating the server?", "Backup Server", MessageBoxButtons.YesNo, Telerik.WinControls.RadMessageIcon.Exclamation) = DialogResult.No Then GoTo skipBackup

            ' A failed backup lets the user abort or go on with the update.
            If Not Await Backup.BeginBackup(Nothing, Nothing) Then
                If RadMessageBox.Show("There was a problem performing the server backup, please check the STNA logs for more information." & vbCrLf & "Would you like to continue the game server update?", "Backup Server", MessageBoxButtons.YesNo, Telerik.WinControls.RadMessageIcon.Error) = DialogResult.No Then Return
            End If
        End If

skipBackup:
        Dim build As String
        ' If neither radio is checked, the build falls to "EXPERIMENTAL".
        If rdoStableVersion.IsChecked Then
            build = "STABLE"
        Else
            build = "EXPERIMENTAL"
        End If

        modServer.Install(txtInstallFolder.Text, True, build, Nothing)
    End Sub
End Class
