<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPresets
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPresets))
        Me.lstPresets = New Telerik.WinControls.UI.RadListControl()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.txtX = New Telerik.WinControls.UI.RadTextBox()
        Me.txtY = New Telerik.WinControls.UI.RadTextBox()
        Me.txtZ = New Telerik.WinControls.UI.RadTextBox()
        Me.txtPresetName = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        CType(Me.lstPresets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPresetName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstPresets
        '
        Me.lstPresets.ItemHeight = 24
        Me.lstPresets.Location = New System.Drawing.Point(13, 25)
        Me.lstPresets.Name = "lstPresets"
        Me.lstPresets.Size = New System.Drawing.Size(141, 328)
        Me.lstPresets.TabIndex = 0
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(191, 73)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(13, 18)
        Me.RadLabel1.TabIndex = 1
        Me.RadLabel1.Text = "X"
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(191, 103)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(12, 18)
        Me.RadLabel2.TabIndex = 2
        Me.RadLabel2.Text = "Y"
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(192, 133)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(13, 18)
        Me.RadLabel3.TabIndex = 3
        Me.RadLabel3.Text = "Z"
        '
        'txtX
        '
        Me.txtX.Location = New System.Drawing.Point(210, 67)
        Me.txtX.Name = "txtX"
        Me.txtX.ReadOnly = True
        Me.txtX.Size = New System.Drawing.Size(145, 24)
        Me.txtX.TabIndex = 4
        '
        'txtY
        '
        Me.txtY.Location = New System.Drawing.Point(210, 97)
        Me.txtY.Name = "txtY"
        Me.txtY.ReadOnly = True
        Me.txtY.Size = New System.Drawing.Size(145, 24)
        Me.txtY.TabIndex = 5
        '
        'txtZ
        '
        Me.txtZ.Location = New System.Drawing.Point(210, 127)
        Me.txtZ.Name = "txtZ"
        Me.txtZ.ReadOnly = True
        Me.txtZ.Size = New System.Drawing.Size(145, 24)
        Me.txtZ.TabIndex = 6
        '
        'txtPresetName
        '
        Me.txtPresetName.Location = New System.Drawing.Point(210, 37)
        Me.txtPresetName.Name = "txtPresetName"
        Me.txtPresetName.ReadOnly = True
        Me.txtPresetName.Size = New System.Drawing.Size(145, 24)
        Me.txtPresetName.TabIndex = 8
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(169, 43)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(36, 18)
        Me.RadLabel4.TabIndex = 7
        Me.RadLabel4.Text = "Name"
        '
        'FrmPresets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 374)
        Me.Controls.Add(Me.txtPresetName)
        Me.Controls.Add(Me.RadLabel4)
        Me.Controls.Add(Me.txtZ)
        Me.Controls.Add(Me.txtY)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.lstPresets)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPresets"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preset Viewer"
        CType(Me.lstPresets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPresetName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lstPresets As Telerik.WinControls.UI.RadListControl
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtX As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtY As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtZ As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtPresetName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
End Class
