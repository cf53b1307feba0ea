' Stand-in for the commercial DevComponents DotNetBar library, which no registry here serves: only the members that ezAssets uses, written from its callers.

Namespace DevComponents.DotNetBar
    Public Class BaseItem
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property SubItems As New SubItemsCollection
    End Class

    Public Class SubItemsCollection
        Inherits ObjectModel.Collection(Of BaseItem)
        Friend Changed As Action

        Public Sub AddRange(items As BaseItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item) : Changed?.Invoke()
        End Sub
    End Class

    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property Visible As Boolean = True
        Public Property FixedTabSize As Size
        Public Property GlobalItem As Boolean
        Public Property ImageAlignment As ImageAlignment
        Public Property Symbol As String = ""
        Public Property SymbolSize As Single
        Public Property SymbolColor As Color
        Public Property TextAlignment As eItemAlignment
    End Class

    ''' <summary>The tab control's ControlBox (menu and close boxes); stored only.</summary>
    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property TabItem As SuperTabItem
        Public Property PanelColor As Rendering.SuperTabPanelColorTable
    End Class

    ''' <summary>
    ''' Tab control: a header for each visible item in Tabs is drawn in a strip on the left and selects
    ''' it on click; only the selected item's AttachedControl is shown. SelectedTabIndex is the
    ''' position in Tabs, hidden items counted.
    ''' </summary>
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize
        ''' <summary>
        ''' Headers get this fixed size. SuperTabItem.FixedTabSize, Symbol, SymbolSize and
        ''' SymbolColor are never read in this stub, while DotNetBar sizes and draws tabs by them.
        ''' </summary>
        Private Const StripWidth As Integer = 56, TabHeight As Integer = 52
        Private _selected As SuperTabItem, _pendingIndex As Integer = -1, _initializing As Boolean
        Public Event SelectedTabChanged(sender As Object, e As SuperTabStripSelectedTabChangedEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Tabs.Changed = AddressOf TabsChanged
        End Sub

        Public ReadOnly Property Tabs As New SubItemsCollection
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        ''' <summary>
        ''' Stored only: headers here cannot be dragged, whereas in DotNetBar this setting lets the
        ''' user reorder tabs.
        ''' </summary>
        Public Property ReorderTabsEnabled As Boolean
        ''' <summary>
        ''' Stored only: this stub draws the headers in a left strip whatever the value. DotNetBar
        ''' places the tab strip on the side this names.
        ''' </summary>
        Public Property TabAlignment As eTabStripAlignment
        Public Property TabFont As Font
        Public Property SelectedTabFont As Font

        Public Property SelectedTab As SuperTabItem
            Get
                Return _selected
            End Get
            Set(value As SuperTabItem)
                If value Is _selected Then Return
                _selected = value
                UpdatePanels()
                Invalidate()
                If Not _initializing Then RaiseEvent SelectedTabChanged(Me, New SuperTabStripSelectedTabChangedEventArgs())
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return If(_selected Is Nothing, _pendingIndex, Tabs.IndexOf(_selected))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Tabs.Count Then
                    _pendingIndex = -1
                    SelectedTab = TryCast(Tabs(value), SuperTabItem)
                Else
                    _pendingIndex = value  ' applied once Tabs holds that many items
                End If
            End Set
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(StripWidth, 0, Math.Max(0, ClientSize.Width - StripWidth), ClientSize.Height)
            End Get
        End Property

        Private Sub TabsChanged()
            If _pendingIndex >= 0 AndAlso _pendingIndex < Tabs.Count Then
                SelectedTabIndex = _pendingIndex
            ElseIf _selected Is Nothing AndAlso _pendingIndex < 0 AndAlso Tabs.Count > 0 Then
                SelectedTab = TryCast(Tabs(0), SuperTabItem)
            End If
            UpdatePanels()
            Invalidate()
        End Sub

        Private Function VisibleItems() As List(Of SuperTabItem)
            Dim l As New List(Of SuperTabItem)
            For Each i In Tabs
                Dim t = TryCast(i, SuperTabItem)
                If t IsNot Nothing AndAlso t.Visible Then l.Add(t)
            Next
            Return l
        End Function

        Private Sub UpdatePanels()
            For Each c As Control In Controls
                Dim p = TryCast(c, SuperTabControlPanel)
                If p IsNot Nothing Then p.Visible = _selected IsNot Nothing AndAlso (_selected.AttachedControl Is p OrElse p.TabItem Is _selected)
            Next
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            UpdatePanels()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim items = VisibleItems(), n = e.Y \ TabHeight
            If e.Button = MouseButtons.Left AndAlso e.X < StripWidth AndAlso n < items.Count Then SelectedTab = items(n)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics, theme = Markup.Theme()
            Using b As New SolidBrush(Markup.Blend(theme.CanvasColor, theme.BaseColor, 0.12))
                g.FillRectangle(b, 0, 0, StripWidth, ClientSize.Height)
            End Using
            Dim y = 0
            For Each t In VisibleItems()
                Dim r As New Rectangle(0, y, StripWidth, TabHeight), sel = t Is _selected
                If sel Then
                    Using b As New SolidBrush(theme.BaseColor)
                        g.FillRectangle(b, r)
                    End Using
                End If
                Markup.Draw(g, t.Text, If(If(sel, SelectedTabFont, TabFont), Font), If(sel, Color.White, ForeColor), r, StringAlignment.Center, StringAlignment.Center, True)
                y += TabHeight
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            If _selected Is Nothing AndAlso Tabs.Count > 0 Then SelectedTab = TryCast(Tabs(0), SuperTabItem)
        End Sub
    End Class
End Namespace
