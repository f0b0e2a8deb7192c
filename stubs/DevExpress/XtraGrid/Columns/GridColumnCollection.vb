' Stand-in for the DevExpress library: holds only what this program calls.
' The columns of a GridView; a column added here belongs to that view.
Imports System.Collections.ObjectModel
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly oView As GridView

        Public Sub New(ByVal oOwner As GridView)
            oView = oOwner
        End Sub

        Public Sub AddRange(ByVal aColumns() As GridColumn)
            For Each oCol As GridColumn In aColumns
                Add(oCol)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            item.View = oView
            MyBase.InsertItem(index, item)
            oView.LayoutChanged()
        End Sub

    End Class

End Namespace
