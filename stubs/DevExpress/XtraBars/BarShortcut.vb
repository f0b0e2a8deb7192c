' Stand-in for the DevExpress library: holds only what this program calls.
' The keys that click a bar item.
Namespace DevExpress.XtraBars

    Public Class BarShortcut

        Public ReadOnly Property Key As Keys

        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub

    End Class

End Namespace
