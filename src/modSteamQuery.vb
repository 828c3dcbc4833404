' Forwards a player-list query for one host and port to QM and returns its collection unchanged.
Imports QueryMaster
Imports QueryMaster.GameServer


Module modSteamQuery

    Friend Function GetPlayers(Host As String, Port As UShort) As QueryMasterCollection(Of PlayerInfo)
        Return QM.GetPlayers(Host, Port)
    End Function


End Module
