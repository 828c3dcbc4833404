' Loads and saves the permission ranks and command groups kept as JSON in
' Config\UserPermissions.json under the configured install folder, replacing the whole Perms
' object on each load.
Imports Newtonsoft.Json

Module modPermissions

    Dim PermissionsConfigFile As String

    Public Perms As New Permissions_

    Class Permissions_
        Public Property SystemRanks As List(Of SystemRank_)
        Public Property UserRanks As List(Of UserRank_)
        Public Property CommandGroups As List(Of CommandGroup_)
    End Class

    Class SystemRank_
        Public Property Index_DontChange As Integer
        Public Property Name_DontChange As String

        Public Property ChatPrefix As String
        Public Property PrefixColour As String
    End Class

    Class UserRank_
        Public Property Index As Integer
        Public Property Rank As String
        Public Property ChatPrefix As String
        Public Property PrefixColour As String
        Public Property Permissions As List(Of String)
    End Class


    Class CommandGroup_
        Public Property GroupName As String
        Public Property Permissions As List(Of String)
    End Class


    Function Read() As Boolean

        Try

            ' Permissions_
            PermissionsConfigFile = Config.InstallFolder & "\Config\UserPermissions.json"
            Dim json As String = IO.File.ReadAllText(PermissionsConfigFile)
            Perms = JsonConvert.DeserializeObject(Of Permissions_)(json)


        Catch ex As Exception
            Call LogException(ex)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Write has no Try: it reuses the path set by the last Read, throws if Read has never run, and
    ''' passes any IO or serialization exception to the caller, returning True otherwise.
    ''' </summary>
    Function Write() As Boolean

        ' Permissions_
        IO.File.WriteAllText(PermissionsConfigFile, JsonConvert.SerializeObject(Perms, Formatting.Indented))

        Return True
    End Function


End Module
