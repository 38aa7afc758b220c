' Stands in for the GrapeCity InputMan / Buttons controls for this project: GcLabel and GcShapeButton.
Imports GrapeCity.Win.Common

Namespace GrapeCity.Win.Buttons

    ''' <summary>A Label whose horizontal and vertical alignments are set apart.</summary>
    Public Class GcLabel
        Inherits Label

        Private _h As TextHAlign = TextHAlign.Left
        Private _v As TextVAlign = TextVAlign.Top
        Private ReadOnly _format As New StringFormat()

        Public Property TextHAlign As TextHAlign
            Get
                Return _h
            End Get
            Set(value As TextHAlign)
                _h = value
                ApplyAlign()
            End Set
        End Property

        Public Property TextVAlign As TextVAlign
            Get
                Return _v
            End Get
            Set(value As TextVAlign)
                _v = value
                ApplyAlign()
            End Set
        End Property

        Private Sub ApplyAlign()
            ' ContentAlignment: Top row 1/2/4, Middle 16/32/64, Bottom 256/512/1024 (Left, Center, Right).
            Dim col As Integer = If(_h = TextHAlign.Center, 1, If(_h = TextHAlign.Right, 2, 0))
            Dim row As Integer = If(_v = TextVAlign.Middle, 1, If(_v = TextVAlign.Bottom, 2, 0))
            TextAlign = CType(1 << (row * 4 + col), ContentAlignment)
            _format.Alignment = CType(col, StringAlignment)
            _format.LineAlignment = CType(row, StringAlignment)
        End Sub

        ' Draws its image and text itself: Mono's Label draws no text in a box shorter than a line of its font,
        ' where the text shows clipped to the box.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Image IsNot Nothing Then
                e.Graphics.DrawImage(Image, (ClientSize.Width - Image.Width) \ 2, (ClientSize.Height - Image.Height) \ 2)
            End If
            Dim box As New Rectangle(Padding.Left, Padding.Top, ClientSize.Width - Padding.Horizontal, ClientSize.Height - Padding.Vertical)
            Using brush As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                e.Graphics.DrawString(Text, Font, brush, box, _format)
            End Using
        End Sub
    End Class

    ''' <summary>A Button that shows one image per state: normal, mouse over, pressed, focused, disabled.</summary>
    Public Class GcShapeButton
        Inherits Button

        Private _normal, _hover, _pressed, _active, _disable As Image
        Private _over, _down As Boolean

        Public Sub New()
            BackgroundImageLayout = ImageLayout.Stretch
            ' The face under the state's image: where there is no art, the white text reads on it.
            BackColor = Color.Gray
        End Sub

        Public Property NormalImage As Image
            Get
                Return _normal
            End Get
            Set(value As Image)
                _normal = value
                ShowState()
            End Set
        End Property

        Public Property HoverImage As Image
            Get
                Return _hover
            End Get
            Set(value As Image)
                _hover = value
                ShowState()
            End Set
        End Property

        Public Property PressedImage As Image
            Get
                Return _pressed
            End Get
            Set(value As Image)
                _pressed = value
                ShowState()
            End Set
        End Property

        Public Property ActiveImage As Image
            Get
                Return _active
            End Get
            Set(value As Image)
                _active = value
                ShowState()
            End Set
        End Property

        Public Property DisableImage As Image
            Get
                Return _disable
            End Get
            Set(value As Image)
                _disable = value
                ShowState()
            End Set
        End Property

        Private Sub ShowState()
            Dim img As Image
            If Not Enabled Then
                img = _disable
            ElseIf _down Then
                img = _pressed
            ElseIf _over Then
                img = _hover
            ElseIf Focused Then
                img = _active
            Else
                img = Nothing
            End If
            BackgroundImage = If(img, _normal)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _over = True
            ShowState()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _over = False
            _down = False
            ShowState()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _down = (e.Button = MouseButtons.Left)
            ShowState()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _down = False
            ShowState()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            If Not Enabled Then _over = False : _down = False
            ShowState()
            MyBase.OnEnabledChanged(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            ShowState()
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            ShowState()
            MyBase.OnLostFocus(e)
        End Sub
    End Class

End Namespace
