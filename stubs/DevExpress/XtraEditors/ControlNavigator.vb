' Stand-in for the DevExpress library: holds only what this program calls.
' The navigator of a grid (GridControl.EmbeddedNavigator): only keeps its name.
Namespace DevExpress.XtraEditors

    Public Class ControlNavigator

        Public Property Name As String = ""

    End Class

End Namespace
