' Stand-in for the DevExpress library: holds only what this program calls.
' The form's tooltip look (FRM__CHIL.frmPopup, frmAuto): it only keeps its Appearance.
Namespace DevExpress.Utils

    Public Class ToolTipController
        Inherits Component

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
        End Sub

        Public Sub New(ByVal oContainer As IContainer)
            oContainer.Add(Me)
        End Sub

    End Class

End Namespace
