' Stand-in for the DevExpress library: holds only what this program calls.
' Alignment and wrapping of the text of an AppearanceObject.
Namespace DevExpress.Utils

    Public Class TextOptions

        Private ReadOnly oOwner As AppearanceObject
        Private _HAlignment As HorzAlignment = HorzAlignment.Default
        Private _WordWrap As WordWrap = WordWrap.Default

        Friend Sub New(ByVal oAppearance As AppearanceObject)
            oOwner = oAppearance
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return _HAlignment
            End Get
            Set(ByVal value As HorzAlignment)
                _HAlignment = value
                oOwner.OnChanged()
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return _WordWrap
            End Get
            Set(ByVal value As WordWrap)
                _WordWrap = value
                oOwner.OnChanged()
            End Set
        End Property

    End Class

End Namespace
