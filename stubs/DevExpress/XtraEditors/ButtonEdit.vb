' Stand-in for the DevExpress library: holds only what this program calls.
' A text box whose Properties also hold buttons (kept, not drawn).
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class ButtonEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New(New RepositoryItemButtonEdit)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

    End Class

End Namespace
