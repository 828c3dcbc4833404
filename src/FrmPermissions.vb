' A Telerik WinForms editor for the three lists held in Perms: system ranks, user ranks and
' command groups. Each list box shows one list. Selecting an entry copies its fields into text
' boxes, and leaving it validates and saves those boxes back into Perms before the index moves.
' Every save, add and delete then calls modPermissions.Write followed by modPermissions.Read. Two
' checklists share one permission-name list, and selecting a checklist item adds or removes that
' name on the current user rank or command group. One skipSave flag is shared by all three lists
' to skip the save that would follow a delete.
Imports Telerik.WinControls
Imports Telerik.WinControls.Enumerations

Public Class FrmPermissions

    ''' <summary>
    ''' Built-in permission names. PopulatePermList copies them and adds one entry for each command
    ''' group.
    ''' </summary>
    ReadOnly permListDefault As New List(Of String)({
"*",
"UnMute",
"Tell",
"Reply",
"BasicUser",
"DropAllSelf",
"DropAllOthers",
"DeleteAllSelf",
"DeleteAllOthers",
"SpawnAI",
"KillAI",
"SetTime",
"SetMonth",
"SetWeather",
"WeatherOnOff",
"TpToLocation",
"TpToPlayer",
"TpPlayerToMe",
"TpPlayerToPlayer",
"TpPresets",
"GodSelf",
"SuperSprint",
"ServerInfo",
"Give",
"Mute",
"Kick",
"Ban",
"UnBan",
"SetStatsSelf",
"SetStatsOthers",
"KillPlayer",
"SetRank",
"CleanUp",
"Up",
"AlwaysSafeLogOff",
"StuckOthers",
"ChatOff",
"Video",
"Restart"
})

    ''' <summary>
    ''' Data source for both permission checklists. It is built once in the Load handler, so command
    ''' groups added or renamed later appear in the checklists only after the form is opened again.
    ''' </summary>
    Dim permList As New List(Of String)
    ''' <summary>
    ''' Each of these three holds the selected index of its list box. It is set in the
    ''' SelectedIndexChanged handler, so the SelectedIndexChanging handlers still see the entry
    ''' being left.
    ''' </summary>
    Dim currentSystemRank As Integer
    Dim currentUserRank As Integer
    Dim currentCommandGroup As Integer

    ''' <summary>
    ''' Set just before a selection change made in code after a delete. The SelectedIndexChanging
    ''' handlers clear it and skip one save. Otherwise the text boxes, which still hold the deleted
    ''' entry, would be saved over the entry that moved into its index.
    ''' </summary>
    Dim skipSave As Boolean = False

    Private Sub FrmPermissions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Read runs first, because every later step reads from Perms, including the command-group
        ' names used to build permList.
        modPermissions.Read()

        PopulatePermList()

        PopulatePermissions(lstvUserPerms)
        PopulatePermissions(lstvCommandPerms)
        DisplaySystemRanks()
        DisplayCommandGroups()
        DisplayUserRanks()

        ' Setting index 0 fires each list's changed handler, which fills the text boxes and
        ' checklists for the first entry.
        lstSystemRanks.SelectedIndex = 0
        lstCommandGroups.SelectedIndex = 0
        lstUserRanks.SelectedIndex = 0

    End Sub

    'PERMISSIONS
    Private Sub PopulatePermList()
        ' ToList makes a new list, so the group names added below never reach permListDefault.
        permList = permListDefault.ToList

        For Each group As CommandGroup_ In Perms.CommandGroups
            ' A group called "Admin" becomes the permission "cmdGroup.Admin", listed with the
            ' built-in names after sorting.
            permList.Add("cmdGroup." & group.GroupName)
        Next

        permList.Sort()
    End Sub

    Private Sub PopulatePermissions(outputObject As Telerik.WinControls.UI.RadListView)
        ' Both list views are bound to the same List instance, so their items always show the same
        ' names.
        outputObject.DataSource = permList
    End Sub

    'SYSTEM RANKS
    Private Sub DisplaySystemRanks()
        lstSystemRanks.Items.Clear()
        For Each rank As SystemRank_ In Perms.SystemRanks
            lstSystemRanks.Items.Add(rank.Name_DontChange)
        Next
        lstSystemRanks.SelectedIndex = 0
    End Sub

    Private Sub lstSystemRanks_SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles lstSystemRanks.SelectedIndexChanged
        If Not lstSystemRanks.SelectedIndex >= 0 Then : Exit Sub : End If

        currentSystemRank = lstSystemRanks.SelectedIndex

        ' Names of the first two ranks cannot be typed over. ValidateSystemRank separately rejects
        ' a name change on index 0.
        If currentSystemRank < 2 Then
            txtSystemRankName.ReadOnly = True
        Else
            txtSystemRankName.ReadOnly = False
        End If

        DisplaySystemRank()

    End Sub

    Private Sub DisplaySystemRank()
        If Not lstSystemRanks.SelectedIndex >= 0 Then : Exit Sub : End If

        ' Reads through currentSystemRank, which the changed handler has just set to the new
        ' selection.
        txtSystemRankIndex.Text = Perms.SystemRanks(currentSystemRank).Index_DontChange
        txtSystemRankName.Text = Perms.SystemRanks(currentSystemRank).Name_DontChange
        txtSystemRankChatPrefix.Text = Perms.SystemRanks(currentSystemRank).ChatPrefix

        cmbSystemRankPrefixColor.Text = Perms.SystemRanks(currentSystemRank).PrefixColour
        ' The swatch colour comes from the cleaned colour text, so "light grey" shows as
        ' LightGray.
        lblSystemRankPrefixColor.BackColor = Drawing.Color.FromName(CleanColorName(cmbSystemRankPrefixColor.Text))

    End Sub

    Private Sub ClearSystemRankData()
        txtSystemRankIndex.Text = ""
        txtSystemRankName.Text = ""
        txtSystemRankChatPrefix.Text = ""
        cmbSystemRankPrefixColor.Text = "blue"

    End Sub

    Private Sub btnSystemRanksNew_Click(sender As Object, e As EventArgs) Handles btnSystemRanksNew.Click

        ' Blanking the boxes makes the Changing handler's validation fail on the selection changes
        ' below. That way empty or stale values are not saved over a rank, and any unsaved edits
        ' are dropped.
        ClearSystemRankData()

        Dim newSystemRank As New SystemRank_

        ' The index equals the count before the add, which is the new entry's position: with three
        ' ranks, the new one gets 3.
        newSystemRank.Index_DontChange = lstSystemRanks.Items.Count
        newSystemRank.Name_DontChange = "New Rank Name"
        newSystemRank.ChatPrefix = "[newPrefix]"
        newSystemRank.PrefixColour = "blue"

        Perms.SystemRanks.Add(newSystemRank)

        ' Every change in this form is followed by Write and then Read.
        modPermissions.Write()
        modPermissions.Read()

        DisplaySystemRanks()

        ' Selects the rank just added. Its fields appear through the changed handler.
        lstSystemRanks.SelectedIndex = lstSystemRanks.Items.Count - 1

    End Sub

    Private Sub btnSystemRanksDelete_Click(sender As Object, e As EventArgs) Handles btnSystemRanksDelete.Click
        ' A rank whose stored index is negative is refused before anything is removed.
        If Perms.SystemRanks(currentSystemRank).Index_DontChange < 0 Then
            RadMessageBox.Show("The default system ranks cannot be deleted.", "Delete System Rank",
                                     MessageBoxButtons.OK, Telerik.WinControls.RadMessageIcon.Exclamation)
            Exit Sub
        End If
        Perms.SystemRanks.RemoveAt(currentSystemRank)

        modPermissions.Write()
        modPermissions.Read()

        ' DisplaySystemRanks makes the move, so the flag is set before it.
        skipSave = True
        DisplaySystemRanks()

        ' The selection goes back to the first rank. skipSave keeps the deleted rank's boxes from
        ' being saved over whatever now sits at its old index.
        currentSystemRank = 0
        lstSystemRanks.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' This runs before the index moves, so currentSystemRank and the text boxes still describe the
    ''' rank being left. Edits are saved on leaving a rank, unless skipSave is set after a delete.
    ''' If validation fails, the edits are dropped without a message.
    ''' </summary>
    Private Sub lstSystemRanks_SelectedIndexChanging(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangingCancelEventArgs) Handles lstSystemRanks.SelectedIndexChanging
        If skipSave Then
            skipSave = False
            Exit Sub
        End If

        If ValidateSystemRank() = True Then
            SaveSystemRank()
        Else
        End If

    End Sub

    Private Function ValidateSystemRank() As Boolean
        ' Only rank 0 has this rule: its name must match the stored name exactly, or nothing is
        ' saved.
        If currentSystemRank < 1 Then
            If Not Perms.SystemRanks(currentSystemRank).Name_DontChange = txtSystemRankName.Text Then
                Return False
            End If
        End If

        ' The index must parse as a number because SaveSystemRank assigns this text to the numeric
        ' index. Each of the other three fields must be non-empty.
        If txtSystemRankIndex.Text = "" OrElse Not IsNumeric(txtSystemRankIndex.Text) Then
            Return False
        ElseIf txtSystemRankName.Text = "" OrElse txtSystemRankChatPrefix.Text = "" OrElse cmbSystemRankPrefixColor.Text = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub SaveSystemRank()
        'Save Data to Nodes
        If currentSystemRank < 0 Then : Exit Sub : End If

        ' A new object replaces the list entry, so only these four fields are carried over from
        ' the text boxes.
        Dim tempSystemRank As New SystemRank_
        tempSystemRank.Index_DontChange = txtSystemRankIndex.Text
        tempSystemRank.Name_DontChange = txtSystemRankName.Text
        tempSystemRank.ChatPrefix = txtSystemRankChatPrefix.Text
        tempSystemRank.PrefixColour = cmbSystemRankPrefixColor.Text

        Perms.SystemRanks(currentSystemRank) = tempSystemRank

        modPermissions.Write()
        modPermissions.Read()
    End Sub

    'USER RANKS
    Private Sub DisplayUserRanks()
        lstUserRanks.Items.Clear()
        For Each rank As UserRank_ In Perms.UserRanks
            lstUserRanks.Items.Add(rank.Rank)
        Next
    End Sub

    Private Sub lstUserRanks_SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles lstUserRanks.SelectedIndexChanged
        If Not lstUserRanks.SelectedIndex >= 0 Then : Exit Sub : End If

        currentUserRank = lstUserRanks.SelectedIndex

        DisplayUserRank()

    End Sub

    Private Sub DisplayUserRank()
        If Not lstUserRanks.SelectedIndex >= 0 Then : Exit Sub : End If

        ' The user-rank fields are filled from the entry at currentUserRank, in the same way as
        ' for system ranks.
        txtUserRankIndex.Text = Perms.UserRanks(currentUserRank).Index
        txtUserRankName.Text = Perms.UserRanks(currentUserRank).Rank
        txtUserRankChatPrefix.Text = Perms.UserRanks(currentUserRank).ChatPrefix

        cmbUserRankPrefixColor.Text = Perms.UserRanks(currentUserRank).PrefixColour
        lblUserRankPrefixColor.BackColor = Drawing.Color.FromName(CleanColorName(cmbUserRankPrefixColor.Text))

        'Reset User Rank Perms
        ClearUserRankPerms()

        'cancel if no permissions
        If IsNothing(Perms.UserRanks(currentUserRank).Permissions) Then : Exit Sub : End If

        ' Items are matched on trimmed text, so a stored name such as "Kick" ticks the "Kick"
        ' item. Names missing from permList are kept in the rank but have no box.
        For Each item In lstvUserPerms.Items
            If Perms.UserRanks(currentUserRank).Permissions.Contains(item.Text.Trim) Then
                item.CheckState = ToggleState.On
            End If
        Next

    End Sub

    Private Sub ClearUserRankPerms()
        For Each item In lstvUserPerms.Items
            ' Every item is unticked before the rank's own permissions are ticked, so no ticks
            ' carry over from the previous rank.
            item.CheckState = ToggleState.Off
        Next
    End Sub

    Private Sub ClearUserRankData()
        txtUserRankIndex.Text = ""
        txtUserRankName.Text = ""
        txtUserRankChatPrefix.Text = ""
        cmbUserRankPrefixColor.Text = "Purple"
    End Sub

    Private Sub btnUserRanksNew_Click(sender As Object, e As EventArgs) Handles btnUserRanksNew.Click

        ' Blank boxes fail ValidateUserRank, so the selection change below does not save them over
        ' a rank.
        ClearUserRankData()

        Dim newUserRank As New UserRank_

        ' The index is the count before the add. With four ranks, the new rank gets 4.
        newUserRank.Index = lstUserRanks.Items.Count
        newUserRank.Rank = "New Rank Name"
        newUserRank.ChatPrefix = "[newPrefix]"
        newUserRank.PrefixColour = "blue"
        ' An empty list, not Nothing, so the checklist handler can Add to it at once.
        newUserRank.Permissions = New List(Of String)

        Perms.UserRanks.Add(newUserRank)

        modPermissions.Write()
        modPermissions.Read()

        DisplayUserRanks()

        ClearUserRankPerms()

        ' Selects the first rank, not the one just added. The new rank sits at the end of the
        ' list.
        lstUserRanks.SelectedIndex = 0

    End Sub

    Private Sub btnUserRanksDelete_Click(sender As Object, e As EventArgs) Handles btnUserRanksDelete.Click
        ' Refuses when one rank is left, so a user rank always exists after a delete.
        If lstUserRanks.Items.Count = 1 Then
            RadMessageBox.Show("You must have at least one User Rank and cannot delete the only remaining Rank.", "Delete User Rank",
                               MessageBoxButtons.OK, Telerik.WinControls.RadMessageIcon.Error)
            Exit Sub
        End If
        If RadMessageBox.Show("Are you sure you want to delete this User Rank?  This action cannot be undone.", "Delete User Rank",
                                 MessageBoxButtons.OKCancel, Telerik.WinControls.RadMessageIcon.Exclamation) = DialogResult.OK Then
            ' Removes the rank at the remembered index once the user confirms with OK.
            Perms.UserRanks.RemoveAt(currentUserRank)

            modPermissions.Write()
            modPermissions.Read()

            DisplayUserRanks()

            currentUserRank = 0
            ' DisplayUserRanks does not set a selection, so the flag can be set after it. The move
            ' that it skips happens on the next line.
            skipSave = True
            lstUserRanks.SelectedIndex = 0
        End If
    End Sub

    Private Sub lstUserRanks_SelectedIndexChanging(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangingCancelEventArgs) Handles lstUserRanks.SelectedIndexChanging
        If skipSave Then
            skipSave = False
            Exit Sub
        End If

        If ValidateUserRank() = True Then
            SaveUserRank()
            ' SelectedItem is still the rank being left, so its caption follows the renamed text.
            lstUserRanks.SelectedItem.Text = txtUserRankName.Text
        Else
        End If

    End Sub

    Private Function ValidateUserRank() As Boolean

        ' No rank has its name locked here, unlike system rank 0.
        If txtUserRankIndex.Text = "" OrElse Not IsNumeric(txtUserRankIndex.Text) Then
            Return False
        ElseIf txtUserRankName.Text = "" OrElse txtUserRankChatPrefix.Text = "" OrElse cmbUserRankPrefixColor.Text = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub SaveUserRank()
        'Save Data to Nodes
        If currentUserRank < 0 Then : Exit Sub : End If

        ' The text-box values are assigned to the entry taken from Perms.UserRanks. Permissions is
        ' not touched, so ticks made through the checklist handler stay.
        Dim userRank = Perms.UserRanks(currentUserRank)
        userRank.Index = txtUserRankIndex.Text
        userRank.Rank = txtUserRankName.Text
        userRank.ChatPrefix = txtUserRankChatPrefix.Text
        ' User-rank colours are stored lower-cased. System-rank colours are stored exactly as
        ' typed.
        userRank.PrefixColour = cmbUserRankPrefixColor.Text.ToLower

        modPermissions.Write()
        modPermissions.Read()

    End Sub

    'COMMAND GROUPS
    Private Sub DisplayCommandGroups()
        lstCommandGroups.Items.Clear()
        For Each group As CommandGroup_ In Perms.CommandGroups
            lstCommandGroups.Items.Add(group.GroupName)
        Next
    End Sub

    Private Sub lstCommandGroups_SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles lstCommandGroups.SelectedIndexChanged
        If Not lstCommandGroups.SelectedIndex >= 0 Then : Exit Sub : End If

        currentCommandGroup = lstCommandGroups.SelectedIndex

        DisplayCommandGroup()

    End Sub

    Private Sub DisplayCommandGroup()
        If Not lstCommandGroups.SelectedIndex >= 0 Then : Exit Sub : End If

        ' Shows the group name, then ticks the group's permissions with the same trim matching
        ' used for user ranks.
        txtCommandGroupName.Text = Perms.CommandGroups(currentCommandGroup).GroupName

        'Reset Command Group Perms
        ClearCommandGroupPerms()

        'cancel if no permissions
        If IsNothing(Perms.CommandGroups(currentCommandGroup).Permissions) Then : Exit Sub : End If

        For Each item In lstvCommandPerms.Items
            If Perms.CommandGroups(currentCommandGroup).Permissions.Contains(item.Text.Trim) Then
                item.CheckState = ToggleState.On
            End If
        Next

    End Sub

    Private Sub ClearCommandGroupPerms()
        For Each item In lstvCommandPerms.Items
            item.CheckState = ToggleState.Off
        Next
    End Sub

    Private Sub ClearCommandGroupData()
        txtCommandGroupName.Text = ""
    End Sub

    Private Sub btnCommandGroupsNew_Click(sender As Object, e As EventArgs) Handles btnCommandGroupsNew.Click

        ClearCommandGroupData()

        Dim newCommandGroup As New CommandGroup_
        ' The new group gets an empty permission list. Its "cmdGroup." entry is missing from the
        ' checklists until permList is built again on the next load.
        newCommandGroup.GroupName = "New Group Name"
        newCommandGroup.Permissions = New List(Of String)

        Perms.CommandGroups.Add(newCommandGroup)

        modPermissions.Write()
        modPermissions.Read()

        DisplayCommandGroups()

        ' Selects the first group. The new group sits at the end of the list.
        lstCommandGroups.SelectedIndex = 0

    End Sub

    Private Sub btnCommandGroupsDelete_Click(sender As Object, e As EventArgs) Handles btnCommandGroupsDelete.Click
        If lstCommandGroups.Items.Count = 1 Then
            RadMessageBox.Show("You must have at least one Command Group and cannot delete the only remaining group.", "Delete Command Group",
                               MessageBoxButtons.OK, Telerik.WinControls.RadMessageIcon.Error)
            Exit Sub
        End If
        If RadMessageBox.Show("Are you sure you want to delete this command group?  This action cannot be undone.", "Delete Command Group",
                              MessageBoxButtons.OKCancel, Telerik.WinControls.RadMessageIcon.Exclamation) = DialogResult.OK Then

            ' Removal follows the same rules as user ranks: at least one group must remain, and
            ' the user must confirm.
            Perms.CommandGroups.RemoveAt(currentCommandGroup)
            modPermissions.Write()
            modPermissions.Read()

            DisplayCommandGroups()

            currentCommandGroup = 0
            ' The flag skips the save that the move on the next line would otherwise make with the
            ' deleted group's name.
            skipSave = True

            lstCommandGroups.SelectedIndex = 0
        End If
    End Sub

    Private Sub lstCommandGroups_SelectedIndexChanging(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangingCancelEventArgs) Handles lstCommandGroups.SelectedIndexChanging
        If skipSave Then
            skipSave = False
            Exit Sub
        End If

        If ValidateCommandGroup() = True Then
            SaveCommandGroup()
            ' Renames the caption of the group being left, which is still the selected item while
            ' this handler runs.
            lstCommandGroups.SelectedItem.Text = txtCommandGroupName.Text
        Else
        End If

    End Sub

    Private Function ValidateCommandGroup() As Boolean
        ' Only an empty name is refused, so two groups may share a name.
        If txtCommandGroupName.Text = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub SaveCommandGroup()
        'Save Data to Nodes
        If currentCommandGroup < 0 Then : Exit Sub : End If

        ' Only GroupName changes. Permission strings built from the old name and stored in user
        ' ranks keep the old name.
        Perms.CommandGroups(currentCommandGroup).GroupName = txtCommandGroupName.Text

        modPermissions.Write()
        modPermissions.Read()
    End Sub

    ''' <summary>
    ''' Runs when the selected item changes, not on a tick alone. It reads the item's current tick
    ''' state to decide between adding and removing.
    ''' </summary>
    Private Sub lstvUserPerms_SelectedItemChanged(sender As Object, e As Telerik.WinControls.UI.ListViewItemEventArgs) Handles lstvUserPerms.SelectedItemChanged
        If IsNothing(e.Item) Then : Exit Sub : End If
        If e.Item.CheckState = ToggleState.On Then
            ' Add does not check for an existing entry, so the same name can be stored twice, and
            ' Remove takes out one copy. No Write is called here, so the change stays in Perms
            ' until the next save, add or delete calls Write.
            Perms.UserRanks(currentUserRank).Permissions.Add(e.Item.Text)
        Else
            Perms.UserRanks(currentUserRank).Permissions.Remove(e.Item.Text)
        End If

    End Sub

    Private Sub lstvCommandPerms_SelectedItemChanged(sender As Object, e As Telerik.WinControls.UI.ListViewItemEventArgs) Handles lstvCommandPerms.SelectedItemChanged
        If IsNothing(e.Item) Then : Exit Sub : End If

        If e.Item.CheckState = ToggleState.On Then
            ' Same rule as the user-rank checklist, applied to the group at currentCommandGroup.
            Perms.CommandGroups(currentCommandGroup).Permissions.Add(e.Item.Text)
        Else
            Perms.CommandGroups(currentCommandGroup).Permissions.Remove(e.Item.Text)
        End If

    End Sub

    Private Sub FrmPermissions_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Disposes the form once it closes, so a new instance is needed to show it again.
        Me.Dispose()
    End Sub

    Private Sub cmbUserRankPrefixColor_SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles cmbUserRankPrefixColor.SelectedIndexChanged
        ' Repaints the swatch when the colour choice changes.
        lblUserRankPrefixColor.BackColor = Drawing.Color.FromName(CleanColorName(cmbUserRankPrefixColor.Text))
    End Sub

    Friend Function CleanColorName(colorName As String) As String
        ' Spaces are removed, "grey" is swapped for "gray", and the text is lower-cased, so
        ' Drawing.Color.FromName can match it: "light grey" becomes "lightgray".
        Return colorName.Replace(" ", "").Replace("grey", "gray").ToLower.Trim
    End Function

    Private Sub cmbSystemRankPrefixColor_SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles cmbSystemRankPrefixColor.SelectedIndexChanged
        ' Same swatch update for the system-rank colour box.
        lblSystemRankPrefixColor.BackColor = Drawing.Color.FromName(CleanColorName(cmbSystemRankPrefixColor.Text))
    End Sub
End Class
