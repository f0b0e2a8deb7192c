' Stand-in for the DevExpress library: holds only what this program calls.
' Settings of a text box with buttons: the buttons and the edit style are kept as set.
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private _TextEditStyle As TextEditStyles = TextEditStyles.Standard

        Public ReadOnly Property Buttons As New List(Of EditorButton)

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _TextEditStyle
            End Get
            Set(ByVal value As TextEditStyles)
                _TextEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property

    End Class

End Namespace
