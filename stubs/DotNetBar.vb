' Stand-in for DevComponents' DotNetBar controls, which no package registry serves: only the members
' that Form1 uses, on plain Windows Forms controls. Settings that only style the real controls are
' accepted and kept, and do not change the look. Not the real library.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        Windows7
    End Enum

    Public Enum eColorSchemePart
        BarBackground
        BarBackground2
        BarDockedBorder
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eOrientation
        Vertical
    End Enum

    Public Enum eStyle
        Office2010Black
    End Enum

    Public Enum eShortcut
        F2
    End Enum

    Public Class Office2007Form
        Inherits Form
    End Class

    Public Class StyleManager
        Inherits Component

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
    End Class

    ''' <summary>The BackgroundStyle settings of a control.</summary>
    Public Class ElementStyle
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property [Class] As String
        Public Property CornerType As eCornerType
    End Class

    ''' <summary>The common type of the items that bars, panels and tab controls hold.</summary>
    Public Class BaseItem
        Inherits ToolStripMenuItem
    End Class

    ''' <summary>A menu item: its SubItems drop down when it is clicked.</summary>
    Public Class ButtonItem
        Inherits BaseItem
        Private IconValue As Icon

        Public ReadOnly Property SubItems As ToolStripItemCollection
            Get
                Return DropDownItems
            End Get
        End Property

        ''' <summary>Shown as the item's image.</summary>
        Public Property Icon As Icon
            Get
                Return IconValue
            End Get
            Set(ByVal value As Icon)
                IconValue = value
                Image = value.ToBitmap()
            End Set
        End Property
    End Class

    ''' <summary>The menu bar, showing its Items.</summary>
    Public Class Bar
        Inherits MenuStrip
        Implements ISupportInitialize

        Public Property AntiAlias As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    ''' <summary>An editable text box; its Text is what the box shows and holds.</summary>
    Public Class TextBoxItem
        Inherits BaseItem
        Friend ReadOnly Box As New TextBox With {.Width = 150}

        Public Property WatermarkColor As Color

        Public Shadows Property Text As String
            Get
                Return Box.Text
            End Get
            Set(ByVal value As String)
                Box.Text = value
            End Set
        End Property
    End Class

    ''' <summary>Shows its Items top to bottom: a label for a LabelItem, the box of a TextBoxItem.</summary>
    Public Class ItemPanel
        Inherits FlowLayoutPanel

        Public ReadOnly Property Items As New List(Of BaseItem)
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property LayoutOrientation As eOrientation

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
            WrapContents = False
        End Sub

        Protected Overrides Sub OnCreateControl()
            For Each Item As BaseItem In Items
                If TypeOf Item Is TextBoxItem Then
                    Controls.Add(DirectCast(Item, TextBoxItem).Box)
                Else
                    Controls.Add(New Label With {.Text = Item.Text, .Font = Item.Font, .AutoSize = True})
                End If
            Next
            MyBase.OnCreateControl()
        End Sub
    End Class

    ''' <summary>A tab; the tab control shows its AttachedControl when it is chosen.</summary>
    Public Class SuperTabItem
        Inherits BaseItem

        Public Property AttachedControl As Control
        Public Property GlobalItem As Boolean
    End Class

    Public Class SuperTabControlPanel
        Inherits TabPage

        Public Property TabItem As SuperTabItem
    End Class

    Public Class SuperTabControlBox
        Inherits ButtonItem

        Public ReadOnly Property MenuBox As New ButtonItem
        Public ReadOnly Property CloseBox As New ButtonItem
    End Class

    ''' <summary>A tab for each SuperTabItem in Tabs, over the panels that the items are attached to.</summary>
    Public Class SuperTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public ReadOnly Property Tabs As New List(Of BaseItem)
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font

        Public Property SelectedTabIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Each tab shows the text of its item.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each Item As SuperTabItem In Tabs
                Item.AttachedControl.Text = Item.Text
            Next
        End Sub
    End Class

    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class
End Namespace

Namespace DevComponents.Editors

    Public Class InputButtonSettings
        Public Property Shortcut As DotNetBar.eShortcut
    End Class

    ''' <summary>A number input with up/down buttons over the whole Int32 range.</summary>
    Public Class IntegerInput
        Inherits NumericUpDown

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        Public Property ShowUpDown As Boolean

        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
        End Sub

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(ByVal value As Integer)
                MyBase.Value = value
            End Set
        End Property
    End Class
End Namespace
