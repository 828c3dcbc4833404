' Keeps the application settings in the module-level Config object and saves them as indented JSON
' in stna.dat. Read loads the file, writing defaults first when it is missing, and Write saves the
' current object and then calls Read so the live object is rebuilt from disk. Four string fields
' are JSON-encoded a second time before saving and decoded after loading, so Write, its catch
' block and Read must all handle the same set of fields.
Imports Newtonsoft.Json

Module modConfig

    Public Config As New Config_
    ''' <summary>
    ''' A relative name, so the file is resolved against the process's current directory.
    ''' </summary>
    Dim ConfigFile As String = "stna.dat"


    Class Config_

        Public Property Version As String
        Public Property InstallFolder As String
        Public Property SteamCMDFolder As String
        Public Property Backup As Backup_
        Public Property QueryServerOnStartup As Boolean
        Public Property ServerBuild As String

    End Class

    Class Backup_

        Public Property Enabled As Boolean
        Public Property Compression As Boolean
        Public Property CompressionType As Integer

        Public Property OutputPath As String
        Public Property Interval As Integer
        Public Property DeleteOld As Boolean
        Public Property KeepAmount As Integer

        Public Property LastBackup As String

    End Class


#Region "Startup"

    Sub Write()
        Try

            With Config

                .Version = Application.ProductVersion

                ' Each value becomes a JSON string literal, so abc is held as "abc" with its
                ' quotes and appears in the file as \"abc\"; Nothing becomes null.
                .InstallFolder = JsonConvert.SerializeObject(.InstallFolder, Formatting.Indented)
                .SteamCMDFolder = JsonConvert.SerializeObject(.SteamCMDFolder, Formatting.Indented)
                .Backup.OutputPath = JsonConvert.SerializeObject(.Backup.OutputPath, Formatting.Indented)
                .ServerBuild = JsonConvert.SerializeObject(.ServerBuild, Formatting.Indented)

                IO.File.WriteAllText(ConfigFile, JsonConvert.SerializeObject(Config, Formatting.Indented))

            End With

            ' Update the live config (paths)
            Read()

        Catch ex As Exception
            Call LogException(ex)
            ' The file was not written, so Read did not run: the live string fields are decoded
            ' here instead, keeping the values in memory.
            Config.InstallFolder = JsonConvert.DeserializeObject(Config.InstallFolder)
            Config.SteamCMDFolder = JsonConvert.DeserializeObject(Config.SteamCMDFolder)
            Config.Backup.OutputPath = JsonConvert.DeserializeObject(Config.Backup.OutputPath)
            Config.ServerBuild = JsonConvert.DeserializeObject(Config.ServerBuild)
        End Try
    End Sub


    ''' <summary>
    ''' Replaces Config with a new object rather than updating it, so references to the previous
    ''' object go stale. With no file, the defaults are written, which calls Read once the file
    ''' exists, and the file is then read again here.
    ''' </summary>
    Function Read() As Boolean
        Try

            If Not IO.File.Exists(ConfigFile) Then
                CreateDefaultConfig()
            End If

            Dim json As String = IO.File.ReadAllText(ConfigFile)
            Config = JsonConvert.DeserializeObject(Of Config_)(json)

            ' Decoding the literal "abc" gives back the plain string abc, and null gives Nothing.
            Config.InstallFolder = JsonConvert.DeserializeObject(Config.InstallFolder)
            Config.SteamCMDFolder = JsonConvert.DeserializeObject(Config.SteamCMDFolder)
            Config.Backup.OutputPath = JsonConvert.DeserializeObject(Config.Backup.OutputPath)
            Config.ServerBuild = JsonConvert.DeserializeObject(Config.ServerBuild)


        Catch ex As Exception
            Call LogException(ex)
            Return False
        End Try

        Return True

    End Function

    Private Sub CreateDefaultConfig()

        Config.Version = Application.ProductVersion

        Config.InstallFolder = ""
        Config.SteamCMDFolder = ""
        Config.QueryServerOnStartup = False
        Config.ServerBuild = "STABLE"

        ' A newly constructed Config_ has no Backup object, so one is created before its fields
        ' are set.
        If Config.Backup Is Nothing Then Config.Backup = New Backup_

        Config.Backup.Enabled = False
        Config.Backup.Compression = True
        Config.Backup.CompressionType = 1
        Config.Backup.OutputPath = ""
        Config.Backup.Interval = 360
        Config.Backup.DeleteOld = True
        Config.Backup.KeepAmount = 8

        Config.Backup.LastBackup = ""

        ' Write the values to the storage file
        Write()

    End Sub

    Private Sub UpdateConfigFile()

    End Sub


#End Region

End Module
