' Stand-in for the commercial DevComponents DotNetBar library, which no registry here serves: only the members that ezAssets uses, written from its callers.

Namespace DevComponents.DotNetBar
    ''' <summary>SymbolColor colours the text. Icon-font Symbols are not drawn (but for the up/down arrows): an empty Text shows the Tooltip.</summary>
    Public Class ButtonX
        Inherits Button
        Private _symbolColor As Color, _tooltip As String, _tip As ToolTip
        Public Property Symbol As String = ""
        ''' <summary>
        ''' ColorTable, like Style, is stored only, so the button keeps the standard Button colours.
        ''' DotNetBar's ButtonX paints the colour scheme that the value names.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        ''' <summary>
        ''' Shape is never read when painting, so a RoundRectangleShapeDescriptor leaves the square
        ''' Button outline in place. DotNetBar's ButtonX rounds its corners by the given size.
        ''' </summary>
        Public Property Shape As ShapeDescriptor
        Public Property Style As eDotNetBarStyle

        Public Property SymbolColor As Color
            Get
                Return _symbolColor
            End Get
            Set(value As Color)
                _symbolColor = value
                If Not value.IsEmpty Then ForeColor = value
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return _tooltip
            End Get
            Set(value As String)
                _tooltip = value
                If _tip Is Nothing Then _tip = New ToolTip
                _tip.SetToolTip(Me, value)
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' The up and down chevrons of the icon font are drawn as arrows.
            Dim sShow As String = If(Symbol = ChrW(&HF077), ChrW(&H25B2), If(Symbol = ChrW(&HF078), ChrW(&H25BC), _tooltip))
            If Text = "" AndAlso Not String.IsNullOrEmpty(sShow) Then
                TextRenderer.DrawText(e.Graphics, sShow, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    ''' <summary>Draws Text without markup tags, aligned by TextAlignment.</summary>
    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TextAlignment As StringAlignment
        Public Property WordWrap As Boolean

        ''' <summary>
        ''' The text is always centred vertically and BackgroundStyle is never drawn. DotNetBar's
        ''' LabelX paints the background and border that its BackgroundStyle describes.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Markup.Draw(e.Graphics, Text, Font, If(Enabled, ForeColor, SystemColors.GrayText), ClientRectangle, TextAlignment, StringAlignment.Center, WordWrap)
        End Sub
    End Class

    ''' <summary>Draws its Text, placed by Style.Alignment/LineAlignment, and a border.</summary>
    Public Class PanelEx
        Inherits Panel
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub
        Public ReadOnly Property Style As New ItemStyle
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        ''' <summary>
        ''' Of Style, only Alignment, LineAlignment, Border and a PanelBorder border colour take
        ''' effect here. BackColor1, GradientAngle and CanvasColor paint nothing, unlike DotNetBar's
        ''' PanelEx, which fills its background from Style.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r = ClientRectangle
            r.Inflate(-3, -2)
            Markup.Draw(e.Graphics, Text, Font, If(Enabled, ForeColor, SystemColors.GrayText), r, Style.Alignment, Style.LineAlignment, False)
            If Style.Border = eBorderType.SingleLine Then
                Dim c = If(Style.BorderColor.ColorSchemePart = eColorSchemePart.PanelBorder, Theme().BaseColor, SystemColors.ControlDark)
                Using p As New Pen(c)
                    e.Graphics.DrawRectangle(p, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
                End Using
            End If
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    ''' <summary>Custom buttons are docked at the right end while their Visible is True.</summary>
    Public Class TextBoxX
        Inherits TextBox
        Private _b1, _b2 As Button
        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler

        Public Sub New()
            ButtonCustom.Changed = AddressOf SyncButtons
            ButtonCustom2.Changed = AddressOf SyncButtons
        End Sub

        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New InputButtonSettings
        Public ReadOnly Property Border As New ElementStyle
        ''' <summary>
        ''' WatermarkText and WatermarkBehavior are stored only, so an empty box shows no hint text.
        ''' DotNetBar's TextBoxX draws the watermark while the box is empty.
        ''' </summary>
        Public Property WatermarkText As String
        Public Property WatermarkBehavior As eWatermarkBehavior
        Public Property PreventEnterBeep As Boolean
        Public Property DisabledBackColor As Color

        Private Sub SyncButtons()
            SyncButton(ButtonCustom, _b1)
            SyncButton(ButtonCustom2, _b2)
        End Sub

        Private Sub SyncButton(s As InputButtonSettings, ByRef b As Button)
            If b Is Nothing Then
                If Not s.Visible Then Return
                b = New Button With {.Dock = DockStyle.Right, .Width = 24, .TabStop = False, .Cursor = Cursors.Default, .FlatStyle = FlatStyle.Flat, .BackColor = SystemColors.Control}
                b.FlatAppearance.BorderColor = SystemColors.ControlDark
                AddHandler b.Click, AddressOf ButtonClicked
                AddHandler b.Paint, AddressOf PaintButton
                Controls.Add(b)
            End If
            b.Visible = s.Visible
        End Sub

        Private Sub ButtonClicked(sender As Object, e As EventArgs)
            If sender Is _b1 Then RaiseEvent ButtonCustomClick(Me, e) Else RaiseEvent ButtonCustom2Click(Me, e)
        End Sub

        ' Draws the settings' Image, or else "..." / "Go" in SymbolColor (icon-font symbols are not drawn).
        Private Sub PaintButton(sender As Object, e As PaintEventArgs)
            Dim b = DirectCast(sender, Button), s = If(b Is _b1, ButtonCustom, ButtonCustom2)
            If s.Image IsNot Nothing Then
                e.Graphics.DrawImage(s.Image, (b.Width - s.Image.Width) \ 2, (b.Height - s.Image.Height) \ 2, s.Image.Width, s.Image.Height)
            Else
                TextRenderer.DrawText(e.Graphics, If(b Is _b1, "...", "Go"), b.Font, b.ClientRectangle, If(s.SymbolColor.IsEmpty, b.ForeColor, s.SymbolColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If PreventEnterBeep AndAlso e.KeyChar = ChrW(13) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    ''' <summary>With CheckBoxStyle RadioButton: a radio button among its CheckBoxX siblings.</summary>
    Public Class CheckBoxX
        Inherits CheckBox
        Private _boxStyle As eCheckBoxStyle
        Public Property CheckValue As Object
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return _boxStyle
            End Get
            Set(value As eCheckBoxStyle)
                _boxStyle = value
                AutoCheck = value <> eCheckBoxStyle.RadioButton
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If _boxStyle = eCheckBoxStyle.RadioButton Then Checked = True
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso _boxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each c As Control In Parent.Controls
                    Dim x = TryCast(c, CheckBoxX)
                    If x IsNot Nothing AndAlso x IsNot Me AndAlso x.CheckBoxStyle = eCheckBoxStyle.RadioButton Then x.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If _boxStyle <> eCheckBoxStyle.RadioButton Then MyBase.OnPaint(e) : Return
            MyBase.OnPaintBackground(e)
            Dim g = e.Graphics, y = (ClientSize.Height - 13) \ 2
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.FillEllipse(Brushes.White, 1, y, 12, 12)
            g.DrawEllipse(Pens.DimGray, 1, y, 12, 12)
            If Checked Then
                Using b As New SolidBrush(Theme().BaseColor)
                    g.FillEllipse(b, 4, y + 3, 6, 6)
                End Using
            End If
            g.SmoothingMode = Drawing2D.SmoothingMode.Default
            TextRenderer.DrawText(g, Text, Font, New Rectangle(17, 0, ClientSize.Width - 17, ClientSize.Height), If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    ''' <summary>Value toggles on click or Space; ValueChanged fires whenever Value changes.</summary>
    <DefaultEvent("ValueChanged")>
    Public Class SwitchButton
        Inherits Control
        Private _value As Boolean, _offBackColor As Color = Color.SteelBlue
        Public Event ValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            SetStyle(ControlStyles.StandardDoubleClick, False)
        End Sub

        Public Property OnBackColor As Color = Color.Firebrick
        Public Property OnTextColor As Color = Color.White
        Public Property OffTextColor As Color = Color.White
        Public Property SwitchBackColor As Color = Color.Transparent
        Public Property ReadOnlyMarkerColor As Color
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(v As Boolean)
                If v = _value Then Return
                _value = v
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property OffBackColor As Color
            Get
                Return _offBackColor
            End Get
            Set(value As Color)
                _offBackColor = value : Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Focus()
            Value = Not Value
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Space Then Value = Not Value
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, w = ClientSize.Width - 1, h = ClientSize.Height - 1, half = ClientSize.Width \ 2
            Using b As New SolidBrush(If(_value, OnBackColor, OffBackColor))
                g.FillRectangle(b, 0, 0, w, h)
            End Using
            Dim label = If(_value, New Rectangle(0, 0, half, h), New Rectangle(half, 0, w - half, h))
            Dim thumb = If(_value, New Rectangle(half, 1, w - half - 1, h - 2), New Rectangle(1, 1, half - 1, h - 2))
            TextRenderer.DrawText(g, If(_value, "ON", "OFF"), Font, label, If(_value, OnTextColor, OffTextColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Using b As New SolidBrush(If(SwitchBackColor.A = 0, If(Enabled, SystemColors.ControlLightLight, SystemColors.Control), SwitchBackColor))
                g.FillRectangle(b, thumb)
            End Using
            g.DrawRectangle(SystemPens.ControlDark, thumb)
            g.DrawRectangle(SystemPens.ControlDark, 0, 0, w, h)
        End Sub
    End Class

    ''' <summary>Owner-drawn modes draw each item's display text.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
        Public Property UseCustomBackgroundColor As Boolean
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>Shows Image scaled to fit; no reflection.</summary>
    Public Class ReflectionImage
        Inherits PictureBox
        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>Draws Text without markup tags, large and bold; no reflection.</summary>
    Public Class ReflectionLabel
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using f As New Font(Font.FontFamily, Font.Size + 4, FontStyle.Bold)
                Markup.Draw(e.Graphics, Text, f, ForeColor, ClientRectangle, StringAlignment.Near, StringAlignment.Center, True)
            End Using
        End Sub
    End Class
End Namespace
