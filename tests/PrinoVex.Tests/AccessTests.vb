Imports PrinoVex.modConfig
Imports PrinoVex.modPermissions

Public Class AccessTests

    ''' <summary>
    ''' Two system ranks with indexes -2 and -1, one user rank, Player at index 0 with only Tell,
    ''' and one command group; the asserts below count against these.
    ''' </summary>
    Private Const PermissionsJson As String = "{
  ""SystemRanks"": [
    { ""Index_DontChange"": -2, ""Name_DontChange"": ""Admin"", ""ChatPrefix"": ""[Admin]"", ""PrefixColour"": ""red"" },
    { ""Index_DontChange"": -1, ""Name_DontChange"": ""Moderator"", ""ChatPrefix"": ""[Mod]"", ""PrefixColour"": ""blue"" }
  ],
  ""UserRanks"": [ { ""Index"": 0, ""Rank"": ""Player"", ""ChatPrefix"": ""[Player]"", ""PrefixColour"": ""white"", ""Permissions"": [ ""Tell"" ] } ],
  ""CommandGroups"": [ { ""GroupName"": ""Teleport"", ""Permissions"": [ ""TpPresets"" ] } ]
}"

    ''' <summary>
    ''' Writes the JSON under Config in a fresh folder and makes that folder the install folder, so
    ''' each test starts from its own copy of the file.
    ''' </summary>
    Private Shared Function InstallFolderWith(file As String, json As String) As String
        Dim folder = NewFolder()
        Directory.CreateDirectory(Path.Combine(folder, "Config"))
        IO.File.WriteAllText(Path.Combine(folder, "Config", file), json)
        Config.InstallFolder = folder
        Return folder
    End Function

    <Fact>
    Public Sub PresetViewerShowsTheChosenPreset()
        InstallFolderWith("TpPresets.json", "{ ""Presets"": [
            { ""name"": ""Spawn"", ""preset"": { ""x"": 1.5, ""y"": 2, ""z"": -3 } },
            { ""name"": ""Harbour"", ""preset"": { ""x"": -310, ""y"": 4.5, ""z"": 902.75 } } ] }")

        Using viewer As New FrmPresets()
            viewer.Show()
            ' The list is read through ListBox so its entries compare as texts, and they must keep
            ' the order of the file.
            Assert.Equal({"Spawn", "Harbour"}, DirectCast(viewer.lstPresets, ListBox).Items.Cast(Of Object)().Select(Function(item) item.ToString()))

            ' Choosing the second entry must fill every field with Harbour's values as written in
            ' the file: -310 with no decimal part, 4.5 and 902.75.
            viewer.lstPresets.SelectedIndex = 1
            Assert.Equal({"Harbour", "-310", "4.5", "902.75"}, {viewer.txtPresetName.Text, viewer.txtX.Text, viewer.txtY.Text, viewer.txtZ.Text})
        End Using
    End Sub

    <Fact>
    Public Sub NewUserRankAndItsTickedPermissionAreSavedOnLeavingIt()
        InstallFolderWith("UserPermissions.json", PermissionsJson)

        Using editor As New FrmPermissions()
            editor.Show()
            editor.btnUserRanksNew.PerformClick()
            ' After New the fields still show the first rank, so the new rank has to be chosen by
            ' hand before ticking.
            Assert.Equal({"0", "Player", "[Player]"}, {editor.txtUserRankIndex.Text, editor.txtUserRankName.Text, editor.txtUserRankChatPrefix.Text})
            editor.lstUserRanks.SelectedIndex = 1
            ClickItem(editor.lstvUserPerms, "Kick")
            ' Moving back to Player is what must save the ticked Kick; the file is read back only
            ' after the editor is closed.
            editor.lstUserRanks.SelectedIndex = 0
        End Using

        Assert.True(modPermissions.Read())
        Assert.Equal({"Player", "New Rank Name"}, Perms.UserRanks.Select(Function(r) r.Rank))
        Assert.Equal({"Kick"}, Perms.UserRanks(1).Permissions)
        ' Player must keep only Tell, so ticking Kick on the new rank must not reach it.
        Assert.Equal({"Tell"}, Perms.UserRanks(0).Permissions)
    End Sub

    <Fact>
    Public Sub DefaultSystemRanksAndTheOnlyUserRankAreNotDeleted()
        InstallFolderWith("UserPermissions.json", PermissionsJson)
        Dim captions As New List(Of String)

        Using editor As New FrmPermissions()
            editor.Show()
            ' Each delete is expected to show one message box, answered with OK; its caption goes
            ' into captions.
            AnswerMessageBox(DialogResult.OK, captions)
            editor.btnSystemRanksDelete.PerformClick()
            AnswerMessageBox(DialogResult.OK, captions)
            editor.btnUserRanksDelete.PerformClick()
        End Using

        Assert.Equal({"Delete System Rank", "Delete User Rank"}, captions)
        Assert.True(modPermissions.Read())
        ' After OK both default system ranks and the only user rank must still be in the file.
        Assert.Equal(2, Perms.SystemRanks.Count)
        Assert.Single(Perms.UserRanks)
    End Sub

    <Fact>
    Public Sub DeletingAUserRankOrACommandGroupCanBeCancelled()
        InstallFolderWith("UserPermissions.json", PermissionsJson)
        Dim captions As New List(Of String)

        Using editor As New FrmPermissions()
            editor.Show()
            editor.btnUserRanksNew.PerformClick()
            editor.btnCommandGroupsNew.PerformClick()
            ' Both new entries are saved before the deletes, so counts of two after reading show
            ' that Cancel kept them.
            CancelNextMessageBox(captions)
            editor.btnUserRanksDelete.PerformClick()
            CancelNextMessageBox(captions)
            editor.btnCommandGroupsDelete.PerformClick()
        End Using

        Assert.Equal({"Delete User Rank", "Delete Command Group"}, captions)
        Assert.True(modPermissions.Read())
        Assert.Equal(2, Perms.UserRanks.Count)
        Assert.Equal(2, Perms.CommandGroups.Count)
    End Sub

    ' Clicks Cancel on the next message box, or OK where it offers no Cancel.
    Private Shared Sub CancelNextMessageBox(captions As List(Of String))
        OnNextForm(Function(f) f.GetType().Name = "MessageBoxForm",
                   Sub(f)
                       captions.Add(f.Text)
                       Dim buttons = f.Controls.OfType(Of Button)()
                       ' First throws when the box has neither button, which fails the test.
                       Dim button = If(buttons.FirstOrDefault(Function(b) b.Text = "Cancel"), buttons.First(Function(b) b.Text = "OK"))
                       button.PerformClick()
                   End Sub)
    End Sub

    <Fact>
    Public Sub NewSystemRankKeepsTheDefaultsAndDeletingItShowsAdmin()
        InstallFolderWith("UserPermissions.json", PermissionsJson)

        Using editor As New FrmPermissions()
            editor.Show()
            ' With Moderator chosen, New must still give the new rank index 2 and the default
            ' name, and save it at once with the prefix [newPrefix].
            editor.lstSystemRanks.SelectedIndex = 1
            editor.btnSystemRanksNew.PerformClick()
            Assert.Equal({"2", "New Rank Name"}, {editor.txtSystemRankIndex.Text, editor.txtSystemRankName.Text})
            Assert.True(modPermissions.Read())
            Assert.Equal({"[Admin]", "[Mod]", "[newPrefix]"}, Perms.SystemRanks.Select(Function(r) r.ChatPrefix))

            editor.btnSystemRanksDelete.PerformClick()
            ' Deleting the new rank must bring Admin back into the fields, and the file must end
            ' with only the two defaults.
            Assert.Equal("Admin", editor.txtSystemRankName.Text)
        End Using

        Assert.True(modPermissions.Read())
        Assert.Equal({"Admin", "Moderator"}, Perms.SystemRanks.Select(Function(r) r.Name_DontChange))
    End Sub

End Class
