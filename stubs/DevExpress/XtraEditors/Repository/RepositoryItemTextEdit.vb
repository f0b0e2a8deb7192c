' Stand-in for the DevExpress library: holds only what this program calls.
' Settings of a text box: the maximum length (0 = no limit).
Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _MaxLength As Integer

        Public Property MaxLength As Integer
            Get
                Return _MaxLength
            End Get
            Set(ByVal value As Integer)
                _MaxLength = value
                OnPropertiesChanged()
            End Set
        End Property

    End Class

End Namespace
