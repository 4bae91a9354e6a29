<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class App_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App_main))
        Me.CM1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SM1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.PPD1 = New System.Windows.Forms.PrintPreviewDialog
        Me.NI1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ribbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.RibbonPanel3 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar7 = New DevComponents.DotNetBar.RibbonBar
        Me.RibbonBar6 = New DevComponents.DotNetBar.RibbonBar
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonBar1 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar5 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar4 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar3 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar2 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem
        Me.Office2007StartButton1 = New DevComponents.DotNetBar.Office2007StartButton
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem
        Me.GalleryContainer1 = New DevComponents.DotNetBar.GalleryContainer
        Me.Twitter = New DevComponents.DotNetBar.ButtonItem
        Me.Facebook = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem
        Me.ToolRibbon = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem
        Me.ButtonItem35 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.ribbonTabItemGroup1 = New DevComponents.DotNetBar.RibbonTabItemGroup
        Me.STT1 = New DevComponents.DotNetBar.SuperTooltip
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CM1.SuspendLayout()
        Me.ribbonControl1.SuspendLayout()
        Me.RibbonPanel3.SuspendLayout()
        Me.RibbonPanel2.SuspendLayout()
        Me.RibbonPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        'CM1
        Me.CM1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.CM1.Name = "CM1"
        Me.CM1.ShowImageMargin = False
        Me.CM1.Size = New System.Drawing.Size(140, 48)
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem1.Text = "Show MYIP Basic"
        'ExitToolStripMenuItem
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        'SM1
        Me.SM1.ManagerStyle = CType(8, DevComponents.DotNetBar.eStyle)
        Me.SM1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(26, Byte), Integer)))
        'PPD1
        Me.PPD1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PPD1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PPD1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PPD1.Enabled = True
        Me.PPD1.Icon = CType(resources.GetObject("PPD1.Icon"), System.Drawing.Icon)
        Me.PPD1.Name = "PrintPreviewDialog1"
        Me.PPD1.Visible = False
        'NI1
        Me.NI1.ContextMenuStrip = Me.CM1
        Me.NI1.Icon = CType(resources.GetObject("NI1.Icon"), System.Drawing.Icon)
        Me.NI1.Text = "MYIP Basic 3"
        Me.NI1.Visible = True
        'ribbonControl1
        Me.ribbonControl1.AutoSize = True
        Me.ribbonControl1.BackColor = System.Drawing.SystemColors.Control
        Me.ribbonControl1.BackgroundStyle.Class = ""
        Me.ribbonControl1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonControl1.CaptionVisible = True
        Me.ribbonControl1.Controls.Add(Me.RibbonPanel3)
        Me.ribbonControl1.Controls.Add(Me.RibbonPanel2)
        Me.ribbonControl1.Controls.Add(Me.RibbonPanel1)
        Me.ribbonControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ribbonControl1.EnableQatPlacement = False
        Me.ribbonControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribbonControl1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Office2007StartButton1, Me.RibbonTabItem1, Me.ToolRibbon, Me.RibbonTabItem2})
        Me.ribbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ribbonControl1.Location = New System.Drawing.Point(5, 1)
        Me.ribbonControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.ribbonControl1.MdiSystemItemVisible = False
        Me.ribbonControl1.Name = "ribbonControl1"
        Me.ribbonControl1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.ribbonControl1.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem35, Me.ButtonItem1})
        Me.ribbonControl1.Size = New System.Drawing.Size(549, 116)
        Me.ribbonControl1.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ribbonControl1.SystemText.MaximizeRibbonText = "&Maximize the Ribbon"
        Me.ribbonControl1.SystemText.MinimizeRibbonText = "Mi&nimize the Ribbon"
        Me.ribbonControl1.SystemText.QatAddItemText = "&Add to Quick Access Toolbar"
        Me.ribbonControl1.SystemText.QatCustomizeMenuLabel = "<b>Customize Quick Access Toolbar</b>"
        Me.ribbonControl1.SystemText.QatCustomizeText = "&Customize Quick Access Toolbar..."
        Me.ribbonControl1.SystemText.QatDialogAddButton = "&Add >>"
        Me.ribbonControl1.SystemText.QatDialogCancelButton = "Cancel"
        Me.ribbonControl1.SystemText.QatDialogCaption = "Customize Quick Access Toolbar"
        Me.ribbonControl1.SystemText.QatDialogCategoriesLabel = "&Choose commands from:"
        Me.ribbonControl1.SystemText.QatDialogOkButton = "OK"
        Me.ribbonControl1.SystemText.QatDialogPlacementCheckbox = "&Place Quick Access Toolbar below the Ribbon"
        Me.ribbonControl1.SystemText.QatDialogRemoveButton = "&Remove"
        Me.ribbonControl1.SystemText.QatPlaceAboveRibbonText = "&Place Quick Access Toolbar above the Ribbon"
        Me.ribbonControl1.SystemText.QatPlaceBelowRibbonText = "&Place Quick Access Toolbar below the Ribbon"
        Me.ribbonControl1.SystemText.QatRemoveItemText = "&Remove from Quick Access Toolbar"
        Me.ribbonControl1.TabGroupHeight = 14
        Me.ribbonControl1.TabGroups.AddRange(New DevComponents.DotNetBar.RibbonTabItemGroup() {Me.ribbonTabItemGroup1})
        Me.ribbonControl1.TabGroupsVisible = True
        Me.ribbonControl1.TabIndex = 15
        'RibbonPanel3
        Me.RibbonPanel3.ColorSchemeStyle = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar7)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar6)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar1)
        Me.RibbonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel3.Location = New System.Drawing.Point(0, 54)
        Me.RibbonPanel3.Name = "RibbonPanel3"
        Me.RibbonPanel3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel3.Size = New System.Drawing.Size(549, 60)
        Me.RibbonPanel3.StretchLastRibbonBar = True
        Me.RibbonPanel3.Style.Class = ""
        Me.RibbonPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.StyleMouseDown.Class = ""
        Me.RibbonPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.StyleMouseOver.Class = ""
        Me.RibbonPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.TabIndex = 3
        'RibbonBar7
        Me.RibbonBar7.AutoOverflowEnabled = True
        Me.RibbonBar7.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar7.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar7.BackgroundStyle.Class = ""
        Me.RibbonBar7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar7.ContainerControlProcessDialogKey = True
        Me.RibbonBar7.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar7.Location = New System.Drawing.Point(319, 0)
        Me.RibbonBar7.Name = "RibbonBar7"
        Me.RibbonBar7.Size = New System.Drawing.Size(204, 57)
        Me.RibbonBar7.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RibbonBar7.TabIndex = 5
        Me.RibbonBar7.TitleStyle.Class = ""
        Me.RibbonBar7.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar7.TitleStyleMouseOver.Class = ""
        Me.RibbonBar7.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'RibbonBar6
        Me.RibbonBar6.AutoOverflowEnabled = True
        Me.RibbonBar6.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar6.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar6.BackgroundStyle.Class = ""
        Me.RibbonBar6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar6.ContainerControlProcessDialogKey = True
        Me.RibbonBar6.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar6.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem1})
        Me.RibbonBar6.Location = New System.Drawing.Point(221, 0)
        Me.RibbonBar6.Name = "RibbonBar6"
        Me.RibbonBar6.Size = New System.Drawing.Size(98, 57)
        Me.RibbonBar6.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RibbonBar6.TabIndex = 4
        Me.RibbonBar6.Text = "Connection Status"
        Me.RibbonBar6.TitleStyle.Class = ""
        Me.RibbonBar6.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar6.TitleStyleMouseOver.Class = ""
        Me.RibbonBar6.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'LabelItem1
        Me.LabelItem1.Image = My.Resources.Resources.yes16x16
        Me.LabelItem1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.LabelItem1.Name = "LabelItem1"
        Me.STT1.SetSuperTooltip(Me.LabelItem1, New DevComponents.DotNetBar.SuperTooltipInfo("Connection Status", "MYIP Basic", "Your current internet conectivity status", My.Resources.Resources.about16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.LabelItem1.Text = "Connection is ON"
        'RibbonBar1
        Me.RibbonBar1.AutoOverflowEnabled = True
        Me.RibbonBar1.AutoSizeItems = False
        Me.RibbonBar1.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar1.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.BackgroundStyle.Class = ""
        Me.RibbonBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.ContainerControlProcessDialogKey = True
        Me.RibbonBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem3, Me.ButtonItem4})
        Me.RibbonBar1.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar1.Name = "RibbonBar1"
        Me.RibbonBar1.Size = New System.Drawing.Size(218, 57)
        Me.RibbonBar1.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RibbonBar1.TabIndex = 3
        Me.RibbonBar1.Text = "Home"
        Me.RibbonBar1.TitleStyle.Class = ""
        Me.RibbonBar1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.TitleStyleMouseOver.Class = ""
        Me.RibbonBar1.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ButtonItem2
        Me.ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem2.Image = My.Resources.Resources.Search2
        Me.ButtonItem2.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem2.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem2.ImagePaddingHorizontal = 10
        Me.ButtonItem2.ImagePaddingVertical = 10
        Me.ButtonItem2.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem2.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.RibbonWordWrap = False
        Me.ButtonItem2.ShowSubItems = False
        Me.ButtonItem2.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem2, New DevComponents.DotNetBar.SuperTooltipInfo("View Your IP Address", "MYIP Basic", "Click Here to view your current IP Address", My.Resources.Resources.Search2, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem2.Text = "MY IP"
        'ButtonItem3
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem3.Image = My.Resources.Resources.Search2
        Me.ButtonItem3.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem3.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem3.ImagePaddingHorizontal = 10
        Me.ButtonItem3.ImagePaddingVertical = 10
        Me.ButtonItem3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem3.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.RibbonWordWrap = False
        Me.ButtonItem3.ShowSubItems = False
        Me.ButtonItem3.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem3, New DevComponents.DotNetBar.SuperTooltipInfo("View Website IP Address", "MYIP Basic", "Click Here to view the IP Address of a chosen website", My.Resources.Resources.Search2, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem3.Text = "Get Website IP"
        'ButtonItem4
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem4.Image = My.Resources.Resources.Search2
        Me.ButtonItem4.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem4.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem4.ImagePaddingHorizontal = 10
        Me.ButtonItem4.ImagePaddingVertical = 10
        Me.ButtonItem4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem4.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.RibbonWordWrap = False
        Me.ButtonItem4.ShowSubItems = False
        Me.ButtonItem4.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem4, New DevComponents.DotNetBar.SuperTooltipInfo("View Local Network Infomation", "MYIP Basic", "View Iinfomation about your network and network adapters", My.Resources.Resources.Search2, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem4.Text = "Get Network IP"
        'RibbonPanel2
        Me.RibbonPanel2.ColorSchemeStyle = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar5)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar4)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar3)
        Me.RibbonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.RibbonPanel2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel2.Size = New System.Drawing.Size(615, 114)
        Me.RibbonPanel2.Style.Class = ""
        Me.RibbonPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.StyleMouseDown.Class = ""
        Me.RibbonPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.StyleMouseOver.Class = ""
        Me.RibbonPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.TabIndex = 5
        Me.RibbonPanel2.Visible = False
        'RibbonBar5
        Me.RibbonBar5.AutoOverflowEnabled = True
        Me.RibbonBar5.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar5.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar5.BackgroundStyle.Class = ""
        Me.RibbonBar5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar5.ContainerControlProcessDialogKey = True
        Me.RibbonBar5.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar5.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem10, Me.ButtonItem11})
        Me.RibbonBar5.Location = New System.Drawing.Point(235, 0)
        Me.RibbonBar5.Name = "RibbonBar5"
        Me.RibbonBar5.Size = New System.Drawing.Size(162, 111)
        Me.RibbonBar5.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RibbonBar5.TabIndex = 2
        Me.RibbonBar5.Text = "Change Your IP"
        Me.RibbonBar5.TitleStyle.Class = ""
        Me.RibbonBar5.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar5.TitleStyleMouseOver.Class = ""
        Me.RibbonBar5.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ButtonItem10
        Me.ButtonItem10.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem10.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem10.Image = My.Resources.Resources.ico_url
        Me.ButtonItem10.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem10.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem10.ImagePaddingHorizontal = 10
        Me.ButtonItem10.ImagePaddingVertical = 10
        Me.ButtonItem10.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem10.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.RibbonWordWrap = False
        Me.ButtonItem10.ShowSubItems = False
        Me.ButtonItem10.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem10, New DevComponents.DotNetBar.SuperTooltipInfo("Release Your IP Address", "MYIP Basic", "Click Here to visit WikiHow.com", My.Resources.Resources.ico_url, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem10.Text = "WikiHow.com"
        'ButtonItem11
        Me.ButtonItem11.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem11.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem11.Image = My.Resources.Resources.ico_url
        Me.ButtonItem11.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem11.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem11.ImagePaddingHorizontal = 10
        Me.ButtonItem11.ImagePaddingVertical = 10
        Me.ButtonItem11.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem11.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.RibbonWordWrap = False
        Me.ButtonItem11.ShowSubItems = False
        Me.ButtonItem11.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem11, New DevComponents.DotNetBar.SuperTooltipInfo("Release Your IP Address", "MYIP Basic", "Click Here to visit Wikipedia.org", My.Resources.Resources.ico_url, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem11.Text = "Wikipedia.org"
        'RibbonBar4
        Me.RibbonBar4.AutoOverflowEnabled = True
        Me.RibbonBar4.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar4.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.BackgroundStyle.Class = ""
        Me.RibbonBar4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.ContainerControlProcessDialogKey = True
        Me.RibbonBar4.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar4.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem9})
        Me.RibbonBar4.Location = New System.Drawing.Point(133, 0)
        Me.RibbonBar4.Name = "RibbonBar4"
        Me.RibbonBar4.Size = New System.Drawing.Size(102, 111)
        Me.RibbonBar4.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RibbonBar4.TabIndex = 1
        Me.RibbonBar4.Text = "Ping"
        Me.RibbonBar4.TitleStyle.Class = ""
        Me.RibbonBar4.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.TitleStyleMouseOver.Class = ""
        Me.RibbonBar4.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ButtonItem9
        Me.ButtonItem9.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem9.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem9.Image = My.Resources.Resources.ping16x16
        Me.ButtonItem9.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem9.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem9.ImagePaddingHorizontal = 10
        Me.ButtonItem9.ImagePaddingVertical = 10
        Me.ButtonItem9.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem9.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.RibbonWordWrap = False
        Me.ButtonItem9.ShowSubItems = False
        Me.ButtonItem9.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem9, New DevComponents.DotNetBar.SuperTooltipInfo("Ping A IP Address", "MYIP Basic", "Click Here to ping a IP Address", My.Resources.Resources.ping16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem9.Text = "Ping IP / Website"
        'RibbonBar3
        Me.RibbonBar3.AutoOverflowEnabled = True
        Me.RibbonBar3.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar3.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.BackgroundStyle.Class = ""
        Me.RibbonBar3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.ContainerControlProcessDialogKey = True
        Me.RibbonBar3.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7, Me.ButtonItem8})
        Me.RibbonBar3.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar3.Name = "RibbonBar3"
        Me.RibbonBar3.Size = New System.Drawing.Size(130, 111)
        Me.RibbonBar3.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RibbonBar3.TabIndex = 0
        Me.RibbonBar3.Text = "IPConfig"
        Me.RibbonBar3.TitleStyle.Class = ""
        Me.RibbonBar3.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.TitleStyleMouseOver.Class = ""
        Me.RibbonBar3.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ButtonItem7
        Me.ButtonItem7.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem7.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem7.Image = My.Resources.Resources.options16x16
        Me.ButtonItem7.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem7.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem7.ImagePaddingHorizontal = 10
        Me.ButtonItem7.ImagePaddingVertical = 10
        Me.ButtonItem7.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem7.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.RibbonWordWrap = False
        Me.ButtonItem7.ShowSubItems = False
        Me.ButtonItem7.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem7, New DevComponents.DotNetBar.SuperTooltipInfo("Renew Your IP Address", "MYIP Basic", "Click Here to use Microsoft Windows IPConfig to renew your IP Address", My.Resources.Resources.options16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem7.Text = "Renew IP"
        'ButtonItem8
        Me.ButtonItem8.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem8.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem8.Image = My.Resources.Resources.options16x16
        Me.ButtonItem8.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem8.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem8.ImagePaddingHorizontal = 10
        Me.ButtonItem8.ImagePaddingVertical = 10
        Me.ButtonItem8.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem8.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.RibbonWordWrap = False
        Me.ButtonItem8.ShowSubItems = False
        Me.ButtonItem8.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem8, New DevComponents.DotNetBar.SuperTooltipInfo("Release Your IP Address", "MYIP Basic", "Click Here to use Microsoft Windows IPConfig to release your IP Address", My.Resources.Resources.options16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem8.Text = "Release IP"
        'RibbonPanel1
        Me.RibbonPanel1.ColorSchemeStyle = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar2)
        Me.RibbonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanel1.Name = "RibbonPanel1"
        Me.RibbonPanel1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.RibbonPanel1.Size = New System.Drawing.Size(559, 114)
        Me.RibbonPanel1.Style.Class = ""
        Me.RibbonPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.StyleMouseDown.Class = ""
        Me.RibbonPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.StyleMouseOver.Class = ""
        Me.RibbonPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.TabIndex = 4
        Me.RibbonPanel1.Visible = False
        'RibbonBar2
        Me.RibbonBar2.AutoOverflowEnabled = True
        Me.RibbonBar2.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar2.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.BackgroundStyle.Class = ""
        Me.RibbonBar2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.ContainerControlProcessDialogKey = True
        Me.RibbonBar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5, Me.ButtonItem6, Me.ButtonItem12})
        Me.RibbonBar2.Location = New System.Drawing.Point(3, 0)
        Me.RibbonBar2.Name = "RibbonBar2"
        Me.RibbonBar2.ResizeItemsToFit = False
        Me.RibbonBar2.Size = New System.Drawing.Size(164, 111)
        Me.RibbonBar2.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RibbonBar2.TabIndex = 0
        Me.RibbonBar2.Text = "Help and Support"
        Me.RibbonBar2.TitleStyle.Class = ""
        Me.RibbonBar2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.TitleStyleMouseOver.Class = ""
        Me.RibbonBar2.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ButtonItem5
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem5.Image = My.Resources.Resources.help16x16
        Me.ButtonItem5.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem5.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem5.ImagePaddingHorizontal = 10
        Me.ButtonItem5.ImagePaddingVertical = 10
        Me.ButtonItem5.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem5.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.RibbonWordWrap = False
        Me.ButtonItem5.ShowSubItems = False
        Me.ButtonItem5.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem5, New DevComponents.DotNetBar.SuperTooltipInfo("Online Help", "MYIP Basic", "Click Here to go online and get Help and Support For MYIP Basic", My.Resources.Resources.help16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem5.Text = "Online Help"
        'ButtonItem6
        Me.ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem6.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem6.Image = My.Resources.Resources.about16x16
        Me.ButtonItem6.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem6.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem6.ImagePaddingHorizontal = 10
        Me.ButtonItem6.ImagePaddingVertical = 10
        Me.ButtonItem6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem6.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.RibbonWordWrap = False
        Me.ButtonItem6.ShowSubItems = False
        Me.ButtonItem6.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem6, New DevComponents.DotNetBar.SuperTooltipInfo("About MYIP Basic", "MYIP Basic", "Infomation about MYIP Basic", My.Resources.Resources.about16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem6.Text = "About"
        'ButtonItem12
        Me.ButtonItem12.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem12.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem12.Image = My.Resources.Resources.eula16x16
        Me.ButtonItem12.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem12.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.ButtonItem12.ImagePaddingHorizontal = 10
        Me.ButtonItem12.ImagePaddingVertical = 10
        Me.ButtonItem12.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem12.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.RibbonWordWrap = False
        Me.ButtonItem12.ShowSubItems = False
        Me.ButtonItem12.SubItemsExpandWidth = 14
        Me.STT1.SetSuperTooltip(Me.ButtonItem12, New DevComponents.DotNetBar.SuperTooltipInfo("MYIP Basic E.U.L.A", "MYIP Basic", "You must agree to this E.U.l.A before using this software.", My.Resources.Resources.eula16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem12.Text = "E.U.L.A"
        'Office2007StartButton1
        Me.Office2007StartButton1.AutoExpandOnClick = True
        Me.Office2007StartButton1.CanCustomize = False
        Me.Office2007StartButton1.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.Office2007StartButton1.Icon = CType(resources.GetObject("Office2007StartButton1.Icon"), System.Drawing.Icon)
        Me.Office2007StartButton1.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Office2007StartButton1.ImagePaddingHorizontal = 0
        Me.Office2007StartButton1.ImagePaddingVertical = 0
        Me.Office2007StartButton1.Name = "Office2007StartButton1"
        Me.Office2007StartButton1.ShowSubItems = False
        Me.Office2007StartButton1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer1})
        Me.Office2007StartButton1.Text = "&File"
        'ItemContainer1
        Me.ItemContainer1.BackgroundStyle.Class = "RibbonFileMenuContainer"
        Me.ItemContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer2, Me.ItemContainer4})
        'ItemContainer2
        Me.ItemContainer2.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.ItemSpacing = 0
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer3, Me.GalleryContainer1})
        'ItemContainer3
        Me.ItemContainer3.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer3.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer3.Name = "ItemContainer3"
        Me.ItemContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem15, Me.ButtonItem17, Me.ButtonItem19})
        'ButtonItem15
        Me.ButtonItem15.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem15.Image = My.Resources.Resources.Search1
        Me.ButtonItem15.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.SubItemsExpandWidth = 24
        Me.STT1.SetSuperTooltip(Me.ButtonItem15, New DevComponents.DotNetBar.SuperTooltipInfo("Show Your IP Address", "MYIP Basic", "Click Here to view your IP Address", My.Resources.Resources.Search2, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem15.Text = "Show My IP"
        'ButtonItem17
        Me.ButtonItem17.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem17.Image = CType(resources.GetObject("ButtonItem17.Image"), System.Drawing.Image)
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.SubItemsExpandWidth = 24
        Me.STT1.SetSuperTooltip(Me.ButtonItem17, New DevComponents.DotNetBar.SuperTooltipInfo("Save To Text File", "MYIP Basic", "Click Here to save your IP Address and Infomation to a text file for later viewing", My.Resources.Resources.save, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem17.Text = "&Save..."
        'ButtonItem19
        Me.ButtonItem19.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem19.Image = CType(resources.GetObject("ButtonItem19.Image"), System.Drawing.Image)
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.SubItemsExpandWidth = 24
        Me.STT1.SetSuperTooltip(Me.ButtonItem19, New DevComponents.DotNetBar.SuperTooltipInfo("Print Your IP Address", "MYIP Basic", "Click Here to print your IP Address", My.Resources.Resources.print16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem19.Text = "&Print..."
        'GalleryContainer1
        Me.GalleryContainer1.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer1.EnableGalleryPopup = False
        Me.GalleryContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer1.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer1.MultiLine = False
        Me.GalleryContainer1.Name = "GalleryContainer1"
        Me.GalleryContainer1.PopupUsesStandardScrollbars = False
        Me.GalleryContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Twitter, Me.Facebook})
        'Twitter
        Me.Twitter.Image = My.Resources.Resources.FollowTwitter
        Me.Twitter.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Twitter.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.Twitter.Name = "Twitter"
        Me.Twitter.ShowSubItems = False
        Me.STT1.SetSuperTooltip(Me.Twitter, New DevComponents.DotNetBar.SuperTooltipInfo("Share On Twitter", "MYIP Basic", "Share MYIP Basic with your friends and followers on Twitter.", My.Resources.Resources.twitter16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        'Facebook
        Me.Facebook.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Facebook.Image = My.Resources.Resources.FollowFacebook
        Me.Facebook.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Facebook.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.Facebook.Name = "Facebook"
        Me.STT1.SetSuperTooltip(Me.Facebook, New DevComponents.DotNetBar.SuperTooltipInfo("Share On Facebook", "", "Share MYIP Basic with your friends and followers on Facebook.", My.Resources.Resources.facebook16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        'ItemContainer4
        Me.ItemContainer4.BackgroundStyle.Class = "RibbonFileMenuBottomContainer"
        Me.ItemContainer4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer4.HorizontalItemAlignment = DevComponents.DotNetBar.eHorizontalItemsAlignment.Right
        Me.ItemContainer4.Name = "ItemContainer4"
        Me.ItemContainer4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem25, Me.ButtonItem26})
        'ButtonItem25
        Me.ButtonItem25.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem25.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonItem25.Icon = CType(resources.GetObject("ButtonItem25.Icon"), System.Drawing.Icon)
        Me.ButtonItem25.Image = CType(resources.GetObject("ButtonItem25.Image"), System.Drawing.Image)
        Me.ButtonItem25.Name = "ButtonItem25"
        Me.ButtonItem25.SubItemsExpandWidth = 24
        Me.STT1.SetSuperTooltip(Me.ButtonItem25, New DevComponents.DotNetBar.SuperTooltipInfo("Visit MYIP Basic Homepage", "MYIP Basic", "Click Here to visit the MYIP Basic Homepage online", My.Resources.Resources.about16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem25.Text = "Homepage"
        'ButtonItem26
        Me.ButtonItem26.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem26.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonItem26.Image = My.Resources.Resources.exit16x16
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.SubItemsExpandWidth = 24
        Me.STT1.SetSuperTooltip(Me.ButtonItem26, New DevComponents.DotNetBar.SuperTooltipInfo("Exit MYIP Basic", "MYIP Basic", "Click Here to exit from the MYIP Basic Program", My.Resources.Resources.exit16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ButtonItem26.Text = "E&xit"
        'RibbonTabItem1
        Me.RibbonTabItem1.Checked = True
        Me.RibbonTabItem1.Name = "RibbonTabItem1"
        Me.RibbonTabItem1.Panel = Me.RibbonPanel3
        Me.RibbonTabItem1.Text = "Start Here"
        'ToolRibbon
        Me.ToolRibbon.Name = "ToolRibbon"
        Me.ToolRibbon.Panel = Me.RibbonPanel2
        Me.ToolRibbon.Text = "IP Tools"
        'RibbonTabItem2
        Me.RibbonTabItem2.Name = "RibbonTabItem2"
        Me.RibbonTabItem2.Panel = Me.RibbonPanel1
        Me.RibbonTabItem2.Text = "Help"
        'ButtonItem35
        Me.ButtonItem35.Name = "ButtonItem35"
        Me.ButtonItem35.Text = "Tray"
        'ButtonItem1
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Update"
        'ribbonTabItemGroup1
        Me.ribbonTabItemGroup1.Color = DevComponents.DotNetBar.eRibbonTabGroupColor.Green
        Me.ribbonTabItemGroup1.GroupTitle = "Tab Group"
        Me.ribbonTabItemGroup1.Name = "ribbonTabItemGroup1"
        Me.ribbonTabItemGroup1.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.ribbonTabItemGroup1.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ribbonTabItemGroup1.Style.BackColorGradientAngle = 90
        Me.ribbonTabItemGroup1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ribbonTabItemGroup1.Style.BorderBottomWidth = 1
        Me.ribbonTabItemGroup1.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.ribbonTabItemGroup1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ribbonTabItemGroup1.Style.BorderLeftWidth = 1
        Me.ribbonTabItemGroup1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ribbonTabItemGroup1.Style.BorderRightWidth = 1
        Me.ribbonTabItemGroup1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ribbonTabItemGroup1.Style.BorderTopWidth = 1
        Me.ribbonTabItemGroup1.Style.Class = ""
        Me.ribbonTabItemGroup1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonTabItemGroup1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ribbonTabItemGroup1.Style.TextColor = System.Drawing.Color.Black
        Me.ribbonTabItemGroup1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        'STT1
        Me.STT1.DefaultFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STT1.MinimumTooltipSize = New System.Drawing.Size(150, 50)
        'LinkLabel1
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(264, 31)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(43, 13)
        Me.STT1.SetSuperTooltip(Me.LinkLabel1, New DevComponents.DotNetBar.SuperTooltipInfo("IP Address Lookup", "MYIP Basic", "Click Here to view infomation and location of the IP Address in the textbox", My.Resources.Resources.about16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.LinkLabel1.TabIndex = 21
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Lookup"
        'LinkLabel2
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(264, 60)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(84, 13)
        Me.STT1.SetSuperTooltip(Me.LinkLabel2, New DevComponents.DotNetBar.SuperTooltipInfo("More About You", "MYIP Basic", "Click Here to find out more about your IP Address and More...", My.Resources.Resources.about16x16, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.LinkLabel2.TabIndex = 24
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "More About You"
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(65, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(193, 20)
        Me.TextBox1.TabIndex = 16
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "IP Address"
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.ListView1)
        Me.GroupBox1.Location = New System.Drawing.Point(144, 237)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 130)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Local Network"
        'ListView1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Location = New System.Drawing.Point(3, 16)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(378, 111)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.SmallIcon
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(127, 266)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sponsor"
        'PictureBox2
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = My.Resources.Resources.clicksor
        Me.PictureBox2.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(121, 247)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        'TextBox3
        Me.TextBox3.Location = New System.Drawing.Point(65, 53)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(193, 20)
        Me.TextBox3.TabIndex = 25
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 60)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Host Name"
        'PictureBox1
        Me.PictureBox1.Image = My.Resources.Resources.adfly
        Me.PictureBox1.Location = New System.Drawing.Point(163, 375)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(350, 19)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.LinkLabel1)
        Me.GroupBox3.Controls.Add(Me.LinkLabel2)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(144, 131)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(384, 90)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "IP Infomation"
        'App_main
        Me.ClientSize = New System.Drawing.Size(559, 438)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ribbonControl1)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "App_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MYIP Basic"
        Me.CM1.ResumeLayout(False)
        Me.ribbonControl1.ResumeLayout(False)
        Me.ribbonControl1.PerformLayout()
        Me.RibbonPanel3.ResumeLayout(False)
        Me.RibbonPanel2.ResumeLayout(False)
        Me.RibbonPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CM1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents SM1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents PPD1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents NI1 As System.Windows.Forms.NotifyIcon
    Private WithEvents ribbonControl1 As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents RibbonPanel3 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents Office2007StartButton1 As DevComponents.DotNetBar.Office2007StartButton
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem17 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem19 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GalleryContainer1 As DevComponents.DotNetBar.GalleryContainer
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem25 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem26 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonTabItem1 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ButtonItem35 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ribbonTabItemGroup1 As DevComponents.DotNetBar.RibbonTabItemGroup
    Private WithEvents STT1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents RibbonBar1 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Twitter As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Facebook As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RibbonPanel1 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonTabItem2 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RibbonPanel2 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ToolRibbon As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar2 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar3 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents RibbonBar4 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar5 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar7 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents RibbonBar6 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
End Class
