' Stand-in for the DevExpress library: holds only what this program calls.
' A combo box (DataSource, ValueMember, DisplayMember, SelectedValue come from ComboBox) with its Properties.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class ComboBoxEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As New RepositoryItemComboBox

        Public Sub New()
            ' its own binding context: combos showing the same table don't move together
            BindingContext = New BindingContext
            AddHandler Properties.PropertiesChanged, AddressOf ApplyProperties
        End Sub

        Private Sub ApplyProperties(ByVal sender As Object, ByVal e As EventArgs)
            If Properties.Appearance.Options.UseBackColor Then BackColor = Properties.Appearance.BackColor
            MaxDropDownItems = Math.Max(1, Math.Min(100, Properties.DropDownRows))
            DropDownStyle = If(Properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
        End Sub

    End Class

End Namespace
