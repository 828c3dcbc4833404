Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

' WinForms and the program's modules are shared by all tests, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a working folder of their own, the repository's stand-ins, and answering
''' the dialogs that the program opens while a test waits on them.
''' </summary>
Friend Module TestSupport

    ''' <summary>
    ''' A new empty folder, made the current one: the program keeps stna.dat there.
    ''' </summary>
    Friend Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "prinovex-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        ' The previous test's folder goes, with the copies of the server stand-in it may hold.
        If lastFolder IsNot Nothing Then Directory.Delete(lastFolder, True)
        lastFolder = folder
        Return folder
    End Function

    Private lastFolder As String

    ''' <summary>
    ''' The program's settings as on a first start, with the EULA not agreed to.
    ''' </summary>
    Friend Function NotAgreedYet() As Global.PrinoVex.My.MySettings
        NotAgreedYet = Global.PrinoVex.My.MySettings.Default
        NotAgreedYet.AgreedEULA = False
        NotAgreedYet.Save()
    End Function

    Friend Function RepositoryFile(ParamArray parts As String()) As String
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(folder, "stubs"))
            folder = Path.GetDirectoryName(folder)
        Loop
        Return Path.Combine({folder}.Concat(parts).ToArray())
    End Function

    Friend Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

    ''' <summary>
    ''' Runs handle once on the first visible form that match accepts, from within the message loop
    ''' of the modal dialog that the test is about to open.
    ''' </summary>
    Friend Sub OnNextForm(match As Func(Of Form, Boolean), handle As Action(Of Form))
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso match(f))
                                   If form Is Nothing Then Return
                                   timer.Dispose()
                                   handle(form)
                               End Sub
        timer.Start()
    End Sub

    Friend Sub OnNextForm(Of T As Form)(handle As Action(Of T))
        OnNextForm(Function(f) TypeOf f Is T, Sub(f) handle(DirectCast(f, T)))
    End Sub

    ''' <summary>
    ''' Answers the next message box with result, noting its caption in captions.
    ''' </summary>
    Friend Sub AnswerMessageBox(result As DialogResult, Optional captions As List(Of String) = Nothing)
        OnNextForm(Function(f) f.GetType().Name = "MessageBoxForm",
                   Sub(f)
                       captions?.Add(f.Text)
                       f.DialogResult = result
                   End Sub)
    End Sub

    ''' <summary>
    ''' Clicks the button of a command bar's tool strip that is named name.
    ''' </summary>
    Friend Sub ClickCommand(bar As Telerik.WinControls.UI.RadCommandBar, name As String)
        bar.Controls.OfType(Of ToolStrip)().SelectMany(Function(strip) strip.Items.Cast(Of ToolStripItem)()).First(Function(item) item.Name = name).PerformClick()
    End Sub

    ''' <summary>
    ''' Waits up to ten seconds for condition to hold.
    ''' </summary>
    Friend Function Eventually(condition As Func(Of Boolean)) As Boolean
        For attempt = 1 To 50
            Try
                If condition() Then Return True
            Catch ex As InvalidOperationException
                ' Under Mono, reading the name of a process that exits while modUtils lists the
                ' processes throws; the next look sees it gone.
            End Try
            Threading.Thread.Sleep(200)
        Next
        Return False
    End Function

    ''' <summary>
    ''' Puts the game server stand-in into folder, as SteamCMD would.
    ''' </summary>
    Friend Sub InstallDedicatedServer(folder As String)
        Dim target = Path.Combine(folder, "CYREZA_Dedicated_Server.exe")
        File.Copy(RepositoryFile("stubs", "DedicatedServer", "bin", "Debug", "net48", "CYREZA_Dedicated_Server.exe"), target, True)
    End Sub

    ''' <summary>
    ''' Runs the game server stand-in installed in folder while test runs, then ends it.
    ''' </summary>
    Friend Sub WhileServerRuns(folder As String, arguments As String, test As Action)
        Using server = Process.Start(New ProcessStartInfo(Path.Combine(folder, "CYREZA_Dedicated_Server.exe"), arguments) With {
                                         .WorkingDirectory = folder, .UseShellExecute = False})
            Try
                test()
            Finally
                server.Kill()
                server.WaitForExit()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Scrolls to the entry of a list view that shows text and clicks it, as a user would.
    ''' </summary>
    Friend Sub ClickItem(list As Telerik.WinControls.UI.RadListView, text As String)
        Dim index = Enumerable.Range(0, list.Items.Count).First(Function(i) list.Items(i).ToString() = text)
        list.TopIndex = index
        Dim bounds = list.GetItemRectangle(index)
        Dim onMouseDown = GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        onMouseDown.Invoke(list, {New MouseEventArgs(MouseButtons.Left, 1, bounds.Left + 40, bounds.Top + bounds.Height \ 2, 0)})
    End Sub

End Module

''' <summary>
''' The web stand-in: Python's http.server serving stubs/web on 127.0.0.1.
''' </summary>
Public Class WebStandIn
    Implements IDisposable

    Private ReadOnly server As Process
    Public ReadOnly Address As String

    Public Sub New()
        Dim port = FreePort()
        Address = $"http://127.0.0.1:{port}/"
        server = Process.Start(New ProcessStartInfo("python3", $"-m http.server {port} --bind 127.0.0.1 --directory ""{RepositoryFile("stubs", "web")}""") With {
                                   .UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        server.BeginErrorReadLine()
        server.BeginOutputReadLine()
        For attempt = 1 To 100
            Try
                Using client As New TcpClient("127.0.0.1", port)
                    Return
                End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New TimeoutException("The web stand-in did not start.")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.Dispose()
    End Sub
End Class

<CollectionDefinition("web")>
Public Class WebCollection
    Implements ICollectionFixture(Of WebStandIn)
End Class
