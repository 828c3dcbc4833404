' Shows the server's game settings in a Telerik backstage window and writes the user's changes
' back to the config INI file. Load calls ReadINIFile to fill the shared ServerConfig object, and
' DisplayConfig then copies each of its fields into a control. SaveSettingsINI does the reverse,
' copying every control into ServerConfig and then calling WriteINIFile. The form keeps no copy of
' the settings of its own; ServerConfig is the only state the three steps share. The read has to
' come before the display, and the display before any save, or the controls would push their
' designer defaults into the file.
#Region "Imports"

Imports System.ComponentModel
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

#End Region

''' <summary>
''' The configRead flag decides whether closing the window writes anything. The Save button, Reload
''' button and Closing handler all act on the same shared ServerConfig object.
''' </summary>
Public Class FrmServerSettings
    ''' <summary>
    ''' Set each time Load has read the config file, so that a close before that saves nothing over
    ''' it.
    ''' </summary>
    Dim configRead As Boolean = False
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The layout tweaks come first so they apply even when the read fails and the window is asked
    ''' to close.
    ''' </summary>
    Private Sub FrmServerSettings_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Remove the Button for the "overflow Items"
        cbarSettingsStripMain.OverflowButton.Visibility = ElementVisibility.Collapsed
        'Set The Background of the Backstage Window
        Dim bsPageView = TryCast(pvSettings.ViewElement, RadPageViewBackstageElement)
        ' The backstage view element exposes the layout of the item strip along the side, and its
        ' background colour is set here.
        bsPageView.ItemContainer.ItemLayout.BackColor = Color.FromArgb(58, 102, 150)
        'Read the Config INI File
        configRead = False
        ' A False result from ReadINIFile asks the form to close. Because configRead is still
        ' False at this point, that close writes nothing.
        If Not ReadINIFile() Then
            Me.Close()
        Else
            configRead = True
        End If
        'Display the config
        DisplayConfig()
    End Sub
    ''' <summary>
    ''' Copies ServerConfig into the controls one field at a time, grouped by settings page.
    ''' SaveSettingsINI reads the same controls back in the same order. A field added here needs a
    ''' matching line there, or its value is never updated from the form.
    ''' </summary>
    Private Sub DisplayConfig()
        'Populate Time and weather
        chkProgressTime.Checked = ServerConfig.TimeAndWeather.ProgressTime
        ' Spin editors take their numbers straight from the config fields, with no conversion or
        ' range check in this method.
        spnDayCycleInMinutes.Value = ServerConfig.TimeAndWeather.DayCycleInMinutes
        chkTimePersistence.Checked = ServerConfig.TimeAndWeather.TimePersistence
        spnStartingHour.Value = ServerConfig.TimeAndWeather.StartingHour
        ' Each list-type setting is stored as the position of the chosen item, not its text. For
        ' example, a StartingMonth of 3 selects the fourth entry in cmbStartingMonth. The item
        ' order in each drop-down must therefore match the numbering the config file uses.
        cmbStartingMonth.SelectedIndex = ServerConfig.TimeAndWeather.StartingMonth
        cmbStartingWeather.SelectedIndex = ServerConfig.TimeAndWeather.StartingWeather
        chkRandomWeather.Checked = ServerConfig.TimeAndWeather.RandomWeather
        cmbMoonPosition.SelectedIndex = ServerConfig.TimeAndWeather.MoonPosition

        'Loot Menu
        cmbLootSpawnRate.SelectedIndex = ServerConfig.Loot.LootSpawnRate
        chkLootRespawn.Checked = ServerConfig.Loot.Respawning
        spnLootRespawnFrequency.Value = ServerConfig.Loot.RespawnFrequency
        cmbLootSpawnCondition.SelectedIndex = ServerConfig.Loot.SpawnCondition
        cmbStartingComponentsAmount.SelectedIndex = ServerConfig.Loot.StartingComponentsAmount
        cmbLootContainerLoot.SelectedIndex = ServerConfig.Loot.ContainerLoot
        ' This setting is the one drop-down that goes through Text instead of SelectedIndex, so
        ' the file holds the item's wording rather than its position.
        cmbLootLootTypeInContainers.Text = ServerConfig.Loot.LootTypeInContainers
        cmbLootInitialFuelAmount.SelectedIndex = ServerConfig.Loot.InitialFuelAmount
        cmbLootFuelEfficiency.SelectedIndex = ServerConfig.Loot.FuelEfficiency
        chkLootFoodSpoilage.Checked = ServerConfig.Loot.FoodSpoilage
        chkLootLockSharing.Checked = ServerConfig.Loot.LockSharing
        chkLootAllowItemOwnership.Checked = ServerConfig.Loot.AllowItemOwnership
        chkLootItemDecay.Checked = ServerConfig.Loot.ItemDecaySystem
        chkLootGlobalItemDecay.Checked = ServerConfig.Loot.GlobalItemDecaySystem

        'Vehicles Menu
        cmbVehicleSpawnRate.SelectedIndex = ServerConfig.Vehicles.VehicleSpawnRate
        chkVehicleRespawn.Checked = ServerConfig.Vehicles.Respawning
        spnVehicleRespawnFrequency.Value = ServerConfig.Vehicles.RespawnFrequency
        cmbVehicleSpawnCondition.SelectedIndex = ServerConfig.Vehicles.SpawnCondition
        cmbVehicleDamageRate.SelectedIndex = ServerConfig.Vehicles.DamageRate
        cmbVehicleLockedChance.SelectedIndex = ServerConfig.Vehicles.LockedChance
        cmbVehicleStartingComponents.SelectedIndex = ServerConfig.Vehicles.StartingComponents
        cmbVehicleInitialFuelAmount.SelectedIndex = ServerConfig.Vehicles.InitialFuelAmount
        cmbVehicleCarAlarmFrequency.SelectedIndex = ServerConfig.Vehicles.CarAlarmFrequency
        chkVehiclePlayerCrashDamage.Checked = ServerConfig.Vehicles.PlayerCrashDamage
        chkVehicleCarAlarms.Checked = ServerConfig.Vehicles.CarAlarms

        'Zombies Menu
        cmbZombieAmount.SelectedIndex = ServerConfig.Zombies.ZombieAmount
        cmbZombiesStructureRespawnRate.SelectedIndex = ServerConfig.Zombies.StructureRespawnRate
        spnZombiesMinimumHealth.Value = ServerConfig.Zombies.HealthMin
        spnZombiesMaximumHealth.Value = ServerConfig.Zombies.HealthMax
        cmbZombiesStrength.SelectedIndex = ServerConfig.Zombies.Strength
        cmbZombiesVision.SelectedIndex = ServerConfig.Zombies.Vision
        cmbZombiesHearing.SelectedIndex = ServerConfig.Zombies.Hearing
        cmbZombiesFortificationDamage.SelectedIndex = ServerConfig.Zombies.FortificationAttackDamage
        chkZombiesFenceClimbing.Checked = ServerConfig.Zombies.FenceClimbing
        cmbZombiesDistribution.SelectedIndex = ServerConfig.Zombies.ZombieDistribution
        chkZombiesHeadshotsOnly.Checked = ServerConfig.Zombies.HeadshotsOnly
        cmbZombiesDayRunnerChance.SelectedIndex = ServerConfig.Zombies.DayRunnerChance
        cmbZombiesNightRunnerChance.SelectedIndex = ServerConfig.Zombies.NightRunnerChance
        cmbZombiesDayRunnerSpeed.SelectedIndex = ServerConfig.Zombies.DayRunnerSpeed
        cmbZombiesNightRunnerSpeed.SelectedIndex = ServerConfig.Zombies.NightRunnerSpeed

        'Hordes Menu
        chkHordesEnabled.Checked = ServerConfig.Hordes.Enabled
        cmbHordeDifficulty.SelectedIndex = ServerConfig.Hordes.HordeDifficulty
        cmbHordesHordeFrequency.SelectedIndex = ServerConfig.Hordes.Frequency
        chkHordesSynchronizeHordeNights.Checked = ServerConfig.Hordes.SynchronizeHordeNights
        chkHordesSynchronizeHordeStartHour.Checked = ServerConfig.Hordes.SynchronizeHordeStartHour
        ChkHordesAllowHordeAvoidance.Checked = ServerConfig.Hordes.AllowHordeAvoidance
        cmbHordesHordeNightOverride.SelectedIndex = ServerConfig.Hordes.HordeNightOverride

        'Animals Menu
        cmbAnimalsChickenAmount.SelectedIndex = ServerConfig.Animals.ChickenAmount
        cmbAnimalsDeerAmount.SelectedIndex = ServerConfig.Animals.DeerAmount
        cmbAnimalsFoxAmount.SelectedIndex = ServerConfig.Animals.FoxAmount

        'Player Menu
        cmbPlayerInitialSpawnLocation.SelectedIndex = ServerConfig.Player.InitialSpawnLocation
        chkPlayerPermaDeath.Checked = ServerConfig.Player.PermaDeath
        cmbPlayerRespawnLocation.SelectedIndex = ServerConfig.Player.RespawnLocation
        chkPlayerSleepingBagRespawning.Checked = ServerConfig.Player.SleepingBagRespawning
        cmbPlayerItemsOnDeath.SelectedIndex = ServerConfig.Player.ItemsOnDeath
        chkPlayerNutrition.Checked = ServerConfig.Player.PlayerNutrition
        cmbPlayerNutritionDifficulty.SelectedIndex = ServerConfig.Player.NutritionDifficulty
        cmbPlayerStaminaDrain.SelectedIndex = ServerConfig.Player.StaminaDrain
        cmbPlayerStaminaRecovery.SelectedIndex = ServerConfig.Player.StaminaRecovery
        cmbPlayerStaminaModel.SelectedIndex = ServerConfig.Player.StaminaModel
        spnPlayerStartingOverallHealth.Value = ServerConfig.Player.StartingOverallHealth
        ' These starting values go to and from plain text boxes, so they come back unchanged as
        ' typed, with no numeric check on the way to the file.
        txtPlayerStartingHealth.Text = ServerConfig.Player.StartingHealth
        txtPlayerStartingHydration.Text = ServerConfig.Player.StartingHydration
        txtPlayerStartingCalories.Text = ServerConfig.Player.StartingCalories
        spnPlayerStartingSickness.Value = ServerConfig.Player.StartingSickness
        spnPlayerStartingMentalState.Value = ServerConfig.Player.StartingMentalState
        chkPlayerLogoffNearZombies.Checked = ServerConfig.Player.LogOffNearZombies
        txtPlayerStartingItems.Text = ServerConfig.Player.PlayerStartingItems

        'Fortifications
        spnFortificationStartingStrength.Value = ServerConfig.Fortifications.StartingStrength

        'Misc Menu
        cmbMiscElectricityShutoff.SelectedIndex = ServerConfig.Misc.ElectricityShutoffAfterTime
        cmbMiscWaterShutoff.SelectedIndex = ServerConfig.Misc.WaterShutoffAfterTime
        cmbMiscHouseAlarms.SelectedIndex = ServerConfig.Misc.HouseAlarms
        cmbMiscLockedHouseFrequency.SelectedIndex = ServerConfig.Misc.LockedHouseFrequency
        cmbMiscFoodGrowRate.SelectedIndex = ServerConfig.Misc.FoodGrowRate
        chkMiscSleepAllowed.Checked = ServerConfig.Misc.SleepAllowed
        chkMiscSleepNeeded.Checked = ServerConfig.Misc.SleepNeeded
        cmbMiscEnvironmentDecay.SelectedIndex = ServerConfig.Misc.EnvironmentDecay
        cmbMiscEnvironmentDecayRate.SelectedIndex = ServerConfig.Misc.EnvironmentDecayRate
        cmbMiscTutorialBehaviour.SelectedIndex = ServerConfig.Misc.TutorialBehaviour
        txtMiscNewLifeMessage.Text = ServerConfig.Misc.NewLifeMessage
        cmbMiscWeaponWear.SelectedIndex = ServerConfig.Misc.WeaponWear
        chkMiscAllowMapUsage.Checked = ServerConfig.Misc.AllowMap
        chkMiscRequireMapItem.Checked = ServerConfig.Misc.RequireMapItem
        chkMiscRequireCompassItem.Checked = ServerConfig.Misc.RequireCompassItem

        'Multiplayer Menu
        chkAllowMultiPlayer.Checked = ServerConfig.Multiplayer.AllowMultiplayer
        txtWelcomeMessage.Text = ServerConfig.Multiplayer.WelcomeMessage
        txtRecurringWelcomeMessage.Text = ServerConfig.Multiplayer.RecurringWelcomeMessage
        chkShowLoginMessages.Checked = ServerConfig.Multiplayer.ShowLoginMessages
        chkSHowDeathMessages.Checked = ServerConfig.Multiplayer.ShowDeathMessages
        chkPVPDisabled.Checked = ServerConfig.Multiplayer.PvpDisabled
        chkMiscSafetySystemPVP.Checked = ServerConfig.Multiplayer.SafetySystem
        chkMiscSelfDefenseSystem.Checked = ServerConfig.Multiplayer.SelfDefenseSystem
        cmbMiscMentalHealthPenalties.SelectedIndex = ServerConfig.Multiplayer.MentalHealthPenalties
        cmbMiscPVPDamageReduction.SelectedIndex = ServerConfig.Multiplayer.PVPDamageReduction
        cmbMiscChatDistance.SelectedIndex = ServerConfig.Multiplayer.Chat
        cmbMultiplayerNameTagDistance.SelectedIndex = ServerConfig.Multiplayer.NameTagDistance
        spnMultiplayerMaxConnections.Value = ServerConfig.Multiplayer.MaxConnections

        'Connections Menu
        txtServerName.Text = ServerConfig.Connection.ServerName.Trim(Chr(34))
        txtServerPassword.Text = ServerConfig.Connection.ServerPassword.Trim(Chr(34))
        chkUseSteamRelays.Checked = ServerConfig.Connection.UseSteamRelays
        chkConnectionsUseUpnp.Checked = ServerConfig.Connection.UseUpnp
        txtServerIP.Text = ServerConfig.Connection.ServerIP
        txtServerPort.Text = ServerConfig.Connection.ServerPort
        chkShowInPublicLobby.Checked = ServerConfig.Connection.ShowInPublicLobby
        txtQueryPort.Text = ServerConfig.Connection.QueryPort
        txtWorldName.Text = ServerConfig.Connection.WorldName
    End Sub
    ''' <summary>
    ''' Copies every control into ServerConfig, then writes the file. ServerConfig is changed before
    ''' the write is attempted, so if WriteINIFile fails, the in-memory settings still hold the
    ''' form's values until the next read.
    ''' </summary>
    Private Sub SaveSettingsINI()

        'Time And Weather
        ServerConfig.TimeAndWeather.ProgressTime = chkProgressTime.Checked
        ServerConfig.TimeAndWeather.DayCycleInMinutes = spnDayCycleInMinutes.Value
        ServerConfig.TimeAndWeather.TimePersistence = chkTimePersistence.Checked
        ServerConfig.TimeAndWeather.StartingHour = spnStartingHour.Value
        ServerConfig.TimeAndWeather.StartingMonth = cmbStartingMonth.SelectedIndex
        ServerConfig.TimeAndWeather.StartingWeather = cmbStartingWeather.SelectedIndex
        ServerConfig.TimeAndWeather.RandomWeather = chkRandomWeather.Checked
        ServerConfig.TimeAndWeather.MoonPosition = cmbMoonPosition.SelectedIndex

        'Loot
        ServerConfig.Loot.LootSpawnRate = cmbLootSpawnRate.SelectedIndex
        ServerConfig.Loot.Respawning = chkLootRespawn.Checked
        ServerConfig.Loot.RespawnFrequency = spnLootRespawnFrequency.Value
        ServerConfig.Loot.SpawnCondition = cmbLootSpawnCondition.SelectedIndex
        ServerConfig.Loot.StartingComponentsAmount = cmbStartingComponentsAmount.SelectedIndex
        ServerConfig.Loot.ContainerLoot = cmbLootContainerLoot.SelectedIndex
        ' Stores the drop-down's displayed text, matching how DisplayConfig loaded it.
        ServerConfig.Loot.LootTypeInContainers = cmbLootLootTypeInContainers.Text
        ServerConfig.Loot.InitialFuelAmount = cmbLootInitialFuelAmount.SelectedIndex
        ServerConfig.Loot.FuelEfficiency = cmbLootFuelEfficiency.SelectedIndex
        ServerConfig.Loot.FoodSpoilage = chkLootFoodSpoilage.Checked
        ServerConfig.Loot.LockSharing = chkLootLockSharing.Checked
        ServerConfig.Loot.AllowItemOwnership = chkLootAllowItemOwnership.Checked
        ServerConfig.Loot.ItemDecaySystem = chkLootItemDecay.Checked
        ServerConfig.Loot.GlobalItemDecaySystem = chkLootGlobalItemDecay.Checked

        'Vehicles
        ServerConfig.Vehicles.VehicleSpawnRate = cmbVehicleSpawnRate.SelectedIndex
        ServerConfig.Vehicles.Respawning = chkVehicleRespawn.Checked
        ServerConfig.Vehicles.RespawnFrequency = spnVehicleRespawnFrequency.Value
        ServerConfig.Vehicles.SpawnCondition = cmbVehicleSpawnCondition.SelectedIndex
        ServerConfig.Vehicles.DamageRate = cmbVehicleDamageRate.SelectedIndex
        ServerConfig.Vehicles.LockedChance = cmbVehicleLockedChance.SelectedIndex
        ServerConfig.Vehicles.StartingComponents = cmbVehicleStartingComponents.SelectedIndex
        ServerConfig.Vehicles.InitialFuelAmount = cmbVehicleInitialFuelAmount.SelectedIndex
        ServerConfig.Vehicles.CarAlarmFrequency = cmbVehicleCarAlarmFrequency.SelectedIndex
        ServerConfig.Vehicles.PlayerCrashDamage = chkVehiclePlayerCrashDamage.Checked
        ServerConfig.Vehicles.CarAlarms = chkVehicleCarAlarms.Checked

        'Zombies
        ServerConfig.Zombies.ZombieAmount = cmbZombieAmount.SelectedIndex
        ServerConfig.Zombies.StructureRespawnRate = cmbZombiesStructureRespawnRate.SelectedIndex
        ServerConfig.Zombies.HealthMin = spnZombiesMinimumHealth.Value
        ServerConfig.Zombies.HealthMax = spnZombiesMaximumHealth.Value
        ServerConfig.Zombies.Strength = cmbZombiesStrength.SelectedIndex
        ServerConfig.Zombies.Vision = cmbZombiesVision.SelectedIndex
        ServerConfig.Zombies.Hearing = cmbZombiesHearing.SelectedIndex
        ServerConfig.Zombies.FortificationAttackDamage = cmbZombiesFortificationDamage.SelectedIndex
        ServerConfig.Zombies.FenceClimbing = chkZombiesFenceClimbing.Checked
        ServerConfig.Zombies.ZombieDistribution = cmbZombiesDistribution.SelectedIndex
        ServerConfig.Zombies.HeadshotsOnly = chkZombiesHeadshotsOnly.Checked
        ServerConfig.Zombies.DayRunnerChance = cmbZombiesDayRunnerChance.SelectedIndex
        ServerConfig.Zombies.NightRunnerChance = cmbZombiesNightRunnerChance.SelectedIndex
        ServerConfig.Zombies.DayRunnerSpeed = cmbZombiesDayRunnerSpeed.SelectedIndex
        ServerConfig.Zombies.NightRunnerSpeed = cmbZombiesNightRunnerSpeed.SelectedIndex

        'Hordes
        ServerConfig.Hordes.Enabled = chkHordesEnabled.Checked
        ServerConfig.Hordes.HordeDifficulty = cmbHordeDifficulty.SelectedIndex
        ServerConfig.Hordes.Frequency = cmbHordesHordeFrequency.SelectedIndex
        ServerConfig.Hordes.SynchronizeHordeNights = chkHordesSynchronizeHordeNights.Checked
        ServerConfig.Hordes.SynchronizeHordeStartHour = chkHordesSynchronizeHordeStartHour.Checked
        ServerConfig.Hordes.AllowHordeAvoidance = ChkHordesAllowHordeAvoidance.Checked
        ServerConfig.Hordes.HordeNightOverride = cmbHordesHordeNightOverride.SelectedIndex

        'Animals
        ServerConfig.Animals.ChickenAmount = cmbAnimalsChickenAmount.SelectedIndex
        ServerConfig.Animals.DeerAmount = cmbAnimalsDeerAmount.SelectedIndex
        ServerConfig.Animals.FoxAmount = cmbAnimalsFoxAmount.SelectedIndex

        'Player
        ServerConfig.Player.InitialSpawnLocation = cmbPlayerInitialSpawnLocation.SelectedIndex
        ServerConfig.Player.PermaDeath = chkPlayerPermaDeath.Checked
        ServerConfig.Player.RespawnLocation = cmbPlayerRespawnLocation.SelectedIndex
        ServerConfig.Player.SleepingBagRespawning = chkPlayerSleepingBagRespawning.Checked
        ServerConfig.Player.ItemsOnDeath = cmbPlayerItemsOnDeath.SelectedIndex
        ServerConfig.Player.PlayerNutrition = chkPlayerNutrition.Checked
        ServerConfig.Player.NutritionDifficulty = cmbPlayerNutritionDifficulty.SelectedIndex
        ServerConfig.Player.StaminaDrain = cmbPlayerStaminaDrain.SelectedIndex
        ServerConfig.Player.StaminaRecovery = cmbPlayerStaminaRecovery.SelectedIndex
        ServerConfig.Player.StaminaModel = cmbPlayerStaminaModel.SelectedIndex
        ServerConfig.Player.StartingOverallHealth = spnPlayerStartingOverallHealth.Value
        ' Text box contents are stored as typed, including an empty string if the box was cleared.
        ServerConfig.Player.StartingHealth = txtPlayerStartingHealth.Text
        ServerConfig.Player.StartingHydration = txtPlayerStartingHydration.Text
        ServerConfig.Player.StartingCalories = txtPlayerStartingCalories.Text
        ServerConfig.Player.StartingSickness = spnPlayerStartingSickness.Value
        ServerConfig.Player.StartingMentalState = spnPlayerStartingMentalState.Value
        ServerConfig.Player.LogOffNearZombies = chkPlayerLogoffNearZombies.Checked
        ServerConfig.Player.PlayerStartingItems = txtPlayerStartingItems.Text

        'Fortifications
        ServerConfig.Fortifications.StartingStrength = spnFortificationStartingStrength.Value

        'Misc
        ServerConfig.Misc.ElectricityShutoffAfterTime = cmbMiscElectricityShutoff.SelectedIndex
        ServerConfig.Misc.WaterShutoffAfterTime = cmbMiscWaterShutoff.SelectedIndex
        ServerConfig.Misc.HouseAlarms = cmbMiscHouseAlarms.SelectedIndex
        ServerConfig.Misc.LockedHouseFrequency = cmbMiscLockedHouseFrequency.SelectedIndex
        ServerConfig.Misc.FoodGrowRate = cmbMiscFoodGrowRate.SelectedIndex
        ServerConfig.Misc.SleepAllowed = chkMiscSleepAllowed.Checked
        ServerConfig.Misc.SleepNeeded = chkMiscSleepNeeded.Checked
        ServerConfig.Misc.EnvironmentDecay = cmbMiscEnvironmentDecay.SelectedIndex
        ServerConfig.Misc.EnvironmentDecayRate = cmbMiscEnvironmentDecayRate.SelectedIndex
        ServerConfig.Misc.TutorialBehaviour = cmbMiscTutorialBehaviour.SelectedIndex
        ServerConfig.Misc.NewLifeMessage = txtMiscNewLifeMessage.Text
        ServerConfig.Misc.WeaponWear = cmbMiscWeaponWear.SelectedIndex
        ServerConfig.Misc.AllowMap = chkMiscAllowMapUsage.Checked
        ServerConfig.Misc.RequireMapItem = chkMiscRequireMapItem.Checked
        ServerConfig.Misc.RequireCompassItem = chkMiscRequireCompassItem.Checked

        'Multiplayer
        ServerConfig.Multiplayer.AllowMultiplayer = chkAllowMultiPlayer.Checked
        ServerConfig.Multiplayer.WelcomeMessage = txtWelcomeMessage.Text
        ServerConfig.Multiplayer.RecurringWelcomeMessage = txtRecurringWelcomeMessage.Text
        ServerConfig.Multiplayer.ShowLoginMessages = chkShowLoginMessages.Checked
        ServerConfig.Multiplayer.ShowDeathMessages = chkSHowDeathMessages.Checked
        ServerConfig.Multiplayer.PvpDisabled = chkPVPDisabled.Checked
        ServerConfig.Multiplayer.SafetySystem = chkMiscSafetySystemPVP.Checked
        ServerConfig.Multiplayer.SelfDefenseSystem = chkMiscSelfDefenseSystem.Checked
        ServerConfig.Multiplayer.MentalHealthPenalties = cmbMiscMentalHealthPenalties.SelectedIndex
        ServerConfig.Multiplayer.PVPDamageReduction = cmbMiscPVPDamageReduction.SelectedIndex
        ServerConfig.Multiplayer.Chat = cmbMiscChatDistance.SelectedIndex
        ServerConfig.Multiplayer.NameTagDistance = cmbMultiplayerNameTagDistance.SelectedIndex
        ServerConfig.Multiplayer.MaxConnections = spnMultiplayerMaxConnections.Value

        'Connections
        ServerConfig.Connection.ServerName = txtServerName.Text
        ServerConfig.Connection.ServerPassword = txtServerPassword.Text
        ServerConfig.Connection.UseSteamRelays = chkUseSteamRelays.Checked
        ServerConfig.Connection.UseUpnp = chkConnectionsUseUpnp.Checked
        ServerConfig.Connection.ServerIP = txtServerIP.Text
        ServerConfig.Connection.ServerPort = txtServerPort.Text
        ServerConfig.Connection.ShowInPublicLobby = chkShowInPublicLobby.Checked
        ServerConfig.Connection.QueryPort = txtQueryPort.Text
        ServerConfig.Connection.WorldName = txtWorldName.Text


        ' The result of WriteINIFile picks which message box appears. A box is shown in both
        ' cases, and it also appears when the save runs from the Closing handler.
        If WriteINIFile() Then
            RadMessageBox.Show("Server config changes successfully saved.  Remember you must stop and restart your server for the changes to take affect.", "Server Config", MessageBoxButtons.OK, RadMessageIcon.Info)
        Else
            RadMessageBox.Show("There was an error saving the Server Config File.", "Server Config", MessageBoxButtons.OK, RadMessageIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Saving here does not clear configRead. Closing the window afterwards writes the file a
    ''' second time and shows a second message.
    ''' </summary>
    Private Sub cbarSettingsSave_Click(sender As Object, e As EventArgs) Handles cbarSettingsSave.Click
        SaveSettingsINI()
    End Sub

    ''' <summary>
    ''' The return value of ReadINIFile is not checked, and configRead is left as it was. The
    ''' controls are refilled from whatever ServerConfig holds after the attempt, which discards any
    ''' unsaved edits in the form.
    ''' </summary>
    Private Sub cbarSettingsReload_Click(sender As Object, e As EventArgs) Handles cbarSettingsReload.Click
        'Read the Config INI File
        ReadINIFile()
        'Display the config
        DisplayConfig()
    End Sub

    Private Sub lblFindSteamID_Click(sender As Object, e As EventArgs) Handles lblFindSteamID.Click
        ' Passing a web address to Process.Start hands it to the shell, which opens it in the
        ' default browser.
        Diagnostics.Process.Start("https://steamid.io/")
    End Sub

    Private Sub btnToggleShowPassword_Click(sender As Object, e As EventArgs) Handles btnToggleShowPassword.Click
        ' A PasswordChar of vbNullChar shows the text in plain form. Each click swaps between that
        ' and "*": if the box currently masks with "*", it switches to plain text, and the next
        ' click masks it again.
        txtServerPassword.PasswordChar = If(txtServerPassword.PasswordChar = vbNullChar, "*", vbNullChar)
    End Sub

    ''' <summary>
    ''' Saves on every close once the config file has been read, including closes where nothing was
    ''' changed. Each save shows its result message box before the window goes away.
    ''' </summary>
    Private Sub FrmServerSettings_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' The event argument is never cancelled, so the window closes even when WriteINIFile
        ' reports a failure.
        If configRead Then SaveSettingsINI()
    End Sub

End Class
