' Stand-in for the DevExpress library: holds only what this program calls.
' A multi-line text box.
Namespace DevExpress.XtraEditors

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = ScrollBars.Vertical
        End Sub

    End Class

End Namespace
