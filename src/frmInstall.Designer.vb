<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstall
    Inherits Telerik.WinControls.UI.RadForm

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RadLabel101 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel102 = New Telerik.WinControls.UI.RadLabel()
        Me.txtSteamCMDPath = New Telerik.WinControls.UI.RadTextBox()
        Me.btnSetSteamCMDPath = New Telerik.WinControls.UI.RadButton()
        Me.btnSteamCMDInstall = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.txtInstallFolder = New Telerik.WinControls.UI.RadTextBox()
        Me.btnSetInstallFolder = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.rdoStableVersion = New Telerik.WinControls.UI.RadRadioButton()
        Me.rdoExperimentalVersion = New Telerik.WinControls.UI.RadRadioButton()
        Me.btnInstallGameServer = New Telerik.WinControls.UI.RadButton()
        Me.ofdMain = New Telerik.WinControls.UI.RadOpenFolderDialog()
        CType(Me.RadLabel101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSteamCMDPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSetSteamCMDPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSteamCMDInstall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInstallFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSetInstallFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdoStableVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdoExperimentalVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnInstallGameServer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadLabel101
        '
        Me.RadLabel101.Location = New System.Drawing.Point(12, 12)
        Me.RadLabel101.Name = "RadLabel101"
        Me.RadLabel101.Text = "SteamCMD"
        '
        'RadLabel102
        '
        Me.RadLabel102.Location = New System.Drawing.Point(12, 42)
        Me.RadLabel102.Name = "RadLabel102"
        Me.RadLabel102.Text = "SteamCMD Folder"
        '
        'txtSteamCMDPath
        '
        Me.txtSteamCMDPath.Location = New System.Drawing.Point(130, 40)
        Me.txtSteamCMDPath.Name = "txtSteamCMDPath"
        Me.txtSteamCMDPath.Size = New System.Drawing.Size(330, 24)
        '
        'btnSetSteamCMDPath
        '
        Me.btnSetSteamCMDPath.Location = New System.Drawing.Point(466, 40)
        Me.btnSetSteamCMDPath.Name = "btnSetSteamCMDPath"
        Me.btnSetSteamCMDPath.Size = New System.Drawing.Size(30, 24)
        Me.btnSetSteamCMDPath.Text = "..."
        '
        'btnSteamCMDInstall
        '
        Me.btnSteamCMDInstall.Location = New System.Drawing.Point(346, 70)
        Me.btnSteamCMDInstall.Name = "btnSteamCMDInstall"
        Me.btnSteamCMDInstall.Size = New System.Drawing.Size(150, 24)
        Me.btnSteamCMDInstall.Text = "Install SteamCMD"
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(12, 112)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Text = "Game Server"
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(12, 142)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Text = "Install Folder"
        '
        'txtInstallFolder
        '
        Me.txtInstallFolder.Location = New System.Drawing.Point(130, 140)
        Me.txtInstallFolder.Name = "txtInstallFolder"
        Me.txtInstallFolder.Size = New System.Drawing.Size(330, 24)
        '
        'btnSetInstallFolder
        '
        Me.btnSetInstallFolder.Location = New System.Drawing.Point(466, 140)
        Me.btnSetInstallFolder.Name = "btnSetInstallFolder"
        Me.btnSetInstallFolder.Size = New System.Drawing.Size(30, 24)
        Me.btnSetInstallFolder.Text = "..."
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(12, 172)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Text = "Server Build"
        '
        'rdoStableVersion
        '
        Me.rdoStableVersion.Location = New System.Drawing.Point(130, 172)
        Me.rdoStableVersion.Checked = True
        Me.rdoStableVersion.Name = "rdoStableVersion"
        Me.rdoStableVersion.Size = New System.Drawing.Size(100, 18)
        Me.rdoStableVersion.Text = "Stable"
        '
        'rdoExperimentalVersion
        '
        Me.rdoExperimentalVersion.Location = New System.Drawing.Point(240, 172)
        Me.rdoExperimentalVersion.Name = "rdoExperimentalVersion"
        Me.rdoExperimentalVersion.Size = New System.Drawing.Size(110, 18)
        Me.rdoExperimentalVersion.Text = "Experimental"
        '
        'btnInstallGameServer
        '
        Me.btnInstallGameServer.Location = New System.Drawing.Point(346, 200)
        Me.btnInstallGameServer.Name = "btnInstallGameServer"
        Me.btnInstallGameServer.Size = New System.Drawing.Size(150, 24)
        Me.btnInstallGameServer.Text = "Install Game Server"
        '
        'ofdMain
        '
        '
        'frmInstall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 240)
        Me.Controls.Add(Me.RadLabel101)
        Me.Controls.Add(Me.RadLabel102)
        Me.Controls.Add(Me.txtSteamCMDPath)
        Me.Controls.Add(Me.btnSetSteamCMDPath)
        Me.Controls.Add(Me.btnSteamCMDInstall)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.txtInstallFolder)
        Me.Controls.Add(Me.btnSetInstallFolder)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.rdoStableVersion)
        Me.Controls.Add(Me.rdoExperimentalVersion)
        Me.Controls.Add(Me.btnInstallGameServer)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInstall"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Install / Update"
        CType(Me.RadLabel101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSteamCMDPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSetSteamCMDPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSteamCMDInstall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInstallFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSetInstallFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdoStableVersion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdoExperimentalVersion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnInstallGameServer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnInstallGameServer As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtInstallFolder As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnSetInstallFolder As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel101 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanel17 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents txtSteamCMDPath As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel102 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel66 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnSetSteamCMDPath As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnSteamCMDInstall As Telerik.WinControls.UI.RadButton
    Friend WithEvents ofdMain As Telerik.WinControls.UI.RadOpenFolderDialog
    Friend WithEvents rdoExperimentalVersion As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents rdoStableVersion As Telerik.WinControls.UI.RadRadioButton
End Class
