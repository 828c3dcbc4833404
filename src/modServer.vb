''' <summary>
''' Installs or updates a dedicated game server through SteamCMD, force-stops its process, reads and
''' rewrites its key=value config file, and polls it for players and server info. ReadINIFile sets
''' ServerConfigFile and fills the shared ServerConfig tree, and WriteINIFile rebuilds the file from
''' that same tree, so a read must come first for a save to reach the right path with current
''' values. Keys the parser does not recognise are held in UnknownConfigs during a read and appended
''' again on the next write. QueryServer empties GSI.Players on every call, refills it from the
''' player request and, when that request does not throw, switches the main form's query timer.
''' </summary>
Module modServer
    ''' <summary>
    ''' Path of ServerConfig.txt, set only by ReadINIFile from Config.InstallFolder. WriteINIFile
    ''' reads and overwrites whatever this holds, so it stays Nothing until the first read.
    ''' </summary>
    Friend ServerConfigFile As String
    ''' <summary>
    ''' Single shared settings tree, created with the field defaults declared below. ReadINIFile
    ''' overwrites only the keys present in the file, and WriteINIFile writes out every section of
    ''' it.
    ''' </summary>
    Friend ServerConfig As New ServerConfig_
    ''' <summary>
    ''' Live query results. QueryServer empties and refills Players on every call, and sets
    ''' ServerInfo only when a player collection came back.
    ''' </summary>
    Friend GSI As New GameServerInfo_
    ''' <summary>
    ''' Pairs from the file that match no known setting, keyed with the file's own casing. The
    ''' default comparer is case-sensitive, so "Foo" and "foo" are separate entries. Cleared at the
    ''' start of each read that finds the file.
    ''' </summary>
    Private UnknownConfigs As New Dictionary(Of String, String)

    ''' <summary>
    ''' Runs SteamCMD synchronously to install or update the server into serverPath, and returns
    ''' True once SteamCMD has exited, without reading its exit code. It returns False without
    ''' launching anything when the server is already running, and False when starting or waiting on
    ''' the process throws. Version is compared case-sensitively with "STABLE"; any other text, even
    ''' "stable", selects the experimental beta branch.
    ''' </summary>
    Friend Function Install(Optional serverPath As String = Nothing, Optional showPrompts As Boolean = True, Optional Version As String = "STABLE", Optional SteamCMDPath As String = Nothing) As Boolean
        ' Only Nothing falls back to the configured folders; any string passed in, including one
        ' without a trailing backslash, is used as given.
        If IsNothing(serverPath) Then serverPath = Config.InstallFolder
        ' SteamCMDPath gets a trailing backslash added below, while serverPath is joined directly
        ' with "\steamapps\..." and is quoted as given in the command.
        If IsNothing(SteamCMDPath) Then SteamCMDPath = Config.SteamCMDFolder

        'check if server is currently running
        'if yes show an error message with exclamation icon or record it in the log
        'if no then continue
        If IsRunning(Nothing) = True Then
            ' showPrompts chooses between a blocking message box for interactive use and a log
            ' line for unattended runs.
            If showPrompts Then
                MsgBox("The server is currently running, please shut down the server and then attempt the update again.", MsgBoxStyle.Exclamation, "Server already running!")
            Else
                ' With prompts off, the caller only sees the False return and this log line.
                GameLog("The server is currently running and cannot be updated, please shut down the server and attempt the update again.", False, Nothing)
            End If
            ' Returns before the appmanifest is deleted or SteamCMD is launched, so nothing in the
            ' install folder is touched while the server runs.
            Return False
        End If

        ' DoEvents lets the UI repaint and handle queued input before the blocking steps below;
        ' the same call recurs just before the launch.
        Application.DoEvents()

        ' FileName is built by plain concatenation, so the folder must end in a backslash. For
        ' example, "C:\SteamCMD" becomes "C:\SteamCMD\steamcmd.exe". The working directory drops
        ' that backslash again, as Mono cannot change into a folder named with one.
        If SteamCMDPath.EndsWith("\") = False Then SteamCMDPath = SteamCMDPath & "\"

        Dim proc As New Process

        Application.DoEvents()

        'as sometimes Steam updates were leaving the selected beta version set to "password" even when all passwords were removed from the server (this 
        '   then caused issues with setting branches and prevented updating), we will delete the appmanifest file before building our SteamCMD command
        If IO.File.Exists(serverPath & "\steamapps\appmanifest_1502300.acf") Then
            ' The deletion sits outside the Try below, so an exception here, for example from a
            ' locked file, reaches the caller instead of becoming a False return.
            IO.File.Delete(serverPath & "\steamapps\appmanifest_1502300.acf")
        End If

        Dim UpdateVersion As String
        ' "STABLE" passes the bare app id to app_update; any other Version appends "-beta
        ' experimental", which SteamCMD receives as separate arguments after the app id.
        If Version = "STABLE" Then
            UpdateVersion = "1502300"
        Else
            UpdateVersion = "1502300 -beta experimental"
        End If

        ' The install folder is quoted so that a path with spaces stays one argument. The app id and
        ' the beta flag stay separate arguments, e.g.
        ' +force_install_dir "C:\CYREZA Server" +login anonymous +app_update 1502300 -beta experimental validate +quit
        Dim SteamCMDCommand = "+force_install_dir """ & serverPath & """ +login anonymous +app_update " & UpdateVersion & " validate +quit"

        proc.StartInfo.FileName = SteamCMDPath & "steamcmd.exe"
        ' A visible, minimized console with no redirection: SteamCMD's progress shows in its own
        ' window and nothing is captured here.
        proc.StartInfo.WindowStyle = ProcessWindowStyle.Minimized
        proc.StartInfo.WorkingDirectory = SteamCMDPath.TrimEnd("\"c)
        proc.StartInfo.Arguments = SteamCMDCommand
        proc.StartInfo.RedirectStandardOutput = False
        proc.StartInfo.RedirectStandardError = False
        ' With UseShellExecute False the exe is started directly, and WorkingDirectory becomes the
        ' new process's current directory.
        proc.StartInfo.UseShellExecute = False
        proc.StartInfo.CreateNoWindow = False

        Try
            Application.DoEvents()
            ' Logged before Start, so this line appears in the log even when Start then throws.
            GameLog("Beginning Survive the Nights Install/Update", False, Nothing)
            proc.Start()
            ' WaitForExit blocks the calling thread, and so the UI, until SteamCMD finishes, which
            ' can last as long as the whole download.
            proc.WaitForExit()
            proc.Close()
            proc.Dispose()
            ' Logged once SteamCMD exits, whatever its outcome, since its exit code is not read.
            GameLog("Completed Survive the Nights Install", False, Nothing)
        Catch ex As Exception
            ' Any failure from Start onward, including a missing steamcmd.exe, is logged and
            ' reported as False.
            GameLog("Error beginning Survive the Nights Install/Update", False, Nothing)
            LogException(ex)
            Return False
        End Try

        ' Reached only when the process started and exited without an exception.
        Return True
    End Function

    ''' <summary>
    ''' Looks up the server process by its executable name and kills it, logging either outcome. The
    ''' Boolean returned is exactly KillProcess's result.
    ''' </summary>
    Friend Function ForceStopServer() As Boolean
        'tries to force close the game server, returns true on success and false on failure
        Dim ProcID As Integer = GetProcessID("CYREZA_Dedicated_Server.exe")

        If KillProcess(ProcID) = False Then
            GameLog("ERROR: Unable to stop server process!", False, Nothing)
            Return False
        End If

        GameLog("The game server process was force stopped.", False, Nothing)
        Return True
    End Function

    ''' <summary>
    ''' Parses ServerConfig.txt under the install folder into ServerConfig and UnknownConfigs,
    ''' returning False only when the file does not exist yet, after telling the user how to create
    ''' it. Conversion errors are not caught: a value like "yes" for a Boolean or "40000" for a
    ''' Short throws out of this function, and settings parsed before that line stay applied.
    ''' </summary>
    Friend Function ReadINIFile() As Boolean
        ' The path is stored before the existence check, so WriteINIFile targets it even when this
        ' read returns False.
        ServerConfigFile = Config.InstallFolder & "\Config\ServerConfig.txt"

        'if there is no ServerConfig.txt file yet then advise user to start server ...
        If IO.File.Exists(ServerConfigFile) = False Then
            ' Shown on every read until the server has written its first ServerConfig.txt. The
            ' early return comes before UnknownConfigs.Clear, so both ServerConfig and
            ' UnknownConfigs keep their previous contents.
            Telerik.WinControls.RadMessageBox.Show("Please start your server, wait for it to complete startup, then stop it." & vbNewLine & "This will generate the default files required.  Then come back to this settings page to edit.", "Reading Server Config", MessageBoxButtons.OK, Telerik.WinControls.RadMessageIcon.Exclamation)
            Return False
        End If

        'clear the unknown config dictionary
        UnknownConfigs.Clear()

        ' Only UnknownConfigs is cleared before parsing. ServerConfig is never reset, so a key
        ' that is missing from the file keeps the value from an earlier read, or the field default
        ' if there was none. ConfigName keeps the file's own casing for writing back.
        ' ConfigNameUpper is upper-cased so that matching ignores case: "DayCycleInMinutes" and
        ' "daycycleinminutes" hit the same Case.
        Dim ReadConfig() = IO.File.ReadAllLines(ServerConfigFile), ConfigName, ConfigNameUpper As String, ConfigValue As String

        ' Lines are handled top to bottom, so when a known key appears twice the later value wins.
        For Each ConfigLine In ReadConfig
            ' Only lines beginning exactly with "//" are skipped; this also skips the "///"
            ' section headers WriteINIFile writes. A line with spaces before "//" is parsed like a
            ' setting.
            If Not ConfigLine.StartsWith("//") Then
                ' A line with no "=", like an empty one, holds no setting and is skipped.
                If ConfigLine.Contains("=") Then
                    ' The key is the text before the first "=", trimmed. Example: "
                    ' dayCycleInMinutes = 60 " gives ConfigName "dayCycleInMinutes",
                    ' ConfigNameUpper "DAYCYCLEINMINUTES" and ConfigValue "60", which the matching
                    ' Case turns into 60 with CInt.
                    ConfigName = ConfigLine.Split("=")(0).Trim
                    ConfigNameUpper = ConfigLine.Split("=")(0).ToUpper.Trim
                    ' Everything after the first "=" is the value, so "a=b=c" stores "b=c".
                    ConfigValue = ConfigLine.Substring(ConfigLine.IndexOf("="c) + 1).Trim
                    ' Each Case below has a matching line in WriteINIFile. A key added here needs
                    ' one there too, or it is read but dropped on the next save, since recognised
                    ' keys never reach UnknownConfigs.
                    Select Case ConfigNameUpper

                        'Time & Weather
                        Case "PROGRESSTIME"
                            ' The Boolean cases accept "True"/"False" as WriteINIFile writes them,
                            ' in any casing, and also numeric text: CBool("0") is False and
                            ' CBool("1") is True. Text such as "yes" throws.
                            ServerConfig.TimeAndWeather.ProgressTime = CBool(ConfigValue)
                        Case "DAYCYCLEINMINUTES"
                            ' CInt parses through a double and rounds halves to even: "2.5" gives
                            ' 2 and "3.5" gives 4.
                            ServerConfig.TimeAndWeather.DayCycleInMinutes = CInt(ConfigValue)
                        Case "TIMEPERSISTENCE"
                            ServerConfig.TimeAndWeather.TimePersistence = CBool(ConfigValue)
                        Case "STARTINGHOUR"
                            ' CShort limits these fields to -32768 through 32767; a larger value
                            ' throws OverflowException out of the read.
                            ServerConfig.TimeAndWeather.StartingHour = CShort(ConfigValue)
                        Case "STARTINGMONTH"
                            ServerConfig.TimeAndWeather.StartingMonth = CShort(ConfigValue)
                        Case "STARTINGWEATHER"
                            ServerConfig.TimeAndWeather.StartingWeather = CInt(ConfigValue)
                        Case "RANDOMWEATHER"
                            ServerConfig.TimeAndWeather.RandomWeather = CBool(ConfigValue)
                        Case "MOONPOSITION"
                            ServerConfig.TimeAndWeather.MoonPosition = CShort(ConfigValue)

                        'Loot
                        Case "LOOTSPAWNRATE"
                            ServerConfig.Loot.LootSpawnRate = CInt(ConfigValue)
                        Case "LOOTRESPAWN"
                            ServerConfig.Loot.Respawning = CBool(ConfigValue)
                        Case "LOOTSPAWNFREQUENCY"
                            ServerConfig.Loot.RespawnFrequency = CShort(ConfigValue)
                        Case "LOOTSPAWNCONDITION"
                            ServerConfig.Loot.SpawnCondition = CShort(ConfigValue)
                        Case "STARTINGCOMPONENTSAMOUNT"
                            ServerConfig.Loot.StartingComponentsAmount = CInt(ConfigValue)
                        Case "LOOTTYPEINCONTAINERS"
                            ' Kept exactly as written, quotes included, unlike the message and
                            ' name settings further down that strip every double quote.
                            ServerConfig.Loot.LootTypeInContainers = ConfigValue
                        Case "CONTAINERLOOT"
                            ServerConfig.Loot.ContainerLoot = CInt(ConfigValue)
                        Case "INITIALFUELAMOUNT"
                            ServerConfig.Loot.InitialFuelAmount = CShort(ConfigValue)
                        Case "FUELEFFICIENCY"
                            ServerConfig.Loot.FuelEfficiency = CShort(ConfigValue)
                        Case "FOODSPOILAGE"
                            ServerConfig.Loot.FoodSpoilage = CBool(ConfigValue)
                        Case "LOCKSHARING"
                            ServerConfig.Loot.LockSharing = CBool(ConfigValue)
                        Case "ALLOWITEMOWNERSHIP"
                            ServerConfig.Loot.AllowItemOwnership = CBool(ConfigValue)
                        Case "ITEMDECAYSYSTEM"
                            ServerConfig.Loot.ItemDecaySystem = CBool(ConfigValue)
                        Case "GLOBALITEMDECAYSYSTEM"
                            ServerConfig.Loot.GlobalItemDecaySystem = CBool(ConfigValue)

                        'Vehicles
                        Case "VEHICLESPAWNRATE"
                            ServerConfig.Vehicles.VehicleSpawnRate = CInt(ConfigValue)
                        Case "VEHICLERESPAWN"
                            ServerConfig.Vehicles.Respawning = CBool(ConfigValue)
                        Case "VEHICLESPAWNFREQUENCY"
                            ServerConfig.Vehicles.RespawnFrequency = CShort(ConfigValue)
                        Case "VEHICLESPAWNCONDITION"
                            ServerConfig.Vehicles.SpawnCondition = CShort(ConfigValue)
                        Case "VEHICLEDAMAGERATE"
                            ServerConfig.Vehicles.DamageRate = CShort(ConfigValue)
                        Case "VEHICLELOCKEDCHANCE"
                            ServerConfig.Vehicles.LockedChance = CShort(ConfigValue)
                        Case "VEHICLESTARTINGCOMPONENTSAMOUNT"
                            ServerConfig.Vehicles.StartingComponents = CShort(ConfigValue)
                        Case "VEHICLESTARTINGFUELAMOUNT"
                            ServerConfig.Vehicles.InitialFuelAmount = CShort(ConfigValue)
                        Case "CARALARMFREQUENCY"
                            ServerConfig.Vehicles.CarAlarmFrequency = CShort(ConfigValue)
                        Case "PLAYERCRASHDAMAGE"
                            ServerConfig.Vehicles.PlayerCrashDamage = CBool(ConfigValue)
                        Case "VEHICLEALARMS"
                            ServerConfig.Vehicles.CarAlarms = CBool(ConfigValue)

                        'Zombies
                        Case "ZOMBIEAMOUNT"
                            ServerConfig.Zombies.ZombieAmount = CInt(ConfigValue)
                        Case "ZOMBIESTRUCTURERESPAWNRATE"
                            ServerConfig.Zombies.StructureRespawnRate = CShort(ConfigValue)
                        Case "ZOMBIEMINHEALTH"
                            ServerConfig.Zombies.HealthMin = CShort(ConfigValue)
                        Case "ZOMBIEMAXHEALTH"
                            ServerConfig.Zombies.HealthMax = CShort(ConfigValue)
                        Case "ZOMBIESTRENGTH"
                            ServerConfig.Zombies.Strength = CShort(ConfigValue)
                        Case "ZOMBIEVISION"
                            ServerConfig.Zombies.Vision = CShort(ConfigValue)
                        Case "ZOMBIEHEARING"
                            ServerConfig.Zombies.Hearing = CShort(ConfigValue)
                        Case "ZOMBIEFORTIFICATIONATTACKDAMAGE"
                            ServerConfig.Zombies.FortificationAttackDamage = CShort(ConfigValue)
                        Case "ZOMBIECLIMBING"
                            ServerConfig.Zombies.FenceClimbing = CBool(ConfigValue)
                        Case "ZOMBIEDISTRIBUTION"
                            ServerConfig.Zombies.ZombieDistribution = CShort(ConfigValue)
                        Case "ZOMBIEHEADSHOTSONLY"
                            ServerConfig.Zombies.HeadshotsOnly = CBool(ConfigValue)
                        Case "ZOMBIEDAYRUNNERFREQUENCY"
                            ServerConfig.Zombies.DayRunnerChance = CShort(ConfigValue)
                        Case "ZOMBIENIGHTRUNNERFREQUENCY"
                            ServerConfig.Zombies.NightRunnerChance = CShort(ConfigValue)
                        Case "ZOMBIERUNNERSPEEDDAY"
                            ServerConfig.Zombies.DayRunnerSpeed = CShort(ConfigValue)
                        Case "ZOMBIERUNNERSPEEDNIGHT"
                            ServerConfig.Zombies.NightRunnerSpeed = CShort(ConfigValue)

                        'Hordes
                        Case "HORDESENABLED"
                            ServerConfig.Hordes.Enabled = CBool(ConfigValue)
                        Case "HORDEDIFFICULTY"
                            ServerConfig.Hordes.HordeDifficulty = CInt(ConfigValue)
                        Case "HORDEFREQUENCY"
                            ServerConfig.Hordes.Frequency = CInt(ConfigValue)
                        Case "HORDESYNCNIGHTS"
                            ServerConfig.Hordes.SynchronizeHordeNights = CBool(ConfigValue)
                        Case "HORDESTARTSYNC"
                            ServerConfig.Hordes.SynchronizeHordeStartHour = CBool(ConfigValue)
                        Case "HORDEAVOIDANCEALLOWED"
                            ServerConfig.Hordes.AllowHordeAvoidance = CBool(ConfigValue)
                        Case "HORDENIGHTOVERRIDE"
                            ServerConfig.Hordes.HordeNightOverride = CShort(ConfigValue)

                        'Animals
                        Case "CHICKENAMOUNT"
                            ServerConfig.Animals.ChickenAmount = CShort(ConfigValue)
                        Case "STAGAMOUNT"
                            ' The file's stagAmount key feeds DeerAmount, and WriteINIFile writes
                            ' it back under stagAmount.
                            ServerConfig.Animals.DeerAmount = CShort(ConfigValue)
                        Case "FOXAMOUNT"
                            ServerConfig.Animals.FoxAmount = CShort(ConfigValue)

                        'Player
                        Case "PLAYERINITIALSPAWNLOCATION"
                            ServerConfig.Player.InitialSpawnLocation = CShort(ConfigValue)
                        Case "PLAYERPERMADEATH"
                            ServerConfig.Player.PermaDeath = CShort(ConfigValue)
                        Case "PLAYERRESPAWNLOCATION"
                            ServerConfig.Player.RespawnLocation = CShort(ConfigValue)
                        Case "PLAYERSLEEPINGBAGRESPAWN"
                            ServerConfig.Player.SleepingBagRespawning = CBool(ConfigValue)
                        Case "PLAYERITEMSONDEATH"
                            ServerConfig.Player.ItemsOnDeath = CShort(ConfigValue)
                        Case "PLAYERNUTRITION"
                            ServerConfig.Player.PlayerNutrition = CBool(ConfigValue)
                        Case "PLAYERNUTRITIONDIFFICULTY"
                            ServerConfig.Player.NutritionDifficulty = CShort(ConfigValue)
                        Case "PLAYERSTAMINADRAINRATE"
                            ServerConfig.Player.StaminaDrain = CShort(ConfigValue)
                        Case "PLAYERSTAMINARECOVERYRATE"
                            ServerConfig.Player.StaminaRecovery = CShort(ConfigValue)
                        Case "PLAYERSTAMINAMODE"
                            ServerConfig.Player.StaminaModel = CShort(ConfigValue)
                        Case "PLAYERSTARTINGOVERALLHEALTH"
                            ServerConfig.Player.StartingOverallHealth = CShort(ConfigValue)
                        Case "PLAYERSTARTINGHEALTH"
                            ServerConfig.Player.StartingHealth = CInt(ConfigValue)
                        Case "PLAYERSTARTINGHYDRATION"
                            ServerConfig.Player.StartingHydration = CInt(ConfigValue)
                        Case "PLAYERSTARTINGCALS"
                            ServerConfig.Player.StartingCalories = CInt(ConfigValue)
                        Case "PLAYERSTARTINGSICKNESS"
                            ServerConfig.Player.StartingSickness = CShort(ConfigValue)
                        Case "PLAYERSTARTINGMENTALHEALTH"
                            ServerConfig.Player.StartingMentalState = CShort(ConfigValue)
                        Case "PLAYERLOGOFFNEARZOMBIES"
                            ServerConfig.Player.LogOffNearZombies = CBool(ConfigValue)
                        Case "PLAYERSTARTINGITEMS"
                            ' Replace strips every double quote, inner ones too. Example: "Axe,
                            ' Rope" in quotes is stored as Axe, Rope, and WriteINIFile writes this
                            ' setting back without quotes.
                            ServerConfig.Player.PlayerStartingItems = ConfigValue.Replace("""", "")

                        'Fortifications
                        Case "FORTIFICATIONSTARTINGSTRENGTH"
                            ServerConfig.Fortifications.StartingStrength = CInt(ConfigValue)

                        'Misc
                        Case "ELECTRICITYSHUTOFF"
                            ServerConfig.Misc.ElectricityShutoffAfterTime = CShort(ConfigValue)
                        Case "WATERSHUTOFF"
                            ServerConfig.Misc.WaterShutoffAfterTime = CShort(ConfigValue)
                        Case "HOUSEHOLDALARMS"
                            ServerConfig.Misc.HouseAlarms = CShort(ConfigValue)
                        Case "LOCKEDHOUSEFREQUENCY"
                            ServerConfig.Misc.LockedHouseFrequency = CShort(ConfigValue)
                        Case "FOODGROWRATE"
                            ServerConfig.Misc.FoodGrowRate = CShort(ConfigValue)
                        Case "SLEEPALLOWED"
                            ServerConfig.Misc.SleepAllowed = CBool(ConfigValue)
                        Case "SLEEPNEEDED"
                            ServerConfig.Misc.SleepNeeded = CBool(ConfigValue)
                        Case "ENVIRONMENTDECAY"
                            ServerConfig.Misc.EnvironmentDecay = CShort(ConfigValue)
                        Case "ENVIRONMENTDECAYRATE"
                            ServerConfig.Misc.EnvironmentDecayRate = CShort(ConfigValue)
                        Case "TUTORIALBEHAVIOUR"
                            ServerConfig.Misc.TutorialBehaviour = CShort(ConfigValue)
                        Case "NEWLIFEMESSAGE"
                            ' The quotes stripped here are put back as one outer pair by
                            ' WriteINIFile.
                            ServerConfig.Misc.NewLifeMessage = ConfigValue.Replace("""", "")
                        Case "WEAPONWEAR"
                            ServerConfig.Misc.WeaponWear = CShort(ConfigValue)
                        Case "ALLOWMAPUSAGE"
                            ServerConfig.Misc.AllowMap = CBool(ConfigValue)
                        Case "REQUIREMAPITEM"
                            ServerConfig.Misc.RequireMapItem = CBool(ConfigValue)
                        Case "REQUIRECOMPASSITEM"
                            ServerConfig.Misc.RequireCompassItem = CBool(ConfigValue)

                        'Multiplayer
                        Case "ALLOWMULTIPLAYER"
                            ServerConfig.Multiplayer.AllowMultiplayer = CBool(ConfigValue)
                        Case "WELCOMEMESSAGE"
                            ServerConfig.Multiplayer.WelcomeMessage = ConfigValue.Replace("""", "")
                        Case "RECURRINGWELCOMEMESSAGE"
                            ServerConfig.Multiplayer.RecurringWelcomeMessage = ConfigValue.Replace("""", "")
                        Case "SHOWLOGINMESSAGES"
                            ServerConfig.Multiplayer.ShowLoginMessages = CBool(ConfigValue)
                        Case "SHOWDEATHMESSAGES"
                            ServerConfig.Multiplayer.ShowDeathMessages = CBool(ConfigValue)
                        Case "PVPDISABLED"
                            ServerConfig.Multiplayer.PvpDisabled = CBool(ConfigValue)
                        Case "SAFETYSYSTEMENABLED"
                            ServerConfig.Multiplayer.SafetySystem = CBool(ConfigValue)
                        Case "SELFDEFENCEENABLED"
                            ServerConfig.Multiplayer.SelfDefenseSystem = CBool(ConfigValue)
                        Case "MENTALHEALTHPENALTIES"
                            ServerConfig.Multiplayer.MentalHealthPenalties = CShort(ConfigValue)
                        Case "PVPDAMAGEREDUCTION"
                            ServerConfig.Multiplayer.PVPDamageReduction = CShort(ConfigValue)
                        Case "CHATDISTANCE"
                            ServerConfig.Multiplayer.Chat = CShort(ConfigValue)
                        Case "NAMETAGDISTANCE"
                            ' NameTagDistance goes into an Integer while ChatDistance above goes
                            ' into a Short, so the two accept different ranges.
                            ServerConfig.Multiplayer.NameTagDistance = CInt(ConfigValue)
                        Case "MAXCONNECTIONS"
                            ServerConfig.Multiplayer.MaxConnections = CShort(ConfigValue)

                        'Connection
                        Case "SERVERNAME"
                            ' Server name and password lose all double quotes here and get one
                            ' outer pair back when written.
                            ServerConfig.Connection.ServerName = ConfigValue.Replace("""", "")
                        Case "SERVERPASSWORD"
                            ServerConfig.Connection.ServerPassword = ConfigValue.Replace("""", "")
                        Case "USESTEAMRELAYS"
                            ServerConfig.Connection.UseSteamRelays = CBool(ConfigValue)
                        Case "USEUPNP"
                            ServerConfig.Connection.UseUpnp = CBool(ConfigValue)
                        Case "SERVERIP"
                            ' ServerIP loses any quotes and is written back bare; QueryServer
                            ' passes it as the host for both requests.
                            ServerConfig.Connection.ServerIP = ConfigValue.Replace("""", "")
                        Case "SERVERPORT"
                            ' Both ports stay strings, so any text is accepted here. QueryServer
                            ' converts QueryPort with CUShort on each query, so a bad value
                            ' surfaces only there.
                            ServerConfig.Connection.ServerPort = ConfigValue
                        Case "SHOWINPUBLICLOBBY"
                            ServerConfig.Connection.ShowInPublicLobby = CBool(ConfigValue)
                        Case "QUERYPORT"
                            ServerConfig.Connection.QueryPort = ConfigValue
                        Case "WORLDNAME"
                            ServerConfig.Connection.WorldName = ConfigValue
                        Case "SERVEROWNER"
                            ServerConfig.Connection.ServerOwner = ConfigValue.Replace("""", "")

                        Case Else 'unrecognised config, catch everything else so that we dont remove unknown configs on our next file write
                            ' Dictionary.Add throws when a key with identical casing is already
                            ' stored, and nothing in this method catches it, so a repeated
                            ' unrecognised key ends the read with an exception.
                            UnknownConfigs.Add(ConfigName, ConfigValue)

                    End Select
                End If
            End If
        Next

        ' True means the file was found and every line parsed. It does not check that any known
        ' key was present.
        Return True
    End Function

    ''' <summary>
    ''' Rebuilds ServerConfig.txt from ServerConfig: plain "//" comment lines from the current file
    ''' come first, then fixed sections in a set order, then the unrecognised keys, and the result
    ''' replaces the whole file. It relies on ServerConfigFile from an earlier ReadINIFile. Any
    ''' exception is logged, shown in a message box and returned as False. A failure before
    ''' WriteAllLines leaves the file as it was.
    ''' </summary>
    Friend Function WriteINIFile() As Boolean
        Dim ExistingConfig() As String

        Try
            ' The current file is read only to keep its comment lines. Its settings are not
            ' reparsed, so changes made to the file after the last ReadINIFile are overwritten.
            ExistingConfig = IO.File.ReadAllLines(ServerConfigFile)

            Dim NewConfig As New List(Of String)

            'make sure we retain original lines started with "//" ...
            For Each line In ExistingConfig
                ' "///" lines are the section headers this method writes on every save, so
                ' dropping them stops the headers from piling up. Kept comments all move to the
                ' top in their original order, wherever they stood.
                If line.StartsWith("//") And Not line.StartsWith("///") Then NewConfig.Add(line)
            Next

            'add new lines
            NewConfig.Add("")
            NewConfig.Add("/// *** Time & Weather ***")
            ' Booleans concatenate as "True"/"False" and numbers as plain digits, which the
            ' conversions in ReadINIFile parse back. The key casing here need not match the Case
            ' labels, since the reader upper-cases keys.
            NewConfig.Add("progressTime=" & ServerConfig.TimeAndWeather.ProgressTime)
            NewConfig.Add("dayCycleInMinutes=" & ServerConfig.TimeAndWeather.DayCycleInMinutes)
            NewConfig.Add("timePersistence=" & ServerConfig.TimeAndWeather.TimePersistence)
            NewConfig.Add("startingHour=" & ServerConfig.TimeAndWeather.StartingHour)
            NewConfig.Add("startingMonth=" & ServerConfig.TimeAndWeather.StartingMonth)
            NewConfig.Add("startingWeather=" & ServerConfig.TimeAndWeather.StartingWeather)
            NewConfig.Add("randomWeather=" & ServerConfig.TimeAndWeather.RandomWeather)
            NewConfig.Add("moonPosition=" & ServerConfig.TimeAndWeather.MoonPosition)

            NewConfig.Add("")
            NewConfig.Add("/// *** Loot ***")
            NewConfig.Add("lootSpawnRate=" & ServerConfig.Loot.LootSpawnRate)
            NewConfig.Add("lootRespawn=" & ServerConfig.Loot.Respawning)
            NewConfig.Add("lootSpawnFrequency=" & ServerConfig.Loot.RespawnFrequency)
            NewConfig.Add("lootSpawnCondition=" & ServerConfig.Loot.SpawnCondition)
            NewConfig.Add("startingComponentsAmount=" & ServerConfig.Loot.StartingComponentsAmount)
            NewConfig.Add("lootTypeInContainers=" & ServerConfig.Loot.LootTypeInContainers)
            NewConfig.Add("containerLoot=" & ServerConfig.Loot.ContainerLoot)
            NewConfig.Add("initialFuelAmount=" & ServerConfig.Loot.InitialFuelAmount)
            NewConfig.Add("fuelEfficiency=" & ServerConfig.Loot.FuelEfficiency)
            NewConfig.Add("foodSpoilage=" & ServerConfig.Loot.FoodSpoilage)
            NewConfig.Add("lockSharing=" & ServerConfig.Loot.LockSharing)
            NewConfig.Add("allowItemOwnership=" & ServerConfig.Loot.AllowItemOwnership)
            NewConfig.Add("itemDecaySystem=" & ServerConfig.Loot.ItemDecaySystem)
            NewConfig.Add("globalItemDecaySystem=" & ServerConfig.Loot.GlobalItemDecaySystem)

            NewConfig.Add("")
            NewConfig.Add("/// *** Vehicles ***")
            NewConfig.Add("vehicleSpawnRate=" & ServerConfig.Vehicles.VehicleSpawnRate)
            NewConfig.Add("vehicleRespawn=" & ServerConfig.Vehicles.Respawning)
            NewConfig.Add("vehicleSpawnFrequency=" & ServerConfig.Vehicles.RespawnFrequency)
            NewConfig.Add("vehicleSpawnCondition=" & ServerConfig.Vehicles.SpawnCondition)
            NewConfig.Add("vehicleDamageRate=" & ServerConfig.Vehicles.DamageRate)
            NewConfig.Add("vehicleLockedChance=" & ServerConfig.Vehicles.LockedChance)
            NewConfig.Add("vehicleStartingComponentsAmount=" & ServerConfig.Vehicles.StartingComponents)
            NewConfig.Add("vehicleStartingFuelAmount=" & ServerConfig.Vehicles.InitialFuelAmount)
            NewConfig.Add("carAlarmFrequency=" & ServerConfig.Vehicles.CarAlarmFrequency)
            NewConfig.Add("playerCrashDamage=" & ServerConfig.Vehicles.PlayerCrashDamage)
            NewConfig.Add("vehicleAlarms=" & ServerConfig.Vehicles.CarAlarms)

            NewConfig.Add("")
            NewConfig.Add("/// *** Zombies ***")
            NewConfig.Add("zombieAmount=" & ServerConfig.Zombies.ZombieAmount)
            NewConfig.Add("zombieStructureRespawnRate=" & ServerConfig.Zombies.StructureRespawnRate)
            NewConfig.Add("zombieMinHealth=" & ServerConfig.Zombies.HealthMin)
            NewConfig.Add("zombieMaxHealth=" & ServerConfig.Zombies.HealthMax)
            NewConfig.Add("zombieStrength=" & ServerConfig.Zombies.Strength)
            NewConfig.Add("zombieVision=" & ServerConfig.Zombies.Vision)
            NewConfig.Add("zombieHearing=" & ServerConfig.Zombies.Hearing)
            ' Written with a lower-case "f" unlike its neighbours, yet ReadINIFile still matches
            ' it because it compares upper-cased names.
            NewConfig.Add("zombiefortificationAttackDamage=" & ServerConfig.Zombies.FortificationAttackDamage)
            NewConfig.Add("zombieClimbing=" & ServerConfig.Zombies.FenceClimbing)
            NewConfig.Add("zombieDistribution=" & ServerConfig.Zombies.ZombieDistribution)
            NewConfig.Add("zombieHeadshotsOnly=" & ServerConfig.Zombies.HeadshotsOnly)
            NewConfig.Add("zombieDayRunnerFrequency=" & ServerConfig.Zombies.DayRunnerChance)
            NewConfig.Add("zombieNightRunnerFrequency=" & ServerConfig.Zombies.NightRunnerChance)
            NewConfig.Add("zombieRunnerSpeedDay=" & ServerConfig.Zombies.DayRunnerSpeed)
            NewConfig.Add("zombieRunnerSpeedNight=" & ServerConfig.Zombies.NightRunnerSpeed)


            NewConfig.Add("")
            NewConfig.Add("/// *** Hordes ***")
            NewConfig.Add("hordesEnabled=" & ServerConfig.Hordes.Enabled)
            NewConfig.Add("hordeDifficulty=" & ServerConfig.Hordes.HordeDifficulty)
            NewConfig.Add("hordeFrequency=" & ServerConfig.Hordes.Frequency)
            NewConfig.Add("hordeSyncNights=" & ServerConfig.Hordes.SynchronizeHordeNights)
            NewConfig.Add("hordeStartSync=" & ServerConfig.Hordes.SynchronizeHordeStartHour)
            NewConfig.Add("hordeAvoidanceAllowed=" & ServerConfig.Hordes.AllowHordeAvoidance)
            NewConfig.Add("hordeNightOverride=" & ServerConfig.Hordes.HordeNightOverride)

            NewConfig.Add("")
            NewConfig.Add("/// *** Animals ***")
            NewConfig.Add("chickenAmount=" & ServerConfig.Animals.ChickenAmount)
            NewConfig.Add("stagAmount=" & ServerConfig.Animals.DeerAmount)
            NewConfig.Add("foxAmount=" & ServerConfig.Animals.FoxAmount)

            NewConfig.Add("")
            NewConfig.Add("/// *** Player ***")
            NewConfig.Add("playerInitialSpawnLocation=" & ServerConfig.Player.InitialSpawnLocation)
            NewConfig.Add("playerPermadeath=" & ServerConfig.Player.PermaDeath)
            NewConfig.Add("playerRespawnLocation=" & ServerConfig.Player.RespawnLocation)
            NewConfig.Add("playerSleepingBagRespawn=" & ServerConfig.Player.SleepingBagRespawning)
            NewConfig.Add("playerItemsOnDeath=" & ServerConfig.Player.ItemsOnDeath)
            NewConfig.Add("playerNutrition=" & ServerConfig.Player.PlayerNutrition)
            NewConfig.Add("playerNutritionDifficulty=" & ServerConfig.Player.NutritionDifficulty)
            NewConfig.Add("playerStaminaDrainRate=" & ServerConfig.Player.StaminaDrain)
            NewConfig.Add("playerStaminaRecoveryRate=" & ServerConfig.Player.StaminaRecovery)
            NewConfig.Add("playerStaminaMode=" & ServerConfig.Player.StaminaModel)
            NewConfig.Add("playerStartingOverallHealth=" & ServerConfig.Player.StartingOverallHealth)
            NewConfig.Add("playerStartingHealth=" & ServerConfig.Player.StartingHealth)
            NewConfig.Add("playerStartingHydration=" & ServerConfig.Player.StartingHydration)
            NewConfig.Add("playerStartingCals=" & ServerConfig.Player.StartingCalories)
            NewConfig.Add("playerStartingSickness=" & ServerConfig.Player.StartingSickness)
            NewConfig.Add("playerStartingMentalHealth=" & ServerConfig.Player.StartingMentalState)
            NewConfig.Add("playerLogOffNearZombies=" & ServerConfig.Player.LogOffNearZombies)
            NewConfig.Add("playerStartingItems=" & ServerConfig.Player.PlayerStartingItems)

            NewConfig.Add("")
            NewConfig.Add("/// *** Fortifications ***")
            NewConfig.Add("fortificationStartingStrength=" & ServerConfig.Fortifications.StartingStrength)

            NewConfig.Add("")
            NewConfig.Add("/// *** Misc ***")
            NewConfig.Add("electricityShutOff=" & ServerConfig.Misc.ElectricityShutoffAfterTime)
            NewConfig.Add("waterShutOff=" & ServerConfig.Misc.WaterShutoffAfterTime)
            NewConfig.Add("householdAlarms=" & ServerConfig.Misc.HouseAlarms)
            NewConfig.Add("lockedHouseFrequency=" & ServerConfig.Misc.LockedHouseFrequency)
            NewConfig.Add("foodGrowRate=" & ServerConfig.Misc.FoodGrowRate)
            NewConfig.Add("sleepAllowed=" & ServerConfig.Misc.SleepAllowed)
            NewConfig.Add("sleepNeeded=" & ServerConfig.Misc.SleepNeeded)
            NewConfig.Add("environmentDecay=" & ServerConfig.Misc.EnvironmentDecay)
            NewConfig.Add("environmentDecayRate=" & ServerConfig.Misc.EnvironmentDecayRate)
            NewConfig.Add("tutorialBehaviour=" & ServerConfig.Misc.TutorialBehaviour)
            ' Text settings are wrapped in one pair of quotes, so NewLifeMessage Good luck is
            ' written as newLifeMessage="Good luck". ReadINIFile strips every quote, so quotes
            ' inside the message do not survive a save and reload.
            NewConfig.Add("newLifeMessage=""" & ServerConfig.Misc.NewLifeMessage & """")
            NewConfig.Add("weaponWear=" & ServerConfig.Misc.WeaponWear)
            NewConfig.Add("allowMapUsage=" & ServerConfig.Misc.AllowMap)
            NewConfig.Add("requireMapItem=" & ServerConfig.Misc.RequireMapItem)
            NewConfig.Add("requireCompassItem=" & ServerConfig.Misc.RequireCompassItem)

            NewConfig.Add("")
            NewConfig.Add("/// *** Multiplayer ***")
            NewConfig.Add("allowMultiplayer=" & ServerConfig.Multiplayer.AllowMultiplayer)
            NewConfig.Add("welcomeMessage=""" & ServerConfig.Multiplayer.WelcomeMessage & """")
            NewConfig.Add("recurringWelcomeMessage=""" & ServerConfig.Multiplayer.RecurringWelcomeMessage & """")
            NewConfig.Add("showLoginMessages=" & ServerConfig.Multiplayer.ShowLoginMessages)
            NewConfig.Add("showDeathMessages=" & ServerConfig.Multiplayer.ShowDeathMessages)
            NewConfig.Add("pvpDisabled=" & ServerConfig.Multiplayer.PvpDisabled)
            NewConfig.Add("safetySystemEnabled=" & ServerConfig.Multiplayer.SafetySystem)
            NewConfig.Add("selfDefenceEnabled=" & ServerConfig.Multiplayer.SelfDefenseSystem)
            NewConfig.Add("mentalHealthPenalties=" & ServerConfig.Multiplayer.MentalHealthPenalties)
            NewConfig.Add("pvpDamageReduction=" & ServerConfig.Multiplayer.PVPDamageReduction)
            NewConfig.Add("chatDistance=" & ServerConfig.Multiplayer.Chat)
            NewConfig.Add("nameTagDistance=" & ServerConfig.Multiplayer.NameTagDistance)
            NewConfig.Add("maxConnections=" & ServerConfig.Multiplayer.MaxConnections)

            NewConfig.Add("")
            NewConfig.Add("/// *** Connection ***")
            NewConfig.Add("serverName=""" & ServerConfig.Connection.ServerName & """")
            NewConfig.Add("serverPassword=""" & ServerConfig.Connection.ServerPassword & """")
            NewConfig.Add("useSteamRelays=" & ServerConfig.Connection.UseSteamRelays)
            NewConfig.Add("useUpnp=" & ServerConfig.Connection.UseUpnp)
            ' ServerIP, both ports and worldName are written without quotes, as they are read.
            NewConfig.Add("serverIP=" & ServerConfig.Connection.ServerIP)
            NewConfig.Add("serverPort=" & ServerConfig.Connection.ServerPort)
            NewConfig.Add("showInPublicLobby=" & ServerConfig.Connection.ShowInPublicLobby)
            NewConfig.Add("queryPort=" & ServerConfig.Connection.QueryPort)
            NewConfig.Add("worldName=" & ServerConfig.Connection.WorldName)
            NewConfig.Add("serverOwner=""" & ServerConfig.Connection.ServerOwner & """")

            'any unknown configs ...
            NewConfig.Add("")
            ' Unrecognised keys come last under a "///" header that the next read skips and the
            ' next write drops and regenerates, so only the pairs themselves carry over between
            ' saves.
            NewConfig.Add("/// *** Unmanaged by STNA ***")
            For Each kvp In UnknownConfigs
                NewConfig.Add(kvp.Key & "=" & kvp.Value)
            Next

            ' WriteAllLines replaces the whole file in one call, one list entry per line.
            IO.File.WriteAllLines(ServerConfigFile, NewConfig)
        Catch ex As Exception
            LogException(ex)

            Telerik.WinControls.RadMessageBox.Show("There was an error reading the Server Config File.", "Reading Server Config", MessageBoxButtons.OK, Telerik.WinControls.RadMessageIcon.Error)
            Return False
        End Try


        Return True
    End Function

    ''' <summary>
    ''' Refreshes GSI by passing ServerIP and QueryPort to QM.GetPlayers and QM.GetServerInfo.
    ''' GSI.Players is emptied on every call, even when the request fails, and refilled only when a
    ''' collection came back. GSI.ServerInfo is requested only in that case and otherwise keeps its
    ''' old value. Exceptions from either request are logged and not rethrown.
    ''' </summary>
    Friend Sub QueryServer()
        Dim Players As QueryMaster.QueryMasterCollection(Of QueryMaster.GameServer.PlayerInfo) = Nothing
        Try
            ' CUShort maps the QueryPort string onto 0 through 65535: "27015" gives 27015, while
            ' text or a larger number throws, is caught below and leaves Players as Nothing.
            Players = QM.GetPlayers(ServerConfig.Connection.ServerIP, CUShort(ServerConfig.Connection.QueryPort))
            ' A result turns the timer on only when Config.QueryServerOnStartup is set. When the
            ' call throws, neither branch runs and the timer keeps its current state.
            If IsNothing(Players) Then 'disable the query on server startup timer if it is running!
                frmMain.tmrQueryServer.Enabled = False
            Else
                If Config.QueryServerOnStartup = True Then
                    If Not frmMain.tmrQueryServer.Enabled = True Then frmMain.tmrQueryServer.Enabled = True
                End If
            End If
        Catch ex As Exception
            LogException(ex)
        End Try

        'reset player info
        GSI.Players.Clear()

        'check if we should exit as there are no players!
        If IsNothing(Players) Then Exit Sub

        Dim Player As Player_

        'process whats returned and add to memory ...
        For Each itm In Players
            ' A new Player_ for each entry, with only Name and Info filled from the query result.
            Player = New Player_
            Player.Name = itm.Name
            Player.Info = itm
            GSI.Players.Add(Player)
        Next

        'query for server info
        Try
            ' Runs only after players came back, so when the player request yields Nothing,
            ' ServerInfo keeps its previous value.
            GSI.ServerInfo = QM.GetServerInfo(ServerConfig.Connection.ServerIP, CUShort(ServerConfig.Connection.QueryPort))
        Catch ex As Exception
            LogException(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Holds query state for the rest of the program. Players starts as an empty list rather than
    ''' Nothing, so QueryServer can call Clear and Add without a check.
    ''' </summary>
    Friend Class GameServerInfo_
        Public Host As String
        Public Port As Short
        Public InstallFolder As String
        Public SteamCMDFolder As String

        Public ServerInfo As QueryMaster.GameServer.ServerInfo
        Public Players As New List(Of Player_)
    End Class

    ''' <summary>
    ''' One entry per player in a query result. QueryServer sets Name and keeps the whole query
    ''' entry in Info.
    ''' </summary>
    Friend Class Player_
        Public Name As String
        Public SteamId As String
        Public Info As QueryMaster.GameServer.PlayerInfo
        Public Inventory As String
    End Class

    ''' <summary>
    ''' Groups the settings into the same sections WriteINIFile writes. Each section object is
    ''' created here, so a fresh ServerConfig_ has every field at its default and no section is
    ''' Nothing.
    ''' </summary>
    Friend Class ServerConfig_
        Public TimeAndWeather As New TimeAndWeather_
        Public Loot As New Loot_
        Public Vehicles As New Vehicles_
        Public Zombies As New Zombies_
        Public Hordes As New Hordes_
        Public Animals As New Animals_
        Public Player As New Players_
        Public Fortifications As New Fortifications_
        Public Misc As New Misc_
        Public Multiplayer As New Multiplayer_
        Public Connection As New Connection_
    End Class
    ''' <summary>
    ''' Field initializers in this and the following section classes are the values kept for any key
    ''' that no read has supplied, and WriteINIFile writes them out on the first save.
    ''' </summary>
    Friend Class TimeAndWeather_
        Public ProgressTime As Boolean = True
        Public DayCycleInMinutes As Integer = 45
        Public TimePersistence As Boolean = True
        Public StartingHour As Short = 9
        Public StartingMonth As Short = 2
        Public StartingWeather As Integer = 0
        Public RandomWeather As Boolean = True
        Public MoonPosition As Short = 0
    End Class
    Friend Class Loot_
        Public LootSpawnRate As Integer = 3
        Public Respawning As Boolean = True
        Public RespawnFrequency As Short = 15
        Public SpawnCondition As Short = 1
        Public StartingComponentsAmount As Integer = 0
        Public LootTypeInContainers As String = "Everything"
        Public ContainerLoot As Integer = 3
        Public InitialFuelAmount As Short = 1
        Public FuelEfficiency As Short = 1
        Public FoodSpoilage As Boolean = False
        Public LockSharing As Boolean = False
        Public AllowItemOwnership As Boolean = False
        Public ItemDecaySystem As Boolean = True
        Public GlobalItemDecaySystem As Boolean = True
    End Class
    Friend Class Vehicles_
        Public VehicleSpawnRate As Integer = 3
        Public Respawning As Boolean = True
        ''' <summary>
        ''' 720 fits in a Short; values read into Short fields are held to -32768 through 32767 by
        ''' CShort.
        ''' </summary>
        Public RespawnFrequency As Short = 720
        Public SpawnCondition As Short = 1
        Public DamageRate As Short = 1
        Public LockedChance As Short = 2
        Public StartingComponents As Short = 1
        Public InitialFuelAmount As Short = 1
        Public CarAlarmFrequency As Short = 1
        Public PlayerCrashDamage As Boolean = True
        Public CarAlarms As Boolean = True
    End Class
    Friend Class Zombies_
        Public ZombieAmount As Integer = 2
        Public DayAmount As Short = 2
        Public NightAmount As Short = 2
        Public StructureRespawnRate As Short = 4
        Public HealthMin As Short = 90
        Public HealthMax As Short = 110
        Public Strength As Short = 1
        Public Vision As Short = 1
        Public Hearing As Short = 1
        Public FortificationAttackDamage As Short = 1
        Public FenceClimbing As Boolean = True
        Public ZombieDistribution As Short = 0
        Public HeadshotsOnly As Boolean = False
        Public DayRunnerChance As Short = 2
        Public NightRunnerChance As Short = 2
        Public DayRunnerSpeed As Short = 1
        Public NightRunnerSpeed As Short = 1
    End Class
    Friend Class Hordes_
        Public Enabled As Boolean = True
        Public HordeDifficulty As Integer = 2
        Public Frequency As Integer = 1
        Public SynchronizeHordeNights As Boolean = False
        Public SynchronizeHordeStartHour As Boolean = False
        Public AllowHordeAvoidance As Boolean = True
        Public HordeNightOverride As Short = 0
    End Class
    Friend Class Animals_
        Public ChickenAmount As Short = 2
        Public DeerAmount As Short = 2
        Public FoxAmount As Short = 2
    End Class
    Friend Class Players_
        Public InitialSpawnLocation As Short = 0
        Public PermaDeath As Short = 0
        Public RespawnLocation As Short = 1
        Public SleepingBagRespawning As Boolean = True
        Public ItemsOnDeath As Short = 1
        Public PlayerNutrition As Boolean = True
        Public NutritionDifficulty As Short = 1
        Public StaminaDrain As Short = 2
        Public StaminaRecovery As Short = 1
        Public StaminaModel As Short = 0
        Public StartingOverallHealth As Short = 0
        Public StartingHealth As Integer = 80
        Public StartingHydration As Integer = 40
        Public StartingCalories As Integer = 300
        Public StartingSickness As Short = 0
        Public StartingMentalState As Short = 0
        Public LogOffNearZombies As Boolean = False
        Public PlayerStartingItems As String = ""
    End Class
    Friend Class Fortifications_
        Public StartingStrength As Integer = 1
    End Class
    Friend Class Misc_
        Public ElectricityShutoffAfterTime As Short = 1
        Public WaterShutoffAfterTime As Short = 1
        Public HouseAlarms As Short = 1
        Public LockedHouseFrequency As Short = 1
        Public FoodGrowRate As Short = 2
        Public SleepAllowed As Boolean = True
        Public SleepNeeded As Boolean = False
        Public EnvironmentDecay As Short = 1
        Public EnvironmentDecayRate As Short = 1
        Public TutorialBehaviour As Short = 0
        Public NewLifeMessage As String = ""
        Public WeaponWear As Short = 2
        Public AllowMap As Boolean = True
        Public RequireMapItem As Boolean = False
        Public RequireCompassItem As Boolean = False
    End Class
    Friend Class Multiplayer_
        Public AllowMultiplayer As Boolean = True
        Public WelcomeMessage As String = ""
        Public RecurringWelcomeMessage As String = ""
        Public ShowLoginMessages As Boolean = True
        Public ShowDeathMessages As Boolean = True
        Public PvpDisabled As Boolean
        Public SafetySystem As Boolean = True
        Public SelfDefenseSystem As Boolean = True
        Public MentalHealthPenalties As Short = 2
        Public PVPDamageReduction As Short = 2
        Public Chat As Short = 1
        Public NameTagDistance As Integer = 2
        Public MaxConnections As Short = 100
    End Class
    ''' <summary>
    ''' Ports are kept as strings so they round-trip as text; QueryServer converts QueryPort to a
    ''' number only when querying.
    ''' </summary>
    Friend Class Connection_
        Public ServerName As String = "Your Server Name - Powered by STNA"
        Public ServerPassword As String = ""
        Public UseSteamRelays As Boolean = True
        Public UseUpnp As Boolean = True
        Public ServerIP As String = "127.0.0.1"
        Public ServerPort As String = "7950"
        Public ShowInPublicLobby As Boolean = True
        Public QueryPort As String = "27015"
        Public WorldName As String = "New World"
        Public ServerOwner As String = ""
    End Class
End Module
