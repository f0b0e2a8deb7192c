' Stand-in for the DevExpress library: holds only what this program calls.
' A grid showing the rows of its DataSource (a BindingSource or a DataTable) in the visible columns of
' its MainView, read-only when the view is not editable.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Unlike the DevExpress GridControl, which draws its views itself, this stub is a WinForms
    ''' DataGridView. Its columns are text-box copies of the main GridView's visible columns,
    ''' rebuilt by RefreshColumns, so later column changes show only after LayoutChanged or EndInit.
    ''' </summary>
    Public Class GridControl
        Inherits DataGridView

        Private oMainView As BaseView

        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property EmbeddedNavigator As New ControlNavigator

        Public Sub New()
            AutoGenerateColumns = False
        End Sub

        Public Property MainView As BaseView
            Get
                Return oMainView
            End Get
            Set(ByVal value As BaseView)
                oMainView = value
                If value IsNot Nothing Then value.GridControl = Me
                RefreshColumns()
            End Set
        End Property

        ' rebuilds the grid's columns from the visible columns of the main view, in VisibleIndex order
        Public Sub RefreshColumns()
            Dim oView As GridView = TryCast(oMainView, GridView)
            If oView Is Nothing OrElse oView.IsInitializing Then Return
            Dim lCols As New List(Of GridColumn)
            For Each oCol As GridColumn In oView.Columns
                If oCol.Visible AndAlso oCol.VisibleIndex >= 0 Then lCols.Add(oCol)
            Next
            lCols.Sort(Function(a, b) a.VisibleIndex.CompareTo(b.VisibleIndex))
            Columns.Clear()
            For Each oCol As GridColumn In lCols
                Dim oGridCol As New DataGridViewTextBoxColumn
                oGridCol.Name = oCol.Name
                oGridCol.DataPropertyName = oCol.FieldName
                oGridCol.HeaderText = oCol.Caption
                oGridCol.Width = oCol.Width
                oGridCol.Tag = oCol
                If oCol.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False] Then oGridCol.SortMode = DataGridViewColumnSortMode.NotSortable
                Columns.Add(oGridCol)
            Next
            Me.ReadOnly = Not oView.OptionsBehavior.Editable
            AllowUserToAddRows = oView.OptionsBehavior.Editable AndAlso oView.OptionsView.NewItemRowPosition <> NewItemRowPosition.None
            AllowUserToDeleteRows = oView.OptionsBehavior.Editable
        End Sub

        Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
            Dim oCol As GridColumn = Nothing
            If e.ColumnIndex >= 0 Then oCol = TryCast(Columns(e.ColumnIndex).Tag, GridColumn)
            If oCol IsNot Nothing Then
                e.Value = oCol.GetDisplayText(e.Value)
                e.FormattingApplied = True
            End If
            MyBase.OnCellFormatting(e)
        End Sub

    End Class

End Namespace
