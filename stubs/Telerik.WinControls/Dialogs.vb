' Stand-in for Telerik UI for WinForms: the folder dialog, the message box, the theme service and
' the zip helper.

Namespace Telerik.WinControls.UI

    ''' <summary>
    ''' Picks one folder; FileName is the folder chosen.
    ''' </summary>
    Public Class RadOpenFolderDialog
        Inherits Component

        Private ReadOnly dialog As New FolderBrowserDialog()

        ''' <summary>
        ''' Stored but never read, so one folder is picked at a time, whereas Telerik's dialog can
        ''' return several through FileNames when this is True.
        ''' </summary>
        Public Property MultiSelect As Boolean
        Public Property InitialDirectory As String

        Public ReadOnly Property FileName As String
            Get
                Return dialog.SelectedPath
            End Get
        End Property

        Public Function ShowDialog() As DialogResult
            If Not String.IsNullOrEmpty(InitialDirectory) Then dialog.SelectedPath = InitialDirectory
            Return dialog.ShowDialog()
        End Function
    End Class

End Namespace

Namespace Telerik.WinControls

    Public NotInheritable Class RadMessageBox
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As RadMessageIcon) As DialogResult
            Dim boxIcon As MessageBoxIcon
            Select Case icon
                Case RadMessageIcon.Info
                    boxIcon = MessageBoxIcon.Information
                Case RadMessageIcon.Question
                    boxIcon = MessageBoxIcon.Question
                Case RadMessageIcon.Exclamation
                    boxIcon = MessageBoxIcon.Exclamation
                Case RadMessageIcon.Error
                    boxIcon = MessageBoxIcon.Error
                Case Else
                    boxIcon = MessageBoxIcon.None
            End Select
            Return MessageBox.Show(text, caption, buttons, boxIcon)
        End Function
    End Class

    ''' <summary>
    ''' No theming is rebuilt: no theme package is loaded, and the controls keep the look of
    ''' System.Windows.Forms.
    ''' </summary>
    Public NotInheritable Class ThemeResolutionService
        Public Shared Property ApplicationThemeName As String

        ''' <summary>
        ''' fileName is ignored; Telerik's service would load that theme package and return True on
        ''' success.
        ''' </summary>
        Public Shared Function LoadPackageFile(fileName As String) As Boolean
            Return False
        End Function
    End Class

End Namespace

Namespace Telerik.WinControls.Zip.Extensions

    Public NotInheritable Class ZipFile
        Public Shared Sub CreateFromDirectory(sourceDirectoryName As String, destinationArchiveFileName As String,
                                              compressionLevel As IO.Compression.CompressionLevel, includeBaseDirectory As Boolean)
            Global.System.IO.Compression.ZipFile.CreateFromDirectory(sourceDirectoryName, destinationArchiveFileName, compressionLevel, includeBaseDirectory)
        End Sub
    End Class

End Namespace
