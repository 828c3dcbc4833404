' Stand-in for Valve's SteamCMD, which is not rebuilt. Run with "+quit" alone it has no setup to
' finish and exits. Run with +force_install_dir "<folder>" and +app_update <app> [-beta <branch>]
' it copies the game server stand-in that lies beside it into that folder and writes the app's
' manifest naming the branch.

Module Program

    Function Main(args As String()) As Integer
        Dim installFolder As String = Nothing
        Dim app As String = Nothing
        Dim branch = "public"
        For i = 0 To args.Length - 2
            If args(i) = "+force_install_dir" Then installFolder = args(i + 1)
            If args(i) = "+app_update" Then app = args(i + 1)
            If args(i) = "-beta" Then branch = args(i + 1)
        Next
        If app Is Nothing Then Return 0
        If installFolder Is Nothing Then
            Console.Error.WriteLine("ERROR! +app_update needs +force_install_dir.")
            Return 1
        End If

        Dim server = Path.Combine(installFolder, "CYREZA_Dedicated_Server.exe")
        Directory.CreateDirectory(Path.Combine(installFolder, "steamapps"))
        ' Mono may have been given this program's path with backslashes.
        Dim ownFolder = Path.GetDirectoryName(Environment.GetCommandLineArgs()(0).Replace("\"c, "/"c))
        File.Copy(Path.Combine(ownFolder, "CYREZA_Dedicated_Server.exe"), server, True)
        ' A zip keeps no file modes, so the server is made executable again.
        Diagnostics.Process.Start("chmod", $"+x ""{server}""").WaitForExit()
        File.WriteAllText(Path.Combine(installFolder, "steamapps", $"appmanifest_{app}.acf"),
$"""AppState""
{{
	""appid""		""{app}""
	""installdir""		""{installFolder}""
	""UserConfig""
	{{
		""BetaKey""		""{branch}""
	}}
}}
")
        Console.WriteLine($"Success! App '{app}' fully installed.")
        Return 0
    End Function

End Module
