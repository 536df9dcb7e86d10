' Stand-in for the DevComponents DotNetBar control library, which no package registry serves.
' It holds only the members that the program's files use. The form, grid, text box, label and
' calendar are Windows Forms' own controls under these names; the style objects only keep what the
' designer sets. The tab control does its real work: one tab a TabItem, and a click on a tab shows
' that tab's panel and hides the others.

Namespace DevComponents.DotNetBar

Public Enum eDotNetBarStyle
    Office2007
End Enum

Public Enum eTabStripAlignment
    Left
End Enum

Public Enum eTabLayoutType
    FixedWithNavigationBox
End Enum

Public Enum eTabStripDockSide
    Right
End Enum

<Flags()> _
Public Enum eBorderSide
    Left = 1
    Top = 2
    Right = 4
    Bottom = 8
End Enum

Public Enum eBorderType
    SingleLine
End Enum

Public Enum eCornerType
    Square
End Enum

Public Class Office2007Form
    Inherits Form

    Public Property Style As eDotNetBarStyle
End Class

Public Class ColorSetting
    Public Property Color As Color
End Class

' What a TabControlPanel's Style holds.
Public Class PanelStyle
    Public ReadOnly Property BorderColor As New ColorSetting
    Public Property BorderSide As eBorderSide
    Public Property Border As eBorderType
End Class

' What the BackgroundStyle and Border of the other controls hold.
Public Class ElementStyle
    Public Property [Class] As String
    Public Property CornerType As eCornerType
    Public Property BackColor As Color
    Public Property BackColorGradientAngle As Integer
    Public Property BorderColor As Color
    Public Property BorderBottomColor As Color
    Public Property BorderBottomWidth As Integer
    Public Property BorderLeftColor As Color
    Public Property BorderLeftWidth As Integer
    Public Property BorderRightColor As Color
    Public Property BorderRightWidth As Integer
    Public Property BorderTopColor As Color
    Public Property BorderTopWidth As Integer
    Public Property PaddingBottom As Integer
    Public Property PaddingLeft As Integer
    Public Property PaddingRight As Integer
    Public Property PaddingTop As Integer
End Class

Public Class TabItem
    Inherits System.ComponentModel.Component

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub

    Public Property AttachedControl As Control
    Public Property Name As String
    Public Property Text As String
End Class

Public Class TabControlPanel
    Inherits Panel

    Public Property DockSide As eTabStripDockSide
    Public ReadOnly Property Style As New PanelStyle
    Public Property TabItem As TabItem
End Class

' A strip of tab buttons down the left side, in Tabs order, beside the panels that fill the rest.
Public Class TabControl
    Inherits Panel

    Private ReadOnly _strip As New FlowLayoutPanel
    Private _selectedTabIndex As Integer

    Public Sub New()
        _strip.FlowDirection = FlowDirection.TopDown
        _strip.WrapContents = False
        _strip.Width = 170
        _strip.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left
        Controls.Add(_strip)
        Padding = New Padding(_strip.Width, 0, 0, 0)
    End Sub

    Public ReadOnly Property Tabs As New List(Of TabItem)
    Public Property CanReorderTabs As Boolean
    Public Property SelectedTabFont As Font
    Public Property TabAlignment As eTabStripAlignment
    Public Property TabLayoutType As eTabLayoutType

    Public Property SelectedTabIndex As Integer
        Get
            Return _selectedTabIndex
        End Get
        Set(ByVal value As Integer)
            _selectedTabIndex = value
            If _strip.Controls.Count > 0 Then ShowSelected()
        End Set
    End Property

    ' The strip's buttons are made when the window opens, once the designer has added every tab.
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        _strip.Height = ClientSize.Height
        For Each item As TabItem In Tabs
            Dim tab As New Button With {.Text = item.Text, .AutoSize = True, .MinimumSize = New Size(_strip.Width - 6, 0), .Tag = item}
            AddHandler tab.Click, Sub() SelectedTabIndex = Tabs.IndexOf(item)
            _strip.Controls.Add(tab)
        Next
        ShowSelected()
    End Sub

    Private Sub ShowSelected()
        For Each tab As Button In _strip.Controls
            Dim item As TabItem = CType(tab.Tag, TabItem)
            Dim selected As Boolean = (Tabs.IndexOf(item) = _selectedTabIndex)
            tab.Font = If(selected AndAlso SelectedTabFont IsNot Nothing, SelectedTabFont, Font)
            If item.AttachedControl IsNot Nothing Then item.AttachedControl.Visible = selected
        Next
    End Sub
End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

Public Class ReflectionLabel
    Inherits Label

    Public ReadOnly Property BackgroundStyle As New ElementStyle
End Class

Public Class DataGridViewX
    Inherits DataGridView

    ' A read-only grid shows no row for new records, as on Windows; Mono's grid would show one and
    ' add an empty record to its data source when that row is selected.
    Protected Overrides Sub OnReadOnlyChanged(ByVal e As EventArgs)
        MyBase.OnReadOnlyChanged(e)
        If [ReadOnly] Then AllowUserToAddRows = False
    End Sub
End Class

Public Class TextBoxX
    Inherits TextBox

    Public ReadOnly Property Border As New ElementStyle
End Class

End Namespace

Namespace DevComponents.Editors.DateTimeAdv

Public Class MonthCalendarAdv
    Inherits MonthCalendar

    Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle

    Public Shadows Property FirstDayOfWeek As DayOfWeek
        Get
            Return CType((MyBase.FirstDayOfWeek + 1) Mod 7, DayOfWeek)
        End Get
        Set(ByVal value As DayOfWeek)
            MyBase.FirstDayOfWeek = CType((value + 6) Mod 7, Day)
        End Set
    End Property
End Class

End Namespace
