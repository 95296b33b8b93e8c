' Stand-ins for the DevExpress WinForms controls (DevExpress.XtraEditors, DevExpress.XtraTab,
' DevExpress.Utils): standard Windows Forms controls carrying only the members garmeTro's forms use.
' Appearance settings that only dress a control are kept as plain properties.
Imports System.ComponentModel

Namespace DevExpress.Utils
    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Font and back colour; when it belongs to a control, they are applied to it.</summary>
    Public Class AppearanceObject
        Private ReadOnly owner As Control
        Private _font As Font
        Private _backColor As Color

        Public Sub New(Optional owner As Control = Nothing)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                ' Assigning a font here leaves Options.UseFont False, whereas DevExpress sets
                ' UseFont to True when an appearance Font is assigned.
                _font = value
                If owner IsNot Nothing Then owner.Font = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                ' UseBackColor likewise stays False here, where DevExpress sets it to True when
                ' BackColor is assigned.
                _backColor = value
                If owner IsNot Nothing Then owner.BackColor = value
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.Utils.Svg
    Public Class SvgImage
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum CheckBoxStyle
        [Default]
        SvgRadio2
    End Enum

    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Enum ImageAlignToText
        None
        LeftCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Class ImageOptions
        Public Property Image As Image
        Public Property SvgImage As Utils.Svg.SvgImage
        Public Property SvgImageSize As Size
    End Class

    ''' <summary>An editor's settings object (the designer's "Properties").</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Friend Sub New(owner As Control)
            Appearance = New Utils.AppearanceObject(owner)
        End Sub

        Public ReadOnly Property Appearance As Utils.AppearanceObject

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextEditProperties
        Inherits RepositoryItem
        Private ReadOnly box As TextBox

        Friend Sub New(box As TextBox)
            MyBase.New(box)
            Me.box = box
        End Sub

        Public Property PasswordChar As Char
            Get
                Return box.PasswordChar
            End Get
            Set(value As Char)
                box.PasswordChar = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return box.ReadOnly
            End Get
            Set(value As Boolean)
                box.ReadOnly = value
            End Set
        End Property
    End Class

    Public Class TextEdit
        Inherits TextBox

        Public Sub New()
            Properties = New TextEditProperties(Me)
        End Sub

        Public ReadOnly Property Properties As TextEditProperties

        ''' <summary>
        ''' This reads back the text as a String, and an assigned Nothing reads back as an empty
        ''' string. A DevExpress TextEdit returns the object that was assigned, so EditValue = 5
        ''' reads back the Integer 5, and Nothing reads back Nothing.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property
    End Class

    Public Class CheckBoxOptions
        Public Property Style As Controls.CheckBoxStyle
    End Class

    Public Class CheckEditProperties
        Inherits RepositoryItem
        Private ReadOnly box As CheckBox

        Friend Sub New(box As CheckBox)
            MyBase.New(box)
            Me.box = box
        End Sub

        Public ReadOnly Property CheckBoxOptions As New CheckBoxOptions
        ''' <summary>Boxes of one parent sharing a group index (0 or more) act as radio buttons.</summary>
        Public Property RadioGroupIndex As Integer = -1

        Public Property Caption As String
            Get
                Return box.Text
            End Get
            Set(value As String)
                box.Text = value
            End Set
        End Property
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties = New CheckEditProperties(Me)
        End Sub

        Public ReadOnly Property Properties As CheckEditProperties

        Private ReadOnly Property Group As Integer
            Get
                Return Properties.RadioGroupIndex
            End Get
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            ' A checked radio box stays checked when clicked again.
            If Group >= 0 AndAlso Checked Then Return
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso Group >= 0 AndAlso Parent IsNot Nothing Then
                For Each other In Parent.Controls.OfType(Of CheckEdit)()
                    If other IsNot Me AndAlso other.Group = Group Then other.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    Public Class ComboBoxProperties
        Inherits RepositoryItem
        Private ReadOnly box As ComboBox

        Friend Sub New(box As ComboBox)
            MyBase.New(box)
            Me.box = box
        End Sub

        ''' <summary>
        ''' This list starts empty and draws nothing. A DevExpress combo box starts with its
        ''' drop-down button already in Buttons.
        ''' </summary>
        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return box.Items
            End Get
        End Property
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox

        Public Sub New()
            Properties = New ComboBoxProperties(Me)
        End Sub

        Public ReadOnly Property Properties As ComboBoxProperties
    End Class

    ''' <summary>A label that fits its text unless its AutoSizeMode fixes the width.</summary>
    Public Class LabelControl
        Inherits Label
        Private _autoSizeMode As LabelAutoSizeMode

        Public Sub New()
            Appearance = New Utils.AppearanceObject(Me)
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As Utils.AppearanceObject
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public Property ImageAlignToText As ImageAlignToText

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                ' Vertical turns AutoSize off here, so the label keeps whatever height it was
                ' given. In DevExpress, Vertical keeps the width and grows the height to fit the
                ' wrapped text.
                AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            Appearance = New Utils.AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As Utils.AppearanceObject
        Public ReadOnly Property ImageOptions As New ImageOptions

        ' A Windows Forms button keeps room for its border and padding, which clips the caption away at the
        ' designers' 18-pixel height; the control draws its caption across its whole face, as this does.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim pressed As Boolean = Capture AndAlso Control.MouseButtons = Windows.Forms.MouseButtons.Left
            ControlPaint.DrawButton(e.Graphics, ClientRectangle, If(Not Enabled, ButtonState.Inactive, If(pressed, ButtonState.Pushed, ButtonState.Normal)))
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.NoPadding)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            Appearance = New Utils.AppearanceObject(Me)
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Appearance As Utils.AppearanceObject

        Public Shadows Property BorderStyle As XtraEditors.Controls.BorderStyles
            Get
                ' This reads back only NoBorder or Simple, never Default, so a new panel reads
                ' Simple. A DevExpress panel starts at BorderStyles.Default.
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, XtraEditors.Controls.BorderStyles.NoBorder, XtraEditors.Controls.BorderStyles.Simple)
            End Get
            Set(value As XtraEditors.Controls.BorderStyles)
                MyBase.BorderStyle = If(value = XtraEditors.Controls.BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A thin horizontal rule across the middle of its bounds.</summary>
    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize

        ' Only the line itself takes room, in the middle of the bounds given, so the fields it runs past stay visible.
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            ' Height then reads 1, and Top moves down by half the height asked for. For example,
            ' bounds at y 100 with height 20 become y 110 with height 1. Setting Height to 20
            ' again passes y 110 and lands at y 120. The DevExpress control keeps the bounds it is
            ' given.
            MyBase.SetBoundsCore(x, y + height \ 2, width, 1, specified)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(Pens.LightGray, 0, 0, Width, 0)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Class XtraTabPage
        Inherits TabPage
        Private _visible As Boolean = True
        Friend Owner As XtraTabControl

        ''' <summary>False takes the page out of the tab strip; True puts it back in its place.</summary>
        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.ShowPages()
            End Set
        End Property
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Class PageAppearance
        Public ReadOnly Property Header As New Utils.AppearanceObject
    End Class

    ''' <summary>
    ''' A TabControl whose page indexes count hidden pages too. SelectedPageChanged is not raised
    ''' between BeginInit and EndInit.
    ''' </summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly pages As New List(Of XtraTabPage)
        Private initializing As Boolean
        Private wanted As XtraTabPage
        Private shownPage As XtraTabPage

        Public Event SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs)

        Public Sub New()
            Appearance = New Utils.AppearanceObject(Me)
        End Sub

        Public Shadows ReadOnly Property Appearance As Utils.AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                wanted = value
                If TabPages.Contains(value) Then SelectedTab = value
                PageShown()
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return pages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < pages.Count Then SelectedTabPage = pages(value)
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, XtraTabPage)
            If page IsNot Nothing AndAlso Not pages.Contains(page) Then
                pages.Add(page)
                page.Owner = Me
            End If
        End Sub

        Friend Sub ShowPages()
            Dim selected = SelectedTab
            For i = 0 To pages.Count - 1
                Dim page = pages(i)
                Dim shown = TabPages.Contains(page)
                If page.PageVisible AndAlso Not shown Then
                    TabPages.Insert(pages.Take(i).Count(Function(p) p.PageVisible), page)
                ElseIf Not page.PageVisible AndAlso shown Then
                    TabPages.Remove(page)
                End If
            Next
            If TabPages.Contains(selected) Then SelectedTab = selected
            PageShown()
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            PageShown()
        End Sub

        ''' <summary>Raises SelectedPageChanged once per change, whether or not the handle exists.</summary>
        Private Sub PageShown()
            Dim prev = shownPage
            shownPage = SelectedTabPage
            If Not initializing AndAlso prev IsNot shownPage Then
                RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, shownPage))
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If wanted IsNot Nothing AndAlso TabPages.Contains(wanted) Then SelectedTab = wanted
            shownPage = SelectedTabPage
            initializing = False
        End Sub
    End Class
End Namespace
