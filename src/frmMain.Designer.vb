Partial Class frmMain
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim SuperTabPanelColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabPanelColorTable = New DevComponents.DotNetBar.Rendering.SuperTabPanelColorTable()
        Dim SuperTabPanelItemColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabPanelItemColorTable = New DevComponents.DotNetBar.Rendering.SuperTabPanelItemColorTable()
        Dim SuperTabLinearGradientColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        Me.TC = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelSystem = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNewPath = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ReflectionImage2 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.cmdMove = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.txtRestore = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBackup = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.cboThemes = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PanelRooms = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.cboRooms = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtRoom = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdSaveRoom = New DevComponents.DotNetBar.ButtonX()
        Me.cmdDeleteRoom = New DevComponents.DotNetBar.ButtonX()
        Me.cmdAddRoom = New DevComponents.DotNetBar.ButtonX()
        Me.PanelLocations = New DevComponents.DotNetBar.PanelEx()
        Me.chkDefault = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.cboLocations = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.txtZip = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.txtPhone = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtState = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtCity = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtAdd2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtAdd1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDescription = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdSaveLocation = New DevComponents.DotNetBar.ButtonX()
        Me.cmdDeleteLocation = New DevComponents.DotNetBar.ButtonX()
        Me.cmdAddLocation = New DevComponents.DotNetBar.ButtonX()
        Me.tabUtils = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelAssets = New DevComponents.DotNetBar.PanelEx()
        Me.cmdPrint = New DevComponents.DotNetBar.ButtonX()
        Me.cmdClose = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.chkSum = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.PB = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.dblRecords = New DevComponents.DotNetBar.PanelEx()
        Me.dblTotal = New DevComponents.DotNetBar.PanelEx()
        Me.cmdFilter = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSort = New DevComponents.DotNetBar.ButtonX()
        Me.cmdRefresh = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.chkFilter = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.cmdDelete = New DevComponents.DotNetBar.ButtonX()
        Me.cmdNew = New DevComponents.DotNetBar.ButtonX()
        Me.cmdEdit = New DevComponents.DotNetBar.ButtonX()
        Me.DataGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.tabAssets = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.WBHelp = New System.Windows.Forms.WebBrowser()
        Me.PanelAbout = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.lblDraviVel = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.lblBuild = New DevComponents.DotNetBar.LabelX()
        Me.tabHelp = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelReports = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.radDetail = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radSummary = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelGroupBy = New DevComponents.DotNetBar.PanelEx()
        Me.radType = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radCat = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.dtStart = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtEnd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.tabReports = New DevComponents.DotNetBar.SuperTabItem()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.MetroStatusBar1 = New DevComponents.DotNetBar.Metro.MetroStatusBar()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.PanelSystem.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRooms.SuspendLayout()
        Me.PanelLocations.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.PanelAssets.SuspendLayout()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel5.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.PanelAbout.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.PanelReports.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.PanelGroupBy.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        CType(Me.dtStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TC
        '
        Me.TC.BackColor = System.Drawing.Color.White
        Me.TC.ControlBox.CloseBox.Name = ""
        Me.TC.ControlBox.MenuBox.Name = ""
        Me.TC.ControlBox.Name = ""
        Me.TC.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TC.ControlBox.MenuBox, Me.TC.ControlBox.CloseBox})
        Me.TC.Controls.Add(Me.SuperTabControlPanel4)
        Me.TC.Controls.Add(Me.SuperTabControlPanel1)
        Me.TC.Controls.Add(Me.SuperTabControlPanel5)
        Me.TC.Controls.Add(Me.SuperTabControlPanel3)
        Me.TC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TC.ForeColor = System.Drawing.Color.Black
        Me.TC.Location = New System.Drawing.Point(0, 0)
        Me.TC.Name = "TC"
        Me.TC.ReorderTabsEnabled = False
        Me.TC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TC.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TC.SelectedTabIndex = 1
        Me.TC.Size = New System.Drawing.Size(1008, 681)
        Me.TC.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Left
        Me.TC.TabFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TC.TabIndex = 10100
        Me.TC.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.tabAssets, Me.tabReports, Me.tabUtils, Me.tabHelp})
        Me.TC.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.PanelSystem)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(58, 0)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(950, 681)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.tabUtils
        '
        'PanelSystem
        '
        Me.PanelSystem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelSystem.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelSystem.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelSystem.Controls.Add(Me.PanelEx1)
        Me.PanelSystem.Controls.Add(Me.PanelEx9)
        Me.PanelSystem.Controls.Add(Me.PanelEx8)
        Me.PanelSystem.Controls.Add(Me.PanelRooms)
        Me.PanelSystem.Controls.Add(Me.PanelLocations)
        Me.PanelSystem.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelSystem.Location = New System.Drawing.Point(13, 9)
        Me.PanelSystem.Name = "PanelSystem"
        Me.PanelSystem.Size = New System.Drawing.Size(922, 644)
        Me.PanelSystem.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelSystem.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelSystem.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelSystem.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelSystem.Style.BorderWidth = 4
        Me.PanelSystem.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelSystem.Style.GradientAngle = 90
        Me.PanelSystem.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelSystem.Style.MarginTop = 4
        Me.PanelSystem.TabIndex = 28
        Me.PanelSystem.Text = "System Tools"
        '
        'PanelEx1
        '
        Me.PanelEx1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.Label1)
        Me.PanelEx1.Controls.Add(Me.txtNewPath)
        Me.PanelEx1.Controls.Add(Me.ReflectionImage2)
        Me.PanelEx1.Controls.Add(Me.cmdMove)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(468, 341)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(363, 202)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.BorderWidth = 4
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx1.Style.MarginTop = 4
        Me.PanelEx1.TabIndex = 35
        Me.PanelEx1.Text = "Database Location"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(84, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(262, 33)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Make sure you have Read && Write permission for selected location!"
        '
        'txtNewPath
        '
        Me.txtNewPath.BackColor = System.Drawing.Color.White
        Me.txtNewPath.Border.Class = "TextBoxBorder"
        Me.txtNewPath.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNewPath.ButtonCustom.Symbol = ChrW(&HF07C)
        Me.txtNewPath.ButtonCustom.Visible = True
        Me.txtNewPath.DisabledBackColor = System.Drawing.Color.White
        Me.txtNewPath.ForeColor = System.Drawing.Color.Black
        Me.txtNewPath.Location = New System.Drawing.Point(19, 67)
        Me.txtNewPath.MaxLength = 32
        Me.txtNewPath.Name = "txtNewPath"
        Me.txtNewPath.PreventEnterBeep = True
        Me.txtNewPath.Size = New System.Drawing.Size(327, 22)
        Me.txtNewPath.TabIndex = 47
        '
        'ReflectionImage2
        '
        Me.ReflectionImage2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionImage2.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionImage2.ForeColor = System.Drawing.Color.Black
        Me.ReflectionImage2.Image = CType(resources.GetObject("ReflectionImage2.Image"), System.Drawing.Image)
        Me.ReflectionImage2.Location = New System.Drawing.Point(23, 142)
        Me.ReflectionImage2.MinimumSize = New System.Drawing.Size(32, 32)
        Me.ReflectionImage2.Name = "ReflectionImage2"
        Me.ReflectionImage2.Size = New System.Drawing.Size(55, 51)
        Me.ReflectionImage2.TabIndex = 0
        '
        'cmdMove
        '
        Me.cmdMove.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdMove.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdMove.Location = New System.Drawing.Point(271, 95)
        Me.cmdMove.Name = "cmdMove"
        Me.cmdMove.Size = New System.Drawing.Size(75, 28)
        Me.cmdMove.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdMove.Symbol = ChrW(&HF085)
        Me.cmdMove.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdMove.TabIndex = 45
        Me.cmdMove.Text = "Move"
        '
        'PanelEx9
        '
        Me.PanelEx9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx9.Controls.Add(Me.txtRestore)
        Me.PanelEx9.Controls.Add(Me.txtBackup)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Location = New System.Drawing.Point(468, 35)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(363, 93)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.BorderWidth = 4
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx9.Style.MarginTop = 4
        Me.PanelEx9.TabIndex = 34
        Me.PanelEx9.Text = "Database Backup/Restore"
        '
        'txtRestore
        '
        Me.txtRestore.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRestore.BackColor = System.Drawing.Color.White
        Me.txtRestore.Border.Class = "TextBoxBorder"
        Me.txtRestore.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRestore.ButtonCustom.Image = CType(resources.GetObject("txtRestore.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtRestore.ButtonCustom.Symbol = ChrW(&HF07C)
        Me.txtRestore.ButtonCustom.SymbolColor = System.Drawing.Color.SteelBlue
        Me.txtRestore.ButtonCustom.Visible = True
        Me.txtRestore.ButtonCustom2.Image = CType(resources.GetObject("txtRestore.ButtonCustom2.Image"), System.Drawing.Image)
        Me.txtRestore.ButtonCustom2.Symbol = ChrW(&HF093)
        Me.txtRestore.ButtonCustom2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.txtRestore.ButtonCustom2.Visible = True
        Me.txtRestore.DisabledBackColor = System.Drawing.Color.White
        Me.txtRestore.ForeColor = System.Drawing.Color.Black
        Me.txtRestore.Location = New System.Drawing.Point(19, 60)
        Me.txtRestore.Name = "txtRestore"
        Me.txtRestore.Size = New System.Drawing.Size(327, 22)
        Me.txtRestore.TabIndex = 29
        Me.txtRestore.TabStop = False
        Me.txtRestore.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtRestore.WatermarkText = "Restore location/device"
        '
        'txtBackup
        '
        Me.txtBackup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBackup.BackColor = System.Drawing.Color.White
        Me.txtBackup.Border.Class = "TextBoxBorder"
        Me.txtBackup.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBackup.ButtonCustom.Image = CType(resources.GetObject("txtBackup.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtBackup.ButtonCustom.Symbol = ChrW(&HF07C)
        Me.txtBackup.ButtonCustom.SymbolColor = System.Drawing.Color.SteelBlue
        Me.txtBackup.ButtonCustom.Visible = True
        Me.txtBackup.ButtonCustom2.Image = CType(resources.GetObject("txtBackup.ButtonCustom2.Image"), System.Drawing.Image)
        Me.txtBackup.ButtonCustom2.Symbol = ChrW(&HF019)
        Me.txtBackup.ButtonCustom2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.txtBackup.ButtonCustom2.Visible = True
        Me.txtBackup.DisabledBackColor = System.Drawing.Color.White
        Me.txtBackup.ForeColor = System.Drawing.Color.Black
        Me.txtBackup.Location = New System.Drawing.Point(19, 30)
        Me.txtBackup.Name = "txtBackup"
        Me.txtBackup.Size = New System.Drawing.Size(327, 22)
        Me.txtBackup.TabIndex = 28
        Me.txtBackup.TabStop = False
        Me.txtBackup.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtBackup.WatermarkText = "Backup location/device"
        '
        'PanelEx8
        '
        Me.PanelEx8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.PictureBox2)
        Me.PanelEx8.Controls.Add(Me.cboThemes)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Location = New System.Drawing.Point(88, 35)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(363, 93)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.BorderWidth = 4
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx8.Style.MarginTop = 4
        Me.PanelEx8.TabIndex = 33
        Me.PanelEx8.Text = "App Color Theme"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.ForeColor = System.Drawing.Color.Black
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(11, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        '
        'cboThemes
        '
        Me.cboThemes.DisplayMember = "Text"
        Me.cboThemes.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboThemes.ForeColor = System.Drawing.Color.Black
        Me.cboThemes.FormattingEnabled = True
        Me.cboThemes.ItemHeight = 16
        Me.cboThemes.Location = New System.Drawing.Point(93, 36)
        Me.cboThemes.MaxDropDownItems = 40
        Me.cboThemes.Name = "cboThemes"
        Me.cboThemes.Size = New System.Drawing.Size(252, 22)
        Me.cboThemes.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cboThemes.TabIndex = 30
        '
        'PanelRooms
        '
        Me.PanelRooms.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelRooms.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelRooms.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelRooms.Controls.Add(Me.LabelX15)
        Me.PanelRooms.Controls.Add(Me.cboRooms)
        Me.PanelRooms.Controls.Add(Me.txtRoom)
        Me.PanelRooms.Controls.Add(Me.cmdSaveRoom)
        Me.PanelRooms.Controls.Add(Me.cmdDeleteRoom)
        Me.PanelRooms.Controls.Add(Me.cmdAddRoom)
        Me.PanelRooms.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelRooms.Location = New System.Drawing.Point(468, 143)
        Me.PanelRooms.Name = "PanelRooms"
        Me.PanelRooms.Size = New System.Drawing.Size(363, 186)
        Me.PanelRooms.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelRooms.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelRooms.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelRooms.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelRooms.Style.BorderWidth = 4
        Me.PanelRooms.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelRooms.Style.GradientAngle = 90
        Me.PanelRooms.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelRooms.Style.MarginTop = 4
        Me.PanelRooms.TabIndex = 31
        Me.PanelRooms.Text = "Rooms"
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.ForeColor = System.Drawing.Color.Black
        Me.LabelX15.Location = New System.Drawing.Point(65, 73)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(75, 23)
        Me.LabelX15.TabIndex = 49
        Me.LabelX15.Text = "Description:"
        '
        'cboRooms
        '
        Me.cboRooms.DisplayMember = "Text"
        Me.cboRooms.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboRooms.FormattingEnabled = True
        Me.cboRooms.ItemHeight = 16
        Me.cboRooms.Location = New System.Drawing.Point(65, 37)
        Me.cboRooms.MaxDropDownItems = 24
        Me.cboRooms.Name = "cboRooms"
        Me.cboRooms.Size = New System.Drawing.Size(240, 22)
        Me.cboRooms.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cboRooms.TabIndex = 48
        '
        'txtRoom
        '
        Me.txtRoom.BackColor = System.Drawing.Color.White
        Me.txtRoom.Border.Class = "TextBoxBorder"
        Me.txtRoom.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRoom.DisabledBackColor = System.Drawing.Color.White
        Me.txtRoom.ForeColor = System.Drawing.Color.Black
        Me.txtRoom.Location = New System.Drawing.Point(65, 96)
        Me.txtRoom.MaxLength = 32
        Me.txtRoom.Name = "txtRoom"
        Me.txtRoom.PreventEnterBeep = True
        Me.txtRoom.Size = New System.Drawing.Size(240, 22)
        Me.txtRoom.TabIndex = 47
        '
        'cmdSaveRoom
        '
        Me.cmdSaveRoom.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSaveRoom.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdSaveRoom.Location = New System.Drawing.Point(230, 126)
        Me.cmdSaveRoom.Name = "cmdSaveRoom"
        Me.cmdSaveRoom.Size = New System.Drawing.Size(75, 28)
        Me.cmdSaveRoom.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSaveRoom.Symbol = ChrW(&HF019)
        Me.cmdSaveRoom.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSaveRoom.TabIndex = 45
        Me.cmdSaveRoom.Text = "Save"
        '
        'cmdDeleteRoom
        '
        Me.cmdDeleteRoom.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDeleteRoom.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdDeleteRoom.Location = New System.Drawing.Point(148, 126)
        Me.cmdDeleteRoom.Name = "cmdDeleteRoom"
        Me.cmdDeleteRoom.Size = New System.Drawing.Size(75, 28)
        Me.cmdDeleteRoom.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdDeleteRoom.Symbol = ChrW(&HF014)
        Me.cmdDeleteRoom.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdDeleteRoom.TabIndex = 44
        Me.cmdDeleteRoom.Text = "Delete"
        '
        'cmdAddRoom
        '
        Me.cmdAddRoom.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddRoom.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdAddRoom.Location = New System.Drawing.Point(65, 126)
        Me.cmdAddRoom.Name = "cmdAddRoom"
        Me.cmdAddRoom.Size = New System.Drawing.Size(75, 28)
        Me.cmdAddRoom.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdAddRoom.Symbol = ChrW(&HF055)
        Me.cmdAddRoom.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdAddRoom.TabIndex = 43
        Me.cmdAddRoom.Text = "New"
        '
        'PanelLocations
        '
        Me.PanelLocations.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelLocations.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelLocations.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelLocations.Controls.Add(Me.chkDefault)
        Me.PanelLocations.Controls.Add(Me.cboLocations)
        Me.PanelLocations.Controls.Add(Me.LabelX14)
        Me.PanelLocations.Controls.Add(Me.txtZip)
        Me.PanelLocations.Controls.Add(Me.LabelX13)
        Me.PanelLocations.Controls.Add(Me.LabelX12)
        Me.PanelLocations.Controls.Add(Me.LabelX11)
        Me.PanelLocations.Controls.Add(Me.LabelX10)
        Me.PanelLocations.Controls.Add(Me.LabelX9)
        Me.PanelLocations.Controls.Add(Me.LabelX8)
        Me.PanelLocations.Controls.Add(Me.txtPhone)
        Me.PanelLocations.Controls.Add(Me.txtState)
        Me.PanelLocations.Controls.Add(Me.txtCity)
        Me.PanelLocations.Controls.Add(Me.txtAdd2)
        Me.PanelLocations.Controls.Add(Me.txtAdd1)
        Me.PanelLocations.Controls.Add(Me.txtDescription)
        Me.PanelLocations.Controls.Add(Me.cmdSaveLocation)
        Me.PanelLocations.Controls.Add(Me.cmdDeleteLocation)
        Me.PanelLocations.Controls.Add(Me.cmdAddLocation)
        Me.PanelLocations.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelLocations.Location = New System.Drawing.Point(88, 143)
        Me.PanelLocations.Name = "PanelLocations"
        Me.PanelLocations.Size = New System.Drawing.Size(363, 400)
        Me.PanelLocations.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelLocations.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelLocations.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelLocations.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelLocations.Style.BorderWidth = 4
        Me.PanelLocations.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelLocations.Style.GradientAngle = 90
        Me.PanelLocations.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelLocations.Style.MarginTop = 4
        Me.PanelLocations.TabIndex = 30
        Me.PanelLocations.Text = "Locations"
        '
        'chkDefault
        '
        Me.chkDefault.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDefault.Location = New System.Drawing.Point(63, 312)
        Me.chkDefault.Name = "chkDefault"
        Me.chkDefault.Size = New System.Drawing.Size(100, 23)
        Me.chkDefault.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDefault.TabIndex = 82
        Me.chkDefault.Text = "Default Location"
        '
        'cboLocations
        '
        Me.cboLocations.DisplayMember = "Text"
        Me.cboLocations.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboLocations.FormattingEnabled = True
        Me.cboLocations.ItemHeight = 16
        Me.cboLocations.Location = New System.Drawing.Point(60, 36)
        Me.cboLocations.MaxDropDownItems = 24
        Me.cboLocations.Name = "cboLocations"
        Me.cboLocations.Size = New System.Drawing.Size(240, 22)
        Me.cboLocations.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cboLocations.TabIndex = 81
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.ForeColor = System.Drawing.Color.Black
        Me.LabelX14.Location = New System.Drawing.Point(102, 253)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(75, 23)
        Me.LabelX14.TabIndex = 5
        Me.LabelX14.Text = "Zip Code:"
        '
        'txtZip
        '
        Me.txtZip.BackColor = System.Drawing.Color.White
        Me.txtZip.Border.Class = "TextBoxBorder"
        Me.txtZip.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtZip.DisabledBackColor = System.Drawing.Color.White
        Me.txtZip.ForeColor = System.Drawing.Color.Black
        Me.txtZip.Location = New System.Drawing.Point(105, 276)
        Me.txtZip.MaxLength = 32
        Me.txtZip.Name = "txtZip"
        Me.txtZip.PreventEnterBeep = True
        Me.txtZip.Size = New System.Drawing.Size(72, 22)
        Me.txtZip.TabIndex = 8
        '
        'LabelX13
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.ForeColor = System.Drawing.Color.Black
        Me.LabelX13.Location = New System.Drawing.Point(193, 253)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(75, 23)
        Me.LabelX13.TabIndex = 6
        Me.LabelX13.Text = "Phone:"
        '
        'LabelX12
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.ForeColor = System.Drawing.Color.Black
        Me.LabelX12.Location = New System.Drawing.Point(60, 253)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(75, 23)
        Me.LabelX12.TabIndex = 4
        Me.LabelX12.Text = "State:"
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.ForeColor = System.Drawing.Color.Black
        Me.LabelX11.Location = New System.Drawing.Point(60, 208)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(75, 23)
        Me.LabelX11.TabIndex = 80
        Me.LabelX11.Text = "City:"
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.ForeColor = System.Drawing.Color.Black
        Me.LabelX10.Location = New System.Drawing.Point(60, 163)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(75, 23)
        Me.LabelX10.TabIndex = 79
        Me.LabelX10.Text = "Address2:"
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(60, 118)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(75, 23)
        Me.LabelX9.TabIndex = 78
        Me.LabelX9.Text = "Address1:"
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.ForeColor = System.Drawing.Color.Black
        Me.LabelX8.Location = New System.Drawing.Point(60, 73)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(75, 23)
        Me.LabelX8.TabIndex = 36
        Me.LabelX8.Text = "Description:"
        '
        'txtPhone
        '
        Me.txtPhone.BackColor = System.Drawing.Color.White
        Me.txtPhone.Border.Class = "TextBoxBorder"
        Me.txtPhone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPhone.DisabledBackColor = System.Drawing.Color.White
        Me.txtPhone.ForeColor = System.Drawing.Color.Black
        Me.txtPhone.Location = New System.Drawing.Point(193, 276)
        Me.txtPhone.MaxLength = 32
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.PreventEnterBeep = True
        Me.txtPhone.Size = New System.Drawing.Size(107, 22)
        Me.txtPhone.TabIndex = 9
        '
        'txtState
        '
        Me.txtState.BackColor = System.Drawing.Color.White
        Me.txtState.Border.Class = "TextBoxBorder"
        Me.txtState.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtState.DisabledBackColor = System.Drawing.Color.White
        Me.txtState.ForeColor = System.Drawing.Color.Black
        Me.txtState.Location = New System.Drawing.Point(60, 276)
        Me.txtState.MaxLength = 32
        Me.txtState.Name = "txtState"
        Me.txtState.PreventEnterBeep = True
        Me.txtState.Size = New System.Drawing.Size(32, 22)
        Me.txtState.TabIndex = 7
        '
        'txtCity
        '
        Me.txtCity.BackColor = System.Drawing.Color.White
        Me.txtCity.Border.Class = "TextBoxBorder"
        Me.txtCity.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCity.DisabledBackColor = System.Drawing.Color.White
        Me.txtCity.ForeColor = System.Drawing.Color.Black
        Me.txtCity.Location = New System.Drawing.Point(60, 231)
        Me.txtCity.MaxLength = 32
        Me.txtCity.Name = "txtCity"
        Me.txtCity.PreventEnterBeep = True
        Me.txtCity.Size = New System.Drawing.Size(240, 22)
        Me.txtCity.TabIndex = 3
        '
        'txtAdd2
        '
        Me.txtAdd2.BackColor = System.Drawing.Color.White
        Me.txtAdd2.Border.Class = "TextBoxBorder"
        Me.txtAdd2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdd2.DisabledBackColor = System.Drawing.Color.White
        Me.txtAdd2.ForeColor = System.Drawing.Color.Black
        Me.txtAdd2.Location = New System.Drawing.Point(60, 186)
        Me.txtAdd2.MaxLength = 32
        Me.txtAdd2.Name = "txtAdd2"
        Me.txtAdd2.PreventEnterBeep = True
        Me.txtAdd2.Size = New System.Drawing.Size(240, 22)
        Me.txtAdd2.TabIndex = 2
        '
        'txtAdd1
        '
        Me.txtAdd1.BackColor = System.Drawing.Color.White
        Me.txtAdd1.Border.Class = "TextBoxBorder"
        Me.txtAdd1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdd1.DisabledBackColor = System.Drawing.Color.White
        Me.txtAdd1.ForeColor = System.Drawing.Color.Black
        Me.txtAdd1.Location = New System.Drawing.Point(60, 141)
        Me.txtAdd1.MaxLength = 32
        Me.txtAdd1.Name = "txtAdd1"
        Me.txtAdd1.PreventEnterBeep = True
        Me.txtAdd1.Size = New System.Drawing.Size(240, 22)
        Me.txtAdd1.TabIndex = 1
        '
        'txtDescription
        '
        Me.txtDescription.BackColor = System.Drawing.Color.White
        Me.txtDescription.Border.Class = "TextBoxBorder"
        Me.txtDescription.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescription.DisabledBackColor = System.Drawing.Color.White
        Me.txtDescription.ForeColor = System.Drawing.Color.Black
        Me.txtDescription.Location = New System.Drawing.Point(60, 96)
        Me.txtDescription.MaxLength = 32
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.PreventEnterBeep = True
        Me.txtDescription.Size = New System.Drawing.Size(240, 22)
        Me.txtDescription.TabIndex = 0
        '
        'cmdSaveLocation
        '
        Me.cmdSaveLocation.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSaveLocation.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdSaveLocation.Location = New System.Drawing.Point(225, 354)
        Me.cmdSaveLocation.Name = "cmdSaveLocation"
        Me.cmdSaveLocation.Size = New System.Drawing.Size(75, 28)
        Me.cmdSaveLocation.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSaveLocation.Symbol = ChrW(&HF019)
        Me.cmdSaveLocation.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSaveLocation.TabIndex = 41
        Me.cmdSaveLocation.Text = "Save"
        '
        'cmdDeleteLocation
        '
        Me.cmdDeleteLocation.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDeleteLocation.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdDeleteLocation.Location = New System.Drawing.Point(143, 354)
        Me.cmdDeleteLocation.Name = "cmdDeleteLocation"
        Me.cmdDeleteLocation.Size = New System.Drawing.Size(75, 28)
        Me.cmdDeleteLocation.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdDeleteLocation.Symbol = ChrW(&HF014)
        Me.cmdDeleteLocation.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdDeleteLocation.TabIndex = 40
        Me.cmdDeleteLocation.Text = "Delete"
        '
        'cmdAddLocation
        '
        Me.cmdAddLocation.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddLocation.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdAddLocation.Location = New System.Drawing.Point(60, 354)
        Me.cmdAddLocation.Name = "cmdAddLocation"
        Me.cmdAddLocation.Size = New System.Drawing.Size(75, 28)
        Me.cmdAddLocation.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdAddLocation.Symbol = ChrW(&HF055)
        Me.cmdAddLocation.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdAddLocation.TabIndex = 39
        Me.cmdAddLocation.Text = "New"
        '
        'tabUtils
        '
        Me.tabUtils.AttachedControl = Me.SuperTabControlPanel4
        Me.tabUtils.GlobalItem = False
        Me.tabUtils.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopLeft
        Me.tabUtils.Name = "tabUtils"
        Me.tabUtils.Symbol = ChrW(&HF0AD)
        Me.tabUtils.SymbolSize = 24.0!
        Me.tabUtils.Text = "System"
        Me.tabUtils.TextAlignment = Global.DevComponents.DotNetBar.eItemAlignment.Center
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.PanelAssets)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(55, 0)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(953, 681)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.tabAssets
        '
        'PanelAssets
        '
        Me.PanelAssets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAssets.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelAssets.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelAssets.Controls.Add(Me.cmdPrint)
        Me.PanelAssets.Controls.Add(Me.cmdClose)
        Me.PanelAssets.Controls.Add(Me.LabelX7)
        Me.PanelAssets.Controls.Add(Me.chkSum)
        Me.PanelAssets.Controls.Add(Me.PB)
        Me.PanelAssets.Controls.Add(Me.LabelX6)
        Me.PanelAssets.Controls.Add(Me.dblRecords)
        Me.PanelAssets.Controls.Add(Me.dblTotal)
        Me.PanelAssets.Controls.Add(Me.cmdFilter)
        Me.PanelAssets.Controls.Add(Me.cmdSort)
        Me.PanelAssets.Controls.Add(Me.cmdRefresh)
        Me.PanelAssets.Controls.Add(Me.LabelX1)
        Me.PanelAssets.Controls.Add(Me.chkFilter)
        Me.PanelAssets.Controls.Add(Me.cmdDelete)
        Me.PanelAssets.Controls.Add(Me.cmdNew)
        Me.PanelAssets.Controls.Add(Me.cmdEdit)
        Me.PanelAssets.Controls.Add(Me.DataGrid)
        Me.PanelAssets.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelAssets.Location = New System.Drawing.Point(13, 9)
        Me.PanelAssets.Name = "PanelAssets"
        Me.PanelAssets.Size = New System.Drawing.Size(927, 644)
        Me.PanelAssets.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelAssets.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelAssets.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelAssets.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelAssets.Style.BorderWidth = 4
        Me.PanelAssets.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelAssets.Style.GradientAngle = 90
        Me.PanelAssets.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelAssets.Style.MarginTop = 4
        Me.PanelAssets.TabIndex = 37
        Me.PanelAssets.Text = "Asset List"
        '
        'cmdPrint
        '
        Me.cmdPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdPrint.Location = New System.Drawing.Point(838, 248)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(75, 26)
        Me.cmdPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdPrint.Symbol = ChrW(&HF02F)
        Me.cmdPrint.TabIndex = 86
        Me.cmdPrint.Text = "Print"
        '
        'cmdClose
        '
        Me.cmdClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdClose.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(838, 582)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 26)
        Me.cmdClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdClose.Symbol = ChrW(&HF00D)
        Me.cmdClose.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.TabIndex = 85
        Me.cmdClose.Text = "Close"
        '
        'LabelX7
        '
        Me.LabelX7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(601, 587)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(60, 17)
        Me.LabelX7.TabIndex = 84
        Me.LabelX7.Text = "Total Cost:"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'chkSum
        '
        Me.chkSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSum.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSum.ForeColor = System.Drawing.Color.Black
        Me.chkSum.Location = New System.Drawing.Point(667, 584)
        Me.chkSum.Name = "chkSum"
        Me.chkSum.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkSum.OffTextColor = System.Drawing.Color.White
        Me.chkSum.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkSum.OnTextColor = System.Drawing.Color.White
        Me.chkSum.ReadOnlyMarkerColor = System.Drawing.Color.Transparent
        Me.chkSum.Size = New System.Drawing.Size(58, 23)
        Me.chkSum.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSum.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkSum.TabIndex = 83
        '
        'PB
        '
        Me.PB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PB.ForeColor = System.Drawing.Color.Black
        Me.PB.Location = New System.Drawing.Point(268, 584)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(308, 23)
        Me.PB.TabIndex = 82
        Me.PB.Text = "ProgressBarX1"
        Me.PB.Visible = False
        '
        'LabelX6
        '
        Me.LabelX6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(126, 584)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(45, 23)
        Me.LabelX6.TabIndex = 81
        Me.LabelX6.Text = "Records:"
        '
        'dblRecords
        '
        Me.dblRecords.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dblRecords.CanvasColor = System.Drawing.SystemColors.Control
        Me.dblRecords.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dblRecords.DisabledBackColor = System.Drawing.Color.Empty
        Me.dblRecords.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dblRecords.Location = New System.Drawing.Point(177, 584)
        Me.dblRecords.Name = "dblRecords"
        Me.dblRecords.Size = New System.Drawing.Size(58, 23)
        Me.dblRecords.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.dblRecords.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dblRecords.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.dblRecords.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dblRecords.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.dblRecords.Style.GradientAngle = 90
        Me.dblRecords.TabIndex = 80
        '
        'dblTotal
        '
        Me.dblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dblTotal.CanvasColor = System.Drawing.SystemColors.Control
        Me.dblTotal.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dblTotal.DisabledBackColor = System.Drawing.Color.Empty
        Me.dblTotal.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dblTotal.Location = New System.Drawing.Point(731, 582)
        Me.dblTotal.Name = "dblTotal"
        Me.dblTotal.Size = New System.Drawing.Size(96, 26)
        Me.dblTotal.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.dblTotal.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dblTotal.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.dblTotal.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dblTotal.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.dblTotal.Style.GradientAngle = 90
        Me.dblTotal.TabIndex = 79
        '
        'cmdFilter
        '
        Me.cmdFilter.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFilter.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdFilter.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFilter.Location = New System.Drawing.Point(838, 211)
        Me.cmdFilter.Name = "cmdFilter"
        Me.cmdFilter.Size = New System.Drawing.Size(75, 26)
        Me.cmdFilter.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdFilter.Symbol = ChrW(&HF0B0)
        Me.cmdFilter.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdFilter.TabIndex = 75
        Me.cmdFilter.Text = "Set Filter"
        '
        'cmdSort
        '
        Me.cmdSort.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSort.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdSort.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSort.Location = New System.Drawing.Point(838, 137)
        Me.cmdSort.Name = "cmdSort"
        Me.cmdSort.Size = New System.Drawing.Size(75, 26)
        Me.cmdSort.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSort.Symbol = ChrW(&HF079)
        Me.cmdSort.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSort.TabIndex = 73
        Me.cmdSort.Text = "Sort"
        '
        'cmdRefresh
        '
        Me.cmdRefresh.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRefresh.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdRefresh.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.Location = New System.Drawing.Point(838, 174)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(75, 26)
        Me.cmdRefresh.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdRefresh.Symbol = ChrW(&HF01E)
        Me.cmdRefresh.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdRefresh.TabIndex = 72
        Me.cmdRefresh.Text = "Reset"
        '
        'LabelX1
        '
        Me.LabelX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(18, 587)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(35, 17)
        Me.LabelX1.TabIndex = 71
        Me.LabelX1.Text = "Filter:"
        '
        'chkFilter
        '
        Me.chkFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkFilter.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkFilter.ForeColor = System.Drawing.Color.Black
        Me.chkFilter.Location = New System.Drawing.Point(53, 584)
        Me.chkFilter.Name = "chkFilter"
        Me.chkFilter.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkFilter.OffTextColor = System.Drawing.Color.White
        Me.chkFilter.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkFilter.OnTextColor = System.Drawing.Color.White
        Me.chkFilter.ReadOnlyMarkerColor = System.Drawing.Color.Transparent
        Me.chkFilter.Size = New System.Drawing.Size(58, 23)
        Me.chkFilter.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkFilter.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkFilter.TabIndex = 70
        '
        'cmdDelete
        '
        Me.cmdDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdDelete.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(838, 100)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(75, 26)
        Me.cmdDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdDelete.Symbol = ChrW(&HF014)
        Me.cmdDelete.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdDelete.TabIndex = 39
        Me.cmdDelete.Text = "Delete"
        '
        'cmdNew
        '
        Me.cmdNew.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNew.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdNew.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(838, 26)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(75, 26)
        Me.cmdNew.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdNew.Symbol = ChrW(&HF055)
        Me.cmdNew.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdNew.TabIndex = 38
        Me.cmdNew.Text = "New"
        '
        'cmdEdit
        '
        Me.cmdEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEdit.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdEdit.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.Location = New System.Drawing.Point(838, 63)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(75, 26)
        Me.cmdEdit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdEdit.Symbol = ChrW(&HF044)
        Me.cmdEdit.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdEdit.TabIndex = 37
        Me.cmdEdit.Text = "Edit"
        '
        'DataGrid
        '
        Me.DataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid.BackgroundColor = System.Drawing.Color.White
        Me.DataGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid.EnableHeadersVisualStyles = False
        Me.DataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.DataGrid.Location = New System.Drawing.Point(17, 26)
        Me.DataGrid.Name = "DataGrid"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGrid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid.Size = New System.Drawing.Size(810, 550)
        Me.DataGrid.TabIndex = 36
        Me.DataGrid.TabStop = False
        Me.DataGrid.UseCustomBackgroundColor = True
        '
        'tabAssets
        '
        Me.tabAssets.AttachedControl = Me.SuperTabControlPanel1
        Me.tabAssets.GlobalItem = False
        Me.tabAssets.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopLeft
        Me.tabAssets.Name = "tabAssets"
        Me.tabAssets.Symbol = ChrW(&HF015)
        Me.tabAssets.SymbolSize = 24.0!
        Me.tabAssets.Text = "Assets"
        Me.tabAssets.TextAlignment = Global.DevComponents.DotNetBar.eItemAlignment.Center
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.Controls.Add(Me.PanelEx4)
        Me.SuperTabControlPanel5.Controls.Add(Me.PanelAbout)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(55, 0)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        SuperTabLinearGradientColorTable1.AdaptiveGradient = False
        SuperTabLinearGradientColorTable1.Colors = New System.Drawing.Color() {System.Drawing.Color.White}
        SuperTabPanelItemColorTable1.Background = SuperTabLinearGradientColorTable1
        SuperTabPanelColorTable1.Bottom = SuperTabPanelItemColorTable1
        Me.SuperTabControlPanel5.PanelColor = SuperTabPanelColorTable1
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(953, 681)
        Me.SuperTabControlPanel5.TabIndex = 0
        Me.SuperTabControlPanel5.TabItem = Me.tabHelp
        '
        'PanelEx4
        '
        Me.PanelEx4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.WBHelp)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Location = New System.Drawing.Point(6, 103)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(932, 544)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 10073
        '
        'WBHelp
        '
        Me.WBHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WBHelp.Location = New System.Drawing.Point(0, 0)
        Me.WBHelp.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WBHelp.Name = "WBHelp"
        Me.WBHelp.Size = New System.Drawing.Size(932, 544)
        Me.WBHelp.TabIndex = 0
        '
        'PanelAbout
        '
        Me.PanelAbout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAbout.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelAbout.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelAbout.Controls.Add(Me.LabelX5)
        Me.PanelAbout.Controls.Add(Me.lblDraviVel)
        Me.PanelAbout.Controls.Add(Me.PictureBox1)
        Me.PanelAbout.Controls.Add(Me.LabelX17)
        Me.PanelAbout.Controls.Add(Me.ReflectionLabel1)
        Me.PanelAbout.Controls.Add(Me.lblBuild)
        Me.PanelAbout.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelAbout.Location = New System.Drawing.Point(6, 6)
        Me.PanelAbout.Name = "PanelAbout"
        Me.PanelAbout.Size = New System.Drawing.Size(932, 88)
        Me.PanelAbout.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelAbout.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelAbout.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelAbout.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelAbout.Style.BorderWidth = 4
        Me.PanelAbout.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelAbout.Style.GradientAngle = 90
        Me.PanelAbout.TabIndex = 10072
        '
        'LabelX5
        '
        Me.LabelX5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(580, 32)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.TabIndex = 10073
        Me.LabelX5.Text = "Visit us at"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'lblDraviVel
        '
        Me.lblDraviVel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDraviVel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDraviVel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDraviVel.ForeColor = System.Drawing.Color.Black
        Me.lblDraviVel.Location = New System.Drawing.Point(661, 32)
        Me.lblDraviVel.Name = "lblDraviVel"
        Me.lblDraviVel.Size = New System.Drawing.Size(150, 23)
        Me.lblDraviVel.TabIndex = 10072
        Me.lblDraviVel.Text = "https://www.DraviVel.com"
        '
        'PictureBox1
        '
        Me.PictureBox1.ForeColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = Global.ezAssets.My.Resources.Resources.asset
        Me.PictureBox1.Location = New System.Drawing.Point(13, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10069
        Me.PictureBox1.TabStop = False
        '
        'LabelX17
        '
        Me.LabelX17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX17.AutoSize = True
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.ForeColor = System.Drawing.Color.Black
        Me.LabelX17.Location = New System.Drawing.Point(67, 67)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(145, 17)
        Me.LabelX17.TabIndex = 10066
        Me.LabelX17.Text = "Copyright 2015, DraviVel"
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.ForeColor = System.Drawing.Color.Black
        Me.ReflectionLabel1.Location = New System.Drawing.Point(67, 10)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(215, 61)
        Me.ReflectionLabel1.TabIndex = 10071
        Me.ReflectionLabel1.Text = "<b><font size=""+6""><i>ez</i><font color=""#066FFC"">Assets</font></font><font colo" & _
            "r=""#8C8C8C""> Version 2.10</font></b>"
        '
        'lblBuild
        '
        Me.lblBuild.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBuild.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBuild.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuild.ForeColor = System.Drawing.Color.Black
        Me.lblBuild.Location = New System.Drawing.Point(788, 36)
        Me.lblBuild.Name = "lblBuild"
        Me.lblBuild.Size = New System.Drawing.Size(134, 15)
        Me.lblBuild.TabIndex = 10067
        Me.lblBuild.Text = "Build 2.10.0.9"
        Me.lblBuild.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tabHelp
        '
        Me.tabHelp.AttachedControl = Me.SuperTabControlPanel5
        Me.tabHelp.GlobalItem = False
        Me.tabHelp.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopLeft
        Me.tabHelp.Name = "tabHelp"
        Me.tabHelp.Symbol = ChrW(&HF059)
        Me.tabHelp.SymbolSize = 24.0!
        Me.tabHelp.Text = "Help"
        Me.tabHelp.TextAlignment = Global.DevComponents.DotNetBar.eItemAlignment.Center
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.PanelEx12)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(55, 0)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(953, 681)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.tabReports
        '
        'PanelEx12
        '
        Me.PanelEx12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx12.Controls.Add(Me.PanelReports)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Location = New System.Drawing.Point(13, 9)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(925, 644)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.BorderWidth = 4
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx12.Style.MarginTop = 4
        Me.PanelEx12.TabIndex = 68
        Me.PanelEx12.Text = "Reports"
        '
        'PanelReports
        '
        Me.PanelReports.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelReports.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelReports.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelReports.Controls.Add(Me.PanelEx14)
        Me.PanelReports.Controls.Add(Me.ButtonX2)
        Me.PanelReports.Controls.Add(Me.PanelGroupBy)
        Me.PanelReports.Controls.Add(Me.PanelEx6)
        Me.PanelReports.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelReports.Location = New System.Drawing.Point(367, 29)
        Me.PanelReports.Name = "PanelReports"
        Me.PanelReports.Size = New System.Drawing.Size(191, 535)
        Me.PanelReports.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelReports.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelReports.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelReports.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelReports.Style.BorderWidth = 4
        Me.PanelReports.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelReports.Style.GradientAngle = 90
        Me.PanelReports.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelReports.Style.MarginTop = 4
        Me.PanelReports.TabIndex = 66
        Me.PanelReports.Text = "Report Parameters"
        '
        'PanelEx14
        '
        Me.PanelEx14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.Controls.Add(Me.radDetail)
        Me.PanelEx14.Controls.Add(Me.radSummary)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Location = New System.Drawing.Point(20, 24)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(152, 85)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx14.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.BorderWidth = 4
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx14.Style.MarginTop = 4
        Me.PanelEx14.TabIndex = 67
        Me.PanelEx14.Text = "Type"
        '
        'radDetail
        '
        Me.radDetail.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radDetail.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radDetail.ForeColor = System.Drawing.Color.Black
        Me.radDetail.Location = New System.Drawing.Point(24, 45)
        Me.radDetail.Name = "radDetail"
        Me.radDetail.Size = New System.Drawing.Size(118, 23)
        Me.radDetail.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radDetail.TabIndex = 1
        Me.radDetail.Text = "Detail"
        '
        'radSummary
        '
        Me.radSummary.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radSummary.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radSummary.Checked = True
        Me.radSummary.CheckState = System.Windows.Forms.CheckState.Checked
        Me.radSummary.CheckValue = "Y"
        Me.radSummary.ForeColor = System.Drawing.Color.Black
        Me.radSummary.Location = New System.Drawing.Point(24, 20)
        Me.radSummary.Name = "radSummary"
        Me.radSummary.Size = New System.Drawing.Size(100, 23)
        Me.radSummary.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radSummary.TabIndex = 0
        Me.radSummary.Text = "Summary"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(97, 496)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.Symbol = ChrW(&HF02F)
        Me.ButtonX2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX2.TabIndex = 64
        Me.ButtonX2.Text = "Print"
        '
        'PanelGroupBy
        '
        Me.PanelGroupBy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelGroupBy.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelGroupBy.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelGroupBy.Controls.Add(Me.radType)
        Me.PanelGroupBy.Controls.Add(Me.radCat)
        Me.PanelGroupBy.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelGroupBy.Location = New System.Drawing.Point(20, 115)
        Me.PanelGroupBy.Name = "PanelGroupBy"
        Me.PanelGroupBy.Size = New System.Drawing.Size(152, 85)
        Me.PanelGroupBy.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelGroupBy.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelGroupBy.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelGroupBy.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelGroupBy.Style.BorderWidth = 4
        Me.PanelGroupBy.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelGroupBy.Style.GradientAngle = 90
        Me.PanelGroupBy.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelGroupBy.Style.MarginTop = 4
        Me.PanelGroupBy.TabIndex = 38
        Me.PanelGroupBy.Text = "Group By"
        '
        'radType
        '
        Me.radType.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radType.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radType.ForeColor = System.Drawing.Color.Black
        Me.radType.Location = New System.Drawing.Point(24, 45)
        Me.radType.Name = "radType"
        Me.radType.Size = New System.Drawing.Size(118, 23)
        Me.radType.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radType.TabIndex = 1
        Me.radType.Text = "By Payment Type"
        '
        'radCat
        '
        Me.radCat.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radCat.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radCat.Checked = True
        Me.radCat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.radCat.CheckValue = "Y"
        Me.radCat.ForeColor = System.Drawing.Color.Black
        Me.radCat.Location = New System.Drawing.Point(24, 20)
        Me.radCat.Name = "radCat"
        Me.radCat.Size = New System.Drawing.Size(100, 23)
        Me.radCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radCat.TabIndex = 0
        Me.radCat.Text = "By Category"
        '
        'PanelEx6
        '
        Me.PanelEx6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.dtStart)
        Me.PanelEx6.Controls.Add(Me.dtEnd)
        Me.PanelEx6.Controls.Add(Me.LabelX2)
        Me.PanelEx6.Controls.Add(Me.LabelX3)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Location = New System.Drawing.Point(20, 206)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(152, 85)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.BorderWidth = 4
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx6.Style.MarginTop = 4
        Me.PanelEx6.TabIndex = 62
        Me.PanelEx6.Text = "Date Range"
        '
        'dtStart
        '
        Me.dtStart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtStart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.dtStart.ButtonDropDown.Visible = True
        Me.dtStart.ForeColor = System.Drawing.Color.Black
        Me.dtStart.IsPopupCalendarOpen = False
        Me.dtStart.Location = New System.Drawing.Point(55, 26)
        Me.dtStart.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtStart.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtStart.MonthCalendar.ClearButtonVisible = True
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.MonthCalendar.DisplayMonth = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.dtStart.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtStart.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.MonthCalendar.TodayButtonVisible = True
        Me.dtStart.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.dtStart.Name = "dtStart"
        Me.dtStart.Size = New System.Drawing.Size(78, 22)
        Me.dtStart.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtStart.TabIndex = 44
        '
        'dtEnd
        '
        Me.dtEnd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtEnd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.dtEnd.ButtonDropDown.Visible = True
        Me.dtEnd.ForeColor = System.Drawing.Color.Black
        Me.dtEnd.IsPopupCalendarOpen = False
        Me.dtEnd.Location = New System.Drawing.Point(55, 52)
        Me.dtEnd.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtEnd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtEnd.MonthCalendar.ClearButtonVisible = True
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.MonthCalendar.DisplayMonth = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.dtEnd.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtEnd.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.MonthCalendar.TodayButtonVisible = True
        Me.dtEnd.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.dtEnd.Name = "dtEnd"
        Me.dtEnd.Size = New System.Drawing.Size(78, 22)
        Me.dtEnd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtEnd.TabIndex = 45
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(18, 26)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(35, 20)
        Me.LabelX2.TabIndex = 46
        Me.LabelX2.Text = "Start:"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(18, 52)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(35, 20)
        Me.LabelX3.TabIndex = 47
        Me.LabelX3.Text = "End:"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'tabReports
        '
        Me.tabReports.AttachedControl = Me.SuperTabControlPanel3
        Me.tabReports.FixedTabSize = New System.Drawing.Size(48, 48)
        Me.tabReports.GlobalItem = False
        Me.tabReports.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopLeft
        Me.tabReports.Name = "tabReports"
        Me.tabReports.Symbol = ChrW(&HF022)
        Me.tabReports.SymbolSize = 24.0!
        Me.tabReports.Text = " Reports"
        Me.tabReports.TextAlignment = Global.DevComponents.DotNetBar.eItemAlignment.Center
        Me.tabReports.Visible = False
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer)))
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Global.ezAssets.My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003, False, False, New System.Drawing.Size(0, 0))
        Me.SuperTooltip1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'MetroStatusBar1
        '
        Me.MetroStatusBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroStatusBar1.ContainerControlProcessDialogKey = True
        Me.MetroStatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MetroStatusBar1.DragDropSupport = True
        Me.MetroStatusBar1.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroStatusBar1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        Me.MetroStatusBar1.Location = New System.Drawing.Point(0, 659)
        Me.MetroStatusBar1.Name = "MetroStatusBar1"
        Me.MetroStatusBar1.Size = New System.Drawing.Size(1008, 22)
        Me.MetroStatusBar1.TabIndex = 10101
        Me.MetroStatusBar1.Text = "MetroStatusBar1"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 681)
        Me.Controls.Add(Me.MetroStatusBar1)
        Me.Controls.Add(Me.TC)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MetroForm"
        Me.TitleText = "<b><font size=""+6""><i>ez</i><font color=""#066FFC"">Assets</font></font><font col" & _
            "or=""#8C8C8C""> Version 2.10</font></b>"
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC.ResumeLayout(False)
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.PanelSystem.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx9.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRooms.ResumeLayout(False)
        Me.PanelLocations.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.PanelAssets.ResumeLayout(False)
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel5.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelAbout.ResumeLayout(False)
        Me.PanelAbout.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.PanelEx12.ResumeLayout(False)
        Me.PanelReports.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.PanelGroupBy.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        CType(Me.dtStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEnd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
