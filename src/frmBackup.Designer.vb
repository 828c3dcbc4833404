<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBackup
    Inherits Telerik.WinControls.UI.RadForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnBackupRestore As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanel19 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents lstBackups As Telerik.WinControls.UI.RadListControl
    Friend WithEvents RadPanel18 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents btnArchiveInactivePlayers As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel118 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel117 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel116 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnBackupNow As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblLastBackupTime As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadButton2 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel114 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents swArchiveInactivePlayers As Telerik.WinControls.UI.RadToggleSwitch
    Friend WithEvents nudArchiveInactivePlayerDays As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents RadLabel113 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel112 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel111 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel110 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel109 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents swBackupDeleteEnabled As Telerik.WinControls.UI.RadToggleSwitch
    Friend WithEvents nudBackupKeepMax As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents nudBackupInterval As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents btnBackupOutputLocation As Telerik.WinControls.UI.RadButton
    Friend WithEvents cmbBackupCompressionType As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents swBackupEnabled As Telerik.WinControls.UI.RadToggleSwitch
    Friend WithEvents swBackupCompressionEnabled As Telerik.WinControls.UI.RadToggleSwitch
    Friend WithEvents txtBackupDestinationPath As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel105 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel106 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel107 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel108 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents ofdMain As Telerik.WinControls.UI.RadOpenFolderDialog
End Class
