<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
    Inherits Telerik.WinControls.UI.RadForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim TableViewDefinition1 As Telerik.WinControls.UI.TableViewDefinition = New Telerik.WinControls.UI.TableViewDefinition()
        Me.ofdMain = New Telerik.WinControls.UI.RadOpenFolderDialog()
        Me.ttMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.swQueryServer = New Telerik.WinControls.UI.RadToggleSwitch()
        Me.mnuMainFile = New Telerik.WinControls.UI.RadMenuItem()
        Me.mnuMainExitApp = New Telerik.WinControls.UI.RadMenuItem()
        Me.mnuMainHelp = New Telerik.WinControls.UI.RadMenuItem()
        Me.mnuMainShowEULA = New Telerik.WinControls.UI.RadMenuItem()
        Me.mnuMainSTNAUpdates = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadCommandBar1 = New Telerik.WinControls.UI.RadCommandBar()
        Me.CommandBarRowElement1 = New Telerik.WinControls.UI.CommandBarRowElement()
        Me.cbarMainStripMain = New Telerik.WinControls.UI.CommandBarStripElement()
        Me.cbarMainConnectToServer = New Telerik.WinControls.UI.CommandBarButton()
        Me.CommandBarSeparator2 = New Telerik.WinControls.UI.CommandBarSeparator()
        Me.cbarMainInstall = New Telerik.WinControls.UI.CommandBarButton()
        Me.CommandBarSeparator3 = New Telerik.WinControls.UI.CommandBarSeparator()
        Me.cbarMainServerStart = New Telerik.WinControls.UI.CommandBarButton()
        Me.cbarMainServerStop = New Telerik.WinControls.UI.CommandBarButton()
        Me.cbarMainBackups = New Telerik.WinControls.UI.CommandBarButton()
        Me.CommandBarSeparator1 = New Telerik.WinControls.UI.CommandBarSeparator()
        Me.cbarMainServerConfig = New Telerik.WinControls.UI.CommandBarButton()
        Me.cbarMainEditAccessGroups = New Telerik.WinControls.UI.CommandBarButton()
        Me.cbarMainPresetViewer = New Telerik.WinControls.UI.CommandBarButton()
        Me.CommandBarSeparator4 = New Telerik.WinControls.UI.CommandBarSeparator()
        Me.cbarMainNews = New Telerik.WinControls.UI.CommandBarButton()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.tmrQueryServer = New System.Windows.Forms.Timer(Me.components)
        Me.gridPlayers = New Telerik.WinControls.UI.RadGridView()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.lblServerInfo = New Telerik.WinControls.UI.RadLabel()
        Me.lblMapName = New Telerik.WinControls.UI.RadLabel()
        Me.lblServerVersion = New Telerik.WinControls.UI.RadLabel()
        Me.lblServerPing = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.mnuMainLogs = New Telerik.WinControls.UI.RadMenuItem()
        Me.mnuLogsGameServerLogs = New Telerik.WinControls.UI.RadMenuItem()
        Me.mnuLogsSTNALogs = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuSeparatorItem1 = New Telerik.WinControls.UI.RadMenuSeparatorItem()
        Me.mnuLogsGameServerFolder = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        CType(Me.swQueryServer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridPlayers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridPlayers.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblServerInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMapName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblServerVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblServerPing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'swQueryServer
        '
        Me.swQueryServer.Location = New System.Drawing.Point(730, 80)
        Me.swQueryServer.Name = "swQueryServer"
        Me.swQueryServer.Size = New System.Drawing.Size(50, 20)
        Me.swQueryServer.TabIndex = 265
        Me.ttMain.SetToolTip(Me.swQueryServer, "Whether or not STNA should query the server for players/information")
        '
        'mnuMainFile
        '
        Me.mnuMainFile.Items.AddRange(New Telerik.WinControls.RadItem() {Me.mnuMainExitApp})
        Me.mnuMainFile.Name = "mnuMainFile"
        Me.mnuMainFile.Text = "&File"
        Me.mnuMainFile.UseCompatibleTextRendering = False
        '
        'mnuMainExitApp
        '
        Me.mnuMainExitApp.Name = "mnuMainExitApp"
        Me.mnuMainExitApp.Text = "&Exit"
        Me.mnuMainExitApp.UseCompatibleTextRendering = False
        '
        'mnuMainHelp
        '
        Me.mnuMainHelp.Items.AddRange(New Telerik.WinControls.RadItem() {Me.mnuMainShowEULA, Me.mnuMainSTNAUpdates})
        Me.mnuMainHelp.Name = "mnuMainHelp"
        Me.mnuMainHelp.Text = "&Help"
        Me.mnuMainHelp.UseCompatibleTextRendering = False
        '
        'mnuMainShowEULA
        '
        Me.mnuMainShowEULA.Name = "mnuMainShowEULA"
        Me.mnuMainShowEULA.Text = "Show EULA"
        '
        'mnuMainSTNAUpdates
        '
        Me.mnuMainSTNAUpdates.Name = "mnuMainSTNAUpdates"
        Me.mnuMainSTNAUpdates.Text = "View Latest STNA Updates"
        '
        'RadCommandBar1
        '
        Me.RadCommandBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadCommandBar1.Location = New System.Drawing.Point(0, 25)
        Me.RadCommandBar1.Name = "RadCommandBar1"
        Me.RadCommandBar1.Rows.AddRange(New Telerik.WinControls.UI.CommandBarRowElement() {Me.CommandBarRowElement1})
        Me.RadCommandBar1.Size = New System.Drawing.Size(792, 31)
        Me.RadCommandBar1.TabIndex = 253
        '
        'CommandBarRowElement1
        '
        Me.CommandBarRowElement1.MinSize = New System.Drawing.Size(25, 25)
        Me.CommandBarRowElement1.Name = "CommandBarRowElement1"
        Me.CommandBarRowElement1.Strips.AddRange(New Telerik.WinControls.UI.CommandBarStripElement() {Me.cbarMainStripMain})
        '
        'cbarMainStripMain
        '
        Me.cbarMainStripMain.DisplayName = "CommandBarStripElement1"
        Me.cbarMainStripMain.EnableDragging = False
        Me.cbarMainStripMain.Items.AddRange(New Telerik.WinControls.UI.RadCommandBarBaseItem() {Me.cbarMainConnectToServer, Me.CommandBarSeparator2, Me.cbarMainInstall, Me.CommandBarSeparator3, Me.cbarMainServerStart, Me.cbarMainServerStop, Me.cbarMainBackups, Me.CommandBarSeparator1, Me.cbarMainServerConfig, Me.cbarMainEditAccessGroups, Me.cbarMainPresetViewer, Me.CommandBarSeparator4, Me.cbarMainNews})
        Me.cbarMainStripMain.Name = "cbarMainStripMain"
        '
        'cbarMainConnectToServer
        '
        Me.cbarMainConnectToServer.BorderColor = System.Drawing.Color.Transparent
        Me.cbarMainConnectToServer.BorderColor2 = System.Drawing.Color.Transparent
        Me.cbarMainConnectToServer.BorderColor3 = System.Drawing.Color.Transparent
        Me.cbarMainConnectToServer.BorderColor4 = System.Drawing.Color.Transparent
        Me.cbarMainConnectToServer.DisplayName = "CommandBarButton1"
        Me.cbarMainConnectToServer.Image = CType(resources.GetObject("cbarMainConnectToServer.Image"), System.Drawing.Image)
        Me.cbarMainConnectToServer.Name = "cbarMainConnectToServer"
        Me.cbarMainConnectToServer.Text = ""
        Me.cbarMainConnectToServer.ToolTipText = "Toggle Server Query"
        Me.cbarMainConnectToServer.VisibleInOverflowMenu = False
        Me.cbarMainConnectToServer.VisibleInStrip = False
        '
        'CommandBarSeparator2
        '
        Me.CommandBarSeparator2.DisplayName = "CommandBarSeparator2"
        Me.CommandBarSeparator2.Name = "CommandBarSeparator2"
        Me.CommandBarSeparator2.VisibleInOverflowMenu = False
        Me.CommandBarSeparator2.VisibleInStrip = False
        '
        'cbarMainInstall
        '
        Me.cbarMainInstall.BorderColor = System.Drawing.Color.Transparent
        Me.cbarMainInstall.BorderColor2 = System.Drawing.Color.Transparent
        Me.cbarMainInstall.BorderColor3 = System.Drawing.Color.Transparent
        Me.cbarMainInstall.BorderColor4 = System.Drawing.Color.Transparent
        Me.cbarMainInstall.DisplayName = "CommandBarButton1"
        Me.cbarMainInstall.Image = CType(resources.GetObject("cbarMainInstall.Image"), System.Drawing.Image)
        Me.cbarMainInstall.Name = "cbarMainInstall"
        Me.cbarMainInstall.Text = ""
        Me.cbarMainInstall.ToolTipText = "Install / Update SteamCMD and/or the Game Server"
        '
        'CommandBarSeparator3
        '
        Me.CommandBarSeparator3.DisplayName = "CommandBarSeparator3"
        Me.CommandBarSeparator3.Name = "CommandBarSeparator3"
        Me.CommandBarSeparator3.VisibleInOverflowMenu = False
        '
        'cbarMainServerStart
        '
        Me.cbarMainServerStart.BorderColor = System.Drawing.Color.Transparent
        Me.cbarMainServerStart.BorderColor2 = System.Drawing.Color.Transparent
        Me.cbarMainServerStart.BorderColor3 = System.Drawing.Color.Transparent
        Me.cbarMainServerStart.BorderColor4 = System.Drawing.Color.Transparent
        Me.cbarMainServerStart.DisplayName = "Start Server"
        Me.cbarMainServerStart.Image = CType(resources.GetObject("cbarMainServerStart.Image"), System.Drawing.Image)
        Me.cbarMainServerStart.Name = "cbarMainServerStart"
        Me.cbarMainServerStart.Text = "Start Server"
        Me.cbarMainServerStart.ToolTipText = "Start Server"
        '
        'cbarMainServerStop
        '
        Me.cbarMainServerStop.BorderColor = System.Drawing.Color.Transparent
        Me.cbarMainServerStop.BorderColor2 = System.Drawing.Color.Transparent
        Me.cbarMainServerStop.BorderColor3 = System.Drawing.Color.Transparent
        Me.cbarMainServerStop.BorderColor4 = System.Drawing.Color.Transparent
        Me.cbarMainServerStop.DisplayName = "CommandBarButton2"
        Me.cbarMainServerStop.Image = CType(resources.GetObject("cbarMainServerStop.Image"), System.Drawing.Image)
        Me.cbarMainServerStop.Name = "cbarMainServerStop"
        Me.cbarMainServerStop.Text = "CommandBarButton2"
        Me.cbarMainServerStop.ToolTipText = "Stop Server"
        '
        'cbarMainBackups
        '
        Me.cbarMainBackups.BorderColor = System.Drawing.Color.Transparent
        Me.cbarMainBackups.BorderColor2 = System.Drawing.Color.Transparent
        Me.cbarMainBackups.BorderColor3 = System.Drawing.Color.Transparent
        Me.cbarMainBackups.BorderColor4 = System.Drawing.Color.Transparent
        Me.cbarMainBackups.DisplayName = "CommandBarButton1"
        Me.cbarMainBackups.Image = CType(resources.GetObject("cbarMainBackups.Image"), System.Drawing.Image)
        Me.cbarMainBackups.Name = "cbarMainBackups"
        Me.cbarMainBackups.Text = ""
        Me.cbarMainBackups.ToolTipText = "Game Server Backups"
        '
        'CommandBarSeparator1
        '
        Me.CommandBarSeparator1.DisplayName = "CommandBarSeparator1"
        Me.CommandBarSeparator1.Name = "CommandBarSeparator1"
        Me.CommandBarSeparator1.VisibleInOverflowMenu = False
        '
        'cbarMainServerConfig
        '
        Me.cbarMainServerConfig.BorderColor = System.Drawing.Color.Transparent
        Me.cbarMainServerConfig.BorderColor2 = System.Drawing.Color.Transparent
        Me.cbarMainServerConfig.BorderColor3 = System.Drawing.Color.Transparent
        Me.cbarMainServerConfig.BorderColor4 = System.Drawing.Color.Transparent
        Me.cbarMainServerConfig.DisplayName = "CommandBarButton3"
        Me.cbarMainServerConfig.Image = CType(resources.GetObject("cbarMainServerConfig.Image"), System.Drawing.Image)
        Me.cbarMainServerConfig.Name = "cbarMainServerConfig"
        Me.cbarMainServerConfig.Text = "CommandBarButton3"
        Me.cbarMainServerConfig.ToolTipText = "Edit Server Settings"
        '
        'cbarMainEditAccessGroups
        '
        Me.cbarMainEditAccessGroups.BorderColor = System.Drawing.Color.Transparent
        Me.cbarMainEditAccessGroups.BorderColor2 = System.Drawing.Color.Transparent
        Me.cbarMainEditAccessGroups.BorderColor3 = System.Drawing.Color.Transparent
        Me.cbarMainEditAccessGroups.BorderColor4 = System.Drawing.Color.Transparent
        Me.cbarMainEditAccessGroups.DisplayName = "CommandBarButton1"
        Me.cbarMainEditAccessGroups.Image = CType(resources.GetObject("cbarMainEditAccessGroups.Image"), System.Drawing.Image)
        Me.cbarMainEditAccessGroups.Name = "cbarMainEditAccessGroups"
        Me.cbarMainEditAccessGroups.Text = "Access Groups"
        Me.cbarMainEditAccessGroups.ToolTipText = "Edit Access Groups"
        '
        'cbarMainPresetViewer
        '
        Me.cbarMainPresetViewer.BorderColor = System.Drawing.Color.Transparent
        Me.cbarMainPresetViewer.BorderColor2 = System.Drawing.Color.Transparent
        Me.cbarMainPresetViewer.BorderColor3 = System.Drawing.Color.Transparent
        Me.cbarMainPresetViewer.BorderColor4 = System.Drawing.Color.Transparent
        Me.cbarMainPresetViewer.DisplayName = "CommandBarButton1"
        Me.cbarMainPresetViewer.Image = CType(resources.GetObject("cbarMainPresetViewer.Image"), System.Drawing.Image)
        Me.cbarMainPresetViewer.Name = "cbarMainPresetViewer"
        Me.cbarMainPresetViewer.Text = "Preset Viewer"
        Me.cbarMainPresetViewer.ToolTipText = "Preset Viewer"
        '
        'CommandBarSeparator4
        '
        Me.CommandBarSeparator4.DisplayName = "CommandBarSeparator4"
        Me.CommandBarSeparator4.Name = "CommandBarSeparator4"
        Me.CommandBarSeparator4.VisibleInOverflowMenu = False
        '
        'cbarMainNews
        '
        Me.cbarMainNews.BorderColor = System.Drawing.Color.Transparent
        Me.cbarMainNews.BorderColor2 = System.Drawing.Color.Transparent
        Me.cbarMainNews.BorderColor3 = System.Drawing.Color.Transparent
        Me.cbarMainNews.BorderColor4 = System.Drawing.Color.Transparent
        Me.cbarMainNews.DisplayName = "CYREZA News"
        Me.cbarMainNews.Image = CType(resources.GetObject("cbarMainNews.Image"), System.Drawing.Image)
        Me.cbarMainNews.Name = "cbarMainNews"
        Me.cbarMainNews.Text = ""
        Me.cbarMainNews.ToolTipText = "View the latest CYREZA News"
        '
        'RadButton1
        '
        Me.RadButton1.Location = New System.Drawing.Point(12, 449)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(110, 24)
        Me.RadButton1.TabIndex = 254
        Me.RadButton1.Text = "RadButton1"
        Me.RadButton1.Visible = False
        '
        'tmrQueryServer
        '
        Me.tmrQueryServer.Interval = 10000
        '
        'gridPlayers
        '
        Me.gridPlayers.Location = New System.Drawing.Point(12, 106)
        '
        '
        '
        Me.gridPlayers.MasterTemplate.AllowAddNewRow = False
        Me.gridPlayers.MasterTemplate.AllowColumnReorder = False
        Me.gridPlayers.MasterTemplate.AllowDeleteRow = False
        Me.gridPlayers.MasterTemplate.AllowDragToGroup = False
        Me.gridPlayers.MasterTemplate.AllowEditRow = False
        Me.gridPlayers.MasterTemplate.AllowRowResize = False
        GridViewTextBoxColumn1.HeaderText = "Id"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.Name = "Id"
        GridViewTextBoxColumn1.ReadOnly = True
        GridViewTextBoxColumn1.VisibleInColumnChooser = False
        GridViewTextBoxColumn2.HeaderText = "Name"
        GridViewTextBoxColumn2.MinWidth = 150
        GridViewTextBoxColumn2.Name = "playerName"
        GridViewTextBoxColumn2.ReadOnly = True
        GridViewTextBoxColumn2.Width = 150
        GridViewTextBoxColumn3.HeaderText = "Score"
        GridViewTextBoxColumn3.MaxWidth = 100
        GridViewTextBoxColumn3.MinWidth = 100
        GridViewTextBoxColumn3.Name = "Score"
        GridViewTextBoxColumn3.ReadOnly = True
        GridViewTextBoxColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn3.Width = 100
        GridViewTextBoxColumn4.HeaderText = "Time"
        GridViewTextBoxColumn4.MaxWidth = 250
        GridViewTextBoxColumn4.MinWidth = 250
        GridViewTextBoxColumn4.Name = "PlayerTime"
        GridViewTextBoxColumn4.ReadOnly = True
        GridViewTextBoxColumn4.Width = 250
        Me.gridPlayers.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4})
        Me.gridPlayers.MasterTemplate.EnableAlternatingRowColor = True
        Me.gridPlayers.MasterTemplate.ShowRowHeaderColumn = False
        Me.gridPlayers.MasterTemplate.ViewDefinition = TableViewDefinition1
        Me.gridPlayers.Name = "gridPlayers"
        Me.gridPlayers.ShowGroupPanel = False
        Me.gridPlayers.ShowRowErrors = False
        Me.gridPlayers.Size = New System.Drawing.Size(768, 337)
        Me.gridPlayers.TabIndex = 255
        Me.gridPlayers.TitleText = "Online Players"
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(50, 62)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(40, 18)
        Me.RadLabel1.TabIndex = 256
        Me.RadLabel1.Text = "Server:"
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(59, 86)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(31, 18)
        Me.RadLabel2.TabIndex = 257
        Me.RadLabel2.Text = "Map:"
        '
        'lblServerInfo
        '
        Me.lblServerInfo.Location = New System.Drawing.Point(97, 62)
        Me.lblServerInfo.Name = "lblServerInfo"
        Me.lblServerInfo.Size = New System.Drawing.Size(15, 18)
        Me.lblServerInfo.TabIndex = 258
        Me.lblServerInfo.Text = "--"
        '
        'lblMapName
        '
        Me.lblMapName.Location = New System.Drawing.Point(97, 86)
        Me.lblMapName.Name = "lblMapName"
        Me.lblMapName.Size = New System.Drawing.Size(15, 18)
        Me.lblMapName.TabIndex = 259
        Me.lblMapName.Text = "--"
        '
        'lblServerVersion
        '
        Me.lblServerVersion.Location = New System.Drawing.Point(375, 86)
        Me.lblServerVersion.Name = "lblServerVersion"
        Me.lblServerVersion.Size = New System.Drawing.Size(15, 18)
        Me.lblServerVersion.TabIndex = 263
        Me.lblServerVersion.Text = "--"
        '
        'lblServerPing
        '
        Me.lblServerPing.Location = New System.Drawing.Point(375, 62)
        Me.lblServerPing.Name = "lblServerPing"
        Me.lblServerPing.Size = New System.Drawing.Size(15, 18)
        Me.lblServerPing.TabIndex = 262
        Me.lblServerPing.Text = "--"
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(291, 86)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(78, 18)
        Me.RadLabel5.TabIndex = 261
        Me.RadLabel5.Text = "Game Version:"
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(338, 62)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.Size = New System.Drawing.Size(31, 18)
        Me.RadLabel6.TabIndex = 260
        Me.RadLabel6.Text = "Ping:"
        '
        'mnuMainLogs
        '
        Me.mnuMainLogs.Items.AddRange(New Telerik.WinControls.RadItem() {Me.mnuLogsGameServerLogs, Me.mnuLogsSTNALogs, Me.RadMenuSeparatorItem1, Me.mnuLogsGameServerFolder})
        Me.mnuMainLogs.Name = "mnuMainLogs"
        Me.mnuMainLogs.Text = "&Logs && Folders"
        '
        'mnuLogsGameServerLogs
        '
        Me.mnuLogsGameServerLogs.Name = "mnuLogsGameServerLogs"
        Me.mnuLogsGameServerLogs.Text = "Game Server Logs"
        '
        'mnuLogsSTNALogs
        '
        Me.mnuLogsSTNALogs.Name = "mnuLogsSTNALogs"
        Me.mnuLogsSTNALogs.Text = "STNA Logs"
        '
        'RadMenuSeparatorItem1
        '
        Me.RadMenuSeparatorItem1.Name = "RadMenuSeparatorItem1"
        Me.RadMenuSeparatorItem1.Text = "RadMenuSeparatorItem1"
        Me.RadMenuSeparatorItem1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuLogsGameServerFolder
        '
        Me.mnuLogsGameServerFolder.Name = "mnuLogsGameServerFolder"
        Me.mnuLogsGameServerFolder.Text = "Game Server Folder"
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(653, 80)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(71, 18)
        Me.RadLabel3.TabIndex = 266
        Me.RadLabel3.Text = "Query Server"
        '
        'RadMenu1
        '
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.mnuMainFile, Me.mnuMainLogs, Me.mnuMainHelp})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 0)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(792, 25)
        Me.RadMenu1.TabIndex = 252
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 482)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.swQueryServer)
        Me.Controls.Add(Me.lblServerVersion)
        Me.Controls.Add(Me.lblServerPing)
        Me.Controls.Add(Me.RadLabel5)
        Me.Controls.Add(Me.RadLabel6)
        Me.Controls.Add(Me.lblMapName)
        Me.Controls.Add(Me.lblServerInfo)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.gridPlayers)
        Me.Controls.Add(Me.RadButton1)
        Me.Controls.Add(Me.RadCommandBar1)
        Me.Controls.Add(Me.RadMenu1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYREZA Admin"
        CType(Me.swQueryServer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPlayers.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPlayers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblServerInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMapName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblServerVersion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblServerPing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ofdMain As Telerik.WinControls.UI.RadOpenFolderDialog
    Friend WithEvents ttMain As ToolTip
    Friend WithEvents mnuMainFile As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents mnuMainExitApp As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents mnuMainHelp As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadCommandBar1 As Telerik.WinControls.UI.RadCommandBar
    Friend WithEvents CommandBarRowElement1 As Telerik.WinControls.UI.CommandBarRowElement
    Friend WithEvents cbarMainStripMain As Telerik.WinControls.UI.CommandBarStripElement
    Friend WithEvents cbarMainServerStart As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents cbarMainServerStop As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents CommandBarSeparator1 As Telerik.WinControls.UI.CommandBarSeparator
    Friend WithEvents cbarMainServerConfig As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents mnuMainShowEULA As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Friend WithEvents cbarMainEditAccessGroups As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents cbarMainPresetViewer As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents CommandBarSeparator2 As Telerik.WinControls.UI.CommandBarSeparator
    Friend WithEvents cbarMainConnectToServer As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents tmrQueryServer As Timer
    Friend WithEvents gridPlayers As Telerik.WinControls.UI.RadGridView
    Friend WithEvents cbarMainInstall As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents CommandBarSeparator3 As Telerik.WinControls.UI.CommandBarSeparator
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblServerInfo As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblMapName As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblServerVersion As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblServerPing As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents CommandBarSeparator4 As Telerik.WinControls.UI.CommandBarSeparator
    Friend WithEvents cbarMainNews As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents cbarMainBackups As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents mnuMainLogs As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents mnuLogsGameServerLogs As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents mnuLogsSTNALogs As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuSeparatorItem1 As Telerik.WinControls.UI.RadMenuSeparatorItem
    Friend WithEvents mnuLogsGameServerFolder As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents swQueryServer As Telerik.WinControls.UI.RadToggleSwitch
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents mnuMainSTNAUpdates As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
End Class
