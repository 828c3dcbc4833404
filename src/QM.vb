' Queries a Source-engine game server through the QueryMaster library for either its player list
' or its info block. Each function opens its own server instance, disposes it after the query and
' logs any exception, so a failed query returns Nothing to the caller instead of raising an error.
Imports QueryMaster
Imports QueryMaster.GameServer

Module QM
    Public AppID As String = "541300"
    Dim Retries As Integer = 1


    Function GetPlayers(Host As String, Port As UShort) As QueryMasterCollection(Of GameServer.PlayerInfo)
        Dim Players As QueryMasterCollection(Of GameServer.PlayerInfo) = Nothing
        ' A UShort compared with Nothing is compared with 0, so an empty host or port 0 returns
        ' Nothing without any network call.
        If Host = "" Or Port = Nothing Then Return Players
        Dim server As GameServer.Server = Nothing
        Try
            server = ServerQuery.GetServerInstance(EngineType.Source, Host, Port, False, 3000, 3000, 3, False)
            If server IsNot Nothing Then
                Players = server.GetPlayers(Nothing)
            End If
        Catch ex As Exception
            Call LogException(ex)
        End Try


        If server IsNot Nothing Then server.Dispose()

        Return Players
    End Function


    Function GetServerInfo(Host As String, Port As UShort) As GameServer.ServerInfo
        Dim Info As GameServer.ServerInfo = Nothing
        Dim srv As GameServer.Server = Nothing
        Try
            srv = ServerQuery.GetServerInstance(EngineType.Source, Host, Port, False, 3000, 3000, 3, False)
            ' Unlike GetPlayers there is no empty-host guard; any failure here, including a
            ' missing instance, is logged and Nothing is returned.
            Info = srv.GetInfo(Nothing)

        Catch ex As Exception
            Call LogException(ex)
        End Try

        ' Disposed after the Try so the connection is released even when GetInfo throws.
        If srv IsNot Nothing Then srv.Dispose()

        Return Info
    End Function

End Module
