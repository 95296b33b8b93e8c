' Stand-ins for the DevComponents DotNetBar controls (DevComponents.DotNetBar, its .Controls, and
' DevComponents.Editors.DateTimeAdv): standard Windows Forms controls carrying only the members
' garmeTro's forms use. Colour schemes, styles and symbols only dress a control and are kept as
' plain properties.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Windows7
    End Enum

    Public Enum eColorSchemePart
        None
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
        BarBackground
        BarBackground2
        BarDockedBackground
        BarDockedBackground2
        BarDockedBorder
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eShortcut
        None
        AltDown
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
    End Enum

    Public Enum eSymbolSet
        Awesome
        Material
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>Background and border settings; dressing only.</summary>
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property Alignment As StringAlignment
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BorderTopWidth As Integer
    End Class

    Public Class OfficeForm
        Inherits Form
    End Class

    Public Class PanelEx
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property CustomColorName As String
        Public Property Style As eDotNetBarStyle
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

    Public Class LabelX
        Inherits Label
        Private _textAlignment As StringAlignment

        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Property TextAlignment As StringAlignment
            Get
                Return _textAlignment
            End Get
            Set(value As StringAlignment)
                _textAlignment = value
                TextAlign = {ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight}(value)
            End Set
        End Property
    End Class

    Public Class BaseItem
        Private _text As String
        Private _visible As Boolean = True

        Public Property Name As String
        Public ReadOnly Property SubItems As New List(Of BaseItem)

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Protected Overridable Sub Changed()
        End Sub
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    ''' <summary>A tab: its Text is the tab's caption, its AttachedControl the page shown.</summary>
    Public Class SuperTabItem
        Inherits BaseItem
        Private _attached As Control
        Friend Owner As SuperTabControl

        Public Property GlobalItem As Boolean

        Public Property AttachedControl As Control
            Get
                Return _attached
            End Get
            Set(value As Control)
                _attached = value
                Changed()
            End Set
        End Property

        Protected Overrides Sub Changed()
            If Owner IsNot Nothing Then Owner.ShowTabs()
        End Sub
    End Class

    Public Class SuperTabControlPanel
        Inherits TabPage

        Public Property CanvasColor As Color
        Public Property TabItem As SuperTabItem
    End Class

    Public Class TabItemCollection
        Private ReadOnly owner As SuperTabControl
        Friend ReadOnly Items As New List(Of SuperTabItem)

        Friend Sub New(owner As SuperTabControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(items As BaseItem())
            For Each item As SuperTabItem In items
                item.Owner = owner
                Me.Items.Add(item)
            Next
            owner.ShowTabs()
        End Sub
    End Class

    ''' <summary>
    ''' A TabControl showing one page per visible tab item with an attached panel, in item order.
    ''' </summary>
    Public Class SuperTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Sub New()
            Tabs = New TabItemCollection(Me)
        End Sub

        Public ReadOnly Property Tabs As TabItemCollection
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font

        Public Property SelectedTabIndex As Integer
            Get
                Return Tabs.Items.FindIndex(Function(t) t.AttachedControl IsNot Nothing AndAlso t.AttachedControl Is SelectedTab)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Tabs.Items.Count Then Return
                Dim page = TryCast(Tabs.Items(value).AttachedControl, TabPage)
                If TabPages.Contains(page) Then SelectedTab = page
            End Set
        End Property

        Friend Sub ShowTabs()
            Dim shown = Tabs.Items.Where(Function(t) t.Visible AndAlso TypeOf t.AttachedControl Is TabPage).ToList()
            For Each item In shown
                item.AttachedControl.Text = item.Text
            Next
            Dim pages = shown.Select(Function(t) DirectCast(t.AttachedControl, TabPage)).ToArray()
            If TabPages.Cast(Of TabPage)().SequenceEqual(pages) Then Return
            Dim selected = SelectedTab
            TabPages.Clear()
            TabPages.AddRange(pages)
            If pages.Contains(selected) Then SelectedTab = selected
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class CheckBoxX
        Inherits CheckBox

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' RadioButton changes nothing here: the box still toggles on every click and leaves its
        ''' siblings alone. A DotNetBar CheckBoxX in radio style unchecks the other radio-style
        ''' boxes in its container.
        ''' </summary>
        Public Property CheckBoxStyle As eCheckBoxStyle
        ''' <summary>
        ''' This is a plain value, not tied to Checked: changing either one leaves the other as it
        ''' was. In DotNetBar, CheckValue and Checked follow each other.
        ''' </summary>
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A one-pixel line in ForeColor, vertical or horizontal.</summary>
    Public Class Line
        Inherits Control

        Public Property VerticalLine As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using pen As New Pen(ForeColor)
                If VerticalLine Then
                    e.Graphics.DrawLine(pen, Width \ 2, 0, Width \ 2, Height)
                Else
                    e.Graphics.DrawLine(pen, 0, Height \ 2, Width, Height \ 2)
                End If
            End Using
        End Sub
    End Class
End Namespace

Namespace DevComponents.Editors
    Public Class InputButtonSettings
        Public Property Shortcut As DotNetBar.eShortcut
        Public Property Visible As Boolean
    End Class

    Public Class MonthCalendarSettings
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New DotNetBar.ElementStyle
        Public Property CalendarDimensions As Size
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public Property DisplayMonth As Date
    End Class
End Namespace

Namespace DevComponents.Editors.DateTimeAdv
    ''' <summary>
    ''' A date picker that can be empty: assigning Nothing (Date.MinValue) blanks it, and Value then
    ''' reads Date.MinValue until a date is assigned or picked.
    ''' </summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize

        Private empty As Boolean

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = "yyyy-MM-dd"
        End Sub

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public ReadOnly Property MonthCalendar As New MonthCalendarSettings
        Public Property IsPopupCalendarOpen As Boolean
        Public Property Style As DotNetBar.eDotNetBarStyle

        Public Shadows Property Value As Date
            Get
                Return If(empty, Date.MinValue, MyBase.Value)
            End Get
            Set(value As Date)
                empty = value = Date.MinValue
                CustomFormat = If(empty, " ", "yyyy-MM-dd")
                If Not empty Then MyBase.Value = value
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            empty = False
            CustomFormat = "yyyy-MM-dd"
            MyBase.OnValueChanged(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
