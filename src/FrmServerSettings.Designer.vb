<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmServerSettings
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
        Me.cbarSettings = New Telerik.WinControls.UI.RadCommandBar()
        Me.CommandBarRowElement1 = New Telerik.WinControls.UI.CommandBarRowElement()
        Me.cbarSettingsStripMain = New Telerik.WinControls.UI.CommandBarStripElement()
        Me.cbarSettingsSave = New Telerik.WinControls.UI.CommandBarButton()
        Me.cbarSettingsReload = New Telerik.WinControls.UI.CommandBarButton()
        Me.pvSettings = New Telerik.WinControls.UI.RadPageView()
        Me.pvpConnections = New Telerik.WinControls.UI.RadPageViewPage()
        Me.txtServerName = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.txtServerPassword = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.btnToggleShowPassword = New Telerik.WinControls.UI.RadButton()
        Me.txtServerIP = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.txtServerPort = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.txtQueryPort = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.txtWorldName = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.chkUseSteamRelays = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkConnectionsUseUpnp = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkShowInPublicLobby = New Telerik.WinControls.UI.RadCheckBox()
        Me.lblFindSteamID = New System.Windows.Forms.Label()
        Me.pvpTimeAndWeather = New Telerik.WinControls.UI.RadPageViewPage()
        Me.chkProgressTime = New Telerik.WinControls.UI.RadCheckBox()
        Me.spnDayCycleInMinutes = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.chkTimePersistence = New Telerik.WinControls.UI.RadCheckBox()
        Me.spnStartingHour = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbStartingMonth = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbStartingWeather = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.chkRandomWeather = New Telerik.WinControls.UI.RadCheckBox()
        Me.cmbMoonPosition = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.pvpLoot = New Telerik.WinControls.UI.RadPageViewPage()
        Me.cmbLootSpawnRate = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.chkLootRespawn = New Telerik.WinControls.UI.RadCheckBox()
        Me.spnLootRespawnFrequency = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbLootSpawnCondition = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbStartingComponentsAmount = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbLootLootTypeInContainers = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbLootContainerLoot = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbLootInitialFuelAmount = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel18 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbLootFuelEfficiency = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel19 = New Telerik.WinControls.UI.RadLabel()
        Me.chkLootFoodSpoilage = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkLootLockSharing = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkLootAllowItemOwnership = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkLootItemDecay = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkLootGlobalItemDecay = New Telerik.WinControls.UI.RadCheckBox()
        Me.pvpVehicles = New Telerik.WinControls.UI.RadPageViewPage()
        Me.cmbVehicleSpawnRate = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel20 = New Telerik.WinControls.UI.RadLabel()
        Me.chkVehicleRespawn = New Telerik.WinControls.UI.RadCheckBox()
        Me.spnVehicleRespawnFrequency = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel21 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbVehicleSpawnCondition = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel22 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbVehicleDamageRate = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel23 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbVehicleLockedChance = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel24 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbVehicleStartingComponents = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel25 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbVehicleInitialFuelAmount = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel26 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbVehicleCarAlarmFrequency = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel27 = New Telerik.WinControls.UI.RadLabel()
        Me.chkVehiclePlayerCrashDamage = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkVehicleCarAlarms = New Telerik.WinControls.UI.RadCheckBox()
        Me.pvpZombies = New Telerik.WinControls.UI.RadPageViewPage()
        Me.cmbZombieAmount = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel28 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbZombiesStructureRespawnRate = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel29 = New Telerik.WinControls.UI.RadLabel()
        Me.spnZombiesMinimumHealth = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel30 = New Telerik.WinControls.UI.RadLabel()
        Me.spnZombiesMaximumHealth = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel31 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbZombiesStrength = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel32 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbZombiesVision = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel33 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbZombiesHearing = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel34 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbZombiesFortificationDamage = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel35 = New Telerik.WinControls.UI.RadLabel()
        Me.chkZombiesFenceClimbing = New Telerik.WinControls.UI.RadCheckBox()
        Me.cmbZombiesDistribution = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel36 = New Telerik.WinControls.UI.RadLabel()
        Me.chkZombiesHeadshotsOnly = New Telerik.WinControls.UI.RadCheckBox()
        Me.cmbZombiesDayRunnerChance = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel37 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbZombiesNightRunnerChance = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel38 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbZombiesDayRunnerSpeed = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel39 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbZombiesNightRunnerSpeed = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel40 = New Telerik.WinControls.UI.RadLabel()
        Me.pvpHordes = New Telerik.WinControls.UI.RadPageViewPage()
        Me.chkHordesEnabled = New Telerik.WinControls.UI.RadCheckBox()
        Me.cmbHordeDifficulty = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel41 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbHordesHordeFrequency = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel42 = New Telerik.WinControls.UI.RadLabel()
        Me.chkHordesSynchronizeHordeNights = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkHordesSynchronizeHordeStartHour = New Telerik.WinControls.UI.RadCheckBox()
        Me.ChkHordesAllowHordeAvoidance = New Telerik.WinControls.UI.RadCheckBox()
        Me.cmbHordesHordeNightOverride = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel43 = New Telerik.WinControls.UI.RadLabel()
        Me.pvpAnimals = New Telerik.WinControls.UI.RadPageViewPage()
        Me.cmbAnimalsChickenAmount = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel44 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbAnimalsDeerAmount = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel45 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbAnimalsFoxAmount = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel46 = New Telerik.WinControls.UI.RadLabel()
        Me.pvpPlayer = New Telerik.WinControls.UI.RadPageViewPage()
        Me.cmbPlayerInitialSpawnLocation = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel47 = New Telerik.WinControls.UI.RadLabel()
        Me.chkPlayerPermaDeath = New Telerik.WinControls.UI.RadCheckBox()
        Me.cmbPlayerRespawnLocation = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel48 = New Telerik.WinControls.UI.RadLabel()
        Me.chkPlayerSleepingBagRespawning = New Telerik.WinControls.UI.RadCheckBox()
        Me.cmbPlayerItemsOnDeath = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel49 = New Telerik.WinControls.UI.RadLabel()
        Me.chkPlayerNutrition = New Telerik.WinControls.UI.RadCheckBox()
        Me.cmbPlayerNutritionDifficulty = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel50 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbPlayerStaminaDrain = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel51 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbPlayerStaminaRecovery = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel52 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbPlayerStaminaModel = New Telerik.WinControls.UI.RadDropDownList()
        Me.lbl52 = New Telerik.WinControls.UI.RadLabel()
        Me.spnPlayerStartingOverallHealth = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel53 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPlayerStartingHealth = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel54 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPlayerStartingHydration = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel55 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPlayerStartingCalories = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel56 = New Telerik.WinControls.UI.RadLabel()
        Me.spnPlayerStartingSickness = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel57 = New Telerik.WinControls.UI.RadLabel()
        Me.spnPlayerStartingMentalState = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel58 = New Telerik.WinControls.UI.RadLabel()
        Me.chkPlayerLogoffNearZombies = New Telerik.WinControls.UI.RadCheckBox()
        Me.txtPlayerStartingItems = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel59 = New Telerik.WinControls.UI.RadLabel()
        Me.pvpFortifications = New Telerik.WinControls.UI.RadPageViewPage()
        Me.spnFortificationStartingStrength = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel60 = New Telerik.WinControls.UI.RadLabel()
        Me.pvpMiscNewLifeMessage = New Telerik.WinControls.UI.RadPageViewPage()
        Me.cmbMiscElectricityShutoff = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel61 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbMiscWaterShutoff = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel62 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbMiscHouseAlarms = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel63 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbMiscLockedHouseFrequency = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel64 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbMiscFoodGrowRate = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel65 = New Telerik.WinControls.UI.RadLabel()
        Me.chkMiscSleepAllowed = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkMiscSleepNeeded = New Telerik.WinControls.UI.RadCheckBox()
        Me.cmbMiscEnvironmentDecay = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel66 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbMiscEnvironmentDecayRate = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel67 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbMiscTutorialBehaviour = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel68 = New Telerik.WinControls.UI.RadLabel()
        Me.txtMiscNewLifeMessage = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel69 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbMiscWeaponWear = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel70 = New Telerik.WinControls.UI.RadLabel()
        Me.chkMiscAllowMapUsage = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkMiscRequireMapItem = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkMiscRequireCompassItem = New Telerik.WinControls.UI.RadCheckBox()
        Me.pvpMultiplayer = New Telerik.WinControls.UI.RadPageViewPage()
        Me.chkAllowMultiPlayer = New Telerik.WinControls.UI.RadCheckBox()
        Me.txtWelcomeMessage = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel71 = New Telerik.WinControls.UI.RadLabel()
        Me.txtRecurringWelcomeMessage = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel72 = New Telerik.WinControls.UI.RadLabel()
        Me.chkShowLoginMessages = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkSHowDeathMessages = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkPVPDisabled = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkMiscSafetySystemPVP = New Telerik.WinControls.UI.RadCheckBox()
        Me.chkMiscSelfDefenseSystem = New Telerik.WinControls.UI.RadCheckBox()
        Me.cmbMiscMentalHealthPenalties = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel73 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbMiscPVPDamageReduction = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel74 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbMiscChatDistance = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel75 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbMultiplayerNameTagDistance = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel76 = New Telerik.WinControls.UI.RadLabel()
        Me.spnMultiplayerMaxConnections = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel77 = New Telerik.WinControls.UI.RadLabel()
        CType(Me.cbarSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbarSettings
        '
        Me.cbarSettings.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbarSettings.Location = New System.Drawing.Point(0, 0)
        Me.cbarSettings.Name = "cbarSettings"
        Me.cbarSettings.Rows.AddRange(New Telerik.WinControls.UI.CommandBarRowElement() {Me.CommandBarRowElement1})
        Me.cbarSettings.Size = New System.Drawing.Size(720, 31)
        Me.cbarSettings.TabIndex = 0
        '
        'CommandBarRowElement1
        '
        Me.CommandBarRowElement1.MinSize = New System.Drawing.Size(25, 25)
        Me.CommandBarRowElement1.Name = "CommandBarRowElement1"
        Me.CommandBarRowElement1.Strips.AddRange(New Telerik.WinControls.UI.CommandBarStripElement() {Me.cbarSettingsStripMain})
        '
        'cbarSettingsStripMain
        '
        Me.cbarSettingsStripMain.DisplayName = "CommandBarStripElement1"
        Me.cbarSettingsStripMain.EnableDragging = False
        Me.cbarSettingsStripMain.Items.AddRange(New Telerik.WinControls.UI.RadCommandBarBaseItem() {Me.cbarSettingsSave, Me.cbarSettingsReload})
        Me.cbarSettingsStripMain.Name = "cbarSettingsStripMain"
        '
        'cbarSettingsSave
        '
        Me.cbarSettingsSave.DisplayName = "Save"
        Me.cbarSettingsSave.DrawText = True
        Me.cbarSettingsSave.Name = "cbarSettingsSave"
        Me.cbarSettingsSave.Text = "Save"
        Me.cbarSettingsSave.ToolTipText = "Save the server settings"
        '
        'cbarSettingsReload
        '
        Me.cbarSettingsReload.DisplayName = "Reload"
        Me.cbarSettingsReload.DrawText = True
        Me.cbarSettingsReload.Name = "cbarSettingsReload"
        Me.cbarSettingsReload.Text = "Reload"
        Me.cbarSettingsReload.ToolTipText = "Reload the server settings from the file"
        '
        'pvSettings
        '
        Me.pvSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pvSettings.Location = New System.Drawing.Point(0, 31)
        Me.pvSettings.Name = "pvSettings"
        Me.pvSettings.Pages.Add(Me.pvpConnections)
        Me.pvSettings.Pages.Add(Me.pvpTimeAndWeather)
        Me.pvSettings.Pages.Add(Me.pvpLoot)
        Me.pvSettings.Pages.Add(Me.pvpVehicles)
        Me.pvSettings.Pages.Add(Me.pvpZombies)
        Me.pvSettings.Pages.Add(Me.pvpHordes)
        Me.pvSettings.Pages.Add(Me.pvpAnimals)
        Me.pvSettings.Pages.Add(Me.pvpPlayer)
        Me.pvSettings.Pages.Add(Me.pvpFortifications)
        Me.pvSettings.Pages.Add(Me.pvpMiscNewLifeMessage)
        Me.pvSettings.Pages.Add(Me.pvpMultiplayer)
        Me.pvSettings.Size = New System.Drawing.Size(720, 529)
        Me.pvSettings.TabIndex = 1
        '
        'pvpConnections
        '
        Me.pvpConnections.Name = "pvpConnections"
        Me.pvpConnections.Text = "Connections"
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(15, 18)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "Server Name"
        Me.pvpConnections.Controls.Add(Me.RadLabel1)
        '
        'txtServerName
        '
        Me.txtServerName.Location = New System.Drawing.Point(230, 15)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(200, 24)
        Me.txtServerName.TabIndex = 1
        Me.pvpConnections.Controls.Add(Me.txtServerName)
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(15, 48)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.TabIndex = 2
        Me.RadLabel2.Text = "Server Password"
        Me.pvpConnections.Controls.Add(Me.RadLabel2)
        '
        'txtServerPassword
        '
        Me.txtServerPassword.Location = New System.Drawing.Point(230, 45)
        Me.txtServerPassword.Name = "txtServerPassword"
        Me.txtServerPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtServerPassword.Size = New System.Drawing.Size(200, 24)
        Me.txtServerPassword.TabIndex = 3
        Me.pvpConnections.Controls.Add(Me.txtServerPassword)
        '
        'btnToggleShowPassword
        '
        Me.btnToggleShowPassword.Location = New System.Drawing.Point(440, 45)
        Me.btnToggleShowPassword.Name = "btnToggleShowPassword"
        Me.btnToggleShowPassword.Size = New System.Drawing.Size(60, 24)
        Me.btnToggleShowPassword.TabIndex = 4
        Me.btnToggleShowPassword.Text = "Show"
        Me.pvpConnections.Controls.Add(Me.btnToggleShowPassword)
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(15, 78)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.TabIndex = 5
        Me.RadLabel3.Text = "Server IP"
        Me.pvpConnections.Controls.Add(Me.RadLabel3)
        '
        'txtServerIP
        '
        Me.txtServerIP.Location = New System.Drawing.Point(230, 75)
        Me.txtServerIP.Name = "txtServerIP"
        Me.txtServerIP.Size = New System.Drawing.Size(200, 24)
        Me.txtServerIP.TabIndex = 6
        Me.pvpConnections.Controls.Add(Me.txtServerIP)
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(15, 108)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.TabIndex = 7
        Me.RadLabel4.Text = "Server Port"
        Me.pvpConnections.Controls.Add(Me.RadLabel4)
        '
        'txtServerPort
        '
        Me.txtServerPort.Location = New System.Drawing.Point(230, 105)
        Me.txtServerPort.Name = "txtServerPort"
        Me.txtServerPort.Size = New System.Drawing.Size(200, 24)
        Me.txtServerPort.TabIndex = 8
        Me.pvpConnections.Controls.Add(Me.txtServerPort)
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(15, 138)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.TabIndex = 9
        Me.RadLabel5.Text = "Query Port"
        Me.pvpConnections.Controls.Add(Me.RadLabel5)
        '
        'txtQueryPort
        '
        Me.txtQueryPort.Location = New System.Drawing.Point(230, 135)
        Me.txtQueryPort.Name = "txtQueryPort"
        Me.txtQueryPort.Size = New System.Drawing.Size(200, 24)
        Me.txtQueryPort.TabIndex = 10
        Me.pvpConnections.Controls.Add(Me.txtQueryPort)
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(15, 168)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.TabIndex = 11
        Me.RadLabel6.Text = "World Name"
        Me.pvpConnections.Controls.Add(Me.RadLabel6)
        '
        'txtWorldName
        '
        Me.txtWorldName.Location = New System.Drawing.Point(230, 165)
        Me.txtWorldName.Name = "txtWorldName"
        Me.txtWorldName.Size = New System.Drawing.Size(200, 24)
        Me.txtWorldName.TabIndex = 12
        Me.pvpConnections.Controls.Add(Me.txtWorldName)
        '
        'chkUseSteamRelays
        '
        Me.chkUseSteamRelays.Location = New System.Drawing.Point(230, 195)
        Me.chkUseSteamRelays.Name = "chkUseSteamRelays"
        Me.chkUseSteamRelays.Size = New System.Drawing.Size(250, 18)
        Me.chkUseSteamRelays.TabIndex = 13
        Me.chkUseSteamRelays.Text = "Use Steam Relays"
        Me.pvpConnections.Controls.Add(Me.chkUseSteamRelays)
        '
        'chkConnectionsUseUpnp
        '
        Me.chkConnectionsUseUpnp.Location = New System.Drawing.Point(230, 225)
        Me.chkConnectionsUseUpnp.Name = "chkConnectionsUseUpnp"
        Me.chkConnectionsUseUpnp.Size = New System.Drawing.Size(250, 18)
        Me.chkConnectionsUseUpnp.TabIndex = 14
        Me.chkConnectionsUseUpnp.Text = "Use UPnP"
        Me.pvpConnections.Controls.Add(Me.chkConnectionsUseUpnp)
        '
        'chkShowInPublicLobby
        '
        Me.chkShowInPublicLobby.Location = New System.Drawing.Point(230, 255)
        Me.chkShowInPublicLobby.Name = "chkShowInPublicLobby"
        Me.chkShowInPublicLobby.Size = New System.Drawing.Size(250, 18)
        Me.chkShowInPublicLobby.TabIndex = 15
        Me.chkShowInPublicLobby.Text = "Show In Public Lobby"
        Me.pvpConnections.Controls.Add(Me.chkShowInPublicLobby)
        '
        'lblFindSteamID
        '
        Me.lblFindSteamID.Location = New System.Drawing.Point(230, 285)
        Me.lblFindSteamID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFindSteamID.ForeColor = System.Drawing.Color.Blue
        Me.lblFindSteamID.Name = "lblFindSteamID"
        Me.lblFindSteamID.Size = New System.Drawing.Size(250, 18)
        Me.lblFindSteamID.TabIndex = 16
        Me.lblFindSteamID.Text = "Find a Steam ID"
        Me.pvpConnections.Controls.Add(Me.lblFindSteamID)
        '
        'pvpTimeAndWeather
        '
        Me.pvpTimeAndWeather.Name = "pvpTimeAndWeather"
        Me.pvpTimeAndWeather.Text = "Time & Weather"
        '
        'chkProgressTime
        '
        Me.chkProgressTime.Location = New System.Drawing.Point(230, 15)
        Me.chkProgressTime.Name = "chkProgressTime"
        Me.chkProgressTime.Size = New System.Drawing.Size(250, 18)
        Me.chkProgressTime.TabIndex = 0
        Me.chkProgressTime.Text = "Progress Time"
        Me.pvpTimeAndWeather.Controls.Add(Me.chkProgressTime)
        '
        'RadLabel7
        '
        Me.RadLabel7.Location = New System.Drawing.Point(15, 48)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.TabIndex = 1
        Me.RadLabel7.Text = "Day Cycle In Minutes"
        Me.pvpTimeAndWeather.Controls.Add(Me.RadLabel7)
        '
        'spnDayCycleInMinutes
        '
        Me.spnDayCycleInMinutes.Location = New System.Drawing.Point(230, 45)
        Me.spnDayCycleInMinutes.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.spnDayCycleInMinutes.Name = "spnDayCycleInMinutes"
        Me.spnDayCycleInMinutes.Size = New System.Drawing.Size(200, 24)
        Me.spnDayCycleInMinutes.TabIndex = 2
        Me.pvpTimeAndWeather.Controls.Add(Me.spnDayCycleInMinutes)
        '
        'chkTimePersistence
        '
        Me.chkTimePersistence.Location = New System.Drawing.Point(230, 75)
        Me.chkTimePersistence.Name = "chkTimePersistence"
        Me.chkTimePersistence.Size = New System.Drawing.Size(250, 18)
        Me.chkTimePersistence.TabIndex = 3
        Me.chkTimePersistence.Text = "Time Persistence"
        Me.pvpTimeAndWeather.Controls.Add(Me.chkTimePersistence)
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(15, 108)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.TabIndex = 4
        Me.RadLabel8.Text = "Starting Hour"
        Me.pvpTimeAndWeather.Controls.Add(Me.RadLabel8)
        '
        'spnStartingHour
        '
        Me.spnStartingHour.Location = New System.Drawing.Point(230, 105)
        Me.spnStartingHour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.spnStartingHour.Name = "spnStartingHour"
        Me.spnStartingHour.Size = New System.Drawing.Size(200, 24)
        Me.spnStartingHour.TabIndex = 5
        Me.pvpTimeAndWeather.Controls.Add(Me.spnStartingHour)
        '
        'RadLabel9
        '
        Me.RadLabel9.Location = New System.Drawing.Point(15, 138)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.TabIndex = 6
        Me.RadLabel9.Text = "Starting Month"
        Me.pvpTimeAndWeather.Controls.Add(Me.RadLabel9)
        '
        'cmbStartingMonth
        '
        Me.cmbStartingMonth.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbStartingMonth.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.cmbStartingMonth.Location = New System.Drawing.Point(230, 135)
        Me.cmbStartingMonth.Name = "cmbStartingMonth"
        Me.cmbStartingMonth.Size = New System.Drawing.Size(200, 24)
        Me.cmbStartingMonth.TabIndex = 7
        Me.pvpTimeAndWeather.Controls.Add(Me.cmbStartingMonth)
        '
        'RadLabel10
        '
        Me.RadLabel10.Location = New System.Drawing.Point(15, 168)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.TabIndex = 8
        Me.RadLabel10.Text = "Starting Weather"
        Me.pvpTimeAndWeather.Controls.Add(Me.RadLabel10)
        '
        'cmbStartingWeather
        '
        Me.cmbStartingWeather.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbStartingWeather.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbStartingWeather.Location = New System.Drawing.Point(230, 165)
        Me.cmbStartingWeather.Name = "cmbStartingWeather"
        Me.cmbStartingWeather.Size = New System.Drawing.Size(200, 24)
        Me.cmbStartingWeather.TabIndex = 9
        Me.pvpTimeAndWeather.Controls.Add(Me.cmbStartingWeather)
        '
        'chkRandomWeather
        '
        Me.chkRandomWeather.Location = New System.Drawing.Point(230, 195)
        Me.chkRandomWeather.Name = "chkRandomWeather"
        Me.chkRandomWeather.Size = New System.Drawing.Size(250, 18)
        Me.chkRandomWeather.TabIndex = 10
        Me.chkRandomWeather.Text = "Random Weather"
        Me.pvpTimeAndWeather.Controls.Add(Me.chkRandomWeather)
        '
        'RadLabel11
        '
        Me.RadLabel11.Location = New System.Drawing.Point(15, 228)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.TabIndex = 11
        Me.RadLabel11.Text = "Moon Position"
        Me.pvpTimeAndWeather.Controls.Add(Me.RadLabel11)
        '
        'cmbMoonPosition
        '
        Me.cmbMoonPosition.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMoonPosition.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMoonPosition.Location = New System.Drawing.Point(230, 225)
        Me.cmbMoonPosition.Name = "cmbMoonPosition"
        Me.cmbMoonPosition.Size = New System.Drawing.Size(200, 24)
        Me.cmbMoonPosition.TabIndex = 12
        Me.pvpTimeAndWeather.Controls.Add(Me.cmbMoonPosition)
        '
        'pvpLoot
        '
        Me.pvpLoot.Name = "pvpLoot"
        Me.pvpLoot.Text = "Loot"
        '
        'RadLabel12
        '
        Me.RadLabel12.Location = New System.Drawing.Point(15, 18)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.TabIndex = 0
        Me.RadLabel12.Text = "Loot Spawn Rate"
        Me.pvpLoot.Controls.Add(Me.RadLabel12)
        '
        'cmbLootSpawnRate
        '
        Me.cmbLootSpawnRate.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbLootSpawnRate.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbLootSpawnRate.Location = New System.Drawing.Point(230, 15)
        Me.cmbLootSpawnRate.Name = "cmbLootSpawnRate"
        Me.cmbLootSpawnRate.Size = New System.Drawing.Size(200, 24)
        Me.cmbLootSpawnRate.TabIndex = 1
        Me.pvpLoot.Controls.Add(Me.cmbLootSpawnRate)
        '
        'chkLootRespawn
        '
        Me.chkLootRespawn.Location = New System.Drawing.Point(230, 45)
        Me.chkLootRespawn.Name = "chkLootRespawn"
        Me.chkLootRespawn.Size = New System.Drawing.Size(250, 18)
        Me.chkLootRespawn.TabIndex = 2
        Me.chkLootRespawn.Text = "Loot Respawn"
        Me.pvpLoot.Controls.Add(Me.chkLootRespawn)
        '
        'RadLabel13
        '
        Me.RadLabel13.Location = New System.Drawing.Point(15, 78)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.TabIndex = 3
        Me.RadLabel13.Text = "Loot Respawn Frequency"
        Me.pvpLoot.Controls.Add(Me.RadLabel13)
        '
        'spnLootRespawnFrequency
        '
        Me.spnLootRespawnFrequency.Location = New System.Drawing.Point(230, 75)
        Me.spnLootRespawnFrequency.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.spnLootRespawnFrequency.Name = "spnLootRespawnFrequency"
        Me.spnLootRespawnFrequency.Size = New System.Drawing.Size(200, 24)
        Me.spnLootRespawnFrequency.TabIndex = 4
        Me.pvpLoot.Controls.Add(Me.spnLootRespawnFrequency)
        '
        'RadLabel14
        '
        Me.RadLabel14.Location = New System.Drawing.Point(15, 108)
        Me.RadLabel14.Name = "RadLabel14"
        Me.RadLabel14.TabIndex = 5
        Me.RadLabel14.Text = "Loot Spawn Condition"
        Me.pvpLoot.Controls.Add(Me.RadLabel14)
        '
        'cmbLootSpawnCondition
        '
        Me.cmbLootSpawnCondition.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbLootSpawnCondition.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbLootSpawnCondition.Location = New System.Drawing.Point(230, 105)
        Me.cmbLootSpawnCondition.Name = "cmbLootSpawnCondition"
        Me.cmbLootSpawnCondition.Size = New System.Drawing.Size(200, 24)
        Me.cmbLootSpawnCondition.TabIndex = 6
        Me.pvpLoot.Controls.Add(Me.cmbLootSpawnCondition)
        '
        'RadLabel15
        '
        Me.RadLabel15.Location = New System.Drawing.Point(15, 138)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.TabIndex = 7
        Me.RadLabel15.Text = "Starting Components Amount"
        Me.pvpLoot.Controls.Add(Me.RadLabel15)
        '
        'cmbStartingComponentsAmount
        '
        Me.cmbStartingComponentsAmount.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbStartingComponentsAmount.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbStartingComponentsAmount.Location = New System.Drawing.Point(230, 135)
        Me.cmbStartingComponentsAmount.Name = "cmbStartingComponentsAmount"
        Me.cmbStartingComponentsAmount.Size = New System.Drawing.Size(200, 24)
        Me.cmbStartingComponentsAmount.TabIndex = 8
        Me.pvpLoot.Controls.Add(Me.cmbStartingComponentsAmount)
        '
        'RadLabel16
        '
        Me.RadLabel16.Location = New System.Drawing.Point(15, 168)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.TabIndex = 9
        Me.RadLabel16.Text = "Loot Type In Containers"
        Me.pvpLoot.Controls.Add(Me.RadLabel16)
        '
        'cmbLootLootTypeInContainers
        '
        Me.cmbLootLootTypeInContainers.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDown
        Me.cmbLootLootTypeInContainers.Items.AddRange(New Object() {"Everything"})
        Me.cmbLootLootTypeInContainers.Location = New System.Drawing.Point(230, 165)
        Me.cmbLootLootTypeInContainers.Name = "cmbLootLootTypeInContainers"
        Me.cmbLootLootTypeInContainers.Size = New System.Drawing.Size(200, 24)
        Me.cmbLootLootTypeInContainers.TabIndex = 10
        Me.pvpLoot.Controls.Add(Me.cmbLootLootTypeInContainers)
        '
        'RadLabel17
        '
        Me.RadLabel17.Location = New System.Drawing.Point(15, 198)
        Me.RadLabel17.Name = "RadLabel17"
        Me.RadLabel17.TabIndex = 11
        Me.RadLabel17.Text = "Container Loot"
        Me.pvpLoot.Controls.Add(Me.RadLabel17)
        '
        'cmbLootContainerLoot
        '
        Me.cmbLootContainerLoot.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbLootContainerLoot.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbLootContainerLoot.Location = New System.Drawing.Point(230, 195)
        Me.cmbLootContainerLoot.Name = "cmbLootContainerLoot"
        Me.cmbLootContainerLoot.Size = New System.Drawing.Size(200, 24)
        Me.cmbLootContainerLoot.TabIndex = 12
        Me.pvpLoot.Controls.Add(Me.cmbLootContainerLoot)
        '
        'RadLabel18
        '
        Me.RadLabel18.Location = New System.Drawing.Point(15, 228)
        Me.RadLabel18.Name = "RadLabel18"
        Me.RadLabel18.TabIndex = 13
        Me.RadLabel18.Text = "Initial Fuel Amount"
        Me.pvpLoot.Controls.Add(Me.RadLabel18)
        '
        'cmbLootInitialFuelAmount
        '
        Me.cmbLootInitialFuelAmount.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbLootInitialFuelAmount.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbLootInitialFuelAmount.Location = New System.Drawing.Point(230, 225)
        Me.cmbLootInitialFuelAmount.Name = "cmbLootInitialFuelAmount"
        Me.cmbLootInitialFuelAmount.Size = New System.Drawing.Size(200, 24)
        Me.cmbLootInitialFuelAmount.TabIndex = 14
        Me.pvpLoot.Controls.Add(Me.cmbLootInitialFuelAmount)
        '
        'RadLabel19
        '
        Me.RadLabel19.Location = New System.Drawing.Point(15, 258)
        Me.RadLabel19.Name = "RadLabel19"
        Me.RadLabel19.TabIndex = 15
        Me.RadLabel19.Text = "Fuel Efficiency"
        Me.pvpLoot.Controls.Add(Me.RadLabel19)
        '
        'cmbLootFuelEfficiency
        '
        Me.cmbLootFuelEfficiency.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbLootFuelEfficiency.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbLootFuelEfficiency.Location = New System.Drawing.Point(230, 255)
        Me.cmbLootFuelEfficiency.Name = "cmbLootFuelEfficiency"
        Me.cmbLootFuelEfficiency.Size = New System.Drawing.Size(200, 24)
        Me.cmbLootFuelEfficiency.TabIndex = 16
        Me.pvpLoot.Controls.Add(Me.cmbLootFuelEfficiency)
        '
        'chkLootFoodSpoilage
        '
        Me.chkLootFoodSpoilage.Location = New System.Drawing.Point(230, 285)
        Me.chkLootFoodSpoilage.Name = "chkLootFoodSpoilage"
        Me.chkLootFoodSpoilage.Size = New System.Drawing.Size(250, 18)
        Me.chkLootFoodSpoilage.TabIndex = 17
        Me.chkLootFoodSpoilage.Text = "Food Spoilage"
        Me.pvpLoot.Controls.Add(Me.chkLootFoodSpoilage)
        '
        'chkLootLockSharing
        '
        Me.chkLootLockSharing.Location = New System.Drawing.Point(230, 315)
        Me.chkLootLockSharing.Name = "chkLootLockSharing"
        Me.chkLootLockSharing.Size = New System.Drawing.Size(250, 18)
        Me.chkLootLockSharing.TabIndex = 18
        Me.chkLootLockSharing.Text = "Lock Sharing"
        Me.pvpLoot.Controls.Add(Me.chkLootLockSharing)
        '
        'chkLootAllowItemOwnership
        '
        Me.chkLootAllowItemOwnership.Location = New System.Drawing.Point(230, 345)
        Me.chkLootAllowItemOwnership.Name = "chkLootAllowItemOwnership"
        Me.chkLootAllowItemOwnership.Size = New System.Drawing.Size(250, 18)
        Me.chkLootAllowItemOwnership.TabIndex = 19
        Me.chkLootAllowItemOwnership.Text = "Allow Item Ownership"
        Me.pvpLoot.Controls.Add(Me.chkLootAllowItemOwnership)
        '
        'chkLootItemDecay
        '
        Me.chkLootItemDecay.Location = New System.Drawing.Point(230, 375)
        Me.chkLootItemDecay.Name = "chkLootItemDecay"
        Me.chkLootItemDecay.Size = New System.Drawing.Size(250, 18)
        Me.chkLootItemDecay.TabIndex = 20
        Me.chkLootItemDecay.Text = "Item Decay System"
        Me.pvpLoot.Controls.Add(Me.chkLootItemDecay)
        '
        'chkLootGlobalItemDecay
        '
        Me.chkLootGlobalItemDecay.Location = New System.Drawing.Point(230, 405)
        Me.chkLootGlobalItemDecay.Name = "chkLootGlobalItemDecay"
        Me.chkLootGlobalItemDecay.Size = New System.Drawing.Size(250, 18)
        Me.chkLootGlobalItemDecay.TabIndex = 21
        Me.chkLootGlobalItemDecay.Text = "Global Item Decay System"
        Me.pvpLoot.Controls.Add(Me.chkLootGlobalItemDecay)
        '
        'pvpVehicles
        '
        Me.pvpVehicles.Name = "pvpVehicles"
        Me.pvpVehicles.Text = "Vehicles"
        '
        'RadLabel20
        '
        Me.RadLabel20.Location = New System.Drawing.Point(15, 18)
        Me.RadLabel20.Name = "RadLabel20"
        Me.RadLabel20.TabIndex = 0
        Me.RadLabel20.Text = "Vehicle Spawn Rate"
        Me.pvpVehicles.Controls.Add(Me.RadLabel20)
        '
        'cmbVehicleSpawnRate
        '
        Me.cmbVehicleSpawnRate.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbVehicleSpawnRate.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbVehicleSpawnRate.Location = New System.Drawing.Point(230, 15)
        Me.cmbVehicleSpawnRate.Name = "cmbVehicleSpawnRate"
        Me.cmbVehicleSpawnRate.Size = New System.Drawing.Size(200, 24)
        Me.cmbVehicleSpawnRate.TabIndex = 1
        Me.pvpVehicles.Controls.Add(Me.cmbVehicleSpawnRate)
        '
        'chkVehicleRespawn
        '
        Me.chkVehicleRespawn.Location = New System.Drawing.Point(230, 45)
        Me.chkVehicleRespawn.Name = "chkVehicleRespawn"
        Me.chkVehicleRespawn.Size = New System.Drawing.Size(250, 18)
        Me.chkVehicleRespawn.TabIndex = 2
        Me.chkVehicleRespawn.Text = "Vehicle Respawn"
        Me.pvpVehicles.Controls.Add(Me.chkVehicleRespawn)
        '
        'RadLabel21
        '
        Me.RadLabel21.Location = New System.Drawing.Point(15, 78)
        Me.RadLabel21.Name = "RadLabel21"
        Me.RadLabel21.TabIndex = 3
        Me.RadLabel21.Text = "Vehicle Respawn Frequency"
        Me.pvpVehicles.Controls.Add(Me.RadLabel21)
        '
        'spnVehicleRespawnFrequency
        '
        Me.spnVehicleRespawnFrequency.Location = New System.Drawing.Point(230, 75)
        Me.spnVehicleRespawnFrequency.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.spnVehicleRespawnFrequency.Name = "spnVehicleRespawnFrequency"
        Me.spnVehicleRespawnFrequency.Size = New System.Drawing.Size(200, 24)
        Me.spnVehicleRespawnFrequency.TabIndex = 4
        Me.pvpVehicles.Controls.Add(Me.spnVehicleRespawnFrequency)
        '
        'RadLabel22
        '
        Me.RadLabel22.Location = New System.Drawing.Point(15, 108)
        Me.RadLabel22.Name = "RadLabel22"
        Me.RadLabel22.TabIndex = 5
        Me.RadLabel22.Text = "Vehicle Spawn Condition"
        Me.pvpVehicles.Controls.Add(Me.RadLabel22)
        '
        'cmbVehicleSpawnCondition
        '
        Me.cmbVehicleSpawnCondition.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbVehicleSpawnCondition.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbVehicleSpawnCondition.Location = New System.Drawing.Point(230, 105)
        Me.cmbVehicleSpawnCondition.Name = "cmbVehicleSpawnCondition"
        Me.cmbVehicleSpawnCondition.Size = New System.Drawing.Size(200, 24)
        Me.cmbVehicleSpawnCondition.TabIndex = 6
        Me.pvpVehicles.Controls.Add(Me.cmbVehicleSpawnCondition)
        '
        'RadLabel23
        '
        Me.RadLabel23.Location = New System.Drawing.Point(15, 138)
        Me.RadLabel23.Name = "RadLabel23"
        Me.RadLabel23.TabIndex = 7
        Me.RadLabel23.Text = "Vehicle Damage Rate"
        Me.pvpVehicles.Controls.Add(Me.RadLabel23)
        '
        'cmbVehicleDamageRate
        '
        Me.cmbVehicleDamageRate.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbVehicleDamageRate.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbVehicleDamageRate.Location = New System.Drawing.Point(230, 135)
        Me.cmbVehicleDamageRate.Name = "cmbVehicleDamageRate"
        Me.cmbVehicleDamageRate.Size = New System.Drawing.Size(200, 24)
        Me.cmbVehicleDamageRate.TabIndex = 8
        Me.pvpVehicles.Controls.Add(Me.cmbVehicleDamageRate)
        '
        'RadLabel24
        '
        Me.RadLabel24.Location = New System.Drawing.Point(15, 168)
        Me.RadLabel24.Name = "RadLabel24"
        Me.RadLabel24.TabIndex = 9
        Me.RadLabel24.Text = "Vehicle Locked Chance"
        Me.pvpVehicles.Controls.Add(Me.RadLabel24)
        '
        'cmbVehicleLockedChance
        '
        Me.cmbVehicleLockedChance.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbVehicleLockedChance.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbVehicleLockedChance.Location = New System.Drawing.Point(230, 165)
        Me.cmbVehicleLockedChance.Name = "cmbVehicleLockedChance"
        Me.cmbVehicleLockedChance.Size = New System.Drawing.Size(200, 24)
        Me.cmbVehicleLockedChance.TabIndex = 10
        Me.pvpVehicles.Controls.Add(Me.cmbVehicleLockedChance)
        '
        'RadLabel25
        '
        Me.RadLabel25.Location = New System.Drawing.Point(15, 198)
        Me.RadLabel25.Name = "RadLabel25"
        Me.RadLabel25.TabIndex = 11
        Me.RadLabel25.Text = "Starting Components"
        Me.pvpVehicles.Controls.Add(Me.RadLabel25)
        '
        'cmbVehicleStartingComponents
        '
        Me.cmbVehicleStartingComponents.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbVehicleStartingComponents.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbVehicleStartingComponents.Location = New System.Drawing.Point(230, 195)
        Me.cmbVehicleStartingComponents.Name = "cmbVehicleStartingComponents"
        Me.cmbVehicleStartingComponents.Size = New System.Drawing.Size(200, 24)
        Me.cmbVehicleStartingComponents.TabIndex = 12
        Me.pvpVehicles.Controls.Add(Me.cmbVehicleStartingComponents)
        '
        'RadLabel26
        '
        Me.RadLabel26.Location = New System.Drawing.Point(15, 228)
        Me.RadLabel26.Name = "RadLabel26"
        Me.RadLabel26.TabIndex = 13
        Me.RadLabel26.Text = "Starting Fuel Amount"
        Me.pvpVehicles.Controls.Add(Me.RadLabel26)
        '
        'cmbVehicleInitialFuelAmount
        '
        Me.cmbVehicleInitialFuelAmount.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbVehicleInitialFuelAmount.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbVehicleInitialFuelAmount.Location = New System.Drawing.Point(230, 225)
        Me.cmbVehicleInitialFuelAmount.Name = "cmbVehicleInitialFuelAmount"
        Me.cmbVehicleInitialFuelAmount.Size = New System.Drawing.Size(200, 24)
        Me.cmbVehicleInitialFuelAmount.TabIndex = 14
        Me.pvpVehicles.Controls.Add(Me.cmbVehicleInitialFuelAmount)
        '
        'RadLabel27
        '
        Me.RadLabel27.Location = New System.Drawing.Point(15, 258)
        Me.RadLabel27.Name = "RadLabel27"
        Me.RadLabel27.TabIndex = 15
        Me.RadLabel27.Text = "Car Alarm Frequency"
        Me.pvpVehicles.Controls.Add(Me.RadLabel27)
        '
        'cmbVehicleCarAlarmFrequency
        '
        Me.cmbVehicleCarAlarmFrequency.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbVehicleCarAlarmFrequency.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbVehicleCarAlarmFrequency.Location = New System.Drawing.Point(230, 255)
        Me.cmbVehicleCarAlarmFrequency.Name = "cmbVehicleCarAlarmFrequency"
        Me.cmbVehicleCarAlarmFrequency.Size = New System.Drawing.Size(200, 24)
        Me.cmbVehicleCarAlarmFrequency.TabIndex = 16
        Me.pvpVehicles.Controls.Add(Me.cmbVehicleCarAlarmFrequency)
        '
        'chkVehiclePlayerCrashDamage
        '
        Me.chkVehiclePlayerCrashDamage.Location = New System.Drawing.Point(230, 285)
        Me.chkVehiclePlayerCrashDamage.Name = "chkVehiclePlayerCrashDamage"
        Me.chkVehiclePlayerCrashDamage.Size = New System.Drawing.Size(250, 18)
        Me.chkVehiclePlayerCrashDamage.TabIndex = 17
        Me.chkVehiclePlayerCrashDamage.Text = "Player Crash Damage"
        Me.pvpVehicles.Controls.Add(Me.chkVehiclePlayerCrashDamage)
        '
        'chkVehicleCarAlarms
        '
        Me.chkVehicleCarAlarms.Location = New System.Drawing.Point(230, 315)
        Me.chkVehicleCarAlarms.Name = "chkVehicleCarAlarms"
        Me.chkVehicleCarAlarms.Size = New System.Drawing.Size(250, 18)
        Me.chkVehicleCarAlarms.TabIndex = 18
        Me.chkVehicleCarAlarms.Text = "Vehicle Alarms"
        Me.pvpVehicles.Controls.Add(Me.chkVehicleCarAlarms)
        '
        'pvpZombies
        '
        Me.pvpZombies.Name = "pvpZombies"
        Me.pvpZombies.Text = "Zombies"
        '
        'RadLabel28
        '
        Me.RadLabel28.Location = New System.Drawing.Point(15, 18)
        Me.RadLabel28.Name = "RadLabel28"
        Me.RadLabel28.TabIndex = 0
        Me.RadLabel28.Text = "Zombie Amount"
        Me.pvpZombies.Controls.Add(Me.RadLabel28)
        '
        'cmbZombieAmount
        '
        Me.cmbZombieAmount.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombieAmount.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombieAmount.Location = New System.Drawing.Point(230, 15)
        Me.cmbZombieAmount.Name = "cmbZombieAmount"
        Me.cmbZombieAmount.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombieAmount.TabIndex = 1
        Me.pvpZombies.Controls.Add(Me.cmbZombieAmount)
        '
        'RadLabel29
        '
        Me.RadLabel29.Location = New System.Drawing.Point(15, 48)
        Me.RadLabel29.Name = "RadLabel29"
        Me.RadLabel29.TabIndex = 2
        Me.RadLabel29.Text = "Structure Respawn Rate"
        Me.pvpZombies.Controls.Add(Me.RadLabel29)
        '
        'cmbZombiesStructureRespawnRate
        '
        Me.cmbZombiesStructureRespawnRate.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombiesStructureRespawnRate.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombiesStructureRespawnRate.Location = New System.Drawing.Point(230, 45)
        Me.cmbZombiesStructureRespawnRate.Name = "cmbZombiesStructureRespawnRate"
        Me.cmbZombiesStructureRespawnRate.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombiesStructureRespawnRate.TabIndex = 3
        Me.pvpZombies.Controls.Add(Me.cmbZombiesStructureRespawnRate)
        '
        'RadLabel30
        '
        Me.RadLabel30.Location = New System.Drawing.Point(15, 78)
        Me.RadLabel30.Name = "RadLabel30"
        Me.RadLabel30.TabIndex = 4
        Me.RadLabel30.Text = "Minimum Health"
        Me.pvpZombies.Controls.Add(Me.RadLabel30)
        '
        'spnZombiesMinimumHealth
        '
        Me.spnZombiesMinimumHealth.Location = New System.Drawing.Point(230, 75)
        Me.spnZombiesMinimumHealth.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.spnZombiesMinimumHealth.Name = "spnZombiesMinimumHealth"
        Me.spnZombiesMinimumHealth.Size = New System.Drawing.Size(200, 24)
        Me.spnZombiesMinimumHealth.TabIndex = 5
        Me.pvpZombies.Controls.Add(Me.spnZombiesMinimumHealth)
        '
        'RadLabel31
        '
        Me.RadLabel31.Location = New System.Drawing.Point(15, 108)
        Me.RadLabel31.Name = "RadLabel31"
        Me.RadLabel31.TabIndex = 6
        Me.RadLabel31.Text = "Maximum Health"
        Me.pvpZombies.Controls.Add(Me.RadLabel31)
        '
        'spnZombiesMaximumHealth
        '
        Me.spnZombiesMaximumHealth.Location = New System.Drawing.Point(230, 105)
        Me.spnZombiesMaximumHealth.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.spnZombiesMaximumHealth.Name = "spnZombiesMaximumHealth"
        Me.spnZombiesMaximumHealth.Size = New System.Drawing.Size(200, 24)
        Me.spnZombiesMaximumHealth.TabIndex = 7
        Me.pvpZombies.Controls.Add(Me.spnZombiesMaximumHealth)
        '
        'RadLabel32
        '
        Me.RadLabel32.Location = New System.Drawing.Point(15, 138)
        Me.RadLabel32.Name = "RadLabel32"
        Me.RadLabel32.TabIndex = 8
        Me.RadLabel32.Text = "Strength"
        Me.pvpZombies.Controls.Add(Me.RadLabel32)
        '
        'cmbZombiesStrength
        '
        Me.cmbZombiesStrength.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombiesStrength.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombiesStrength.Location = New System.Drawing.Point(230, 135)
        Me.cmbZombiesStrength.Name = "cmbZombiesStrength"
        Me.cmbZombiesStrength.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombiesStrength.TabIndex = 9
        Me.pvpZombies.Controls.Add(Me.cmbZombiesStrength)
        '
        'RadLabel33
        '
        Me.RadLabel33.Location = New System.Drawing.Point(15, 168)
        Me.RadLabel33.Name = "RadLabel33"
        Me.RadLabel33.TabIndex = 10
        Me.RadLabel33.Text = "Vision"
        Me.pvpZombies.Controls.Add(Me.RadLabel33)
        '
        'cmbZombiesVision
        '
        Me.cmbZombiesVision.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombiesVision.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombiesVision.Location = New System.Drawing.Point(230, 165)
        Me.cmbZombiesVision.Name = "cmbZombiesVision"
        Me.cmbZombiesVision.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombiesVision.TabIndex = 11
        Me.pvpZombies.Controls.Add(Me.cmbZombiesVision)
        '
        'RadLabel34
        '
        Me.RadLabel34.Location = New System.Drawing.Point(15, 198)
        Me.RadLabel34.Name = "RadLabel34"
        Me.RadLabel34.TabIndex = 12
        Me.RadLabel34.Text = "Hearing"
        Me.pvpZombies.Controls.Add(Me.RadLabel34)
        '
        'cmbZombiesHearing
        '
        Me.cmbZombiesHearing.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombiesHearing.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombiesHearing.Location = New System.Drawing.Point(230, 195)
        Me.cmbZombiesHearing.Name = "cmbZombiesHearing"
        Me.cmbZombiesHearing.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombiesHearing.TabIndex = 13
        Me.pvpZombies.Controls.Add(Me.cmbZombiesHearing)
        '
        'RadLabel35
        '
        Me.RadLabel35.Location = New System.Drawing.Point(15, 228)
        Me.RadLabel35.Name = "RadLabel35"
        Me.RadLabel35.TabIndex = 14
        Me.RadLabel35.Text = "Fortification Attack Damage"
        Me.pvpZombies.Controls.Add(Me.RadLabel35)
        '
        'cmbZombiesFortificationDamage
        '
        Me.cmbZombiesFortificationDamage.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombiesFortificationDamage.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombiesFortificationDamage.Location = New System.Drawing.Point(230, 225)
        Me.cmbZombiesFortificationDamage.Name = "cmbZombiesFortificationDamage"
        Me.cmbZombiesFortificationDamage.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombiesFortificationDamage.TabIndex = 15
        Me.pvpZombies.Controls.Add(Me.cmbZombiesFortificationDamage)
        '
        'chkZombiesFenceClimbing
        '
        Me.chkZombiesFenceClimbing.Location = New System.Drawing.Point(230, 255)
        Me.chkZombiesFenceClimbing.Name = "chkZombiesFenceClimbing"
        Me.chkZombiesFenceClimbing.Size = New System.Drawing.Size(250, 18)
        Me.chkZombiesFenceClimbing.TabIndex = 16
        Me.chkZombiesFenceClimbing.Text = "Fence Climbing"
        Me.pvpZombies.Controls.Add(Me.chkZombiesFenceClimbing)
        '
        'RadLabel36
        '
        Me.RadLabel36.Location = New System.Drawing.Point(15, 288)
        Me.RadLabel36.Name = "RadLabel36"
        Me.RadLabel36.TabIndex = 17
        Me.RadLabel36.Text = "Zombie Distribution"
        Me.pvpZombies.Controls.Add(Me.RadLabel36)
        '
        'cmbZombiesDistribution
        '
        Me.cmbZombiesDistribution.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombiesDistribution.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombiesDistribution.Location = New System.Drawing.Point(230, 285)
        Me.cmbZombiesDistribution.Name = "cmbZombiesDistribution"
        Me.cmbZombiesDistribution.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombiesDistribution.TabIndex = 18
        Me.pvpZombies.Controls.Add(Me.cmbZombiesDistribution)
        '
        'chkZombiesHeadshotsOnly
        '
        Me.chkZombiesHeadshotsOnly.Location = New System.Drawing.Point(230, 315)
        Me.chkZombiesHeadshotsOnly.Name = "chkZombiesHeadshotsOnly"
        Me.chkZombiesHeadshotsOnly.Size = New System.Drawing.Size(250, 18)
        Me.chkZombiesHeadshotsOnly.TabIndex = 19
        Me.chkZombiesHeadshotsOnly.Text = "Headshots Only"
        Me.pvpZombies.Controls.Add(Me.chkZombiesHeadshotsOnly)
        '
        'RadLabel37
        '
        Me.RadLabel37.Location = New System.Drawing.Point(15, 348)
        Me.RadLabel37.Name = "RadLabel37"
        Me.RadLabel37.TabIndex = 20
        Me.RadLabel37.Text = "Day Runner Chance"
        Me.pvpZombies.Controls.Add(Me.RadLabel37)
        '
        'cmbZombiesDayRunnerChance
        '
        Me.cmbZombiesDayRunnerChance.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombiesDayRunnerChance.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombiesDayRunnerChance.Location = New System.Drawing.Point(230, 345)
        Me.cmbZombiesDayRunnerChance.Name = "cmbZombiesDayRunnerChance"
        Me.cmbZombiesDayRunnerChance.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombiesDayRunnerChance.TabIndex = 21
        Me.pvpZombies.Controls.Add(Me.cmbZombiesDayRunnerChance)
        '
        'RadLabel38
        '
        Me.RadLabel38.Location = New System.Drawing.Point(15, 378)
        Me.RadLabel38.Name = "RadLabel38"
        Me.RadLabel38.TabIndex = 22
        Me.RadLabel38.Text = "Night Runner Chance"
        Me.pvpZombies.Controls.Add(Me.RadLabel38)
        '
        'cmbZombiesNightRunnerChance
        '
        Me.cmbZombiesNightRunnerChance.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombiesNightRunnerChance.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombiesNightRunnerChance.Location = New System.Drawing.Point(230, 375)
        Me.cmbZombiesNightRunnerChance.Name = "cmbZombiesNightRunnerChance"
        Me.cmbZombiesNightRunnerChance.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombiesNightRunnerChance.TabIndex = 23
        Me.pvpZombies.Controls.Add(Me.cmbZombiesNightRunnerChance)
        '
        'RadLabel39
        '
        Me.RadLabel39.Location = New System.Drawing.Point(15, 408)
        Me.RadLabel39.Name = "RadLabel39"
        Me.RadLabel39.TabIndex = 24
        Me.RadLabel39.Text = "Day Runner Speed"
        Me.pvpZombies.Controls.Add(Me.RadLabel39)
        '
        'cmbZombiesDayRunnerSpeed
        '
        Me.cmbZombiesDayRunnerSpeed.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombiesDayRunnerSpeed.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombiesDayRunnerSpeed.Location = New System.Drawing.Point(230, 405)
        Me.cmbZombiesDayRunnerSpeed.Name = "cmbZombiesDayRunnerSpeed"
        Me.cmbZombiesDayRunnerSpeed.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombiesDayRunnerSpeed.TabIndex = 25
        Me.pvpZombies.Controls.Add(Me.cmbZombiesDayRunnerSpeed)
        '
        'RadLabel40
        '
        Me.RadLabel40.Location = New System.Drawing.Point(15, 438)
        Me.RadLabel40.Name = "RadLabel40"
        Me.RadLabel40.TabIndex = 26
        Me.RadLabel40.Text = "Night Runner Speed"
        Me.pvpZombies.Controls.Add(Me.RadLabel40)
        '
        'cmbZombiesNightRunnerSpeed
        '
        Me.cmbZombiesNightRunnerSpeed.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbZombiesNightRunnerSpeed.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbZombiesNightRunnerSpeed.Location = New System.Drawing.Point(230, 435)
        Me.cmbZombiesNightRunnerSpeed.Name = "cmbZombiesNightRunnerSpeed"
        Me.cmbZombiesNightRunnerSpeed.Size = New System.Drawing.Size(200, 24)
        Me.cmbZombiesNightRunnerSpeed.TabIndex = 27
        Me.pvpZombies.Controls.Add(Me.cmbZombiesNightRunnerSpeed)
        '
        'pvpHordes
        '
        Me.pvpHordes.Name = "pvpHordes"
        Me.pvpHordes.Text = "Hordes"
        '
        'chkHordesEnabled
        '
        Me.chkHordesEnabled.Location = New System.Drawing.Point(230, 15)
        Me.chkHordesEnabled.Name = "chkHordesEnabled"
        Me.chkHordesEnabled.Size = New System.Drawing.Size(250, 18)
        Me.chkHordesEnabled.TabIndex = 0
        Me.chkHordesEnabled.Text = "Hordes Enabled"
        Me.pvpHordes.Controls.Add(Me.chkHordesEnabled)
        '
        'RadLabel41
        '
        Me.RadLabel41.Location = New System.Drawing.Point(15, 48)
        Me.RadLabel41.Name = "RadLabel41"
        Me.RadLabel41.TabIndex = 1
        Me.RadLabel41.Text = "Horde Difficulty"
        Me.pvpHordes.Controls.Add(Me.RadLabel41)
        '
        'cmbHordeDifficulty
        '
        Me.cmbHordeDifficulty.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbHordeDifficulty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbHordeDifficulty.Location = New System.Drawing.Point(230, 45)
        Me.cmbHordeDifficulty.Name = "cmbHordeDifficulty"
        Me.cmbHordeDifficulty.Size = New System.Drawing.Size(200, 24)
        Me.cmbHordeDifficulty.TabIndex = 2
        Me.pvpHordes.Controls.Add(Me.cmbHordeDifficulty)
        '
        'RadLabel42
        '
        Me.RadLabel42.Location = New System.Drawing.Point(15, 78)
        Me.RadLabel42.Name = "RadLabel42"
        Me.RadLabel42.TabIndex = 3
        Me.RadLabel42.Text = "Horde Frequency"
        Me.pvpHordes.Controls.Add(Me.RadLabel42)
        '
        'cmbHordesHordeFrequency
        '
        Me.cmbHordesHordeFrequency.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbHordesHordeFrequency.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbHordesHordeFrequency.Location = New System.Drawing.Point(230, 75)
        Me.cmbHordesHordeFrequency.Name = "cmbHordesHordeFrequency"
        Me.cmbHordesHordeFrequency.Size = New System.Drawing.Size(200, 24)
        Me.cmbHordesHordeFrequency.TabIndex = 4
        Me.pvpHordes.Controls.Add(Me.cmbHordesHordeFrequency)
        '
        'chkHordesSynchronizeHordeNights
        '
        Me.chkHordesSynchronizeHordeNights.Location = New System.Drawing.Point(230, 105)
        Me.chkHordesSynchronizeHordeNights.Name = "chkHordesSynchronizeHordeNights"
        Me.chkHordesSynchronizeHordeNights.Size = New System.Drawing.Size(250, 18)
        Me.chkHordesSynchronizeHordeNights.TabIndex = 5
        Me.chkHordesSynchronizeHordeNights.Text = "Synchronize Horde Nights"
        Me.pvpHordes.Controls.Add(Me.chkHordesSynchronizeHordeNights)
        '
        'chkHordesSynchronizeHordeStartHour
        '
        Me.chkHordesSynchronizeHordeStartHour.Location = New System.Drawing.Point(230, 135)
        Me.chkHordesSynchronizeHordeStartHour.Name = "chkHordesSynchronizeHordeStartHour"
        Me.chkHordesSynchronizeHordeStartHour.Size = New System.Drawing.Size(250, 18)
        Me.chkHordesSynchronizeHordeStartHour.TabIndex = 6
        Me.chkHordesSynchronizeHordeStartHour.Text = "Synchronize Horde Start Hour"
        Me.pvpHordes.Controls.Add(Me.chkHordesSynchronizeHordeStartHour)
        '
        'ChkHordesAllowHordeAvoidance
        '
        Me.ChkHordesAllowHordeAvoidance.Location = New System.Drawing.Point(230, 165)
        Me.ChkHordesAllowHordeAvoidance.Name = "ChkHordesAllowHordeAvoidance"
        Me.ChkHordesAllowHordeAvoidance.Size = New System.Drawing.Size(250, 18)
        Me.ChkHordesAllowHordeAvoidance.TabIndex = 7
        Me.ChkHordesAllowHordeAvoidance.Text = "Allow Horde Avoidance"
        Me.pvpHordes.Controls.Add(Me.ChkHordesAllowHordeAvoidance)
        '
        'RadLabel43
        '
        Me.RadLabel43.Location = New System.Drawing.Point(15, 198)
        Me.RadLabel43.Name = "RadLabel43"
        Me.RadLabel43.TabIndex = 8
        Me.RadLabel43.Text = "Horde Night Override"
        Me.pvpHordes.Controls.Add(Me.RadLabel43)
        '
        'cmbHordesHordeNightOverride
        '
        Me.cmbHordesHordeNightOverride.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbHordesHordeNightOverride.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbHordesHordeNightOverride.Location = New System.Drawing.Point(230, 195)
        Me.cmbHordesHordeNightOverride.Name = "cmbHordesHordeNightOverride"
        Me.cmbHordesHordeNightOverride.Size = New System.Drawing.Size(200, 24)
        Me.cmbHordesHordeNightOverride.TabIndex = 9
        Me.pvpHordes.Controls.Add(Me.cmbHordesHordeNightOverride)
        '
        'pvpAnimals
        '
        Me.pvpAnimals.Name = "pvpAnimals"
        Me.pvpAnimals.Text = "Animals"
        '
        'RadLabel44
        '
        Me.RadLabel44.Location = New System.Drawing.Point(15, 18)
        Me.RadLabel44.Name = "RadLabel44"
        Me.RadLabel44.TabIndex = 0
        Me.RadLabel44.Text = "Chicken Amount"
        Me.pvpAnimals.Controls.Add(Me.RadLabel44)
        '
        'cmbAnimalsChickenAmount
        '
        Me.cmbAnimalsChickenAmount.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbAnimalsChickenAmount.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbAnimalsChickenAmount.Location = New System.Drawing.Point(230, 15)
        Me.cmbAnimalsChickenAmount.Name = "cmbAnimalsChickenAmount"
        Me.cmbAnimalsChickenAmount.Size = New System.Drawing.Size(200, 24)
        Me.cmbAnimalsChickenAmount.TabIndex = 1
        Me.pvpAnimals.Controls.Add(Me.cmbAnimalsChickenAmount)
        '
        'RadLabel45
        '
        Me.RadLabel45.Location = New System.Drawing.Point(15, 48)
        Me.RadLabel45.Name = "RadLabel45"
        Me.RadLabel45.TabIndex = 2
        Me.RadLabel45.Text = "Deer Amount"
        Me.pvpAnimals.Controls.Add(Me.RadLabel45)
        '
        'cmbAnimalsDeerAmount
        '
        Me.cmbAnimalsDeerAmount.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbAnimalsDeerAmount.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbAnimalsDeerAmount.Location = New System.Drawing.Point(230, 45)
        Me.cmbAnimalsDeerAmount.Name = "cmbAnimalsDeerAmount"
        Me.cmbAnimalsDeerAmount.Size = New System.Drawing.Size(200, 24)
        Me.cmbAnimalsDeerAmount.TabIndex = 3
        Me.pvpAnimals.Controls.Add(Me.cmbAnimalsDeerAmount)
        '
        'RadLabel46
        '
        Me.RadLabel46.Location = New System.Drawing.Point(15, 78)
        Me.RadLabel46.Name = "RadLabel46"
        Me.RadLabel46.TabIndex = 4
        Me.RadLabel46.Text = "Fox Amount"
        Me.pvpAnimals.Controls.Add(Me.RadLabel46)
        '
        'cmbAnimalsFoxAmount
        '
        Me.cmbAnimalsFoxAmount.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbAnimalsFoxAmount.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbAnimalsFoxAmount.Location = New System.Drawing.Point(230, 75)
        Me.cmbAnimalsFoxAmount.Name = "cmbAnimalsFoxAmount"
        Me.cmbAnimalsFoxAmount.Size = New System.Drawing.Size(200, 24)
        Me.cmbAnimalsFoxAmount.TabIndex = 5
        Me.pvpAnimals.Controls.Add(Me.cmbAnimalsFoxAmount)
        '
        'pvpPlayer
        '
        Me.pvpPlayer.Name = "pvpPlayer"
        Me.pvpPlayer.Text = "Player"
        '
        'RadLabel47
        '
        Me.RadLabel47.Location = New System.Drawing.Point(15, 18)
        Me.RadLabel47.Name = "RadLabel47"
        Me.RadLabel47.TabIndex = 0
        Me.RadLabel47.Text = "Initial Spawn Location"
        Me.pvpPlayer.Controls.Add(Me.RadLabel47)
        '
        'cmbPlayerInitialSpawnLocation
        '
        Me.cmbPlayerInitialSpawnLocation.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbPlayerInitialSpawnLocation.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbPlayerInitialSpawnLocation.Location = New System.Drawing.Point(230, 15)
        Me.cmbPlayerInitialSpawnLocation.Name = "cmbPlayerInitialSpawnLocation"
        Me.cmbPlayerInitialSpawnLocation.Size = New System.Drawing.Size(200, 24)
        Me.cmbPlayerInitialSpawnLocation.TabIndex = 1
        Me.pvpPlayer.Controls.Add(Me.cmbPlayerInitialSpawnLocation)
        '
        'chkPlayerPermaDeath
        '
        Me.chkPlayerPermaDeath.Location = New System.Drawing.Point(230, 45)
        Me.chkPlayerPermaDeath.Name = "chkPlayerPermaDeath"
        Me.chkPlayerPermaDeath.Size = New System.Drawing.Size(250, 18)
        Me.chkPlayerPermaDeath.TabIndex = 2
        Me.chkPlayerPermaDeath.Text = "Perma Death"
        Me.pvpPlayer.Controls.Add(Me.chkPlayerPermaDeath)
        '
        'RadLabel48
        '
        Me.RadLabel48.Location = New System.Drawing.Point(15, 78)
        Me.RadLabel48.Name = "RadLabel48"
        Me.RadLabel48.TabIndex = 3
        Me.RadLabel48.Text = "Respawn Location"
        Me.pvpPlayer.Controls.Add(Me.RadLabel48)
        '
        'cmbPlayerRespawnLocation
        '
        Me.cmbPlayerRespawnLocation.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbPlayerRespawnLocation.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbPlayerRespawnLocation.Location = New System.Drawing.Point(230, 75)
        Me.cmbPlayerRespawnLocation.Name = "cmbPlayerRespawnLocation"
        Me.cmbPlayerRespawnLocation.Size = New System.Drawing.Size(200, 24)
        Me.cmbPlayerRespawnLocation.TabIndex = 4
        Me.pvpPlayer.Controls.Add(Me.cmbPlayerRespawnLocation)
        '
        'chkPlayerSleepingBagRespawning
        '
        Me.chkPlayerSleepingBagRespawning.Location = New System.Drawing.Point(230, 105)
        Me.chkPlayerSleepingBagRespawning.Name = "chkPlayerSleepingBagRespawning"
        Me.chkPlayerSleepingBagRespawning.Size = New System.Drawing.Size(250, 18)
        Me.chkPlayerSleepingBagRespawning.TabIndex = 5
        Me.chkPlayerSleepingBagRespawning.Text = "Sleeping Bag Respawning"
        Me.pvpPlayer.Controls.Add(Me.chkPlayerSleepingBagRespawning)
        '
        'RadLabel49
        '
        Me.RadLabel49.Location = New System.Drawing.Point(15, 138)
        Me.RadLabel49.Name = "RadLabel49"
        Me.RadLabel49.TabIndex = 6
        Me.RadLabel49.Text = "Items On Death"
        Me.pvpPlayer.Controls.Add(Me.RadLabel49)
        '
        'cmbPlayerItemsOnDeath
        '
        Me.cmbPlayerItemsOnDeath.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbPlayerItemsOnDeath.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbPlayerItemsOnDeath.Location = New System.Drawing.Point(230, 135)
        Me.cmbPlayerItemsOnDeath.Name = "cmbPlayerItemsOnDeath"
        Me.cmbPlayerItemsOnDeath.Size = New System.Drawing.Size(200, 24)
        Me.cmbPlayerItemsOnDeath.TabIndex = 7
        Me.pvpPlayer.Controls.Add(Me.cmbPlayerItemsOnDeath)
        '
        'chkPlayerNutrition
        '
        Me.chkPlayerNutrition.Location = New System.Drawing.Point(230, 165)
        Me.chkPlayerNutrition.Name = "chkPlayerNutrition"
        Me.chkPlayerNutrition.Size = New System.Drawing.Size(250, 18)
        Me.chkPlayerNutrition.TabIndex = 8
        Me.chkPlayerNutrition.Text = "Player Nutrition"
        Me.pvpPlayer.Controls.Add(Me.chkPlayerNutrition)
        '
        'RadLabel50
        '
        Me.RadLabel50.Location = New System.Drawing.Point(15, 198)
        Me.RadLabel50.Name = "RadLabel50"
        Me.RadLabel50.TabIndex = 9
        Me.RadLabel50.Text = "Nutrition Difficulty"
        Me.pvpPlayer.Controls.Add(Me.RadLabel50)
        '
        'cmbPlayerNutritionDifficulty
        '
        Me.cmbPlayerNutritionDifficulty.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbPlayerNutritionDifficulty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbPlayerNutritionDifficulty.Location = New System.Drawing.Point(230, 195)
        Me.cmbPlayerNutritionDifficulty.Name = "cmbPlayerNutritionDifficulty"
        Me.cmbPlayerNutritionDifficulty.Size = New System.Drawing.Size(200, 24)
        Me.cmbPlayerNutritionDifficulty.TabIndex = 10
        Me.pvpPlayer.Controls.Add(Me.cmbPlayerNutritionDifficulty)
        '
        'RadLabel51
        '
        Me.RadLabel51.Location = New System.Drawing.Point(15, 228)
        Me.RadLabel51.Name = "RadLabel51"
        Me.RadLabel51.TabIndex = 11
        Me.RadLabel51.Text = "Stamina Drain"
        Me.pvpPlayer.Controls.Add(Me.RadLabel51)
        '
        'cmbPlayerStaminaDrain
        '
        Me.cmbPlayerStaminaDrain.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbPlayerStaminaDrain.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbPlayerStaminaDrain.Location = New System.Drawing.Point(230, 225)
        Me.cmbPlayerStaminaDrain.Name = "cmbPlayerStaminaDrain"
        Me.cmbPlayerStaminaDrain.Size = New System.Drawing.Size(200, 24)
        Me.cmbPlayerStaminaDrain.TabIndex = 12
        Me.pvpPlayer.Controls.Add(Me.cmbPlayerStaminaDrain)
        '
        'RadLabel52
        '
        Me.RadLabel52.Location = New System.Drawing.Point(15, 258)
        Me.RadLabel52.Name = "RadLabel52"
        Me.RadLabel52.TabIndex = 13
        Me.RadLabel52.Text = "Stamina Recovery"
        Me.pvpPlayer.Controls.Add(Me.RadLabel52)
        '
        'cmbPlayerStaminaRecovery
        '
        Me.cmbPlayerStaminaRecovery.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbPlayerStaminaRecovery.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbPlayerStaminaRecovery.Location = New System.Drawing.Point(230, 255)
        Me.cmbPlayerStaminaRecovery.Name = "cmbPlayerStaminaRecovery"
        Me.cmbPlayerStaminaRecovery.Size = New System.Drawing.Size(200, 24)
        Me.cmbPlayerStaminaRecovery.TabIndex = 14
        Me.pvpPlayer.Controls.Add(Me.cmbPlayerStaminaRecovery)
        '
        'lbl52
        '
        Me.lbl52.Location = New System.Drawing.Point(15, 288)
        Me.lbl52.Name = "lbl52"
        Me.lbl52.TabIndex = 15
        Me.lbl52.Text = "Stamina Model"
        Me.pvpPlayer.Controls.Add(Me.lbl52)
        '
        'cmbPlayerStaminaModel
        '
        Me.cmbPlayerStaminaModel.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbPlayerStaminaModel.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbPlayerStaminaModel.Location = New System.Drawing.Point(230, 285)
        Me.cmbPlayerStaminaModel.Name = "cmbPlayerStaminaModel"
        Me.cmbPlayerStaminaModel.Size = New System.Drawing.Size(200, 24)
        Me.cmbPlayerStaminaModel.TabIndex = 16
        Me.pvpPlayer.Controls.Add(Me.cmbPlayerStaminaModel)
        '
        'RadLabel53
        '
        Me.RadLabel53.Location = New System.Drawing.Point(15, 318)
        Me.RadLabel53.Name = "RadLabel53"
        Me.RadLabel53.TabIndex = 17
        Me.RadLabel53.Text = "Starting Overall Health"
        Me.pvpPlayer.Controls.Add(Me.RadLabel53)
        '
        'spnPlayerStartingOverallHealth
        '
        Me.spnPlayerStartingOverallHealth.Location = New System.Drawing.Point(230, 315)
        Me.spnPlayerStartingOverallHealth.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.spnPlayerStartingOverallHealth.Name = "spnPlayerStartingOverallHealth"
        Me.spnPlayerStartingOverallHealth.Size = New System.Drawing.Size(200, 24)
        Me.spnPlayerStartingOverallHealth.TabIndex = 18
        Me.pvpPlayer.Controls.Add(Me.spnPlayerStartingOverallHealth)
        '
        'RadLabel54
        '
        Me.RadLabel54.Location = New System.Drawing.Point(15, 348)
        Me.RadLabel54.Name = "RadLabel54"
        Me.RadLabel54.TabIndex = 19
        Me.RadLabel54.Text = "Starting Health"
        Me.pvpPlayer.Controls.Add(Me.RadLabel54)
        '
        'txtPlayerStartingHealth
        '
        Me.txtPlayerStartingHealth.Location = New System.Drawing.Point(230, 345)
        Me.txtPlayerStartingHealth.Name = "txtPlayerStartingHealth"
        Me.txtPlayerStartingHealth.Size = New System.Drawing.Size(200, 24)
        Me.txtPlayerStartingHealth.TabIndex = 20
        Me.pvpPlayer.Controls.Add(Me.txtPlayerStartingHealth)
        '
        'RadLabel55
        '
        Me.RadLabel55.Location = New System.Drawing.Point(15, 378)
        Me.RadLabel55.Name = "RadLabel55"
        Me.RadLabel55.TabIndex = 21
        Me.RadLabel55.Text = "Starting Hydration"
        Me.pvpPlayer.Controls.Add(Me.RadLabel55)
        '
        'txtPlayerStartingHydration
        '
        Me.txtPlayerStartingHydration.Location = New System.Drawing.Point(230, 375)
        Me.txtPlayerStartingHydration.Name = "txtPlayerStartingHydration"
        Me.txtPlayerStartingHydration.Size = New System.Drawing.Size(200, 24)
        Me.txtPlayerStartingHydration.TabIndex = 22
        Me.pvpPlayer.Controls.Add(Me.txtPlayerStartingHydration)
        '
        'RadLabel56
        '
        Me.RadLabel56.Location = New System.Drawing.Point(15, 408)
        Me.RadLabel56.Name = "RadLabel56"
        Me.RadLabel56.TabIndex = 23
        Me.RadLabel56.Text = "Starting Calories"
        Me.pvpPlayer.Controls.Add(Me.RadLabel56)
        '
        'txtPlayerStartingCalories
        '
        Me.txtPlayerStartingCalories.Location = New System.Drawing.Point(230, 405)
        Me.txtPlayerStartingCalories.Name = "txtPlayerStartingCalories"
        Me.txtPlayerStartingCalories.Size = New System.Drawing.Size(200, 24)
        Me.txtPlayerStartingCalories.TabIndex = 24
        Me.pvpPlayer.Controls.Add(Me.txtPlayerStartingCalories)
        '
        'RadLabel57
        '
        Me.RadLabel57.Location = New System.Drawing.Point(15, 438)
        Me.RadLabel57.Name = "RadLabel57"
        Me.RadLabel57.TabIndex = 25
        Me.RadLabel57.Text = "Starting Sickness"
        Me.pvpPlayer.Controls.Add(Me.RadLabel57)
        '
        'spnPlayerStartingSickness
        '
        Me.spnPlayerStartingSickness.Location = New System.Drawing.Point(230, 435)
        Me.spnPlayerStartingSickness.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.spnPlayerStartingSickness.Name = "spnPlayerStartingSickness"
        Me.spnPlayerStartingSickness.Size = New System.Drawing.Size(200, 24)
        Me.spnPlayerStartingSickness.TabIndex = 26
        Me.pvpPlayer.Controls.Add(Me.spnPlayerStartingSickness)
        '
        'RadLabel58
        '
        Me.RadLabel58.Location = New System.Drawing.Point(15, 468)
        Me.RadLabel58.Name = "RadLabel58"
        Me.RadLabel58.TabIndex = 27
        Me.RadLabel58.Text = "Starting Mental State"
        Me.pvpPlayer.Controls.Add(Me.RadLabel58)
        '
        'spnPlayerStartingMentalState
        '
        Me.spnPlayerStartingMentalState.Location = New System.Drawing.Point(230, 465)
        Me.spnPlayerStartingMentalState.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.spnPlayerStartingMentalState.Name = "spnPlayerStartingMentalState"
        Me.spnPlayerStartingMentalState.Size = New System.Drawing.Size(200, 24)
        Me.spnPlayerStartingMentalState.TabIndex = 28
        Me.pvpPlayer.Controls.Add(Me.spnPlayerStartingMentalState)
        '
        'chkPlayerLogoffNearZombies
        '
        Me.chkPlayerLogoffNearZombies.Location = New System.Drawing.Point(230, 495)
        Me.chkPlayerLogoffNearZombies.Name = "chkPlayerLogoffNearZombies"
        Me.chkPlayerLogoffNearZombies.Size = New System.Drawing.Size(250, 18)
        Me.chkPlayerLogoffNearZombies.TabIndex = 29
        Me.chkPlayerLogoffNearZombies.Text = "Log Off Near Zombies"
        Me.pvpPlayer.Controls.Add(Me.chkPlayerLogoffNearZombies)
        '
        'RadLabel59
        '
        Me.RadLabel59.Location = New System.Drawing.Point(15, 528)
        Me.RadLabel59.Name = "RadLabel59"
        Me.RadLabel59.TabIndex = 30
        Me.RadLabel59.Text = "Starting Items"
        Me.pvpPlayer.Controls.Add(Me.RadLabel59)
        '
        'txtPlayerStartingItems
        '
        Me.txtPlayerStartingItems.Location = New System.Drawing.Point(230, 525)
        Me.txtPlayerStartingItems.Name = "txtPlayerStartingItems"
        Me.txtPlayerStartingItems.Size = New System.Drawing.Size(200, 24)
        Me.txtPlayerStartingItems.TabIndex = 31
        Me.pvpPlayer.Controls.Add(Me.txtPlayerStartingItems)
        '
        'pvpFortifications
        '
        Me.pvpFortifications.Name = "pvpFortifications"
        Me.pvpFortifications.Text = "Fortifications"
        '
        'RadLabel60
        '
        Me.RadLabel60.Location = New System.Drawing.Point(15, 18)
        Me.RadLabel60.Name = "RadLabel60"
        Me.RadLabel60.TabIndex = 0
        Me.RadLabel60.Text = "Starting Strength"
        Me.pvpFortifications.Controls.Add(Me.RadLabel60)
        '
        'spnFortificationStartingStrength
        '
        Me.spnFortificationStartingStrength.Location = New System.Drawing.Point(230, 15)
        Me.spnFortificationStartingStrength.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.spnFortificationStartingStrength.Name = "spnFortificationStartingStrength"
        Me.spnFortificationStartingStrength.Size = New System.Drawing.Size(200, 24)
        Me.spnFortificationStartingStrength.TabIndex = 1
        Me.pvpFortifications.Controls.Add(Me.spnFortificationStartingStrength)
        '
        'pvpMiscNewLifeMessage
        '
        Me.pvpMiscNewLifeMessage.Name = "pvpMiscNewLifeMessage"
        Me.pvpMiscNewLifeMessage.Text = "Misc"
        '
        'RadLabel61
        '
        Me.RadLabel61.Location = New System.Drawing.Point(15, 18)
        Me.RadLabel61.Name = "RadLabel61"
        Me.RadLabel61.TabIndex = 0
        Me.RadLabel61.Text = "Electricity Shutoff"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.RadLabel61)
        '
        'cmbMiscElectricityShutoff
        '
        Me.cmbMiscElectricityShutoff.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscElectricityShutoff.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscElectricityShutoff.Location = New System.Drawing.Point(230, 15)
        Me.cmbMiscElectricityShutoff.Name = "cmbMiscElectricityShutoff"
        Me.cmbMiscElectricityShutoff.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscElectricityShutoff.TabIndex = 1
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.cmbMiscElectricityShutoff)
        '
        'RadLabel62
        '
        Me.RadLabel62.Location = New System.Drawing.Point(15, 48)
        Me.RadLabel62.Name = "RadLabel62"
        Me.RadLabel62.TabIndex = 2
        Me.RadLabel62.Text = "Water Shutoff"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.RadLabel62)
        '
        'cmbMiscWaterShutoff
        '
        Me.cmbMiscWaterShutoff.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscWaterShutoff.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscWaterShutoff.Location = New System.Drawing.Point(230, 45)
        Me.cmbMiscWaterShutoff.Name = "cmbMiscWaterShutoff"
        Me.cmbMiscWaterShutoff.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscWaterShutoff.TabIndex = 3
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.cmbMiscWaterShutoff)
        '
        'RadLabel63
        '
        Me.RadLabel63.Location = New System.Drawing.Point(15, 78)
        Me.RadLabel63.Name = "RadLabel63"
        Me.RadLabel63.TabIndex = 4
        Me.RadLabel63.Text = "House Alarms"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.RadLabel63)
        '
        'cmbMiscHouseAlarms
        '
        Me.cmbMiscHouseAlarms.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscHouseAlarms.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscHouseAlarms.Location = New System.Drawing.Point(230, 75)
        Me.cmbMiscHouseAlarms.Name = "cmbMiscHouseAlarms"
        Me.cmbMiscHouseAlarms.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscHouseAlarms.TabIndex = 5
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.cmbMiscHouseAlarms)
        '
        'RadLabel64
        '
        Me.RadLabel64.Location = New System.Drawing.Point(15, 108)
        Me.RadLabel64.Name = "RadLabel64"
        Me.RadLabel64.TabIndex = 6
        Me.RadLabel64.Text = "Locked House Frequency"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.RadLabel64)
        '
        'cmbMiscLockedHouseFrequency
        '
        Me.cmbMiscLockedHouseFrequency.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscLockedHouseFrequency.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscLockedHouseFrequency.Location = New System.Drawing.Point(230, 105)
        Me.cmbMiscLockedHouseFrequency.Name = "cmbMiscLockedHouseFrequency"
        Me.cmbMiscLockedHouseFrequency.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscLockedHouseFrequency.TabIndex = 7
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.cmbMiscLockedHouseFrequency)
        '
        'RadLabel65
        '
        Me.RadLabel65.Location = New System.Drawing.Point(15, 138)
        Me.RadLabel65.Name = "RadLabel65"
        Me.RadLabel65.TabIndex = 8
        Me.RadLabel65.Text = "Food Grow Rate"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.RadLabel65)
        '
        'cmbMiscFoodGrowRate
        '
        Me.cmbMiscFoodGrowRate.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscFoodGrowRate.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscFoodGrowRate.Location = New System.Drawing.Point(230, 135)
        Me.cmbMiscFoodGrowRate.Name = "cmbMiscFoodGrowRate"
        Me.cmbMiscFoodGrowRate.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscFoodGrowRate.TabIndex = 9
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.cmbMiscFoodGrowRate)
        '
        'chkMiscSleepAllowed
        '
        Me.chkMiscSleepAllowed.Location = New System.Drawing.Point(230, 165)
        Me.chkMiscSleepAllowed.Name = "chkMiscSleepAllowed"
        Me.chkMiscSleepAllowed.Size = New System.Drawing.Size(250, 18)
        Me.chkMiscSleepAllowed.TabIndex = 10
        Me.chkMiscSleepAllowed.Text = "Sleep Allowed"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.chkMiscSleepAllowed)
        '
        'chkMiscSleepNeeded
        '
        Me.chkMiscSleepNeeded.Location = New System.Drawing.Point(230, 195)
        Me.chkMiscSleepNeeded.Name = "chkMiscSleepNeeded"
        Me.chkMiscSleepNeeded.Size = New System.Drawing.Size(250, 18)
        Me.chkMiscSleepNeeded.TabIndex = 11
        Me.chkMiscSleepNeeded.Text = "Sleep Needed"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.chkMiscSleepNeeded)
        '
        'RadLabel66
        '
        Me.RadLabel66.Location = New System.Drawing.Point(15, 228)
        Me.RadLabel66.Name = "RadLabel66"
        Me.RadLabel66.TabIndex = 12
        Me.RadLabel66.Text = "Environment Decay"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.RadLabel66)
        '
        'cmbMiscEnvironmentDecay
        '
        Me.cmbMiscEnvironmentDecay.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscEnvironmentDecay.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscEnvironmentDecay.Location = New System.Drawing.Point(230, 225)
        Me.cmbMiscEnvironmentDecay.Name = "cmbMiscEnvironmentDecay"
        Me.cmbMiscEnvironmentDecay.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscEnvironmentDecay.TabIndex = 13
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.cmbMiscEnvironmentDecay)
        '
        'RadLabel67
        '
        Me.RadLabel67.Location = New System.Drawing.Point(15, 258)
        Me.RadLabel67.Name = "RadLabel67"
        Me.RadLabel67.TabIndex = 14
        Me.RadLabel67.Text = "Environment Decay Rate"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.RadLabel67)
        '
        'cmbMiscEnvironmentDecayRate
        '
        Me.cmbMiscEnvironmentDecayRate.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscEnvironmentDecayRate.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscEnvironmentDecayRate.Location = New System.Drawing.Point(230, 255)
        Me.cmbMiscEnvironmentDecayRate.Name = "cmbMiscEnvironmentDecayRate"
        Me.cmbMiscEnvironmentDecayRate.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscEnvironmentDecayRate.TabIndex = 15
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.cmbMiscEnvironmentDecayRate)
        '
        'RadLabel68
        '
        Me.RadLabel68.Location = New System.Drawing.Point(15, 288)
        Me.RadLabel68.Name = "RadLabel68"
        Me.RadLabel68.TabIndex = 16
        Me.RadLabel68.Text = "Tutorial Behaviour"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.RadLabel68)
        '
        'cmbMiscTutorialBehaviour
        '
        Me.cmbMiscTutorialBehaviour.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscTutorialBehaviour.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscTutorialBehaviour.Location = New System.Drawing.Point(230, 285)
        Me.cmbMiscTutorialBehaviour.Name = "cmbMiscTutorialBehaviour"
        Me.cmbMiscTutorialBehaviour.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscTutorialBehaviour.TabIndex = 17
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.cmbMiscTutorialBehaviour)
        '
        'RadLabel69
        '
        Me.RadLabel69.Location = New System.Drawing.Point(15, 318)
        Me.RadLabel69.Name = "RadLabel69"
        Me.RadLabel69.TabIndex = 18
        Me.RadLabel69.Text = "New Life Message"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.RadLabel69)
        '
        'txtMiscNewLifeMessage
        '
        Me.txtMiscNewLifeMessage.Location = New System.Drawing.Point(230, 315)
        Me.txtMiscNewLifeMessage.Name = "txtMiscNewLifeMessage"
        Me.txtMiscNewLifeMessage.Size = New System.Drawing.Size(200, 24)
        Me.txtMiscNewLifeMessage.TabIndex = 19
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.txtMiscNewLifeMessage)
        '
        'RadLabel70
        '
        Me.RadLabel70.Location = New System.Drawing.Point(15, 348)
        Me.RadLabel70.Name = "RadLabel70"
        Me.RadLabel70.TabIndex = 20
        Me.RadLabel70.Text = "Weapon Wear"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.RadLabel70)
        '
        'cmbMiscWeaponWear
        '
        Me.cmbMiscWeaponWear.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscWeaponWear.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscWeaponWear.Location = New System.Drawing.Point(230, 345)
        Me.cmbMiscWeaponWear.Name = "cmbMiscWeaponWear"
        Me.cmbMiscWeaponWear.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscWeaponWear.TabIndex = 21
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.cmbMiscWeaponWear)
        '
        'chkMiscAllowMapUsage
        '
        Me.chkMiscAllowMapUsage.Location = New System.Drawing.Point(230, 375)
        Me.chkMiscAllowMapUsage.Name = "chkMiscAllowMapUsage"
        Me.chkMiscAllowMapUsage.Size = New System.Drawing.Size(250, 18)
        Me.chkMiscAllowMapUsage.TabIndex = 22
        Me.chkMiscAllowMapUsage.Text = "Allow Map Usage"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.chkMiscAllowMapUsage)
        '
        'chkMiscRequireMapItem
        '
        Me.chkMiscRequireMapItem.Location = New System.Drawing.Point(230, 405)
        Me.chkMiscRequireMapItem.Name = "chkMiscRequireMapItem"
        Me.chkMiscRequireMapItem.Size = New System.Drawing.Size(250, 18)
        Me.chkMiscRequireMapItem.TabIndex = 23
        Me.chkMiscRequireMapItem.Text = "Require Map Item"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.chkMiscRequireMapItem)
        '
        'chkMiscRequireCompassItem
        '
        Me.chkMiscRequireCompassItem.Location = New System.Drawing.Point(230, 435)
        Me.chkMiscRequireCompassItem.Name = "chkMiscRequireCompassItem"
        Me.chkMiscRequireCompassItem.Size = New System.Drawing.Size(250, 18)
        Me.chkMiscRequireCompassItem.TabIndex = 24
        Me.chkMiscRequireCompassItem.Text = "Require Compass Item"
        Me.pvpMiscNewLifeMessage.Controls.Add(Me.chkMiscRequireCompassItem)
        '
        'pvpMultiplayer
        '
        Me.pvpMultiplayer.Name = "pvpMultiplayer"
        Me.pvpMultiplayer.Text = "Multiplayer"
        '
        'chkAllowMultiPlayer
        '
        Me.chkAllowMultiPlayer.Location = New System.Drawing.Point(230, 15)
        Me.chkAllowMultiPlayer.Name = "chkAllowMultiPlayer"
        Me.chkAllowMultiPlayer.Size = New System.Drawing.Size(250, 18)
        Me.chkAllowMultiPlayer.TabIndex = 0
        Me.chkAllowMultiPlayer.Text = "Allow Multiplayer"
        Me.pvpMultiplayer.Controls.Add(Me.chkAllowMultiPlayer)
        '
        'RadLabel71
        '
        Me.RadLabel71.Location = New System.Drawing.Point(15, 48)
        Me.RadLabel71.Name = "RadLabel71"
        Me.RadLabel71.TabIndex = 1
        Me.RadLabel71.Text = "Welcome Message"
        Me.pvpMultiplayer.Controls.Add(Me.RadLabel71)
        '
        'txtWelcomeMessage
        '
        Me.txtWelcomeMessage.Location = New System.Drawing.Point(230, 45)
        Me.txtWelcomeMessage.Name = "txtWelcomeMessage"
        Me.txtWelcomeMessage.Size = New System.Drawing.Size(200, 24)
        Me.txtWelcomeMessage.TabIndex = 2
        Me.pvpMultiplayer.Controls.Add(Me.txtWelcomeMessage)
        '
        'RadLabel72
        '
        Me.RadLabel72.Location = New System.Drawing.Point(15, 78)
        Me.RadLabel72.Name = "RadLabel72"
        Me.RadLabel72.TabIndex = 3
        Me.RadLabel72.Text = "Recurring Welcome Message"
        Me.pvpMultiplayer.Controls.Add(Me.RadLabel72)
        '
        'txtRecurringWelcomeMessage
        '
        Me.txtRecurringWelcomeMessage.Location = New System.Drawing.Point(230, 75)
        Me.txtRecurringWelcomeMessage.Name = "txtRecurringWelcomeMessage"
        Me.txtRecurringWelcomeMessage.Size = New System.Drawing.Size(200, 24)
        Me.txtRecurringWelcomeMessage.TabIndex = 4
        Me.pvpMultiplayer.Controls.Add(Me.txtRecurringWelcomeMessage)
        '
        'chkShowLoginMessages
        '
        Me.chkShowLoginMessages.Location = New System.Drawing.Point(230, 105)
        Me.chkShowLoginMessages.Name = "chkShowLoginMessages"
        Me.chkShowLoginMessages.Size = New System.Drawing.Size(250, 18)
        Me.chkShowLoginMessages.TabIndex = 5
        Me.chkShowLoginMessages.Text = "Show Login Messages"
        Me.pvpMultiplayer.Controls.Add(Me.chkShowLoginMessages)
        '
        'chkSHowDeathMessages
        '
        Me.chkSHowDeathMessages.Location = New System.Drawing.Point(230, 135)
        Me.chkSHowDeathMessages.Name = "chkSHowDeathMessages"
        Me.chkSHowDeathMessages.Size = New System.Drawing.Size(250, 18)
        Me.chkSHowDeathMessages.TabIndex = 6
        Me.chkSHowDeathMessages.Text = "Show Death Messages"
        Me.pvpMultiplayer.Controls.Add(Me.chkSHowDeathMessages)
        '
        'chkPVPDisabled
        '
        Me.chkPVPDisabled.Location = New System.Drawing.Point(230, 165)
        Me.chkPVPDisabled.Name = "chkPVPDisabled"
        Me.chkPVPDisabled.Size = New System.Drawing.Size(250, 18)
        Me.chkPVPDisabled.TabIndex = 7
        Me.chkPVPDisabled.Text = "PvP Disabled"
        Me.pvpMultiplayer.Controls.Add(Me.chkPVPDisabled)
        '
        'chkMiscSafetySystemPVP
        '
        Me.chkMiscSafetySystemPVP.Location = New System.Drawing.Point(230, 195)
        Me.chkMiscSafetySystemPVP.Name = "chkMiscSafetySystemPVP"
        Me.chkMiscSafetySystemPVP.Size = New System.Drawing.Size(250, 18)
        Me.chkMiscSafetySystemPVP.TabIndex = 8
        Me.chkMiscSafetySystemPVP.Text = "Safety System"
        Me.pvpMultiplayer.Controls.Add(Me.chkMiscSafetySystemPVP)
        '
        'chkMiscSelfDefenseSystem
        '
        Me.chkMiscSelfDefenseSystem.Location = New System.Drawing.Point(230, 225)
        Me.chkMiscSelfDefenseSystem.Name = "chkMiscSelfDefenseSystem"
        Me.chkMiscSelfDefenseSystem.Size = New System.Drawing.Size(250, 18)
        Me.chkMiscSelfDefenseSystem.TabIndex = 9
        Me.chkMiscSelfDefenseSystem.Text = "Self Defence System"
        Me.pvpMultiplayer.Controls.Add(Me.chkMiscSelfDefenseSystem)
        '
        'RadLabel73
        '
        Me.RadLabel73.Location = New System.Drawing.Point(15, 258)
        Me.RadLabel73.Name = "RadLabel73"
        Me.RadLabel73.TabIndex = 10
        Me.RadLabel73.Text = "Mental Health Penalties"
        Me.pvpMultiplayer.Controls.Add(Me.RadLabel73)
        '
        'cmbMiscMentalHealthPenalties
        '
        Me.cmbMiscMentalHealthPenalties.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscMentalHealthPenalties.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscMentalHealthPenalties.Location = New System.Drawing.Point(230, 255)
        Me.cmbMiscMentalHealthPenalties.Name = "cmbMiscMentalHealthPenalties"
        Me.cmbMiscMentalHealthPenalties.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscMentalHealthPenalties.TabIndex = 11
        Me.pvpMultiplayer.Controls.Add(Me.cmbMiscMentalHealthPenalties)
        '
        'RadLabel74
        '
        Me.RadLabel74.Location = New System.Drawing.Point(15, 288)
        Me.RadLabel74.Name = "RadLabel74"
        Me.RadLabel74.TabIndex = 12
        Me.RadLabel74.Text = "PvP Damage Reduction"
        Me.pvpMultiplayer.Controls.Add(Me.RadLabel74)
        '
        'cmbMiscPVPDamageReduction
        '
        Me.cmbMiscPVPDamageReduction.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscPVPDamageReduction.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscPVPDamageReduction.Location = New System.Drawing.Point(230, 285)
        Me.cmbMiscPVPDamageReduction.Name = "cmbMiscPVPDamageReduction"
        Me.cmbMiscPVPDamageReduction.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscPVPDamageReduction.TabIndex = 13
        Me.pvpMultiplayer.Controls.Add(Me.cmbMiscPVPDamageReduction)
        '
        'RadLabel75
        '
        Me.RadLabel75.Location = New System.Drawing.Point(15, 318)
        Me.RadLabel75.Name = "RadLabel75"
        Me.RadLabel75.TabIndex = 14
        Me.RadLabel75.Text = "Chat Distance"
        Me.pvpMultiplayer.Controls.Add(Me.RadLabel75)
        '
        'cmbMiscChatDistance
        '
        Me.cmbMiscChatDistance.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMiscChatDistance.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMiscChatDistance.Location = New System.Drawing.Point(230, 315)
        Me.cmbMiscChatDistance.Name = "cmbMiscChatDistance"
        Me.cmbMiscChatDistance.Size = New System.Drawing.Size(200, 24)
        Me.cmbMiscChatDistance.TabIndex = 15
        Me.pvpMultiplayer.Controls.Add(Me.cmbMiscChatDistance)
        '
        'RadLabel76
        '
        Me.RadLabel76.Location = New System.Drawing.Point(15, 348)
        Me.RadLabel76.Name = "RadLabel76"
        Me.RadLabel76.TabIndex = 16
        Me.RadLabel76.Text = "Name Tag Distance"
        Me.pvpMultiplayer.Controls.Add(Me.RadLabel76)
        '
        'cmbMultiplayerNameTagDistance
        '
        Me.cmbMultiplayerNameTagDistance.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbMultiplayerNameTagDistance.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbMultiplayerNameTagDistance.Location = New System.Drawing.Point(230, 345)
        Me.cmbMultiplayerNameTagDistance.Name = "cmbMultiplayerNameTagDistance"
        Me.cmbMultiplayerNameTagDistance.Size = New System.Drawing.Size(200, 24)
        Me.cmbMultiplayerNameTagDistance.TabIndex = 17
        Me.pvpMultiplayer.Controls.Add(Me.cmbMultiplayerNameTagDistance)
        '
        'RadLabel77
        '
        Me.RadLabel77.Location = New System.Drawing.Point(15, 378)
        Me.RadLabel77.Name = "RadLabel77"
        Me.RadLabel77.TabIndex = 18
        Me.RadLabel77.Text = "Max Connections"
        Me.pvpMultiplayer.Controls.Add(Me.RadLabel77)
        '
        'spnMultiplayerMaxConnections
        '
        Me.spnMultiplayerMaxConnections.Location = New System.Drawing.Point(230, 375)
        Me.spnMultiplayerMaxConnections.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.spnMultiplayerMaxConnections.Name = "spnMultiplayerMaxConnections"
        Me.spnMultiplayerMaxConnections.Size = New System.Drawing.Size(200, 24)
        Me.spnMultiplayerMaxConnections.TabIndex = 19
        Me.pvpMultiplayer.Controls.Add(Me.spnMultiplayerMaxConnections)
        '
        'FrmServerSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 560)
        Me.Controls.Add(Me.pvSettings)
        Me.Controls.Add(Me.cbarSettings)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmServerSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Server Settings"
        CType(Me.cbarSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RadLabel28 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel29 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel30 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel33 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel34 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel19 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel20 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel21 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel22 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel13 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel15 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel17 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel18 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtWorldName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtServerIP As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtServerPort As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtQueryPort As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtServerOwner As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtServerPassword As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtWelcomeMessage As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRecurringWelcomeMessage As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtPlayerStartingItems As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents chkProgressTime As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkTimePersistence As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkRandomWeather As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkShowLoginMessages As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkSHowDeathMessages As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkPlayerNutrition As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkAllowMultiPlayer As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkUseSteamRelays As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents spnDayCycleInMinutes As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents cmbSoloDifficulty As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbRestartRate As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbStartingWeather As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbMultiplayerNameTagDistance As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbLootSpawnRate As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbHordeDifficulty As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbVehicleSpawnRate As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbStartingComponentsAmount As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbPassiveAIAmount As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents spnForcedSpawnPoint As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtServerName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents chkShowInPublicLobby As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkPVPDisabled As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents ttMain As ToolTip
    Friend WithEvents cbarSettings As Telerik.WinControls.UI.RadCommandBar
    Friend WithEvents CommandBarRowElement1 As Telerik.WinControls.UI.CommandBarRowElement
    Friend WithEvents cbarSettingsStripMain As Telerik.WinControls.UI.CommandBarStripElement
    Friend WithEvents cbarSettingsSave As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents cbarSettingsReload As Telerik.WinControls.UI.CommandBarButton
    Friend WithEvents RadLabel101 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel17 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents lblFindSteamID As Label
    Friend WithEvents btnToggleShowPassword As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel16 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel14 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents DocumentContainer1 As Telerik.WinControls.UI.Docking.DocumentContainer
    Friend WithEvents pvSettings As Telerik.WinControls.UI.RadPageView
    Friend WithEvents pvpConnections As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents pvpTimeAndWeather As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents pvpLoot As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents pvpVehicles As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents pvpZombies As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents pvpHordes As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents pvpAnimals As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents pvpPlayer As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents pvpFortifications As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents pvpMiscNewLifeMessage As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents pvpMultiplayer As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents chkConnectionsUseUpnp As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents cmbMoonPosition As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbLootInitialFuelAmount As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbStartingMonth As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbLootSpawnCondition As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel25 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel24 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel23 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents spnStartingHour As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents spnLootRespawnFrequency As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel32 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbLootFuelEfficiency As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel31 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel27 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel26 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents chkVehicleCarAlarms As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents RadLabel39 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbVehicleInitialFuelAmount As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel38 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbVehicleStartingComponents As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel37 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbVehicleDamageRate As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel36 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbVehicleSpawnCondition As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel35 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents spnVehicleRespawnFrequency As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents chkVehicleRespawn As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents cmbZombiesNightRunnerSpeed As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel51 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbZombiesDayRunnerSpeed As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel50 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbZombiesNightRunnerChance As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel49 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbZombiesDayRunnerChance As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel48 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents chkZombiesHeadshotsOnly As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents RadLabel47 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbZombiesFortificationDamage As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel46 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbZombiesHearing As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel45 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbZombiesVision As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel44 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbZombiesStrength As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel43 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents spnZombiesMaximumHealth As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel42 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents spnZombiesMinimumHealth As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel41 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbZombiesStructureRespawnRate As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbZombieAmount As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel52 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbHordesHordeFrequency As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents chkHordesEnabled As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents RadLabel53 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbHordesHordeNightOverride As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents ChkHordesAllowHordeAvoidance As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkHordesSynchronizeHordeNights As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkHordesSynchronizeHordeStartHour As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents cmbAnimalsFoxAmount As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel56 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbAnimalsDeerAmount As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel55 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbAnimalsChickenAmount As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel54 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbPlayerItemsOnDeath As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel61 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents chkPlayerSleepingBagRespawning As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents cmbPlayerStaminaDrain As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel60 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbPlayerNutritionDifficulty As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel59 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbPlayerRespawnLocation As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel58 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents chkPlayerPermaDeath As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents cmbPlayerInitialSpawnLocation As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel57 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel64 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents spnPlayerStartingOverallHealth As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents cmbPlayerStaminaModel As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel63 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbPlayerStaminaRecovery As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel62 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel69 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents spnPlayerStartingMentalState As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel68 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents spnPlayerStartingSickness As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel67 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPlayerStartingCalories As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel66 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPlayerStartingHydration As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel65 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPlayerStartingHealth As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents chkPlayerLogoffNearZombies As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkMiscRequireCompassItem As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkMiscRequireMapItem As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkMiscAllowMapUsage As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents cmbMiscWeaponWear As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel71 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel73 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbVehicleCarAlarmFrequency As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel72 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbVehicleLockedChance As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents chkVehiclePlayerCrashDamage As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents lbl52 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbZombiesDistribution As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents chkZombiesFenceClimbing As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents RadLabel40 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents spnFortificationStartingStrength As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel74 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbMiscWaterShutoff As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel75 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbMiscElectricityShutoff As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbMiscLockedHouseFrequency As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel77 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbMiscHouseAlarms As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel76 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbMiscFoodGrowRate As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel78 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents chkMiscSleepNeeded As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkMiscSleepAllowed As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents cmbMiscTutorialBehaviour As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel81 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbMiscEnvironmentDecayRate As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel80 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbMiscEnvironmentDecay As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel79 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel70 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtMiscNewLifeMessage As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel85 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbLootContainerLoot As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents chkLootAllowItemOwnership As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkLootLockSharing As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkLootFoodSpoilage As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkLootGlobalItemDecay As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkLootItemDecay As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkLootRespawn As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkMiscSelfDefenseSystem As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents chkMiscSafetySystemPVP As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents cmbMiscPVPDamageReduction As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents cmbMiscChatDistance As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel82 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel83 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbMiscMentalHealthPenalties As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel84 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel2 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel87 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel4 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel88 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel5 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel86 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel3 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel89 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel6 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel90 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel7 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel92 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel9 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel93 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel10 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel94 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel11 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel91 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel8 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents spnMultiplayerMaxConnections As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents CommandBarRowElement2 As Telerik.WinControls.UI.CommandBarRowElement
    Friend WithEvents RadLabel95 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbLootLootTypeInContainers As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadLabel96 As Telerik.WinControls.UI.RadLabel
End Class
