' Stand-in for the DevExpress tile control that frmRadio uses: each group's items are drawn as
' square tiles of ItemSize with their background image and element text, laid out in columns
' that scroll sideways, and a tile raises ItemPress when pressed and ItemClick when clicked.
' Frames, appearance, scroll mode and look-and-feel are kept as values; tiles are not animated.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum TileItemContentAlignment
        [Default]
        BottomCenter
        BottomLeft
        MiddleCenter
        TopCenter
    End Enum

    Public Enum TileControlScrollMode
        [Default]
        ScrollBar
        ScrollButtons
    End Enum

    Public Class TileItemEventArgs
        Inherits EventArgs

        Public Sub New(item As TileItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As TileItem
    End Class

    Public Class TileItemElement
        Public Property Text As String
        Public Property TextAlignment As TileItemContentAlignment
    End Class

    Public Class TileItemFrame
        Public Property BackgroundImage As Image
        Public ReadOnly Property Elements As New List(Of TileItemElement)
    End Class

    Public Class TileItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject
    End Class

    Public Class TileItem
        Public Event ItemClick As EventHandler(Of TileItemEventArgs)
        Public Event ItemPress As EventHandler(Of TileItemEventArgs)

        Public ReadOnly Property AppearanceItem As New TileItemAppearances
        Public ReadOnly Property Elements As New List(Of TileItemElement)
        Public ReadOnly Property Frames As New List(Of TileItemFrame)
        Public Property BackgroundImage As Image
        Public Property BackgroundImageAlignment As TileItemContentAlignment
        Public Property Id As Integer
        Public Property Name As String
        Public Property Padding As Padding

        Friend Sub OnPress()
            RaiseEvent ItemPress(Me, New TileItemEventArgs(Me))
        End Sub

        Friend Sub OnClick()
            RaiseEvent ItemClick(Me, New TileItemEventArgs(Me))
        End Sub
    End Class

    Public Class TileGroup
        Public ReadOnly Property Items As New List(Of TileItem)
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class TileControl
        Inherits ScrollableControl

        Private Const Indent As Integer = 8
        Private _pressed As TileItem

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public ReadOnly Property Groups As New List(Of TileGroup)
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property ItemSize As Integer = 120
        Public Property MaxId As Integer
        ''' <summary>
        ''' The scroll mode is only stored: this stub always scrolls with the Windows Forms scroll
        ''' bar that AutoScroll sets up, unlike DevExpress, where ScrollButtons shows scroll buttons
        ''' instead of a bar.
        ''' </summary>
        Public Property ScrollMode As TileControlScrollMode

        ''' <summary>Each tile's bounds in scrolled content coordinates: the groups side by side, each
        ''' filling as many rows of tiles as the height holds above the scroll bar, column by column.</summary>
        Private Function TileLayout() As List(Of KeyValuePair(Of TileItem, Rectangle))
            Dim tiles As New List(Of KeyValuePair(Of TileItem, Rectangle))
            Dim pitch As Integer = ItemSize + Indent
            Dim rows As Integer = Math.Max(1, (Height - SystemInformation.HorizontalScrollBarHeight - Indent) \ pitch)
            Dim left As Integer = Indent
            For Each group As TileGroup In Groups
                For i As Integer = 0 To group.Items.Count - 1
                    Dim bounds As New Rectangle(left + (i \ rows) * pitch, Indent + (i Mod rows) * pitch, ItemSize, ItemSize)
                    tiles.Add(New KeyValuePair(Of TileItem, Rectangle)(group.Items(i), bounds))
                Next
                left += ((group.Items.Count + rows - 1) \ rows) * pitch + Indent
            Next
            Dim extent As New Size(left, 0)
            If AutoScrollMinSize <> extent Then AutoScrollMinSize = extent
            Return tiles
        End Function

        Private Function ItemAt(location As Point) As TileItem
            Dim content As New Point(location.X - AutoScrollPosition.X, location.Y - AutoScrollPosition.Y)
            For Each tile In TileLayout()
                If tile.Value.Contains(content) Then Return tile.Key
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            TileLayout()
            MyBase.OnLayout(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            _pressed = ItemAt(e.Location)
            If _pressed IsNot Nothing Then _pressed.OnPress()
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim pressed As TileItem = _pressed
            _pressed = Nothing
            If e.Button = MouseButtons.Left AndAlso pressed IsNot Nothing AndAlso ItemAt(e.Location) Is pressed Then pressed.OnClick()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each tile In TileLayout()
                Dim item As TileItem = tile.Key
                Dim bounds As Rectangle = tile.Value
                bounds.Offset(AutoScrollPosition)
                If Not bounds.IntersectsWith(e.ClipRectangle) Then Continue For
                Dim normal As AppearanceObject = item.AppearanceItem.Normal
                If normal.Options.UseBackColor Then
                    Using brush As New SolidBrush(normal.BackColor)
                        e.Graphics.FillRectangle(brush, bounds)
                    End Using
                End If
                If item.BackgroundImage IsNot Nothing Then
                    e.Graphics.DrawImage(item.BackgroundImage, Place(item.BackgroundImage.Size, bounds, item.BackgroundImageAlignment))
                End If
                Dim font As Font = If(normal.Options.UseFont AndAlso normal.Font IsNot Nothing, normal.Font, Me.Font)
                Dim inner As Rectangle = Rectangle.Inflate(bounds, -4, -4)
                For Each element As TileItemElement In item.Elements
                    Dim box As Rectangle = Place(TextRenderer.MeasureText(element.Text, font), inner, element.TextAlignment)
                    ' Element text is always drawn in white here, and the appearance's ForeColor
                    ' is ignored, unlike DevExpress, which paints tile text in that ForeColor when
                    ' the appearance uses it.
                    TextRenderer.DrawText(e.Graphics, element.Text, font, box, Color.White, TextFormatFlags.EndEllipsis)
                Next
                ControlPaint.DrawBorder(e.Graphics, bounds, Color.Gray, ButtonBorderStyle.Solid)
            Next
        End Sub

        ''' <summary>A box of the given size, cut to fit, at the alignment's place in the bounds.</summary>
        Private Shared Function Place(size As Size, bounds As Rectangle, alignment As TileItemContentAlignment) As Rectangle
            Dim width As Integer = Math.Min(size.Width, bounds.Width)
            Dim height As Integer = Math.Min(size.Height, bounds.Height)
            Dim x As Integer = If(alignment = TileItemContentAlignment.BottomLeft, bounds.X, bounds.X + (bounds.Width - width) \ 2)
            Dim y As Integer = bounds.Y + (bounds.Height - height) \ 2
            If alignment = TileItemContentAlignment.TopCenter Then y = bounds.Y
            If alignment = TileItemContentAlignment.BottomCenter OrElse alignment = TileItemContentAlignment.BottomLeft Then y = bounds.Bottom - height
            Return New Rectangle(x, y, width, height)
        End Function
    End Class

End Namespace
