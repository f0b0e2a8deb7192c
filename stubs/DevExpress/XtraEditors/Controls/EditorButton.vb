' Stand-in for the DevExpress library: holds only what this program calls.
' A button of an edit box: only keeps its kind.
Namespace DevExpress.XtraEditors.Controls

    Public Class EditorButton

        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis

        Public Sub New()
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

    End Class

End Namespace
