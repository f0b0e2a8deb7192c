' Stand-in for the DevExpress library: holds only what this program calls.
' Settings of a combo box: how many rows its list shows.
Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private _DropDownRows As Integer = 7

        Public Property DropDownRows As Integer
            Get
                Return _DropDownRows
            End Get
            Set(ByVal value As Integer)
                _DropDownRows = value
                OnPropertiesChanged()
            End Set
        End Property

    End Class

End Namespace
