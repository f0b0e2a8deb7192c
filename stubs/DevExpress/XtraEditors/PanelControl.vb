' Stand-in for the DevExpress library: holds only what this program calls.
' A container with an Appearance, a DevExpress border style and a LookAndFeel (kept).
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _BorderStyle As BorderStyles = BorderStyles.Default

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _BorderStyle
            End Get
            Set(ByVal value As BorderStyles)
                _BorderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Private Sub ApplyAppearance(ByVal sender As Object, ByVal e As EventArgs)
            If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
