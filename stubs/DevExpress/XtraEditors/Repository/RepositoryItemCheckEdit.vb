' Stand-in for the DevExpress library: holds only what this program calls.
' Settings of a check box: its caption.
Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _Caption As String = ""

        Public Property Caption As String
            Get
                Return _Caption
            End Get
            Set(ByVal value As String)
                _Caption = value
                OnPropertiesChanged()
            End Set
        End Property

    End Class

End Namespace
