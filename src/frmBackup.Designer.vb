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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RadLabel105 = New Telerik.WinControls.UI.RadLabel()
        Me.swBackupEnabled = New Telerik.WinControls.UI.RadToggleSwitch()
        Me.RadLabel106 = New Telerik.WinControls.UI.RadLabel()
        Me.swBackupCompressionEnabled = New Telerik.WinControls.UI.RadToggleSwitch()
        Me.RadLabel107 = New Telerik.WinControls.UI.RadLabel()
        Me.cmbBackupCompressionType = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel108 = New Telerik.WinControls.UI.RadLabel()
        Me.txtBackupDestinationPath = New Telerik.WinControls.UI.RadTextBox()
        Me.btnBackupOutputLocation = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel109 = New Telerik.WinControls.UI.RadLabel()
        Me.nudBackupInterval = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel110 = New Telerik.WinControls.UI.RadLabel()
        Me.swBackupDeleteEnabled = New Telerik.WinControls.UI.RadToggleSwitch()
        Me.RadLabel111 = New Telerik.WinControls.UI.RadLabel()
        Me.nudBackupKeepMax = New Telerik.WinControls.UI.RadSpinEditor()
        Me.RadLabel112 = New Telerik.WinControls.UI.RadLabel()
        Me.lblLastBackupTime = New Telerik.WinControls.UI.RadLabel()
        Me.btnBackupNow = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.lstBackups = New Telerik.WinControls.UI.RadListControl()
        Me.ofdMain = New Telerik.WinControls.UI.RadOpenFolderDialog()
        CType(Me.RadLabel105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swBackupEnabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swBackupCompressionEnabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBackupCompressionType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBackupDestinationPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBackupOutputLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBackupInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swBackupDeleteEnabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBackupKeepMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLastBackupTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBackupNow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstBackups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadLabel105
        '
        Me.RadLabel105.Location = New System.Drawing.Point(12, 14)
        Me.RadLabel105.Name = "RadLabel105"
        Me.RadLabel105.Text = "Backups Enabled"
        '
        'swBackupEnabled
        '
        Me.swBackupEnabled.Location = New System.Drawing.Point(150, 12)
        Me.swBackupEnabled.Name = "swBackupEnabled"
        Me.swBackupEnabled.Size = New System.Drawing.Size(50, 20)
        '
        'RadLabel106
        '
        Me.RadLabel106.Location = New System.Drawing.Point(12, 44)
        Me.RadLabel106.Name = "RadLabel106"
        Me.RadLabel106.Text = "Compression"
        '
        'swBackupCompressionEnabled
        '
        Me.swBackupCompressionEnabled.Location = New System.Drawing.Point(150, 42)
        Me.swBackupCompressionEnabled.Name = "swBackupCompressionEnabled"
        Me.swBackupCompressionEnabled.Size = New System.Drawing.Size(50, 20)
        '
        'RadLabel107
        '
        Me.RadLabel107.Location = New System.Drawing.Point(12, 74)
        Me.RadLabel107.Name = "RadLabel107"
        Me.RadLabel107.Text = "Compression Type"
        '
        'cmbBackupCompressionType
        '
        Me.cmbBackupCompressionType.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        Me.cmbBackupCompressionType.Items.AddRange(New Object() {"None", "Fastest", "Optimal"})
        Me.cmbBackupCompressionType.Location = New System.Drawing.Point(150, 72)
        Me.cmbBackupCompressionType.Name = "cmbBackupCompressionType"
        Me.cmbBackupCompressionType.Size = New System.Drawing.Size(150, 24)
        '
        'RadLabel108
        '
        Me.RadLabel108.Location = New System.Drawing.Point(12, 104)
        Me.RadLabel108.Name = "RadLabel108"
        Me.RadLabel108.Text = "Destination Folder"
        '
        'txtBackupDestinationPath
        '
        Me.txtBackupDestinationPath.Location = New System.Drawing.Point(150, 102)
        Me.txtBackupDestinationPath.Name = "txtBackupDestinationPath"
        Me.txtBackupDestinationPath.Size = New System.Drawing.Size(300, 24)
        '
        'btnBackupOutputLocation
        '
        Me.btnBackupOutputLocation.Location = New System.Drawing.Point(456, 102)
        Me.btnBackupOutputLocation.Name = "btnBackupOutputLocation"
        Me.btnBackupOutputLocation.Size = New System.Drawing.Size(30, 24)
        Me.btnBackupOutputLocation.Text = "..."
        '
        'RadLabel109
        '
        Me.RadLabel109.Location = New System.Drawing.Point(12, 134)
        Me.RadLabel109.Name = "RadLabel109"
        Me.RadLabel109.Text = "Interval (minutes)"
        '
        'nudBackupInterval
        '
        Me.nudBackupInterval.Location = New System.Drawing.Point(150, 132)
        Me.nudBackupInterval.Maximum = New Decimal(New Integer() {10080, 0, 0, 0})
        Me.nudBackupInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBackupInterval.Name = "nudBackupInterval"
        Me.nudBackupInterval.Size = New System.Drawing.Size(100, 24)
        '
        'RadLabel110
        '
        Me.RadLabel110.Location = New System.Drawing.Point(12, 164)
        Me.RadLabel110.Name = "RadLabel110"
        Me.RadLabel110.Text = "Delete Old Backups"
        '
        'swBackupDeleteEnabled
        '
        Me.swBackupDeleteEnabled.Location = New System.Drawing.Point(150, 162)
        Me.swBackupDeleteEnabled.Name = "swBackupDeleteEnabled"
        Me.swBackupDeleteEnabled.Size = New System.Drawing.Size(50, 20)
        '
        'RadLabel111
        '
        Me.RadLabel111.Location = New System.Drawing.Point(12, 194)
        Me.RadLabel111.Name = "RadLabel111"
        Me.RadLabel111.Text = "Backups To Keep"
        '
        'nudBackupKeepMax
        '
        Me.nudBackupKeepMax.Location = New System.Drawing.Point(150, 192)
        Me.nudBackupKeepMax.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudBackupKeepMax.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBackupKeepMax.Name = "nudBackupKeepMax"
        Me.nudBackupKeepMax.Size = New System.Drawing.Size(100, 24)
        '
        'RadLabel112
        '
        Me.RadLabel112.Location = New System.Drawing.Point(12, 224)
        Me.RadLabel112.Name = "RadLabel112"
        Me.RadLabel112.Text = "Last Backup"
        '
        'lblLastBackupTime
        '
        Me.lblLastBackupTime.Location = New System.Drawing.Point(150, 224)
        Me.lblLastBackupTime.Name = "lblLastBackupTime"
        Me.lblLastBackupTime.Text = ""
        '
        'btnBackupNow
        '
        Me.btnBackupNow.Location = New System.Drawing.Point(356, 220)
        Me.btnBackupNow.Name = "btnBackupNow"
        Me.btnBackupNow.Size = New System.Drawing.Size(130, 24)
        Me.btnBackupNow.Text = "Backup Now"
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(12, 260)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Text = "Backups"
        '
        'lstBackups
        '
        Me.lstBackups.Location = New System.Drawing.Point(12, 284)
        Me.lstBackups.Name = "lstBackups"
        Me.lstBackups.Size = New System.Drawing.Size(474, 150)
        '
        'ofdMain
        '
        '
        'frmBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 446)
        Me.Controls.Add(Me.RadLabel105)
        Me.Controls.Add(Me.swBackupEnabled)
        Me.Controls.Add(Me.RadLabel106)
        Me.Controls.Add(Me.swBackupCompressionEnabled)
        Me.Controls.Add(Me.RadLabel107)
        Me.Controls.Add(Me.cmbBackupCompressionType)
        Me.Controls.Add(Me.RadLabel108)
        Me.Controls.Add(Me.txtBackupDestinationPath)
        Me.Controls.Add(Me.btnBackupOutputLocation)
        Me.Controls.Add(Me.RadLabel109)
        Me.Controls.Add(Me.nudBackupInterval)
        Me.Controls.Add(Me.RadLabel110)
        Me.Controls.Add(Me.swBackupDeleteEnabled)
        Me.Controls.Add(Me.RadLabel111)
        Me.Controls.Add(Me.nudBackupKeepMax)
        Me.Controls.Add(Me.RadLabel112)
        Me.Controls.Add(Me.lblLastBackupTime)
        Me.Controls.Add(Me.btnBackupNow)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.lstBackups)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBackup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backups"
        CType(Me.RadLabel105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swBackupEnabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swBackupCompressionEnabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBackupCompressionType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBackupDestinationPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBackupOutputLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBackupInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swBackupDeleteEnabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBackupKeepMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLastBackupTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBackupNow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstBackups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
