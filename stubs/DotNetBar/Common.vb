' Stand-in for the commercial DevComponents DotNetBar library, which no registry here serves: only the members that ezAssets uses, written from its callers.

Namespace DevComponents.DotNetBar
    ' Members the designers name, plus the defaults None and CheckBox.
    Public Enum eBorderType : SingleLine : End Enum
    Public Enum eButtonColor : Blue : BlueOrb : BlueWithBackground : Office2007WithBackground : OrangeWithBackground : End Enum
    Public Enum eCheckBoxStyle : CheckBox : RadioButton : End Enum
    Public Enum eColorSchemePart : None : BarBackground : BarBackground2 : BarDockedBorder : PanelBackground : PanelBackground2 : PanelBorder : PanelText : End Enum
    Public Enum eCornerType : Square : End Enum
    Public Enum eDotNetBarStyle : StyleManagerControlled : End Enum
    Public Enum eItemAlignment : Center : End Enum
    Public Enum eShortcut : AltDown : AltDownArrow : End Enum
    Public Enum eStyle : Metro : End Enum
    Public Enum eStyleBorderType : Solid : End Enum
    Public Enum eStyleTextAlignment : Center : End Enum
    Public Enum eTabStripAlignment : Left : End Enum
    Public Enum eTipPosition : Bottom = 3 : End Enum
    Public Enum eTooltipColor : Lime : Office2003 : [System] : End Enum
    Public Enum eWatermarkBehavior : HideNonEmpty : End Enum
    Public Enum ImageAlignment : TopLeft : End Enum

    ''' <summary>Background/border style object (BackgroundStyle, Border); stored only.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BorderTopWidth As Integer
    End Class

    ''' <summary>A colour given by a colour-scheme part.</summary>
    Public Class ColorEx
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>PanelEx.Style: Alignment/LineAlignment place the panel's text.</summary>
    Public Class ItemStyle
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property LineAlignment As StringAlignment = StringAlignment.Center
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property Border As eBorderType
        Public Property BorderWidth As Integer = 1
        Public Property GradientAngle As Integer
        Public Property MarginTop As Integer
    End Class

    ''' <summary>An input button (TextBoxX.ButtonCustom/ButtonCustom2, DateTimeInput.ButtonDropDown).</summary>
    Public Class InputButtonSettings
        Friend Changed As Action
        Private _visible As Boolean
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property Image As Image
        Public Property Shortcut As eShortcut
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Changed?.Invoke()
            End Set
        End Property
    End Class

    Public Class ShapeDescriptor
    End Class

    Public Class RoundRectangleShapeDescriptor
        Inherits ShapeDescriptor
        Public Sub New(cornerSize As Integer)
            Me.CornerSize = cornerSize
        End Sub
        Public ReadOnly Property CornerSize As Integer
    End Class

    ''' <summary>Markup tags are not rendered: they are stripped and the plain text drawn.</summary>
    Friend Module Markup
        ''' <summary>
        ''' All tags are removed, line-break tags included. Text that DotNetBar markup would split
        ''' over lines is drawn as one run, wrapped only where the caller allows it, and bold,
        ''' colour or font tags change nothing.
        ''' </summary>
        Function Strip(s As String) As String
            If s Is Nothing Then Return ""
            Return Text.RegularExpressions.Regex.Replace(s, "<[^>]*>", "")
        End Function

        Sub Draw(g As Graphics, s As String, f As Font, c As Color, r As RectangleF, h As StringAlignment, v As StringAlignment, wrap As Boolean)
            Using sf As New StringFormat With {.Alignment = h, .LineAlignment = v, .Trimming = StringTrimming.EllipsisCharacter},
                  b As New SolidBrush(c)
                If Not wrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                g.DrawString(Strip(s), f, b, r, sf)
            End Using
        End Sub

        Function Blend(a As Color, b As Color, t As Double) As Color
            Return Color.FromArgb(CInt(a.R + (CInt(b.R) - a.R) * t), CInt(a.G + (CInt(b.G) - a.G) * t), CInt(a.B + (CInt(b.B) - a.B) * t))
        End Function

        Function Theme() As Metro.ColorTables.MetroColorGeneratorParameters
            Return StyleManager.MetroColorGeneratorParameters
        End Function
    End Module
End Namespace

Namespace DevComponents.DotNetBar.Rendering
    Public Class SuperTabPanelColorTable
        Public Property Bottom As SuperTabPanelItemColorTable
    End Class

    Public Class SuperTabPanelItemColorTable
        Public Property Background As SuperTabLinearGradientColorTable
    End Class

    Public Class SuperTabLinearGradientColorTable
        Public Property AdaptiveGradient As Boolean
        Public Property Colors As Color()
    End Class
End Namespace
