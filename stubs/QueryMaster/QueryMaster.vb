' Stand-in for the QueryMaster library, which no registry serves: Steam's server queries
' (A2S_INFO and A2S_PLAYER) over UDP, with the challenge step, timeouts and retries.

Imports System.Collections.ObjectModel
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Namespace QueryMaster

    Public Enum EngineType
        Source
    End Enum

    Public Class QueryMasterCollection(Of T)
        Inherits ReadOnlyCollection(Of T)

        Public Sub New(items As IList(Of T))
            MyBase.New(items)
        End Sub
    End Class

    Public NotInheritable Class ServerQuery
        ''' <summary>
        ''' A server to query at host:port. Timeouts are in milliseconds; a request whose reply is
        ''' lost is sent again up to retries times. With throwExceptions False a failed query gives
        ''' Nothing. Only the current Source reply format is read, so obsoleteFormat must be False.
        ''' </summary>
        Public Shared Function GetServerInstance(type As EngineType, host As String, port As UShort, obsoleteFormat As Boolean,
                                                 sendTimeout As Integer, receiveTimeout As Integer, retries As Integer,
                                                 throwExceptions As Boolean) As GameServer.Server
            If obsoleteFormat Then Throw New NotSupportedException("Only the current Source reply format is read.")
            Dim address = Dns.GetHostAddresses(host).First(Function(a) a.AddressFamily = AddressFamily.InterNetwork)
            Return New GameServer.Server(New IPEndPoint(address, port), sendTimeout, receiveTimeout, retries, throwExceptions)
        End Function
    End Class

End Namespace

Namespace QueryMaster.GameServer

    Public Class ServerInfo
        Public Property Name As String
        Public Property Map As String
        Public Property Players As Integer
        Public Property MaxPlayers As Integer
        Public Property Ping As Long
        Public Property GameVersion As String
    End Class

    Public Class PlayerInfo
        Public Property Name As String
        Public Property Score As Integer
        Public Property Time As TimeSpan
    End Class

    Public Class Server
        Implements IDisposable

        Private Const InfoRequest As Byte = &H54
        Private Const InfoReply As Byte = &H49
        Private Const PlayerRequest As Byte = &H55
        Private Const PlayerReply As Byte = &H44
        Private Const ChallengeReply As Byte = &H41

        Private ReadOnly client As New UdpClient()
        Private ReadOnly retries As Integer
        Private ReadOnly throwExceptions As Boolean

        Friend Sub New(endPoint As IPEndPoint, sendTimeout As Integer, receiveTimeout As Integer, retries As Integer, throwExceptions As Boolean)
            client.Client.SendTimeout = sendTimeout
            client.Client.ReceiveTimeout = receiveTimeout
            client.Connect(endPoint)
            Me.retries = retries
            Me.throwExceptions = throwExceptions
        End Sub

        ''' <summary>
        ''' A2S_INFO. Ping is the time in milliseconds of the exchange that brought the reply.
        ''' callback, when given, gets the reply's payload.
        ''' </summary>
        Public Function GetInfo(callback As Action(Of Byte())) As ServerInfo
            Return Run(Function()
                           Dim payload = Encoding.ASCII.GetBytes("Source Engine Query" & vbNullChar)
                           Dim watch = Stopwatch.StartNew()
                           Dim reply = Query(InfoRequest, payload)
                           If reply(0) = ChallengeReply Then
                               watch.Restart()
                               reply = Query(InfoRequest, payload.Concat(reply.Skip(1).Take(4)).ToArray())
                           End If
                           Dim ping = watch.ElapsedMilliseconds
                           Expect(reply, InfoReply, callback)

                           ' Protocol version, then name, map, folder and game; then the app id,
                           ' player counts and server flags before the version string.
                           Dim reader As New ReplyReader(reply, 2)
                           Dim info As New ServerInfo() With {.Name = reader.Text(), .Map = reader.Text(), .Ping = ping}
                           reader.Text()
                           reader.Text()
                           reader.Skip(2)
                           info.Players = reader.Byte()
                           info.MaxPlayers = reader.Byte()
                           reader.Skip(5)
                           info.GameVersion = reader.Text()
                           Return info
                       End Function)
        End Function

        ''' <summary>
        ''' A2S_PLAYER: asks for a challenge first, then for the players with it.
        ''' </summary>
        Public Function GetPlayers(callback As Action(Of Byte())) As QueryMasterCollection(Of PlayerInfo)
            Return Run(Function()
                           Dim reply = Query(PlayerRequest, {&HFF, &HFF, &HFF, &HFF})
                           If reply(0) = ChallengeReply Then reply = Query(PlayerRequest, reply.Skip(1).Take(4).ToArray())
                           Expect(reply, PlayerReply, callback)

                           Dim reader As New ReplyReader(reply, 1)
                           Dim players As New List(Of PlayerInfo)
                           For i = 1 To reader.Byte()
                               reader.Skip(1)
                               players.Add(New PlayerInfo() With {.Name = reader.Text(), .Score = reader.Int32(), .Time = TimeSpan.FromSeconds(reader.Single())})
                           Next
                           Return New QueryMasterCollection(Of PlayerInfo)(players)
                       End Function)
        End Function

        Private Function Run(Of T As Class)(query As Func(Of T)) As T
            Try
                Return query()
            Catch ex As Exception When Not throwExceptions
                Return Nothing
            End Try
        End Function

        Private Shared Sub Expect(reply As Byte(), header As Byte, callback As Action(Of Byte()))
            If reply(0) <> header Then Throw New IO.InvalidDataException($"Unexpected reply type 0x{reply(0):X2}.")
            callback?.Invoke(reply)
        End Sub

        ''' <summary>
        ''' Sends FF FF FF FF, the request type and its payload, and returns the reply without its
        ''' FF FF FF FF header, sending again when no reply comes.
        ''' </summary>
        Private Function Query(request As Byte, payload As Byte()) As Byte()
            Dim packet = New Byte() {&HFF, &HFF, &HFF, &HFF, request}.Concat(payload).ToArray()
            For attempt = 0 To retries
                Try
                    client.Send(packet, packet.Length)
                    Return Receive()
                Catch ex As SocketException When attempt < retries
                End Try
            Next
            Throw New InvalidOperationException("Unreachable.")
        End Function

        ''' <summary>
        ''' A reply too long for one packet comes in parts (header FE FF FF FF, then the reply id,
        ''' the number of parts, this part's number and the part size) that are joined in order.
        ''' </summary>
        Private Function Receive() As Byte()
            Dim remote As IPEndPoint = Nothing
            Dim packet = client.Receive(remote)
            If BitConverter.ToInt32(packet, 0) = -1 Then Return packet.Skip(4).ToArray()

            Dim parts As New SortedDictionary(Of Integer, Byte())
            Do
                parts(packet(9)) = packet.Skip(12).ToArray()
                If parts.Count = packet(8) Then Exit Do
                packet = client.Receive(remote)
            Loop
            Return parts.Values.SelectMany(Function(part) part).Skip(4).ToArray()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            client.Close()
        End Sub
    End Class

    ''' <summary>
    ''' Reads the little-endian numbers and null-terminated UTF-8 strings of a reply.
    ''' </summary>
    Friend Class ReplyReader
        Private ReadOnly data As Byte()
        Private position As Integer

        Public Sub New(data As Byte(), position As Integer)
            Me.data = data
            Me.position = position
        End Sub

        Public Sub Skip(count As Integer)
            position += count
        End Sub

        Public Function [Byte]() As Byte
            position += 1
            Return data(position - 1)
        End Function

        Public Function Int32() As Integer
            position += 4
            Return BitConverter.ToInt32(data, position - 4)
        End Function

        Public Function [Single]() As Single
            position += 4
            Return BitConverter.ToSingle(data, position - 4)
        End Function

        Public Function Text() As String
            Dim ending = Array.IndexOf(data, CByte(0), position)
            Dim value = Encoding.UTF8.GetString(data, position, ending - position)
            position = ending + 1
            Return value
        End Function
    End Class

End Namespace
