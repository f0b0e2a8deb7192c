' Stand-in for the DevExpress library: holds only what this program calls.
' A framed group of controls with a caption (Text) and an Appearance.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Private Sub ApplyAppearance(ByVal sender As Object, ByVal e As EventArgs)
            If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
