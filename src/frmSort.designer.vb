<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSort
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
        Me.radDescriptionD = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radDescriptionA = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radLocationA = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radLocationD = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radRoomA = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radRoomD = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.btnUp = New DevComponents.DotNetBar.ButtonX()
        Me.btnDown = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.cmdSort = New DevComponents.DotNetBar.ButtonX()
        Me.cmdClose = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.SuspendLayout()
        '
        'radDescriptionD
        '
        Me.radDescriptionD.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.radDescriptionD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radDescriptionD.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radDescriptionD.Location = New System.Drawing.Point(100, 20)
        Me.radDescriptionD.Name = "radDescriptionD"
        Me.radDescriptionD.Size = New System.Drawing.Size(84, 23)
        Me.radDescriptionD.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radDescriptionD.TabIndex = 1
        Me.radDescriptionD.Text = "Descending"
        '
        'radDescriptionA
        '
        Me.radDescriptionA.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.radDescriptionA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radDescriptionA.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radDescriptionA.Checked = True
        Me.radDescriptionA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.radDescriptionA.CheckValue = "Y"
        Me.radDescriptionA.Location = New System.Drawing.Point(10, 20)
        Me.radDescriptionA.Name = "radDescriptionA"
        Me.radDescriptionA.Size = New System.Drawing.Size(84, 23)
        Me.radDescriptionA.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radDescriptionA.TabIndex = 0
        Me.radDescriptionA.Text = "Ascending"
        '
        'radLocationA
        '
        Me.radLocationA.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.radLocationA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radLocationA.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radLocationA.Checked = True
        Me.radLocationA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.radLocationA.CheckValue = "Y"
        Me.radLocationA.Location = New System.Drawing.Point(10, 20)
        Me.radLocationA.Name = "radLocationA"
        Me.radLocationA.Size = New System.Drawing.Size(84, 23)
        Me.radLocationA.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radLocationA.TabIndex = 2
        Me.radLocationA.Text = "Ascending"
        '
        'radLocationD
        '
        Me.radLocationD.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.radLocationD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radLocationD.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radLocationD.Location = New System.Drawing.Point(100, 20)
        Me.radLocationD.Name = "radLocationD"
        Me.radLocationD.Size = New System.Drawing.Size(84, 23)
        Me.radLocationD.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radLocationD.TabIndex = 3
        Me.radLocationD.Text = "Descending"
        '
        'radRoomA
        '
        Me.radRoomA.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.radRoomA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radRoomA.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radRoomA.Checked = True
        Me.radRoomA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.radRoomA.CheckValue = "Y"
        Me.radRoomA.Location = New System.Drawing.Point(10, 20)
        Me.radRoomA.Name = "radRoomA"
        Me.radRoomA.Size = New System.Drawing.Size(84, 23)
        Me.radRoomA.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radRoomA.TabIndex = 4
        Me.radRoomA.Text = "Ascending"
        '
        'radRoomD
        '
        Me.radRoomD.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.radRoomD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radRoomD.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radRoomD.Location = New System.Drawing.Point(100, 20)
        Me.radRoomD.Name = "radRoomD"
        Me.radRoomD.Size = New System.Drawing.Size(84, 23)
        Me.radRoomD.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radRoomD.TabIndex = 5
        Me.radRoomD.Text = "Descending"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.ListBox1)
        Me.PanelEx1.Controls.Add(Me.btnUp)
        Me.PanelEx1.Controls.Add(Me.btnDown)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(13, 12)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(224, 102)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.BorderWidth = 4
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx1.Style.MarginTop = 40
        Me.PanelEx1.TabIndex = 11
        Me.PanelEx1.Text = "Order"
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"Description", "Location", "Room"})
        Me.ListBox1.Location = New System.Drawing.Point(85, 28)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(94, 54)
        Me.ListBox1.TabIndex = 15
        '
        'btnUp
        '
        Me.btnUp.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnUp.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnUp.Location = New System.Drawing.Point(41, 28)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(38, 23)
        Me.btnUp.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnUp.Symbol = ChrW(&HF077)
        Me.btnUp.SymbolColor = System.Drawing.Color.SteelBlue
        Me.btnUp.TabIndex = 13
        '
        'btnDown
        '
        Me.btnDown.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDown.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDown.Location = New System.Drawing.Point(41, 57)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(38, 23)
        Me.btnDown.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDown.Symbol = ChrW(&HF078)
        Me.btnDown.SymbolColor = System.Drawing.Color.SteelBlue
        Me.btnDown.TabIndex = 14
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.PanelEx5)
        Me.PanelEx2.Controls.Add(Me.PanelEx4)
        Me.PanelEx2.Controls.Add(Me.PanelEx3)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(13, 120)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(224, 204)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.BorderWidth = 4
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx2.Style.MarginTop = 4
        Me.PanelEx2.TabIndex = 12
        Me.PanelEx2.Text = "Direction"
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.radRoomA)
        Me.PanelEx5.Controls.Add(Me.radRoomD)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Location = New System.Drawing.Point(18, 139)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(187, 50)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx5.TabIndex = 17
        Me.PanelEx5.Text = "Room"
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.radLocationA)
        Me.PanelEx4.Controls.Add(Me.radLocationD)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Location = New System.Drawing.Point(18, 83)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(187, 50)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx4.TabIndex = 16
        Me.PanelEx4.Text = "Location"
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.radDescriptionA)
        Me.PanelEx3.Controls.Add(Me.radDescriptionD)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(18, 27)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(187, 50)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx3.TabIndex = 15
        Me.PanelEx3.Text = "Description"
        '
        'cmdSort
        '
        Me.cmdSort.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSort.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdSort.Location = New System.Drawing.Point(81, 330)
        Me.cmdSort.Name = "cmdSort"
        Me.cmdSort.Size = New System.Drawing.Size(75, 28)
        Me.cmdSort.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSort.Symbol = ChrW(&HF079)
        Me.cmdSort.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSort.TabIndex = 13
        Me.cmdSort.Text = "Sort"
        '
        'cmdClose
        '
        Me.cmdClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClose.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdClose.Location = New System.Drawing.Point(162, 330)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 28)
        Me.cmdClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdClose.Symbol = ChrW(&HF00D)
        Me.cmdClose.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.TabIndex = 14
        Me.cmdClose.Text = "Close"
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.System)
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'frmSort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(250, 367)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdSort)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sort"
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents radDescriptionD As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents radDescriptionA As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents radLocationA As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents radLocationD As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents radRoomA As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents radRoomD As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnUp As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnDown As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents cmdSort As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
End Class
