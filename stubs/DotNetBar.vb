' Stand-in for DevComponents DotNetBar, which no registry here serves: a form, a tab
' control with one header button per tab, a bar of image buttons and a plain button.
' The style and colour settings are held and draw nothing more.
Namespace DevComponents.DotNetBar

    Public Enum eBubbleButtonAlignment
        Bottom
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eDotNetBarStyle
        Office2010
    End Enum

    Public Enum eStyle
        Office2010Blue
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eSuperTabStyle
        WinMediaPlayer12
    End Enum

    Public Enum eTabItemColor
        Blue
    End Enum

    Public Class Office2007Form
        Inherits Form

        Public Property EnableGlass As Boolean
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class StyleManager
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerColorTint As Color
        Public Property ManagerStyle As eStyle
    End Class

    Public Class BaseItem
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
        Public ReadOnly Property SubItems As New List(Of BaseItem)
    End Class

    Public Class SuperTabItem
        Inherits BaseItem

        Public Property AttachedControl As Control
        Public Property GlobalItem As Boolean
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel

        Public Property TabItem As SuperTabItem
    End Class

    ' Shows a header button for each SuperTabItem in Tabs and, below them, only the
    ' AttachedControl of the selected one.
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly Headers As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .LayoutStyle = ToolStripLayoutStyle.Flow}
        Private SelectedIndex As Integer

        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public ReadOnly Property Tabs As New List(Of BaseItem)
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        Public Property TabStyle As eSuperTabStyle

        Public Property SelectedTabIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
                For i As Integer = 0 To Tabs.Count - 1
                    CType(Tabs(i), SuperTabItem).AttachedControl.Visible = (i = value)
                Next
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' Added last, the header strip is docked first and keeps the top edge.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Headers.Font = Font
            For i As Integer = 0 To Tabs.Count - 1
                Dim index As Integer = i
                ' Headers are built only here from the tabs present at EndInit, so a tab added
                ' later gets no header button; the DotNetBar SuperTabControl shows tabs added at
                ' run time.
                Headers.Items.Add(Tabs(i).Text, Nothing, Sub() SelectedTabIndex = index)
            Next
            Controls.Add(Headers)
            SelectedTabIndex = SelectedIndex
        End Sub
    End Class

    Public Class ClickEventArgs
        Inherits EventArgs
    End Class

    Public Class BubbleButton
        Public Property Name As String
        Public Property Image As Image
        Public Property ImageLarge As Image

        Public Event Click(ByVal sender As Object, ByVal e As ClickEventArgs)

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, New ClickEventArgs)
        End Sub
    End Class

    Public Class BubbleBarTab
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Buttons As New List(Of BubbleButton)
        Public Property Name As String
        Public Property Text As String
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property DarkBorderColor As Color
        Public Property LightBorderColor As Color
        Public Property TextColor As Color
        Public Property PredefinedColor As eTabItemColor
    End Class

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer
    End Class

    Public Class BubbleBarColors
        Public Property BorderColor As Color
    End Class

    ' Shows one button for each BubbleButton of the selected tab, with its Image; a
    ' click raises that BubbleButton's Click.
    Public Class BubbleBar
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Public ReadOnly Property Tabs As New List(Of BubbleBarTab)
        Public Property SelectedTab As BubbleBarTab
        Public Property Alignment As eBubbleButtonAlignment
        Public Property AntiAlias As Boolean
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonBackAreaStyle As New ElementStyle
        Public ReadOnly Property MouseOverTabColors As New BubbleBarColors
        Public ReadOnly Property SelectedTabColors As New BubbleBarColors
        Public Property ImageSizeNormal As Size

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The shown buttons are built once from SelectedTab, so a SelectedTab of Nothing
            ' throws here. Buttons added or a tab selected after EndInit are not shown, unlike the
            ' DotNetBar BubbleBar, which follows its tabs as they change.
            For Each bubble As BubbleButton In SelectedTab.Buttons
                Dim shown As New Button With {.Image = bubble.Image, .Size = ImageSizeNormal + New Size(8, 8)}
                AddHandler shown.Click, Sub() bubble.RaiseClick()
                Controls.Add(shown)
            Next
        End Sub
    End Class

End Namespace
