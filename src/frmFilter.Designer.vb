<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilter
    Inherits DevComponents.DotNetBar.Metro.MetroForm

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
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.cboRooms = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.chkRoom = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.cboLocations = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.chkLocation = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.Save = New DevComponents.DotNetBar.ButtonX()
        Me.cmdClose = New DevComponents.DotNetBar.ButtonX()
        Me.chkClear = New DevComponents.DotNetBar.ButtonX()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.dtStart = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtEnd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.chkDateRange = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx3.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        CType(Me.dtStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(22, 32)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.TabIndex = 54
        Me.LabelX4.Text = "Room:"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(22, 32)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(54, 23)
        Me.LabelX3.TabIndex = 53
        Me.LabelX3.Text = "Location:"
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.cboRooms)
        Me.PanelEx3.Controls.Add(Me.chkRoom)
        Me.PanelEx3.Controls.Add(Me.LabelX4)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(270, 12)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(243, 92)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.BorderWidth = 4
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx3.TabIndex = 1
        '
        'cboRooms
        '
        Me.cboRooms.DisplayMember = "Text"
        Me.cboRooms.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboRooms.FormattingEnabled = True
        Me.cboRooms.ItemHeight = 16
        Me.cboRooms.Location = New System.Drawing.Point(22, 57)
        Me.cboRooms.Name = "cboRooms"
        Me.cboRooms.Size = New System.Drawing.Size(198, 22)
        Me.cboRooms.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cboRooms.TabIndex = 0
        '
        'chkRoom
        '
        '
        '
        '
        Me.chkRoom.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkRoom.ForeColor = System.Drawing.Color.Black
        Me.chkRoom.Location = New System.Drawing.Point(87, 3)
        Me.chkRoom.Name = "chkRoom"
        Me.chkRoom.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkRoom.OffTextColor = System.Drawing.Color.White
        Me.chkRoom.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkRoom.OnTextColor = System.Drawing.Color.White
        Me.chkRoom.Size = New System.Drawing.Size(66, 22)
        Me.chkRoom.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkRoom.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkRoom.TabIndex = 70
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.cboLocations)
        Me.PanelEx4.Controls.Add(Me.chkLocation)
        Me.PanelEx4.Controls.Add(Me.LabelX3)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Location = New System.Drawing.Point(17, 12)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(243, 92)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.BorderWidth = 4
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx4.TabIndex = 0
        '
        'cboLocations
        '
        Me.cboLocations.DisplayMember = "Text"
        Me.cboLocations.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboLocations.FormattingEnabled = True
        Me.cboLocations.ItemHeight = 16
        Me.cboLocations.Location = New System.Drawing.Point(22, 57)
        Me.cboLocations.Name = "cboLocations"
        Me.cboLocations.Size = New System.Drawing.Size(198, 22)
        Me.cboLocations.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cboLocations.TabIndex = 0
        '
        'chkLocation
        '
        '
        '
        '
        Me.chkLocation.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkLocation.ForeColor = System.Drawing.Color.Black
        Me.chkLocation.Location = New System.Drawing.Point(91, 3)
        Me.chkLocation.Name = "chkLocation"
        Me.chkLocation.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkLocation.OffTextColor = System.Drawing.Color.White
        Me.chkLocation.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkLocation.OnTextColor = System.Drawing.Color.White
        Me.chkLocation.Size = New System.Drawing.Size(66, 22)
        Me.chkLocation.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkLocation.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkLocation.TabIndex = 70
        '
        'Save
        '
        Me.Save.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Save.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Save.Location = New System.Drawing.Point(349, 207)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(75, 28)
        Me.Save.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.Save, New DevComponents.DotNetBar.SuperTooltipInfo("", "", vbCrLf & "Click to set filter", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lime, False, False, New System.Drawing.Size(0, 0)))
        Me.Save.Symbol = ChrW(&HF0B0)
        Me.Save.SymbolColor = System.Drawing.Color.SteelBlue
        Me.Save.TabIndex = 3
        Me.Save.Text = "Set"
        '
        'cmdClose
        '
        Me.cmdClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClose.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdClose.Location = New System.Drawing.Point(439, 207)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 28)
        Me.cmdClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdClose, New DevComponents.DotNetBar.SuperTooltipInfo("", "", vbCrLf & "Click to close Filter form", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lime, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdClose.Symbol = ChrW(&HF00D)
        Me.cmdClose.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.TabIndex = 66
        Me.cmdClose.Text = "Close"
        '
        'chkClear
        '
        Me.chkClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.chkClear.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.chkClear.Location = New System.Drawing.Point(18, 208)
        Me.chkClear.Name = "chkClear"
        Me.chkClear.Size = New System.Drawing.Size(75, 28)
        Me.chkClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.chkClear, New DevComponents.DotNetBar.SuperTooltipInfo("", "", vbCrLf & "Click to clear all filter settings", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lime, False, False, New System.Drawing.Size(0, 0)))
        Me.chkClear.Symbol = ChrW(&HF0E2)
        Me.chkClear.SymbolColor = System.Drawing.Color.SteelBlue
        Me.chkClear.TabIndex = 67
        Me.chkClear.Text = "Clear"
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Green
        Me.Highlighter1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'dtStart
        '
        '
        '
        '
        Me.dtStart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtStart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtStart.ButtonDropDown.Visible = True
        Me.dtStart.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.dtStart, True)
        Me.dtStart.IsPopupCalendarOpen = False
        Me.dtStart.Location = New System.Drawing.Point(149, 53)
        '
        '
        '
        Me.dtStart.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtStart.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtStart.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        '
        '
        '
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.MonthCalendar.DisplayMonth = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.dtStart.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtStart.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        '
        '
        '
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.MonthCalendar.TodayButtonVisible = True
        Me.dtStart.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.dtStart.Name = "dtStart"
        Me.dtStart.Size = New System.Drawing.Size(78, 22)
        Me.dtStart.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtStart.TabIndex = 0
        '
        'dtEnd
        '
        '
        '
        '
        Me.dtEnd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtEnd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtEnd.ButtonDropDown.Visible = True
        Me.dtEnd.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.dtEnd, True)
        Me.dtEnd.IsPopupCalendarOpen = False
        Me.dtEnd.Location = New System.Drawing.Point(297, 53)
        '
        '
        '
        Me.dtEnd.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtEnd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtEnd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        '
        '
        '
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.MonthCalendar.DisplayMonth = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.dtEnd.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtEnd.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        '
        '
        '
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.MonthCalendar.TodayButtonVisible = True
        Me.dtEnd.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.dtEnd.Name = "dtEnd"
        Me.dtEnd.Size = New System.Drawing.Size(78, 22)
        Me.dtEnd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtEnd.TabIndex = 1
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lime)
        Me.SuperTooltip1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.dtStart)
        Me.PanelEx1.Controls.Add(Me.chkDateRange)
        Me.PanelEx1.Controls.Add(Me.dtEnd)
        Me.PanelEx1.Controls.Add(Me.LabelX1)
        Me.PanelEx1.Controls.Add(Me.LabelX2)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(17, 110)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.PanelEx1.Size = New System.Drawing.Size(496, 92)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.BorderWidth = 4
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx1.TabIndex = 2
        Me.PanelEx1.Text = "Purchase Date"
        '
        'chkDateRange
        '
        '
        '
        '
        Me.chkDateRange.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDateRange.ForeColor = System.Drawing.Color.Black
        Me.chkDateRange.Location = New System.Drawing.Point(212, 4)
        Me.chkDateRange.Name = "chkDateRange"
        Me.chkDateRange.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkDateRange.OffTextColor = System.Drawing.Color.White
        Me.chkDateRange.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkDateRange.OnTextColor = System.Drawing.Color.White
        Me.chkDateRange.Size = New System.Drawing.Size(66, 22)
        Me.chkDateRange.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDateRange.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkDateRange.TabIndex = 69
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(108, 53)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(35, 23)
        Me.LabelX1.TabIndex = 46
        Me.LabelX1.Text = "Start:"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(256, 53)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(35, 23)
        Me.LabelX2.TabIndex = 47
        Me.LabelX2.Text = "End:"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'frmFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(530, 247)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.chkClear)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.PanelEx4)
        Me.Controls.Add(Me.PanelEx3)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFilter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Asset Filter"
        Me.PanelEx3.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        CType(Me.dtStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEnd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Save As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkRoom As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents chkLocation As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents chkClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents cboRooms As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cboLocations As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents dtStart As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents chkDateRange As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents dtEnd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
End Class
