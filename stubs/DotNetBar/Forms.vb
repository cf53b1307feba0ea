' Stand-in for the commercial DevComponents DotNetBar library, which no registry here serves: only the members that ezAssets uses, written from its callers.

Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' MetroColorParameters and the Shared MetroColorGeneratorParameters are the one current theme;
    ''' setting it recolours open forms (backgrounds: CanvasColor; ButtonX text, accents: BaseColor).
    ''' </summary>
    Public Class StyleManager
        Inherits Component
        Private Shared _current As MetroColorGeneratorParameters = MetroColorGeneratorParameters.GetAllPredefinedThemes()(0)

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        ''' <summary>
        ''' ManagerStyle is stored only and restyles no control. In DotNetBar it sets the style used
        ''' by controls whose Style is StyleManagerControlled.
        ''' </summary>
        Public Property ManagerStyle As eStyle

        Public Property MetroColorParameters As MetroColorGeneratorParameters
            Get
                Return MetroColorGeneratorParameters
            End Get
            Set(value As MetroColorGeneratorParameters)
                MetroColorGeneratorParameters = value
            End Set
        End Property

        Public Shared Property MetroColorGeneratorParameters As MetroColorGeneratorParameters
            Get
                Return _current
            End Get
            Set(value As MetroColorGeneratorParameters)
                If value Is Nothing Then Return
                _current = value
                For Each f As Form In Application.OpenForms
                    Apply(f)
                Next
            End Set
        End Property

        Friend Shared Sub Apply(c As Control)
            Dim panel = TryCast(c, PanelEx)
            If TypeOf c Is Metro.MetroForm OrElse TypeOf c Is SuperTabControl OrElse
               (panel IsNot Nothing AndAlso panel.Style.BackColor1.ColorSchemePart = eColorSchemePart.PanelBackground) Then c.BackColor = _current.CanvasColor
            If TypeOf c Is ButtonX Then DirectCast(c, ButtonX).SymbolColor = _current.BaseColor
            For Each child As Control In c.Controls
                Apply(child)
            Next
            c.Invalidate()
        End Sub
    End Class

    ''' <summary>Borderless popup form: BackColor→BackColor2 gradient, BorderColor frame.</summary>
    Public Class Balloon
        Inherits Form
        Private _activated As Boolean
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property CaptionFont As Font
        Public Property BackColor2 As Color
        Public Property BorderColor As Color = SystemColors.ControlDark
        ''' <summary>
        ''' ShowCloseButton, TipPosition, TipOffset and CaptionFont are stored only, so no close
        ''' button, caption or pointing tip is drawn. DotNetBar's Balloon draws its close button and
        ''' tip.
        ''' </summary>
        Public Property ShowCloseButton As Boolean = True
        Public Property TipPosition As eTipPosition = eTipPosition.Bottom
        Public Property TipOffset As Integer

        Protected Overrides Sub OnActivated(e As EventArgs)
            _activated = True
            MyBase.OnActivated(e)
        End Sub

        ' Windows activates a balloon before Shown; where that never happens (Mono under X), raise it once here.
        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            If Not _activated Then OnActivated(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            If BackColor2.IsEmpty OrElse ClientSize.Width < 1 OrElse ClientSize.Height < 1 Then MyBase.OnPaintBackground(e) : Return
            Using b As New Drawing2D.LinearGradientBrush(ClientRectangle, BackColor, BackColor2, 90.0F)
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(BorderColor)
                e.Graphics.DrawRectangle(p, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
            End Using
        End Sub
    End Class

    ''' <summary>Shows each SuperTooltipInfo's body text as an ordinary ToolTip.</summary>
    Public Class SuperTooltip
        Inherits Component
        Private ReadOnly _tip As New ToolTip
        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Property LicenseKey As String

        Public Sub SetSuperTooltip(control As Control, info As SuperTooltipInfo)
            ' The body text is only trimmed, not stripped of markup, so any tags it holds show as
            ' literal text in the plain ToolTip. DotNetBar's SuperTooltip renders that markup and
            ' also shows the header, footer and images.
            _tip.SetToolTip(control, If(info Is Nothing, Nothing, info.BodyText.Trim()))
        End Sub
    End Class

    Public Class SuperTooltipInfo
        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image, footerImage As Image, color As eTooltipColor,
                       Optional headerVisible As Boolean = True, Optional footerVisible As Boolean = True, Optional customSize As Size = Nothing)
            Me.BodyText = If(bodyText, "")
        End Sub
        Public Property BodyText As String
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public Enum eHighlightColor : Green : End Enum

    ''' <summary>Stores its settings; focus highlighting is not drawn.</summary>
    Public Class Highlighter
        Inherits Component
        Public Property ContainerControl As Control
        Public Property FocusHighlightColor As eHighlightColor
        Public Property LicenseKey As String

        Public Sub SetHighlightOnFocus(control As Control, highlight As Boolean)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    ''' <summary>The caption is TitleText without markup; a top band shows the theme's BaseColor.</summary>
    Public Class MetroForm
        Inherits Form
        Private Const Band As Integer = 4
        Private _titleText As String = ""

        Public Sub New()
            Padding = New Padding(0, Band, 0, 0)
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property TitleText As String
            Get
                Return _titleText
            End Get
            Set(value As String)
                _titleText = If(value, "")
                Text = Markup.Strip(_titleText)
            End Set
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            StyleManager.Apply(Me)
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using b As New SolidBrush(Markup.Theme().BaseColor)
                e.Graphics.FillRectangle(b, 0, 0, ClientSize.Width, Band)
            End Using
        End Sub
    End Class

    ''' <summary>Status bar strip filled with the theme's BaseColor.</summary>
    Public Class MetroStatusBar
        Inherits Control
        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Using b As New SolidBrush(Markup.Theme().BaseColor)
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    ''' <summary>A Metro theme: canvas (background) colour and base (accent) colour.</summary>
    Public Class MetroColorGeneratorParameters
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor : Me.BaseColor = baseColor
        End Sub

        Public Property ThemeName As String = ""
        Public Property CanvasColor As Color
        Public Property BaseColor As Color

        ''' <summary>The predefined themes; the first is the one in force at start.</summary>
        Public Shared Function GetAllPredefinedThemes() As MetroColorGeneratorParameters()
            Return {Make("Default", Color.White, Color.FromArgb(43, 87, 154)),
                    Make("Blue", Color.FromArgb(240, 246, 255), Color.FromArgb(0, 114, 198)),
                    Make("Green", Color.FromArgb(241, 250, 241), Color.FromArgb(56, 142, 60)),
                    Make("Red", Color.FromArgb(255, 244, 244), Color.FromArgb(192, 32, 32)),
                    Make("Orange", Color.FromArgb(255, 248, 240), Color.FromArgb(222, 110, 20)),
                    Make("Purple", Color.FromArgb(248, 243, 255), Color.FromArgb(112, 60, 160)),
                    Make("Silver", Color.FromArgb(244, 244, 244), Color.FromArgb(96, 96, 96))}
        End Function

        Private Shared Function Make(name As String, canvas As Color, base As Color) As MetroColorGeneratorParameters
            Return New MetroColorGeneratorParameters(canvas, base) With {.ThemeName = name}
        End Function
    End Class
End Namespace
