' Stand-in for Krypton Toolkit (ComponentFactory.Krypton.Toolkit) written for this project, with only
' the members the program calls, built on plain WinForms controls. This file: the form, the header,
' button specs, context menus, the message box, palette states, components and enums.
' The simple controls are in KryptonControls.vb.
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

#Region "Enums"

    Public Enum ButtonStyle
        Standalone
        LowProfile
        LinkLabel
        Custom1
    End Enum

    Public Enum PaletteButtonStyle
        Command
    End Enum

    Public Enum LabelStyle
        NormalControl
        BoldControl
        ItalicControl
        AlternateControl
        TitleControl
        NormalPanel
        BoldPanel
        ItalicPanel
        LabelInputControl
        RoundedItem
    End Enum

    Public Enum HeaderStyle
        Secondary
    End Enum

    Public Enum PaletteBackStyle
        ControlClient
        SliderProfessional
    End Enum

    <Flags>
    Public Enum PaletteDrawBorders
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum PaletteColorStyle
        Solid
    End Enum

    Public Enum ButtonEnabled
        [True]
        [False]
    End Enum

    Public Enum ButtonCheckState
        NotCheckButton
        CheckedNormal
        UncheckedNormal
    End Enum

    Public Enum PaletteMode
        Custom
    End Enum

    Public Enum PaletteModeManager
        Custom
    End Enum

    Public Enum PaletteTrackBarSize
        Small
    End Enum

    ' Inherit = the control's default alignment.
    Public Enum PaletteRelativeAlign
        Inherit
        Near
        Center
    End Enum

    Public Enum PaletteRelativeEdgeAlign
        Near
    End Enum

    Public Enum PaletteTextTrim
        Inherit
        EllipsisWord
    End Enum

    Public Enum PaletteImageStyle
        TileFlipX
    End Enum

    Public Enum PaletteButtonSpecStyle
        [Next]
        ArrowUp
    End Enum

#End Region

#Region "Palette states"

    ' A control's state colours/borders/text settings; the owner re-applies them on Changed.
    Public Class PaletteState
        Friend Event Changed As EventHandler

        Public Sub New()
            Back = New PaletteBack(Me)
            Border = New PaletteBorder(Me)
            ShortText = New PaletteText(Me)
            Content = New PaletteContent(New PaletteText(Me))
        End Sub

        Public ReadOnly Property Back As PaletteBack
        Public ReadOnly Property Border As PaletteBorder
        Public ReadOnly Property ShortText As PaletteText
        Public ReadOnly Property Content As PaletteContent

        Private _image As Image
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                OnChanged()
            End Set
        End Property

        Public Property ImageStyle As PaletteImageStyle

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class PaletteBack
        Private ReadOnly _state As PaletteState
        Private _color1 As Color

        Friend Sub New(state As PaletteState)
            _state = state
        End Sub

        ' Color.Empty (Nothing) = the control's default colour.
        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                _state.OnChanged()
            End Set
        End Property

        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle

        Private _image As Image
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                _state.OnChanged()
            End Set
        End Property
    End Class

    ' A form's state: its caption header settings are kept but not drawn.
    Public Class FormPaletteState
        Inherits PaletteState

        Public ReadOnly Property Header As New PaletteState()
    End Class

    Public Class PaletteBorder
        Private ReadOnly _state As PaletteState
        Private _drawBorders As PaletteDrawBorders = PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom Or PaletteDrawBorders.Left Or PaletteDrawBorders.Right
        Private _width As Integer = 1

        Friend Sub New(state As PaletteState)
            _state = state
        End Sub

        Public Property DrawBorders As PaletteDrawBorders
            Get
                Return _drawBorders
            End Get
            Set(value As PaletteDrawBorders)
                _drawBorders = value
                _state.OnChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                _state.OnChanged()
            End Set
        End Property

        Public Property Rounding As Integer
    End Class

    Public Class PaletteContent
        Friend Sub New(text As PaletteText)
            ShortText = text
        End Sub

        Public ReadOnly Property ShortText As PaletteText
    End Class

    Public Class PaletteText
        Private ReadOnly _state As PaletteState
        Private _color1 As Color
        Private _textH As PaletteRelativeAlign
        Private _textV As PaletteRelativeAlign
        Private _trim As PaletteTextTrim

        Friend Sub New(state As PaletteState)
            _state = state
        End Sub

        ' Color.Empty (Nothing) = the control's default text colour.
        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                _state.OnChanged()
            End Set
        End Property

        Public Property TextH As PaletteRelativeAlign
            Get
                Return _textH
            End Get
            Set(value As PaletteRelativeAlign)
                _textH = value
                _state.OnChanged()
            End Set
        End Property

        Public Property TextV As PaletteRelativeAlign
            Get
                Return _textV
            End Get
            Set(value As PaletteRelativeAlign)
                _textV = value
                _state.OnChanged()
            End Set
        End Property

        Public Property Trim As PaletteTextTrim
            Get
                Return _trim
            End Get
            Set(value As PaletteTextTrim)
                _trim = value
                _state.OnChanged()
            End Set
        End Property
    End Class

#End Region

#Region "Components"

    Public Class KryptonPalette
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class KryptonManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property GlobalPalette As KryptonPalette
        Public Property GlobalPaletteMode As PaletteModeManager
    End Class

    Public NotInheritable Class KryptonMessageBox
        Private Sub New()
        End Sub

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

#End Region

#Region "Button specs"

    ' An extra button of a form, header or combo box; shown as a small flat WinForms button.
    Public Class ButtonSpecAny
        Public Event Click As EventHandler

        Friend ReadOnly Button As New System.Windows.Forms.Button With {
            .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .FlatStyle = FlatStyle.Flat,
            .TabStop = False, .TextImageRelation = TextImageRelation.ImageBeforeText}

        Private _text As String = ""
        Private _extraText As String = ""
        Private _image As Image
        Private _type As PaletteButtonSpecStyle
        Private _enabled As ButtonEnabled
        Private _checked As ButtonCheckState

        Public Sub New()
            Button.FlatAppearance.BorderSize = 0
            AddHandler Button.Click, AddressOf ButtonClick
            UpdateButton()
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                UpdateButton()
            End Set
        End Property

        Public Property ExtraText As String
            Get
                Return _extraText
            End Get
            Set(value As String)
                _extraText = value
                UpdateButton()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                UpdateButton()
            End Set
        End Property

        Public Property Type As PaletteButtonSpecStyle
            Get
                Return _type
            End Get
            Set(value As PaletteButtonSpecStyle)
                _type = value
                UpdateButton()
            End Set
        End Property

        Public Property Enabled As ButtonEnabled
            Get
                Return _enabled
            End Get
            Set(value As ButtonEnabled)
                _enabled = value
                Button.Enabled = (value = ButtonEnabled.True)
            End Set
        End Property

        ' A check button toggles between CheckedNormal and UncheckedNormal on click.
        Public Property Checked As ButtonCheckState
            Get
                Return _checked
            End Get
            Set(value As ButtonCheckState)
                _checked = value
                UpdateButton()
            End Set
        End Property

        Public Property KryptonContextMenu As KryptonContextMenu
        Public Property Style As PaletteButtonStyle
        Public Property Edge As PaletteRelativeEdgeAlign
        Public Property UniqueName As String
        Public Property ToolTipTitle As String

        Private Sub UpdateButton()
            Dim t As String = (_text & " " & _extraText).Trim()
            If t = "" AndAlso _image Is Nothing Then t = If(_type = PaletteButtonSpecStyle.ArrowUp, "▲", "►")
            Button.Text = t
            Button.Image = _image
            Button.BackColor = If(_checked = ButtonCheckState.CheckedNormal, SystemColors.ControlDark, Color.Empty)
        End Sub

        Private Sub ButtonClick(sender As Object, e As EventArgs)
            If _checked <> ButtonCheckState.NotCheckButton Then
                Checked = If(_checked = ButtonCheckState.CheckedNormal, ButtonCheckState.UncheckedNormal, ButtonCheckState.CheckedNormal)
            End If
            RaiseEvent Click(Me, e)
            If KryptonContextMenu Is Nothing Then Return
            Dim strip As ContextMenuStrip = KryptonContextMenu.Strip
            strip.Show(Button, New Point(0, Button.Height))
            ' Kept on the screen as Windows does (Mono leaves it where asked, e.g. past the edge).
            Dim area As Rectangle = Screen.FromControl(Button).WorkingArea
            Dim y As Integer = If(strip.Bottom > area.Bottom, Button.PointToScreen(Point.Empty).Y - strip.Height, strip.Top)
            strip.Location = New Point(Math.Max(area.Left, Math.Min(strip.Left, area.Right - strip.Width)), Math.Max(area.Top, y))
        End Sub
    End Class

    ' The button specs of a host control. A form shows them at its top-right corner, other hosts
    ' docked at their right side.
    Public Class ButtonSpecCollection
        Inherits List(Of ButtonSpecAny)

        Private ReadOnly _host As Control

        Friend Sub New(host As Control)
            _host = host
        End Sub

        Public Shadows Sub AddRange(specs As ButtonSpecAny())
            For Each spec As ButtonSpecAny In specs
                Add(spec)
                If TypeOf _host Is Form Then
                    _host.Controls.Add(spec.Button)
                    spec.Button.BringToFront()
                Else
                    spec.Button.Dock = DockStyle.Right
                    _host.Controls.Add(spec.Button)
                End If
            Next
            _host.PerformLayout()
        End Sub
    End Class

#End Region

#Region "Context menu"

    Public MustInherit Class KryptonContextMenuItemBase
        Friend MustOverride Sub AddTo(target As ToolStripItemCollection)
    End Class

    Public Class KryptonContextMenuCollection
        Inherits List(Of KryptonContextMenuItemBase)

        Friend Sub AddTo(target As ToolStripItemCollection)
            For Each item As KryptonContextMenuItemBase In Me
                item.AddTo(target)
            Next
        End Sub
    End Class

    ' Opens as a ContextMenuStrip built from its items each time; Enabled = False stops it opening.
    Public Class KryptonContextMenu
        Friend ReadOnly Strip As New ContextMenuStrip()

        Public Sub New()
            AddHandler Strip.Opening, AddressOf StripOpening
        End Sub

        Public ReadOnly Property Items As New KryptonContextMenuCollection()
        Public Property Enabled As Boolean = True

        Private Sub StripOpening(sender As Object, e As CancelEventArgs)
            Strip.Items.Clear()
            Items.AddTo(Strip.Items)
            e.Cancel = Not Enabled OrElse Strip.Items.Count = 0
        End Sub
    End Class

    Public Class KryptonContextMenuHeading
        Inherits KryptonContextMenuItemBase

        Public Property Text As String = ""
        Public Property ExtraText As String = ""

        Friend Overrides Sub AddTo(target As ToolStripItemCollection)
            Dim heading As New ToolStripLabel(Text)
            heading.Font = New Font(heading.Font, FontStyle.Bold)
            target.Add(heading)
        End Sub
    End Class

    Public Class KryptonContextMenuItems
        Inherits KryptonContextMenuItemBase

        Public ReadOnly Property Items As New KryptonContextMenuCollection()

        Friend Overrides Sub AddTo(target As ToolStripItemCollection)
            Items.AddTo(target)
        End Sub
    End Class

    Public Class KryptonContextMenuItem
        Inherits KryptonContextMenuItemBase

        Public Event Click As EventHandler

        Public Property Text As String = ""
        Public Property Visible As Boolean = True

        Friend Overrides Sub AddTo(target As ToolStripItemCollection)
            If Not Visible Then Return
            Dim item As New ToolStripMenuItem(Text)
            AddHandler item.Click, Sub(s, e) RaiseEvent Click(Me, e)
            target.Add(item)
        End Sub
    End Class

#End Region

#Region "Form and header"

    Public Class KryptonForm
        Inherits Form

        Public Sub New()
            ButtonSpecs = New ButtonSpecCollection(Me)
            StateCommon = New FormPaletteState()
            BackgroundImageLayout = ImageLayout.None
            AddHandler StateCommon.Changed, Sub(s, e) BackgroundImage = StateCommon.Back.Image
        End Sub

        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection
        ' The designer's font scaling is kept here and not handed to Form: Mono's fonts measure
        ' wider than the designer's, and the programs size the window in fixed pixels.
        Public Shadows Property AutoScaleMode As AutoScaleMode
        ' StateCommon.Back.Image is the form's background image.
        Public ReadOnly Property StateCommon As FormPaletteState
        Public Property AllowButtonSpecToolTips As Boolean

        ' Form.ShowInTaskbar makes Mono rebuild a shown window: Load runs again and the old window
        ' lingers after Close. Here a shown window only gets its styles updated (no WS_EX_APPWINDOW
        ' = Mono marks it to skip the taskbar).
        Private _showInTaskbar As Boolean = True
        Public Shadows Property ShowInTaskbar As Boolean
            Get
                Return _showInTaskbar
            End Get
            Set(value As Boolean)
                _showInTaskbar = value
                If IsHandleCreated Then UpdateStyles() Else MyBase.ShowInTaskbar = value
            End Set
        End Property

        Protected Overrides ReadOnly Property CreateParams As CreateParams
            Get
                Dim cp As CreateParams = MyBase.CreateParams
                If Not _showInTaskbar Then cp.ExStyle = cp.ExStyle And Not &H40000
                Return cp
            End Get
        End Property

        ' Places the button specs side by side at the top-right corner; they belong to the
        ' caption, so a form without a border (and caption) shows none.
        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If ButtonSpecs Is Nothing Then Return
            Dim x As Integer = ClientSize.Width
            For i As Integer = ButtonSpecs.Count - 1 To 0 Step -1
                Dim b As Button = ButtonSpecs(i).Button
                x -= b.Width
                b.Location = New Point(x, 0)
                b.Visible = FormBorderStyle <> FormBorderStyle.None
            Next
        End Sub
    End Class

    Public Class HeaderValues
        Private ReadOnly _owner As Control
        Private _description As String = ""
        Private _image As Image

        Friend Sub New(owner As Control)
            _owner = owner
        End Sub

        ' The heading is the header's Text.
        Public Property Heading As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
                _owner.Invalidate()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                _owner.Invalidate()
            End Set
        End Property
    End Class

    ' Paints image, bold heading and description on StateCommon.Back.Color1 (or the default colour).
    Public Class KryptonHeader
        Inherits Control

        Private _menu As KryptonContextMenu

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            Values = New HeaderValues(Me)
            StateCommon = New PaletteState()
            ButtonSpecs = New ButtonSpecCollection(Me)
            AddHandler StateCommon.Changed, Sub(s, e) Invalidate()
        End Sub

        Public ReadOnly Property Values As HeaderValues
        Public ReadOnly Property StateCommon As PaletteState
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection
        Public Property HeaderStyle As HeaderStyle
        Public Property Palette As KryptonPalette
        Public Property PaletteMode As PaletteMode

        ' Opens on right click.
        Public Property KryptonContextMenu As KryptonContextMenu
            Get
                Return _menu
            End Get
            Set(value As KryptonContextMenu)
                _menu = value
                ContextMenuStrip = value?.Strip
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim back As Color = If(StateCommon.Back.Color1.IsEmpty, BackColor, StateCommon.Back.Color1)
            Using brush As New SolidBrush(back)
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
            Dim x As Integer = 3
            If Values.Image IsNot Nothing Then
                e.Graphics.DrawImage(Values.Image, x, (Height - Values.Image.Height) \ 2, Values.Image.Width, Values.Image.Height)
                x += Values.Image.Width + 3
            End If
            Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
            Using bold As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, bold, New Rectangle(x, 0, Math.Max(0, Width - x), Height), ForeColor, flags)
                x += TextRenderer.MeasureText(e.Graphics, Text, bold, Size, flags).Width
            End Using
            If Values.Description <> "" Then
                TextRenderer.DrawText(e.Graphics, Values.Description, Font, New Rectangle(x, 0, Math.Max(0, Width - x), Height), ForeColor, flags)
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

#End Region

End Namespace
