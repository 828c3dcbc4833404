' Lets the user view and change the backup settings kept in the shared Config.Backup object, and
' lists the backups already in the output folder. On load it rereads config from disk, copies each
' value into a control and fills the list. SaveSettings copies the controls back and writes to
' disk, so it and DisplaySettings must stay matched field by field. Closing saves and, when
' backups are enabled, sets up and starts tmrBackup before disposing the form.
Imports System.ComponentModel
Imports Telerik.WinControls.UI.Data

Public Class frmBackup
    Private Sub frmBackup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reloads config settings from disk
        modConfig.Read()

        ' Populate the form with loaded config settings
        DisplaySettings()
        ' The list mode follows the saved compression flag, not the switch's current position.
        getBackupFiles(Config.Backup.Compression)
    End Sub

#Region "Methods"
    Private Sub DisplaySettings()
        swBackupEnabled.Value = Config.Backup.Enabled
        swBackupCompressionEnabled.Value = Config.Backup.Compression
        ' The combo index is stored directly as CompressionType, so the item order must match
        ' those values.
        cmbBackupCompressionType.SelectedIndex = Config.Backup.CompressionType
        txtBackupDestinationPath.Text = Config.Backup.OutputPath
        nudBackupInterval.Value = Config.Backup.Interval
        swBackupDeleteEnabled.Value = Config.Backup.DeleteOld
        nudBackupKeepMax.Value = Config.Backup.KeepAmount
        lblLastBackupTime.Text = Config.Backup.LastBackup
    End Sub

    Private Sub getBackupFiles(isCompressionEnabled As Boolean)
        Try
            lstBackups.Items.Clear()

            If System.IO.Directory.Exists(Config.Backup.OutputPath) Then
                Dim fileEntries As String()

                ' Compressed backups are matched as .zip entries, uncompressed ones as subfolders.
                If isCompressionEnabled Then
                    fileEntries = IO.Directory.GetFileSystemEntries(Config.Backup.OutputPath, "*.zip", IO.SearchOption.TopDirectoryOnly)
                Else
                    fileEntries = IO.Directory.GetDirectories(Config.Backup.OutputPath, "*.*", IO.SearchOption.TopDirectoryOnly)
                End If

                For Each fileName As String In fileEntries
                    ' Strips the folder prefix so only names show; lstBackups_SelectedIndexChanged
                    ' rebuilds the full path from this text.
                    lstBackups.Items.Add(fileName.Replace(Config.Backup.OutputPath & "\", ""))
                Next
            Else
                ' Only reports a missing folder when backups are turned on.
                If Config.Backup.Enabled Then
                    GameLog("Backup destination folder not found, unable to list for retrieval.", False, Nothing)
                End If
            End If
        Catch ex As Exception
            GameLog("getBackupFiles - Error retrieving backup list: " & ex.Message, False, Nothing)
        End Try
    End Sub

    Private Sub SaveSettings()
        Config.Backup.Enabled = swBackupEnabled.Value
        Config.Backup.Compression = swBackupCompressionEnabled.Value
        Config.Backup.CompressionType = cmbBackupCompressionType.SelectedIndex
        Config.Backup.OutputPath = txtBackupDestinationPath.Text
        Config.Backup.Interval = nudBackupInterval.Value
        Config.Backup.DeleteOld = swBackupDeleteEnabled.Value
        Config.Backup.KeepAmount = nudBackupKeepMax.Value
        ' The label text is written back, so LastBackup round-trips as display text.
        Config.Backup.LastBackup = lblLastBackupTime.Text

        modConfig.Write()
    End Sub
#End Region

#Region "Form Functions"
    Private Sub frmBackup_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        SaveSettings()
        If Config.Backup.Enabled Then
            ' ConfigTimer runs before Start, the same order used when the switch changes.
            ConfigTimer()
            tmrBackup.Start()
        End If
        Me.Dispose()
    End Sub

    Private Sub swBackupEnabled_ValueChanged(sender As Object, e As EventArgs) Handles swBackupEnabled.ValueChanged
        ' Runs whether the switch is turned on or off; only the Start or Stop that follows
        ' differs.
        ConfigTimer()

        If swBackupEnabled.Value Then
            tmrBackup.Start()
        Else
            tmrBackup.Stop()
        End If
    End Sub

    Private Sub lstBackups_SelectedIndexChanged(sender As Object, e As PositionChangedEventArgs) Handles lstBackups.SelectedIndexChanged
        If lstBackups.SelectedItem Is Nothing Then Return

        Dim backupFile As String = Config.Backup.OutputPath & "\" & lstBackups.SelectedItem.Text

        ' Only existing files open, so a folder-style backup entry does nothing when selected.
        If System.IO.File.Exists(backupFile) Then
            System.Diagnostics.Process.Start(backupFile)
        End If
    End Sub

    Private Sub btnBackupOutputLocation_Click(sender As Object, e As EventArgs) Handles btnBackupOutputLocation.Click
        ofdMain.MultiSelect = False
        If txtBackupDestinationPath.Text <> "" Then ofdMain.InitialDirectory = txtBackupDestinationPath.Text
        If ofdMain.ShowDialog = DialogResult.OK Then
            txtBackupDestinationPath.Text = ofdMain.FileName
            ' Saving right away means later list refreshes and backups use the new path.
            SaveSettings()
            DisplaySettings()
        End If
    End Sub

    Private Async Sub btnBackupNow_Click(sender As Object, e As EventArgs) Handles btnBackupNow.Click
        Await BeginBackup(Nothing, Nothing)

        ' Read after the await, so the label shows the LastBackup value held in config once
        ' BeginBackup finishes.
        lblLastBackupTime.Text = Config.Backup.LastBackup
        getBackupFiles(Config.Backup.Compression)
    End Sub
#End Region
End Class
