' Stand-in for the DevExpress library: holds only what this program calls.
' The look of a tab page's header: kept as set.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class PageAppearance

        Public ReadOnly Property Header As New AppearanceObject

    End Class

End Namespace
