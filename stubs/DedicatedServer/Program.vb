' Stand-in for the game's dedicated server (CYREZA_Dedicated_Server.exe), which is not rebuilt. In
' its working folder it writes the files that the admin tool reads when they are missing, logs each
' start, and answers Steam's A2S_INFO and A2S_PLAYER queries on serverIP:queryPort from
' Config\ServerConfig.txt until it is killed. "-mc N" sets the max players; the players are the
' lines of players.txt ("name,score,seconds").

Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Program

    Sub Main(args As String())
        Dim folder = Environment.CurrentDirectory
        Dim configFolder = Path.Combine(folder, "Config")
        Directory.CreateDirectory(configFolder)
        Dim serverConfig = Path.Combine(configFolder, "ServerConfig.txt")
        WriteIfMissing(serverConfig, DefaultServerConfig)
        WriteIfMissing(Path.Combine(configFolder, "UserPermissions.json"), DefaultPermissions)
        WriteIfMissing(Path.Combine(configFolder, "TpPresets.json"), DefaultPresets)
        WriteIfMissing(Path.Combine(folder, ".cyreza-server.db"), "")

        Dim mcIndex = Array.IndexOf(args, "-mc")
        Dim maxPlayers = If(mcIndex >= 0 AndAlso mcIndex + 1 < args.Length, Integer.Parse(args(mcIndex + 1)), 0)
        Directory.CreateDirectory(Path.Combine(folder, "logs"))
        File.AppendAllText(Path.Combine(folder, "logs", "server.log"), $"{Date.Now:yyyy-MM-dd HH:mm:ss} Server started, max players {maxPlayers}{Environment.NewLine}")

        Dim settings = ReadSettings(serverConfig)
        Dim endPoint As New IPEndPoint(IPAddress.Parse(settings("serverip")), Integer.Parse(settings("queryport")))
        Serve(endPoint, settings("servername"), settings("worldname"), maxPlayers, Path.Combine(folder, "players.txt"))
    End Sub

    Private Sub WriteIfMissing(path As String, content As String)
        If Not File.Exists(path) Then File.WriteAllText(path, content)
    End Sub

    ''' <summary>
    ''' The key=value lines of ServerConfig.txt, keys in lower case and values without quotes.
    ''' </summary>
    Private Function ReadSettings(path As String) As Dictionary(Of String, String)
        Dim settings As New Dictionary(Of String, String) From {{"worldname", ""}}
        For Each line In File.ReadAllLines(path)
            Dim equals = line.IndexOf("="c)
            If line.StartsWith("//") OrElse equals < 0 Then Continue For
            settings(line.Substring(0, equals).Trim().ToLowerInvariant()) = line.Substring(equals + 1).Trim().Replace("""", "")
        Next
        Return settings
    End Function

    Private Sub Serve(endPoint As IPEndPoint, name As String, map As String, maxPlayers As Integer, playersFile As String)
        Dim challenge = BitConverter.GetBytes(New Random().Next())
        Using socket As New UdpClient(endPoint)
            Do
                Dim client As IPEndPoint = Nothing
                Dim request = socket.Receive(client)
                If request.Length < 5 OrElse BitConverter.ToInt32(request, 0) <> -1 Then Continue Do

                Dim reply As New List(Of Byte)({&HFF, &HFF, &HFF, &HFF})
                Dim given = request.Skip(request.Length - 4).ToArray()
                Dim players = If(File.Exists(playersFile), File.ReadAllLines(playersFile).Where(Function(l) l.Trim() <> "").ToArray(), {})
                If request(4) = &H54 AndAlso request.Length = 29 AndAlso given.SequenceEqual(challenge) Then
                    ' A2S_INFO: protocol, name, map, folder, game, app id, players, max players,
                    ' bots, dedicated, Linux, public, no VAC, version, no extra data.
                    reply.AddRange({&H49, 17})
                    For Each field In {name, map, "cyreza", "CYREZA"}
                        AddText(reply, field)
                    Next
                    reply.AddRange({0, 0, CByte(players.Length), CByte(Math.Min(maxPlayers, 255)), 0, AscW("d"c), AscW("l"c), 0, 0})
                    AddText(reply, "1.0.0")
                    reply.Add(0)
                ElseIf request(4) = &H55 AndAlso request.Length = 9 AndAlso given.SequenceEqual(challenge) Then
                    ' A2S_PLAYER: the count, then index, name, score and seconds played of each.
                    reply.AddRange({&H44, CByte(players.Length)})
                    For index = 0 To players.Length - 1
                        Dim fields = players(index).Split(","c)
                        reply.Add(CByte(index))
                        AddText(reply, fields(0).Trim())
                        reply.AddRange(BitConverter.GetBytes(Integer.Parse(fields(1))))
                        reply.AddRange(BitConverter.GetBytes(Single.Parse(fields(2), Globalization.CultureInfo.InvariantCulture)))
                    Next
                Else
                    ' Any request without the current challenge is answered with it.
                    reply.Add(&H41)
                    reply.AddRange(challenge)
                End If
                socket.Send(reply.ToArray(), reply.Count, client)
            Loop
        End Using
    End Sub

    Private Sub AddText(reply As List(Of Byte), text As String)
        reply.AddRange(Encoding.UTF8.GetBytes(text))
        reply.Add(0)
    End Sub

    Private Const DefaultServerConfig As String = "// Written by the dedicated server stand-in on its first start.
serverName=""CYREZA Stand-in Server""
serverPassword=""""
serverIP=127.0.0.1
serverPort=7950
queryPort=27015
worldName=Stand-in World
maxConnections=16
"

    Private Const DefaultPermissions As String = "{
  ""SystemRanks"": [
    { ""Index_DontChange"": -2, ""Name_DontChange"": ""Admin"", ""ChatPrefix"": ""[Admin]"", ""PrefixColour"": ""red"" },
    { ""Index_DontChange"": -1, ""Name_DontChange"": ""Moderator"", ""ChatPrefix"": ""[Mod]"", ""PrefixColour"": ""blue"" }
  ],
  ""UserRanks"": [
    { ""Index"": 0, ""Rank"": ""Player"", ""ChatPrefix"": ""[Player]"", ""PrefixColour"": ""white"", ""Permissions"": [ ""BasicUser"", ""Tell"", ""Reply"" ] }
  ],
  ""CommandGroups"": [
    { ""GroupName"": ""Teleport"", ""Permissions"": [ ""TpToLocation"", ""TpPresets"" ] }
  ]
}
"

    Private Const DefaultPresets As String = "{
  ""Presets"": [
    { ""name"": ""Spawn"", ""preset"": { ""x"": 120.5, ""y"": 32.0, ""z"": -48.25 } },
    { ""name"": ""Harbour"", ""preset"": { ""x"": -310.0, ""y"": 4.5, ""z"": 902.75 } }
  ]
}
"

End Module
