' Lists the preset names in a list box and fills the name and x, y, z boxes from whichever entry
' is picked, mapping the selection back to Presets.Presets by index.
Imports Telerik.WinControls.UI.Data
Imports Telerik.WinControls.UI

Public Class FrmPresets

    Private Sub FrmPresets_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Read runs first so that DisplayPresets lists Presets.Presets as it then stands.
        modPresets.Read()
        DisplayPresets()
    End Sub

    Private Sub DisplayPresets()
        lstPresets.Items.Clear()

        For Each Preset In Presets.Presets
            lstPresets.Items.Add(Preset.name)
        Next
    End Sub

    Private Sub lstPresets_SelectedIndexChanged(sender As Object, e As PositionChangedEventArgs) Handles lstPresets.SelectedIndexChanged
        ' A negative index means nothing is selected, so the boxes keep their current contents.
        If lstPresets.SelectedIndex < 0 Then Exit Sub
        ClearPreset()

        ' The list holds the presets in file order, so its index is the preset's, even where names
        ' repeat.
        Dim selectedPreset = Presets.Presets(lstPresets.SelectedIndex)

        txtPresetName.Text = selectedPreset.name
        txtX.Text = selectedPreset.preset.x
        txtY.Text = selectedPreset.preset.y
        txtZ.Text = selectedPreset.preset.z

    End Sub

    Private Sub ClearPreset()
        txtPresetName.Text = ""
        txtX.Text = ""
        txtY.Text = ""
        txtZ.Text = ""
    End Sub
End Class
