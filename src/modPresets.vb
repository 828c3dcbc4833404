Imports Newtonsoft.Json

Module modPresets
    ''' <summary>
    ''' Set only by Read, so Write has no target path until Read has run.
    ''' </summary>
    Dim PresetsConfigFile As String
    Public Presets As New Presets_

    ''' <summary>
    ''' Property names, including the lowercase ones, are the keys of TpPresets.json; renaming one
    ''' changes the file format.
    ''' </summary>
    Class Presets_
        ''' <summary>
        ''' Keeps presets in file order; if the JSON lacks this key, the list stays Nothing.
        ''' </summary>
        Public Property Presets As List(Of Preset_)
    End Class


    Class Preset_
        Public Property name As String
        Public Property preset As PresetCoords_
    End Class

    Class PresetCoords_
        Public Property x As Double
        Public Property y As Double
        Public Property z As Double
    End Class


    Function Read() As Boolean

        Try

            ' Presets_
            PresetsConfigFile = Config.InstallFolder & "\Config\TpPresets.json"
            Dim json As String = IO.File.ReadAllText(PresetsConfigFile)
            ' Assigned only after reading and deserializing both succeed, so on any exception the
            ' previous Presets object stays in place.
            Presets = JsonConvert.DeserializeObject(Of Presets_)(json)


        Catch ex As Exception
            Call LogException(ex)
            Return False
        End Try

        Return True
    End Function

    Function Write() As Boolean
        Try
            ' Overwrites the file Read loaded with the whole Presets object as indented JSON;
            ' errors are logged and return False.
            IO.File.WriteAllText(PresetsConfigFile, JsonConvert.SerializeObject(Presets, Formatting.Indented))

        Catch ex As Exception
            Call LogException(ex)
            Return False
        End Try

        Return True
    End Function


End Module
