' Stand-in for DevExpress (XtraTab, XtraEditors, Utils, LookAndFeel) written for this project,
' with only the members the program calls, built on plain WinForms controls.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Skin
        UltraFlat
    End Enum

    ' Look-and-feel settings are kept but not drawn.
    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    Public Enum ImageLayoutMode
        MiddleCenter
        Squeeze
    End Enum

End Namespace

Namespace DevExpress.XtraTab

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    ' A page shows the picture of the panel that holds its tab control, at the page's place.
    Public Class XtraTabPage
        Inherits TabPage

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim panel As Control = If(Parent Is Nothing, Nothing, Parent.Parent)
            If panel Is Nothing OrElse panel.BackgroundImage Is Nothing Then Return
            Dim offset As Point = panel.PointToClient(PointToScreen(Point.Empty))
            Using brush As New TextureBrush(panel.BackgroundImage)
                brush.TranslateTransform(-offset.X, -offset.Y)
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
        End Sub
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs())
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemProgressBar
        Implements ISupportInitialize

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class ProgressBarControl
        Inherits ProgressBar

        Public ReadOnly Property Properties As New Repository.RepositoryItemProgressBar()

        ' The edit value is the bar position (0-100).
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(v As Object)
                Value = Math.Max(Minimum, Math.Min(Maximum, CInt(v)))
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    ' Shows one image of its list at a time; SlideNext/SlidePrev move through the list (wrapping).
    Public Class ImageSlider
        Inherits Control
        Implements ISupportInitialize

        Private _index As Integer

        Public Sub New()
            Images = New SlideImages(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Images As SlideImages
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property AnimationTime As Integer
        Public Property ScrollButtonFadeAnimationTime As Integer

        Private _layoutMode As DevExpress.Utils.Drawing.ImageLayoutMode
        Public Property LayoutMode As DevExpress.Utils.Drawing.ImageLayoutMode
            Get
                Return _layoutMode
            End Get
            Set(value As DevExpress.Utils.Drawing.ImageLayoutMode)
                _layoutMode = value
                Invalidate()
            End Set
        End Property

        ' Like the real control with AllowLooping False (its default): sliding stops at the last
        ' and at the first image.
        Public Sub SlideNext()
            If Images.Count = 0 Then Return
            _index = Math.Min(_index + 1, Images.Count - 1)
            Invalidate()
        End Sub

        Public Sub SlidePrev()
            If Images.Count = 0 Then Return
            _index = Math.Max(Math.Min(_index, Images.Count - 1) - 1, 0)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Images.Count = 0 Then Return
            If _index >= Images.Count Then _index = 0
            Dim img As Image = Images(_index)
            If img Is Nothing Then Return
            Dim w As Integer = img.Width, h As Integer = img.Height
            If LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze AndAlso (w > Width OrElse h > Height) Then
                Dim k As Double = Math.Min(Width / w, Height / h)
                w = CInt(w * k)
                h = CInt(h * k)
            End If
            e.Graphics.DrawImage(img, (Width - w) \ 2, (Height - h) \ 2, w, h)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' The image list; any change repaints the slider.
        Public Class SlideImages
            Inherits Collection(Of Image)

            Private ReadOnly _owner As ImageSlider

            Friend Sub New(owner As ImageSlider)
                _owner = owner
            End Sub

            Protected Overrides Sub InsertItem(index As Integer, item As Image)
                MyBase.InsertItem(index, item)
                _owner.Invalidate()
            End Sub

            Protected Overrides Sub RemoveItem(index As Integer)
                MyBase.RemoveItem(index)
                _owner.Invalidate()
            End Sub

            Protected Overrides Sub ClearItems()
                MyBase.ClearItems()
                _owner.Invalidate()
            End Sub
        End Class
    End Class

End Namespace
