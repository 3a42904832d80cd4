' Stand-in for Krypton Toolkit (ComponentFactory.Krypton.Toolkit) written for this project, with only
' the members the program calls. This file: the simple controls, each derived from the nearest
' WinForms control.
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    ' Values.Text is the control's Text; Values.Image is shown by the control.
    Public Class ContentValues
        Private ReadOnly _owner As Control
        Private _image As Image

        Friend Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Property Text As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If TypeOf _owner Is ButtonBase Then
                    DirectCast(_owner, ButtonBase).Image = value
                Else
                    DirectCast(_owner, KryptonLabel).ImageChanged()
                End If
            End Set
        End Property
    End Class

    ' A label; draws Values.Image left of the text.
    Public Class KryptonLabel
        Inherits Label

        Private _labelStyle As LabelStyle

        Public Sub New()
            AutoSize = True
            Values = New ContentValues(Me)
            StateCommon = New PaletteState()
            StateNormal = New PaletteState()
            AddHandler StateCommon.Changed, AddressOf ApplyState
            AddHandler StateNormal.Changed, AddressOf ApplyState
            ApplyState(Nothing, Nothing)
        End Sub

        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As PaletteState
        Public ReadOnly Property StateNormal As PaletteState

        Public Property LabelStyle As LabelStyle
            Get
                Return _labelStyle
            End Get
            Set(value As LabelStyle)
                _labelStyle = value
                Select Case value
                    Case LabelStyle.BoldControl, LabelStyle.BoldPanel, LabelStyle.TitleControl
                        Font = New Font(Font, FontStyle.Bold)
                    Case LabelStyle.ItalicControl, LabelStyle.ItalicPanel
                        Font = New Font(Font, FontStyle.Italic)
                    Case Else
                        Font = New Font(Font, FontStyle.Regular)
                End Select
            End Set
        End Property

        Private Sub ApplyState(sender As Object, e As EventArgs)
            ' Horizontal: Near (default) = left; vertical: Near = top, default = middle.
            Dim h As Integer = If(StateCommon.ShortText.TextH = PaletteRelativeAlign.Center, 1, 0)
            Dim v As Integer = If(StateCommon.ShortText.TextV = PaletteRelativeAlign.Near, 0, 1)
            TextAlign = CType(1 << (v * 4 + h), ContentAlignment)
            AutoEllipsis = StateCommon.ShortText.Trim = PaletteTextTrim.EllipsisWord OrElse StateNormal.ShortText.Trim = PaletteTextTrim.EllipsisWord
            ForeColor = StateCommon.ShortText.Color1
        End Sub

        Friend Sub ImageChanged()
            If AutoSize Then Size = PreferredSize
            Invalidate()
        End Sub

        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Dim s As Size = MyBase.GetPreferredSize(proposedSize)
            If Values Is Nothing OrElse Values.Image Is Nothing Then Return s
            Return New Size(s.Width + Values.Image.Width + 3, Math.Max(s.Height, Values.Image.Height))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim img As Image = Values.Image
            If img Is Nothing Then
                MyBase.OnPaint(e)
                Return
            End If
            e.Graphics.DrawImage(img, 0, (Height - img.Height) \ 2, img.Width, img.Height)
            Dim flags As TextFormatFlags = TextFormatFlags.Left Or TextFormatFlags.WordBreak Or
                If(TextAlign = ContentAlignment.TopLeft OrElse TextAlign = ContentAlignment.TopCenter, TextFormatFlags.Top, TextFormatFlags.VerticalCenter)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(img.Width + 3, 0, Math.Max(0, Width - img.Width - 3), Height), ForeColor, flags)
        End Sub
    End Class

    ' A label drawn as a link; a click anywhere raises LinkClicked.
    Public Class KryptonLinkLabel
        Inherits KryptonLabel

        Public Event LinkClicked As EventHandler

        Public Sub New()
            StateCommon.ShortText.Color1 = Color.Blue
            Font = New Font(Font, FontStyle.Underline)
            Cursor = Cursors.Hand
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent LinkClicked(Me, e)
        End Sub
    End Class

    ' A button; StateCommon.Back.Color1 / Content.ShortText.Color1 colour it (Empty = default).
    Public Class KryptonButton
        Inherits Button

        Private _buttonStyle As ButtonStyle

        Public Sub New()
            Values = New ContentValues(Me)
            StateCommon = New PaletteState()
            TextImageRelation = TextImageRelation.ImageBeforeText
            AddHandler StateCommon.Changed, AddressOf ApplyState
        End Sub

        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As PaletteState

        Public Property ButtonStyle As ButtonStyle
            Get
                Return _buttonStyle
            End Get
            Set(value As ButtonStyle)
                _buttonStyle = value
                If value = ButtonStyle.LowProfile OrElse value = ButtonStyle.LinkLabel Then
                    FlatStyle = FlatStyle.Flat
                    FlatAppearance.BorderSize = 0
                Else
                    FlatStyle = FlatStyle.Standard
                End If
            End Set
        End Property

        Private Sub ApplyState(sender As Object, e As EventArgs)
            BackColor = StateCommon.Back.Color1
            ForeColor = StateCommon.Content.ShortText.Color1
        End Sub
    End Class

    ' A button showing SelectedColor as a strip; a click picks the colour in a ColorDialog.
    Public Class KryptonColorButton
        Inherits KryptonButton

        Private _selectedColor As Color

        Public Property SelectedColor As Color
            Get
                Return _selectedColor
            End Get
            Set(value As Color)
                _selectedColor = value
                Invalidate()
            End Set
        End Property

        Public Property Splitter As Boolean
        Public Property VisibleNoColor As Boolean

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using dialog As New ColorDialog With {.Color = _selectedColor}
                If dialog.ShowDialog(Me) = DialogResult.OK Then SelectedColor = dialog.Color
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using brush As New SolidBrush(_selectedColor)
                e.Graphics.FillRectangle(brush, 4, Height - 7, Math.Max(0, Width - 8), 4)
            End Using
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values As ContentValues
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox
    End Class

    Public Class KryptonListBox
        Inherits ListBox
    End Class

    ' Mono's UpDownBase leaves ChangingText set when a set does not change the text, so the next
    ' typed change is not taken as a user edit and never reaches Value; .NET clears it after each set.
    Public Class KryptonNumericUpDown
        Inherits NumericUpDown

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                ChangingText = False
            End Set
        End Property
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub New()
            ButtonSpecs = New ButtonSpecCollection(Me)
        End Sub

        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonDateTimePicker
        Inherits DateTimePicker

        Public Property CalendarTodayDate As Date
        Public Property CalendarTodayFormat As String
        Public Property CalendarTodayText As String
    End Class

    ' Keeps the designer's height (a WinForms track bar grows to 45 px and covers what is below).
    Public Class KryptonTrackBar
        Inherits TrackBar

        Public Sub New()
            AutoSize = False
        End Sub

        Public Property BackStyle As PaletteBackStyle
        Public Property DrawBackground As Boolean
        Public Property TrackBarSize As PaletteTrackBarSize
    End Class

    ' A panel; StateCommon.Image is its tiled background image.
    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            StateCommon = New PaletteState()
            BackgroundImageLayout = ImageLayout.Tile
            AddHandler StateCommon.Changed, Sub(s, e) BackgroundImage = StateCommon.Image
        End Sub

        Public ReadOnly Property StateCommon As PaletteState

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A thin separator line.
    Public Class KryptonBorderEdge
        Inherits Control

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.FillRectangle(SystemBrushes.ControlDark, ClientRectangle)
        End Sub
    End Class

    Public Class KryptonGroupPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A bordered container; children go into Panel, coloured by StateCommon.Back.Color1.
    Public Class KryptonGroup
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            StateCommon = New PaletteState()
            Panel = New KryptonGroupPanel()
            Controls.Add(Panel)
            AddHandler Panel.Click, Sub(s, e) OnClick(e)
            AddHandler StateCommon.Changed, AddressOf ApplyState
        End Sub

        Public ReadOnly Property Panel As KryptonGroupPanel
        Public ReadOnly Property StateCommon As PaletteState
        Public Property GroupBackStyle As PaletteBackStyle

        Private Sub ApplyState(sender As Object, e As EventArgs)
            Panel.BackColor = StateCommon.Back.Color1
            PerformLayout()
            Invalidate()
        End Sub

        Private Function Has(side As PaletteDrawBorders) As Boolean
            Return (StateCommon.Border.DrawBorders And side) = side
        End Function

        ' Mono unmaps a window sized to height 0 instead of resizing it, so a late X notice of the
        ' previous size (WM_WINDOWPOSCHANGED) would put that size back; while code holds the
        ' height at 0 such notices are ignored.
        Private _zero As Boolean

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            _zero = False
            MyBase.SetBoundsCore(x, y, width, height, specified)
            _zero = (Me.Height = 0)
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            If _zero AndAlso m.Msg = &H47 Then Return
            MyBase.WndProc(m)
        End Sub

        ' The panel fills the group inside the drawn borders (also while layout is suspended).
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            OnLayout(Nothing)
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            If levent IsNot Nothing Then MyBase.OnLayout(levent)
            Dim w As Integer = StateCommon.Border.Width
            Dim l As Integer = If(Has(PaletteDrawBorders.Left), w, 0)
            Dim t As Integer = If(Has(PaletteDrawBorders.Top), w, 0)
            Dim r As Integer = If(Has(PaletteDrawBorders.Right), w, 0)
            Dim b As Integer = If(Has(PaletteDrawBorders.Bottom), w, 0)
            Panel.Bounds = New Rectangle(l, t, Math.Max(0, Width - l - r), Math.Max(0, Height - t - b))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.FillRectangle(SystemBrushes.ControlDark, ClientRectangle)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
