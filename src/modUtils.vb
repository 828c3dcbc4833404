' Helpers for process handling and logging. IsRunning, KillProcess and GetProcessID each scan the
' full process list, matching either on a name without the .exe suffix or on the numeric id.
' LogException formats an exception into a block and passes it to GameLog, which writes it through
' WriteToLogFile to a daily file under the application's logs folder and can also show it in a
' message box.
Imports System.Reflection

Module modUtils

    Friend Function IsRunning(Optional serverExecutableName As String = Nothing) As Boolean
        ' In VB, comparing a String to Nothing is also true for an empty string, so both fall back
        ' to the default server executable name.
        If serverExecutableName = Nothing Then
            serverExecutableName = "CYREZA_Dedicated_Server.exe"
        End If

        Dim pProcess() = System.Diagnostics.Process.GetProcesses
        IsRunning = False
        ' ProcessName has no extension, so ".exe" is removed before comparing, e.g.
        ' "CYREZA_Dedicated_Server.exe" becomes "CYREZA_Dedicated_Server".
        serverExecutableName = serverExecutableName.Replace(".exe", "")
        For x As Integer = 0 To pProcess.Length - 1
            If pProcess(x).ProcessName = serverExecutableName Then
                IsRunning = True
                ' Setting the counter past the last index ends the loop after the first match.
                x = pProcess.Length
            End If
        Next

        ' Lets the Windows Forms message loop process pending events before returning.
        Application.DoEvents()
        Return IsRunning
    End Function


    Friend Sub LogException(ex As Exception)
        Dim Message As String = ""

        Message = "----------------------------------" & vbCrLf
        Message += "Current Time: " & Now() & vbCrLf
        Message += "Thrown by: " & ex.TargetSite.ToString & vbCrLf
        Try
            ' Frame 1 is the method that called LogException; any reflection failure is swallowed
            ' so the rest of the entry is still logged.
            Dim callingFrame As StackFrame = New StackFrame(1)
            Message += "Method: " & callingFrame.GetMethod().ReflectedType.Name & "." & callingFrame.GetMethod().Name & vbCrLf '****if you wanna see in which method error occours****
        Catch exx As Exception
        End Try

        Message += "Message: " & ex.Message & vbCrLf
        Message += "Stack Trace:" & vbCrLf & ex.StackTrace & vbCrLf
        Message += "----------------------------------" & vbCrLf

        ' Sent both to the daily log file and to the debugger output.
        GameLog(Message)
        Debug.WriteLine(Message)
    End Sub

    Friend Sub GameLog(Content As String, Optional showWindow As Boolean = False, Optional errorObject As Exception = Nothing)
        WriteToLogFile(Content)
        If showWindow = True Then
            MsgBox(Content)
        End If
    End Sub

    Friend Sub WriteToLogFile(logtext As String, Optional logName As String = "STNA", Optional filePrefix As String = "")
        If filePrefix = "" Then filePrefix = "STNA_"
        Dim logFile As String = ""
        Select Case logName
            Case "STNA"
                If Not IO.Directory.Exists(Application.StartupPath & "\logs\") Then
                    IO.Directory.CreateDirectory(Application.StartupPath & "\logs\")
                End If

                ' With the default prefix the name becomes "STNA__cyreza_yyyyMMdd.txt", one file per
                ' local day.
                logFile = String.Format(Application.StartupPath & "\logs\" + filePrefix + "_cyreza_{0}.txt", DateTime.Today.ToString("yyyyMMdd"))
        End Select

        Try
            If Not IO.File.Exists(logFile) Then
                ' Create or overwrite the file.
                Dim fs As IO.FileStream = IO.File.Create(logFile)
                fs.Close()
            End If

            ' A trailing newline is ensured so consecutive entries never run together on one line.
            If Not logtext.EndsWith(Environment.NewLine) Then
                logtext += Environment.NewLine
            End If

            IO.File.AppendAllText(logFile, logtext)

        Catch ex As Exception
            ' After a failed write, the logs folder is recreated if it is missing so later writes
            ' can succeed; this entry itself goes only to debug output.
            If Not IO.Directory.Exists(Application.StartupPath & "\logs\") Then
                Try
                    IO.Directory.CreateDirectory(Application.StartupPath & "\logs\")
                Catch exc As Exception
                    Debug.WriteLine("Unable to create STNA\logs folder: " & exc.Message)
                End Try
            End If

            Debug.WriteLine("WriteSTNALog Error: " & ex.Message)
        End Try
    End Sub

    Friend Function KillProcess(processId As String) As Boolean
        Dim pProcess() = System.Diagnostics.Process.GetProcesses
        KillProcess = False

        For Each OneProcess As Process In pProcess
            ' The string id is converted for comparison with the Integer Process.Id, and only the
            ' first matching process is killed.
            If OneProcess.Id = processId Then
                Try
                    OneProcess.Kill()
                    OneProcess.Close()
                    KillProcess = True
                    GameLog("Process id: " & processId & ", killed.")
                Catch ex As Exception
                    LogException(ex)
                    GameLog("Unable to kill process id: " & processId & ", Exception: " & ex.Message)
                End Try
                Exit For
            End If
        Next

        Return KillProcess
    End Function

    Friend Function GetProcessID(processName As String) As String
        Dim pProcess() = System.Diagnostics.Process.GetProcesses
        processName = processName.Replace(".exe", "")

        For Each OneProcess As Process In pProcess
            If OneProcess.ProcessName = processName Then
                Return OneProcess.Id
            End If
        Next

        ' With no match the result is "0", converted from the Integer literal to the declared
        ' String type.
        Return 0
    End Function

End Module
