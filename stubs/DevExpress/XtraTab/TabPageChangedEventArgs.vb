' Stand-in for the DevExpress library: holds only what this program calls.
' The pages before and after a change of the selected page.
Namespace DevExpress.XtraTab

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage

        Public Sub New(ByVal oPrevPage As XtraTabPage, ByVal oPage As XtraTabPage)
            PrevPage = oPrevPage
            Page = oPage
        End Sub

    End Class

End Namespace
