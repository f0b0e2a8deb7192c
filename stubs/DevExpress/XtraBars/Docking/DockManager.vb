' Stand-in for the DevExpress library: holds only what this program calls.
' The manager of dock panels (the forms have none): only keeps the designer's values.
Namespace DevExpress.XtraBars.Docking

    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Public Property Form As Control
        Public ReadOnly Property TopZIndexControls As New List(Of String)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
