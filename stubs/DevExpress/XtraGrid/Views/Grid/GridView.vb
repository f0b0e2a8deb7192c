' Stand-in for the DevExpress library: holds only what this program calls.
' The table view of a GridControl: its columns, its options and the focused row.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridView
        Inherits BaseView

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView

        Public Property ActiveFilterEnabled As Boolean = True
        Public Property CustomizationFormBounds As Rectangle
        Public Property GroupFooterShowMode As GroupFooterShowMode = GroupFooterShowMode.VisibleIfExpanded
        Public Property MinRowHeight As Integer
        Public Property RowHeight As Integer = -1

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        ' the data row shown in the focused row, Nothing when none
        Public Function GetFocusedDataRow() As DataRow
            If GridControl Is Nothing OrElse GridControl.CurrentRow Is Nothing Then Return Nothing
            Dim oRowView As DataRowView = TryCast(GridControl.CurrentRow.DataBoundItem, DataRowView)
            If oRowView Is Nothing Then Return Nothing
            Return oRowView.Row
        End Function

    End Class

End Namespace
