' Stand-in for the DevExpress library: holds only what this program calls.
' A check box whose Properties hold its caption and back colour.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As New RepositoryItemCheckEdit

        Public Sub New()
            AddHandler Properties.PropertiesChanged, AddressOf ApplyProperties
        End Sub

        Private Sub ApplyProperties(ByVal sender As Object, ByVal e As EventArgs)
            Text = Properties.Caption
            If Properties.Appearance.Options.UseBackColor Then BackColor = Properties.Appearance.BackColor
        End Sub

    End Class

End Namespace
