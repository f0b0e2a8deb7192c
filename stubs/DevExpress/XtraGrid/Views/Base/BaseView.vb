' Stand-in for the DevExpress library: holds only what this program calls.
' A view of a GridControl; LayoutChanged shows its current settings in the grid.
Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private nInit As Integer

        Public Property Name As String = ""
        Public Property GridControl As GridControl

        Public ReadOnly Property IsInitializing As Boolean
            Get
                Return nInit > 0
            End Get
        End Property

        Public Sub LayoutChanged()
            If GridControl IsNot Nothing AndAlso Not IsInitializing Then GridControl.RefreshColumns()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            nInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            nInit -= 1
            LayoutChanged()
        End Sub

    End Class

End Namespace
