' Stand-in for the DevExpress library: holds only what this program calls.
' A text box with its Properties (maximum length, back colour, alignment) and EditValue.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly oProperties As RepositoryItemTextEdit

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub

        Protected Sub New(ByVal oProp As RepositoryItemTextEdit)
            oProperties = oProp
            AddHandler oProp.PropertiesChanged, AddressOf ApplyProperties
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return oProperties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Private Sub ApplyProperties(ByVal sender As Object, ByVal e As EventArgs)
            MaxLength = If(oProperties.MaxLength > 0, oProperties.MaxLength, 32767)
            If oProperties.Appearance.Options.UseBackColor Then BackColor = oProperties.Appearance.BackColor
            If oProperties.Appearance.Options.UseTextOptions Then
                Select Case oProperties.Appearance.TextOptions.HAlignment
                    Case HorzAlignment.Far : TextAlign = HorizontalAlignment.Right
                    Case HorzAlignment.Center : TextAlign = HorizontalAlignment.Center
                    Case Else : TextAlign = HorizontalAlignment.Left
                End Select
            End If
        End Sub

    End Class

End Namespace
