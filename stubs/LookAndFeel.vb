' Stand-in for the DevExpress appearance, look-and-feel and skin types that frmRadio uses.
' Skins and look-and-feel are painting only: this stand-in keeps their values and draws no skin.
' An appearance with an owner control passes its font and text colour on to that control.
Namespace DevExpress.Utils

    Public Enum ToolTipIconType
        None
        Hand
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
    End Class

    Public Class AppearanceObject
        Private ReadOnly _owner As Control
        Private _font As Font
        Private _foreColor As Color

        Public Sub New(Optional owner As Control = Nothing)
            _owner = owner
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions
        Public Property BackColor As Color
        Public Property BorderColor As Color

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If _owner IsNot Nothing Then _owner.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                If _owner IsNot Nothing Then _owner.ForeColor = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property SkinName As String = "DevExpress Style"
        Public Property UseDefaultLookAndFeel As Boolean = True

        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
        End Sub
    End Class

End Namespace

Namespace DevExpress.Skins

    Public NotInheritable Class SkinManager
        ' Form skins are painting only; there is nothing to switch on here.
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public NotInheritable Class BonusSkins
        ' The bonus skins are painting only; there is nothing to register here.
        Public Shared Sub Register()
        End Sub
    End Class

End Namespace
