Imports System.ComponentModel
Imports System.Data.SQLite

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form release its window handle and resources even if
        ' disposing a component throws.
        Try
            ' Components are disposed only on an explicit Dispose call, when disposing is True.
            ' During finalization they may already be finalized, so only the base class runs then.
            ' The Nothing check covers a form that never created the component container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents MetroStatusBar1 As DevComponents.DotNetBar.Metro.MetroStatusBar
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cboRooms As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cboLocations As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents chkDefault As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents cmdClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtNewPath As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cmdMove As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReflectionImage2 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents cmdPrint As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' This field starts as Nothing. Accessing any member of a DataView before one is assigned
    ''' throws a NullReferenceException, and the same holds for ldv and rdv below.
    ''' </summary>
    Public adv As DataView
    ''' <summary>
    ''' The AssetUID of the asset that LoadAssets selects again after a reload.
    ''' </summary>
    Public iCurrentAssetUID As Integer = 0
    ''' <summary>
    ''' Starts as Nothing, since a String field has no default text until one is assigned.
    ''' </summary>
    Public sSortBy As String
    ''' <summary>
    ''' Starts False, so the form begins in the state where this flag is not yet set by any action.
    ''' </summary>
    Dim bIsNew As Boolean = False
    Dim bIsNewRoom As Boolean = False

    Dim ldv As DataView
    Dim rdv As DataView
    ''' <summary>
    ''' Being a Double, a running sum carries binary rounding. For example, 0.1 + 0.2 totals
    ''' 0.30000000000000004, so a displayed or compared total needs rounding first.
    ''' </summary>
    Dim dblTotValue As Double

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every WithEvents control field is
    ''' Nothing, so any code that touches a control belongs after this call.
    ''' </summary>
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

End Class
