' Stand-in for the DevExpress XtraTab controls that frmRadio uses, built on the Windows Forms tab
' control. The header appearance, the image list and the page images are kept as values.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public ReadOnly Property AppearancePage As New PageAppearance
        Public Property Images As ImageList

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public Property Image As Image
    End Class

End Namespace
