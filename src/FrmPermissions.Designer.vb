<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmPermissions
    Inherits Telerik.WinControls.UI.RadForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPermissions))
        Dim RadListDataItem1 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem2 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem3 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem4 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem5 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem6 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem7 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem8 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem9 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem10 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem11 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem12 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem13 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem14 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem15 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem16 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem17 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem18 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem19 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem20 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem21 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem22 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem23 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem24 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.lstSystemRanks = New Telerik.WinControls.UI.RadListControl()
        Me.lstUserRanks = New Telerik.WinControls.UI.RadListControl()
        Me.lstCommandGroups = New Telerik.WinControls.UI.RadListControl()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.txtSystemRankIndex = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSystemRankName = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSystemRankChatPrefix = New Telerik.WinControls.UI.RadTextBox()
        Me.txtUserRankChatPrefix = New Telerik.WinControls.UI.RadTextBox()
        Me.txtUserRankName = New Telerik.WinControls.UI.RadTextBox()
        Me.txtUserRankIndex = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.lstvUserPerms = New Telerik.WinControls.UI.RadListView()
        Me.lstvCommandPerms = New Telerik.WinControls.UI.RadListView()
        Me.RadSeparator1 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator2 = New Telerik.WinControls.UI.RadSeparator()
        Me.btnUserRanksNew = New Telerik.WinControls.UI.RadButton()
        Me.btnUserRanksDelete = New Telerik.WinControls.UI.RadButton()
        Me.btnSystemRanksDelete = New Telerik.WinControls.UI.RadButton()
        Me.btnSystemRanksNew = New Telerik.WinControls.UI.RadButton()
        Me.txtCommandGroupName = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.btnCommandGroupsDelete = New Telerik.WinControls.UI.RadButton()
        Me.btnCommandGroupsNew = New Telerik.WinControls.UI.RadButton()
        Me.ttPerms = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbUserRankPrefixColor = New Telerik.WinControls.UI.RadDropDownList()
        Me.lblUserRankPrefixColor = New Telerik.WinControls.UI.RadLabel()
        Me.lblSystemRankPrefixColor = New Telerik.WinControls.UI.RadLabel()
        Me.cmbSystemRankPrefixColor = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstSystemRanks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstUserRanks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstCommandGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSystemRankIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSystemRankName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSystemRankChatPrefix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserRankChatPrefix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserRankName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserRankIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstvUserPerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstvCommandPerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnUserRanksNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnUserRanksDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSystemRanksDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSystemRanksNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommandGroupName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCommandGroupsDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCommandGroupsNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUserRankPrefixColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUserRankPrefixColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSystemRankPrefixColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSystemRankPrefixColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadLabel1
        '
        Me.RadLabel1.Location = New System.Drawing.Point(30, 12)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(75, 18)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "System Ranks"
        '
        'RadLabel2
        '
        Me.RadLabel2.Location = New System.Drawing.Point(30, 166)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.Size = New System.Drawing.Size(61, 18)
        Me.RadLabel2.TabIndex = 1
        Me.RadLabel2.Text = "User Ranks"
        '
        'RadLabel3
        '
        Me.RadLabel3.Location = New System.Drawing.Point(30, 442)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.Size = New System.Drawing.Size(98, 18)
        Me.RadLabel3.TabIndex = 2
        Me.RadLabel3.Text = "Command Groups"
        '
        'lstSystemRanks
        '
        Me.lstSystemRanks.ItemHeight = 24
        Me.lstSystemRanks.Location = New System.Drawing.Point(30, 36)
        Me.lstSystemRanks.Name = "lstSystemRanks"
        Me.lstSystemRanks.Size = New System.Drawing.Size(133, 95)
        Me.lstSystemRanks.SortStyle = Telerik.WinControls.Enumerations.SortStyle.None
        Me.lstSystemRanks.TabIndex = 1
        '
        'lstUserRanks
        '
        Me.lstUserRanks.ItemHeight = 24
        Me.lstUserRanks.Location = New System.Drawing.Point(30, 190)
        Me.lstUserRanks.Name = "lstUserRanks"
        Me.lstUserRanks.Size = New System.Drawing.Size(133, 224)
        Me.lstUserRanks.TabIndex = 8
        '
        'lstCommandGroups
        '
        Me.lstCommandGroups.ItemHeight = 24
        Me.lstCommandGroups.Location = New System.Drawing.Point(30, 466)
        Me.lstCommandGroups.Name = "lstCommandGroups"
        Me.lstCommandGroups.Size = New System.Drawing.Size(133, 224)
        Me.lstCommandGroups.TabIndex = 16
        '
        'RadLabel4
        '
        Me.RadLabel4.Location = New System.Drawing.Point(235, 23)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.Size = New System.Drawing.Size(33, 18)
        Me.RadLabel4.TabIndex = 6
        Me.RadLabel4.Text = "Index"
        '
        'RadLabel5
        '
        Me.RadLabel5.Location = New System.Drawing.Point(232, 53)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.Size = New System.Drawing.Size(36, 18)
        Me.RadLabel5.TabIndex = 7
        Me.RadLabel5.Text = "Name"
        '
        'RadLabel6
        '
        Me.RadLabel6.Location = New System.Drawing.Point(208, 83)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.Size = New System.Drawing.Size(60, 18)
        Me.RadLabel6.TabIndex = 8
        Me.RadLabel6.Text = "Chat Prefix"
        '
        'txtSystemRankIndex
        '
        Me.txtSystemRankIndex.Location = New System.Drawing.Point(274, 22)
        Me.txtSystemRankIndex.Name = "txtSystemRankIndex"
        Me.txtSystemRankIndex.ReadOnly = True
        Me.txtSystemRankIndex.Size = New System.Drawing.Size(43, 24)
        Me.txtSystemRankIndex.TabIndex = 4
        Me.txtSystemRankIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSystemRankName
        '
        Me.txtSystemRankName.Location = New System.Drawing.Point(274, 52)
        Me.txtSystemRankName.Name = "txtSystemRankName"
        Me.txtSystemRankName.Size = New System.Drawing.Size(100, 24)
        Me.txtSystemRankName.TabIndex = 5
        '
        'txtSystemRankChatPrefix
        '
        Me.txtSystemRankChatPrefix.Location = New System.Drawing.Point(274, 82)
        Me.txtSystemRankChatPrefix.Name = "txtSystemRankChatPrefix"
        Me.txtSystemRankChatPrefix.Size = New System.Drawing.Size(126, 24)
        Me.txtSystemRankChatPrefix.TabIndex = 6
        '
        'txtUserRankChatPrefix
        '
        Me.txtUserRankChatPrefix.Location = New System.Drawing.Point(274, 234)
        Me.txtUserRankChatPrefix.Name = "txtUserRankChatPrefix"
        Me.txtUserRankChatPrefix.Size = New System.Drawing.Size(126, 24)
        Me.txtUserRankChatPrefix.TabIndex = 13
        '
        'txtUserRankName
        '
        Me.txtUserRankName.Location = New System.Drawing.Point(274, 204)
        Me.txtUserRankName.Name = "txtUserRankName"
        Me.txtUserRankName.Size = New System.Drawing.Size(126, 24)
        Me.txtUserRankName.TabIndex = 12
        '
        'txtUserRankIndex
        '
        Me.txtUserRankIndex.Location = New System.Drawing.Point(274, 174)
        Me.txtUserRankIndex.Name = "txtUserRankIndex"
        Me.txtUserRankIndex.ReadOnly = True
        Me.txtUserRankIndex.Size = New System.Drawing.Size(43, 24)
        Me.txtUserRankIndex.TabIndex = 11
        Me.txtUserRankIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadLabel8
        '
        Me.RadLabel8.Location = New System.Drawing.Point(204, 265)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.Size = New System.Drawing.Size(64, 18)
        Me.RadLabel8.TabIndex = 17
        Me.RadLabel8.Text = "Prefix Color"
        '
        'RadLabel9
        '
        Me.RadLabel9.Location = New System.Drawing.Point(208, 235)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.Size = New System.Drawing.Size(60, 18)
        Me.RadLabel9.TabIndex = 16
        Me.RadLabel9.Text = "Chat Prefix"
        '
        'RadLabel10
        '
        Me.RadLabel10.Location = New System.Drawing.Point(232, 205)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.Size = New System.Drawing.Size(36, 18)
        Me.RadLabel10.TabIndex = 15
        Me.RadLabel10.Text = "Name"
        '
        'RadLabel11
        '
        Me.RadLabel11.Location = New System.Drawing.Point(235, 175)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.Size = New System.Drawing.Size(33, 18)
        Me.RadLabel11.TabIndex = 14
        Me.RadLabel11.Text = "Index"
        '
        'lstvUserPerms
        '
        Me.lstvUserPerms.AllowEdit = False
        Me.lstvUserPerms.CheckOnClickMode = Telerik.WinControls.UI.CheckOnClickMode.FirstClick
        Me.lstvUserPerms.EnableSorting = True
        Me.lstvUserPerms.GroupItemSize = New System.Drawing.Size(200, 28)
        Me.lstvUserPerms.ItemSize = New System.Drawing.Size(200, 28)
        Me.lstvUserPerms.Location = New System.Drawing.Point(408, 175)
        Me.lstvUserPerms.MultiSelect = True
        Me.lstvUserPerms.Name = "lstvUserPerms"
        Me.lstvUserPerms.ShowCheckBoxes = True
        Me.lstvUserPerms.Size = New System.Drawing.Size(223, 239)
        Me.lstvUserPerms.TabIndex = 15
        '
        'lstvCommandPerms
        '
        Me.lstvCommandPerms.CheckOnClickMode = Telerik.WinControls.UI.CheckOnClickMode.FirstClick
        Me.lstvCommandPerms.GroupItemSize = New System.Drawing.Size(200, 28)
        Me.lstvCommandPerms.ItemSize = New System.Drawing.Size(200, 28)
        Me.lstvCommandPerms.Location = New System.Drawing.Point(408, 451)
        Me.lstvCommandPerms.MultiSelect = True
        Me.lstvCommandPerms.Name = "lstvCommandPerms"
        Me.lstvCommandPerms.ShowCheckBoxes = True
        Me.lstvCommandPerms.Size = New System.Drawing.Size(223, 239)
        Me.lstvCommandPerms.TabIndex = 20
        '
        'RadSeparator1
        '
        Me.RadSeparator1.Location = New System.Drawing.Point(30, 150)
        Me.RadSeparator1.Name = "RadSeparator1"
        Me.RadSeparator1.Size = New System.Drawing.Size(601, 10)
        Me.RadSeparator1.TabIndex = 25
        '
        'RadSeparator2
        '
        Me.RadSeparator2.Location = New System.Drawing.Point(28, 426)
        Me.RadSeparator2.Name = "RadSeparator2"
        Me.RadSeparator2.Size = New System.Drawing.Size(603, 10)
        Me.RadSeparator2.TabIndex = 26
        '
        'btnUserRanksNew
        '
        Me.btnUserRanksNew.Image = CType(resources.GetObject("btnUserRanksNew.Image"), System.Drawing.Image)
        Me.btnUserRanksNew.Location = New System.Drawing.Point(169, 190)
        Me.btnUserRanksNew.Name = "btnUserRanksNew"
        Me.btnUserRanksNew.Size = New System.Drawing.Size(24, 24)
        Me.btnUserRanksNew.TabIndex = 9
        Me.ttPerms.SetToolTip(Me.btnUserRanksNew, "Add New User Rank")
        '
        'btnUserRanksDelete
        '
        Me.btnUserRanksDelete.Image = CType(resources.GetObject("btnUserRanksDelete.Image"), System.Drawing.Image)
        Me.btnUserRanksDelete.Location = New System.Drawing.Point(169, 220)
        Me.btnUserRanksDelete.Name = "btnUserRanksDelete"
        Me.btnUserRanksDelete.Size = New System.Drawing.Size(24, 24)
        Me.btnUserRanksDelete.TabIndex = 10
        Me.ttPerms.SetToolTip(Me.btnUserRanksDelete, "Remove Selected User Rank")
        '
        'btnSystemRanksDelete
        '
        Me.btnSystemRanksDelete.Image = CType(resources.GetObject("btnSystemRanksDelete.Image"), System.Drawing.Image)
        Me.btnSystemRanksDelete.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSystemRanksDelete.Location = New System.Drawing.Point(169, 66)
        Me.btnSystemRanksDelete.Name = "btnSystemRanksDelete"
        Me.btnSystemRanksDelete.Size = New System.Drawing.Size(24, 24)
        Me.btnSystemRanksDelete.TabIndex = 3
        Me.ttPerms.SetToolTip(Me.btnSystemRanksDelete, "Remove Selected System Rank")
        '
        'btnSystemRanksNew
        '
        Me.btnSystemRanksNew.Image = CType(resources.GetObject("btnSystemRanksNew.Image"), System.Drawing.Image)
        Me.btnSystemRanksNew.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSystemRanksNew.Location = New System.Drawing.Point(169, 36)
        Me.btnSystemRanksNew.Name = "btnSystemRanksNew"
        Me.btnSystemRanksNew.Size = New System.Drawing.Size(24, 24)
        Me.btnSystemRanksNew.TabIndex = 2
        Me.ttPerms.SetToolTip(Me.btnSystemRanksNew, "Add New System Rank")
        '
        'txtCommandGroupName
        '
        Me.txtCommandGroupName.Location = New System.Drawing.Point(274, 464)
        Me.txtCommandGroupName.Name = "txtCommandGroupName"
        Me.txtCommandGroupName.Size = New System.Drawing.Size(126, 24)
        Me.txtCommandGroupName.TabIndex = 19
        '
        'RadLabel12
        '
        Me.RadLabel12.Location = New System.Drawing.Point(232, 465)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.Size = New System.Drawing.Size(36, 18)
        Me.RadLabel12.TabIndex = 31
        Me.RadLabel12.Text = "Name"
        '
        'btnCommandGroupsDelete
        '
        Me.btnCommandGroupsDelete.Image = CType(resources.GetObject("btnCommandGroupsDelete.Image"), System.Drawing.Image)
        Me.btnCommandGroupsDelete.Location = New System.Drawing.Point(169, 495)
        Me.btnCommandGroupsDelete.Name = "btnCommandGroupsDelete"
        Me.btnCommandGroupsDelete.Size = New System.Drawing.Size(24, 24)
        Me.btnCommandGroupsDelete.TabIndex = 18
        Me.ttPerms.SetToolTip(Me.btnCommandGroupsDelete, "Remove Selected Command Group")
        '
        'btnCommandGroupsNew
        '
        Me.btnCommandGroupsNew.Image = CType(resources.GetObject("btnCommandGroupsNew.Image"), System.Drawing.Image)
        Me.btnCommandGroupsNew.Location = New System.Drawing.Point(169, 465)
        Me.btnCommandGroupsNew.Name = "btnCommandGroupsNew"
        Me.btnCommandGroupsNew.Size = New System.Drawing.Size(24, 24)
        Me.btnCommandGroupsNew.TabIndex = 17
        Me.ttPerms.SetToolTip(Me.btnCommandGroupsNew, "Add New Command Group")
        '
        'cmbUserRankPrefixColor
        '
        Me.cmbUserRankPrefixColor.DropDownAnimationEnabled = True
        Me.cmbUserRankPrefixColor.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        RadListDataItem1.Text = "Black"
        RadListDataItem2.Text = "Blue"
        RadListDataItem3.Text = "Cyan"
        RadListDataItem4.Text = "Dark Gray"
        RadListDataItem5.Text = "Dark Red"
        RadListDataItem6.Text = "Gray"
        RadListDataItem7.Text = "Green"
        RadListDataItem8.Text = "Magenta"
        RadListDataItem9.Text = "Purple"
        RadListDataItem10.Text = "Red"
        RadListDataItem11.Text = "White"
        RadListDataItem12.Text = "Yellow"
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem1)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem2)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem3)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem4)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem5)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem6)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem7)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem8)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem9)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem10)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem11)
        Me.cmbUserRankPrefixColor.Items.Add(RadListDataItem12)
        Me.cmbUserRankPrefixColor.Location = New System.Drawing.Point(305, 262)
        Me.cmbUserRankPrefixColor.Name = "cmbUserRankPrefixColor"
        Me.cmbUserRankPrefixColor.Size = New System.Drawing.Size(95, 24)
        Me.cmbUserRankPrefixColor.TabIndex = 33
        '
        'lblUserRankPrefixColor
        '
        Me.lblUserRankPrefixColor.AutoSize = False
        Me.lblUserRankPrefixColor.Location = New System.Drawing.Point(274, 262)
        Me.lblUserRankPrefixColor.Name = "lblUserRankPrefixColor"
        Me.lblUserRankPrefixColor.Size = New System.Drawing.Size(25, 24)
        Me.lblUserRankPrefixColor.TabIndex = 34
        '
        'lblSystemRankPrefixColor
        '
        Me.lblSystemRankPrefixColor.AutoSize = False
        Me.lblSystemRankPrefixColor.Location = New System.Drawing.Point(274, 112)
        Me.lblSystemRankPrefixColor.Name = "lblSystemRankPrefixColor"
        Me.lblSystemRankPrefixColor.Size = New System.Drawing.Size(25, 24)
        Me.lblSystemRankPrefixColor.TabIndex = 37
        '
        'cmbSystemRankPrefixColor
        '
        Me.cmbSystemRankPrefixColor.DropDownAnimationEnabled = True
        Me.cmbSystemRankPrefixColor.DropDownStyle = Telerik.WinControls.RadDropDownStyle.DropDownList
        RadListDataItem13.Text = "Black"
        RadListDataItem14.Text = "Blue"
        RadListDataItem15.Text = "Cyan"
        RadListDataItem16.Text = "Dark Gray"
        RadListDataItem17.Text = "Dark Red"
        RadListDataItem18.Text = "Gray"
        RadListDataItem19.Text = "Green"
        RadListDataItem20.Text = "Magenta"
        RadListDataItem21.Text = "Purple"
        RadListDataItem22.Text = "Red"
        RadListDataItem23.Text = "White"
        RadListDataItem24.Text = "Yellow"
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem13)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem14)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem15)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem16)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem17)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem18)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem19)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem20)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem21)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem22)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem23)
        Me.cmbSystemRankPrefixColor.Items.Add(RadListDataItem24)
        Me.cmbSystemRankPrefixColor.Location = New System.Drawing.Point(305, 112)
        Me.cmbSystemRankPrefixColor.Name = "cmbSystemRankPrefixColor"
        Me.cmbSystemRankPrefixColor.Size = New System.Drawing.Size(95, 24)
        Me.cmbSystemRankPrefixColor.TabIndex = 36
        '
        'RadLabel13
        '
        Me.RadLabel13.Location = New System.Drawing.Point(204, 115)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.Size = New System.Drawing.Size(64, 18)
        Me.RadLabel13.TabIndex = 35
        Me.RadLabel13.Text = "Prefix Color"
        '
        'FrmPermissions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(663, 708)
        Me.Controls.Add(Me.lblSystemRankPrefixColor)
        Me.Controls.Add(Me.cmbSystemRankPrefixColor)
        Me.Controls.Add(Me.RadLabel13)
        Me.Controls.Add(Me.lblUserRankPrefixColor)
        Me.Controls.Add(Me.cmbUserRankPrefixColor)
        Me.Controls.Add(Me.btnCommandGroupsDelete)
        Me.Controls.Add(Me.btnCommandGroupsNew)
        Me.Controls.Add(Me.txtCommandGroupName)
        Me.Controls.Add(Me.RadLabel12)
        Me.Controls.Add(Me.btnSystemRanksDelete)
        Me.Controls.Add(Me.btnSystemRanksNew)
        Me.Controls.Add(Me.btnUserRanksDelete)
        Me.Controls.Add(Me.btnUserRanksNew)
        Me.Controls.Add(Me.RadSeparator2)
        Me.Controls.Add(Me.RadSeparator1)
        Me.Controls.Add(Me.lstvCommandPerms)
        Me.Controls.Add(Me.lstvUserPerms)
        Me.Controls.Add(Me.txtUserRankChatPrefix)
        Me.Controls.Add(Me.txtUserRankName)
        Me.Controls.Add(Me.txtUserRankIndex)
        Me.Controls.Add(Me.RadLabel8)
        Me.Controls.Add(Me.RadLabel9)
        Me.Controls.Add(Me.RadLabel10)
        Me.Controls.Add(Me.RadLabel11)
        Me.Controls.Add(Me.txtSystemRankChatPrefix)
        Me.Controls.Add(Me.txtSystemRankName)
        Me.Controls.Add(Me.txtSystemRankIndex)
        Me.Controls.Add(Me.RadLabel6)
        Me.Controls.Add(Me.RadLabel5)
        Me.Controls.Add(Me.RadLabel4)
        Me.Controls.Add(Me.lstCommandGroups)
        Me.Controls.Add(Me.lstUserRanks)
        Me.Controls.Add(Me.lstSystemRanks)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.RadLabel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPermissions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Permissions"
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstSystemRanks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstUserRanks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstCommandGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSystemRankIndex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSystemRankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSystemRankChatPrefix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserRankChatPrefix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserRankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserRankIndex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstvUserPerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstvCommandPerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnUserRanksNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnUserRanksDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSystemRanksDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSystemRanksNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommandGroupName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCommandGroupsDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCommandGroupsNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUserRankPrefixColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUserRankPrefixColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSystemRankPrefixColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSystemRankPrefixColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lstSystemRanks As Telerik.WinControls.UI.RadListControl
    Friend WithEvents lstUserRanks As Telerik.WinControls.UI.RadListControl
    Friend WithEvents lstCommandGroups As Telerik.WinControls.UI.RadListControl
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtSystemRankIndex As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtSystemRankName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtSystemRankChatPrefix As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtUserRankChatPrefix As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtUserRankName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtUserRankIndex As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lstvUserPerms As Telerik.WinControls.UI.RadListView
    Friend WithEvents lstvCommandPerms As Telerik.WinControls.UI.RadListView
    Friend WithEvents RadSeparator1 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator2 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents btnUserRanksNew As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnUserRanksDelete As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnSystemRanksDelete As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnSystemRanksNew As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtCommandGroupName As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnCommandGroupsDelete As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCommandGroupsNew As Telerik.WinControls.UI.RadButton
    Friend WithEvents ttPerms As System.Windows.Forms.ToolTip
    Friend WithEvents cmbUserRankPrefixColor As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents lblUserRankPrefixColor As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel13 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblSystemRankPrefixColor As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cmbSystemRankPrefixColor As Telerik.WinControls.UI.RadDropDownList
End Class
