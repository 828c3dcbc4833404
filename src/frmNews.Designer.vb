<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNews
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.wbCENews = New System.Windows.Forms.WebBrowser()
        Me.llWebView = New System.Windows.Forms.LinkLabel()
        Me.lblPublishInfo = New System.Windows.Forms.Label()
        Me.lstTitles = New Telerik.WinControls.UI.RadListControl()
        CType(Me.lstTitles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(823, 987)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 17)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "CTRL-Mouse Wheel to Zoom"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(616, 23)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Article List"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wbCENews
        '
        Me.wbCENews.AllowWebBrowserDrop = False
        Me.wbCENews.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbCENews.IsWebBrowserContextMenuEnabled = False
        Me.wbCENews.Location = New System.Drawing.Point(12, 269)
        Me.wbCENews.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbCENews.Name = "wbCENews"
        Me.wbCENews.ScriptErrorsSuppressed = True
        Me.wbCENews.Size = New System.Drawing.Size(616, 537)
        Me.wbCENews.TabIndex = 10
        Me.wbCENews.WebBrowserShortcutsEnabled = False
        '
        'llWebView
        '
        Me.llWebView.ActiveLinkColor = System.Drawing.Color.Blue
        Me.llWebView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llWebView.AutoSize = True
        Me.llWebView.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.llWebView.Location = New System.Drawing.Point(543, 241)
        Me.llWebView.Name = "llWebView"
        Me.llWebView.Size = New System.Drawing.Size(85, 17)
        Me.llWebView.TabIndex = 9
        Me.llWebView.TabStop = True
        Me.llWebView.Text = "View Original"
        Me.llWebView.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'lblPublishInfo
        '
        Me.lblPublishInfo.AutoSize = True
        Me.lblPublishInfo.Location = New System.Drawing.Point(9, 241)
        Me.lblPublishInfo.Name = "lblPublishInfo"
        Me.lblPublishInfo.Size = New System.Drawing.Size(87, 17)
        Me.lblPublishInfo.TabIndex = 8
        Me.lblPublishInfo.Text = "Published on "
        '
        'lstTitles
        '
        Me.lstTitles.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstTitles.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lstTitles.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTitles.ItemHeight = 24
        Me.lstTitles.Location = New System.Drawing.Point(13, 35)
        Me.lstTitles.Name = "lstTitles"
        '
        '
        '
        Me.lstTitles.RootElement.ControlBounds = New System.Drawing.Rectangle(13, 35, 120, 95)
        Me.lstTitles.Size = New System.Drawing.Size(615, 199)
        Me.lstTitles.TabIndex = 13
        '
        'frmNews
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 818)
        Me.Controls.Add(Me.lstTitles)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.wbCENews)
        Me.Controls.Add(Me.llWebView)
        Me.Controls.Add(Me.lblPublishInfo)
        Me.Name = "frmNews"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Survive the Nights News"
        CType(Me.lstTitles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents wbCENews As System.Windows.Forms.WebBrowser
    Friend WithEvents llWebView As System.Windows.Forms.LinkLabel
    Friend WithEvents lblPublishInfo As System.Windows.Forms.Label
    Friend WithEvents lstTitles As Telerik.WinControls.UI.RadListControl
End Class
