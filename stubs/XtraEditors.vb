' Stand-in for the DevExpress XtraEditors controls that frmRadio uses (form, group, button, label
' and slider), built on the Windows Forms controls. Look-and-feel values are kept, not painted.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default]
        MiddleCenter
    End Enum

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    ''' <summary>A panel with a caption bar that shows CaptionImage and Text above its children.</summary>
    Public Class GroupControl
        Inherits Panel
        Implements ISupportInitialize

        Private _captionImage As Image

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            Padding = New Padding(2, 21, 2, 2)
            ResizeRedraw = True
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Property CaptionImage As Image
            Get
                Return _captionImage
            End Get
            Set(value As Image)
                _captionImage = value
                Invalidate()
            End Set
        End Property

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim textLeft As Integer = 4
            If _captionImage IsNot Nothing Then
                e.Graphics.DrawImage(_captionImage, 4, 2, 16, 16)
                textLeft += 20
            End If
            TextRenderer.DrawText(e.Graphics, Text, Font, New Point(textLeft, 3), ForeColor)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A button that shows its Image and a tooltip with ToolTip and ToolTipTitle on hover.</summary>
    Public Class SimpleButton
        Inherits Button

        Private ReadOnly _tip As New ToolTip With {.ShowAlways = True}
        Private _imageLocation As ImageLocation

        Public Property ImageLocation As ImageLocation
            Get
                Return _imageLocation
            End Get
            Set(value As ImageLocation)
                _imageLocation = value
                If value = ImageLocation.MiddleCenter Then ImageAlign = ContentAlignment.MiddleCenter
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _tip.GetToolTip(Me)
            End Get
            Set(value As String)
                _tip.SetToolTip(Me, value)
            End Set
        End Property

        Public Property ToolTipTitle As String
            Get
                Return _tip.ToolTipTitle
            End Get
            Set(value As String)
                _tip.ToolTipTitle = value
            End Set
        End Property

        ''' <summary>
        ''' The icon type is only stored, and this stub's tooltip shows no icon, unlike DevExpress,
        ''' which draws the chosen icon in the button's tooltip.
        ''' </summary>
        Public Property ToolTipIconType As ToolTipIconType

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A label drawn with Appearance.Font and Appearance.ForeColor.</summary>
    Public Class LabelControl
        Inherits Label

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    ''' <summary>A track bar whose range and ticks are set through Properties.</summary>
    Public Class TrackBarControl
        Inherits TrackBar

        Public Sub New()
            Properties = New Repository.RepositoryItemTrackBar(Me)
        End Sub

        Public ReadOnly Property Properties As Repository.RepositoryItemTrackBar
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType

        ''' <summary>The value as an object; Nothing leaves the value as it is.</summary>
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                If value IsNot Nothing Then Me.Value = CInt(value)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemTrackBar
        Implements ISupportInitialize

        Private ReadOnly _owner As TrackBar

        Friend Sub New(owner As TrackBar)
            _owner = owner
        End Sub

        ''' <summary>
        ''' Only stored: no value tooltip appears while the slider is dragged in this stub, unlike
        ''' DevExpress, which shows the current value in a tooltip when this is set.
        ''' </summary>
        Public Property ShowValueToolTip As Boolean

        Public Property Maximum As Integer
            Get
                Return _owner.Maximum
            End Get
            Set(value As Integer)
                _owner.Maximum = value
            End Set
        End Property

        Public Property TickStyle As TickStyle
            Get
                Return _owner.TickStyle
            End Get
            Set(value As TickStyle)
                _owner.TickStyle = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
