<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEULA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEULA))
        Me.btnNoThanks = New Telerik.WinControls.UI.RadButton()
        Me.btnAgree = New Telerik.WinControls.UI.RadButton()
        Me.chkAgree = New Telerik.WinControls.UI.RadCheckBox()
        Me.RadTextBox1 = New Telerik.WinControls.UI.RadTextBox()
        CType(Me.btnNoThanks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAgree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNoThanks
        '
        Me.btnNoThanks.Location = New System.Drawing.Point(369, 268)
        Me.btnNoThanks.Name = "btnNoThanks"
        Me.btnNoThanks.Size = New System.Drawing.Size(118, 24)
        Me.btnNoThanks.TabIndex = 7
        Me.btnNoThanks.Text = "&No Thanks, I'm Out!"
        '
        'btnAgree
        '
        Me.btnAgree.Location = New System.Drawing.Point(243, 268)
        Me.btnAgree.Name = "btnAgree"
        Me.btnAgree.Size = New System.Drawing.Size(110, 24)
        Me.btnAgree.TabIndex = 5
        Me.btnAgree.Text = "I &Agree"
        '
        'chkAgree
        '
        Me.chkAgree.Location = New System.Drawing.Point(12, 235)
        Me.chkAgree.Name = "chkAgree"
        Me.chkAgree.Size = New System.Drawing.Size(191, 18)
        Me.chkAgree.TabIndex = 6
        Me.chkAgree.Text = "I agree to the above terms of use."
        '
        'RadTextBox1
        '
        Me.RadTextBox1.AutoSize = False
        Me.RadTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadTextBox1.Location = New System.Drawing.Point(12, 12)
        Me.RadTextBox1.Multiline = True
        Me.RadTextBox1.Name = "RadTextBox1"
        Me.RadTextBox1.ReadOnly = True
        Me.RadTextBox1.Size = New System.Drawing.Size(700, 217)
        Me.RadTextBox1.TabIndex = 4
        Me.RadTextBox1.TabStop = False
        Me.RadTextBox1.Text = resources.GetString("RadTextBox1.Text")
        '
        'FrmEULA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 312)
        Me.Controls.Add(Me.btnNoThanks)
        Me.Controls.Add(Me.btnAgree)
        Me.Controls.Add(Me.chkAgree)
        Me.Controls.Add(Me.RadTextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEULA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Survive The Nights Admin EULA (End User License Agreement)"
        CType(Me.btnNoThanks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAgree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnNoThanks As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnAgree As Telerik.WinControls.UI.RadButton
    Friend WithEvents chkAgree As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents RadTextBox1 As Telerik.WinControls.UI.RadTextBox
End Class
