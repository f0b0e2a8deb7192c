' Stand-in for the DevExpress library: holds only what this program calls.
' Which values of an AppearanceObject are in use.
Namespace DevExpress.Utils

    ''' <summary>
    ''' Holds five flags for the owning AppearanceObject; setting any of them stores it and calls
    ''' the owner's OnChanged, even when the value stays the same.
    ''' </summary>
    Public Class AppearanceOptions

        Private ReadOnly oOwner As AppearanceObject
        Private _UseBackColor, _UseForeColor, _UseFont, _UseTextOptions, _UseImage As Boolean

        Friend Sub New(ByVal oAppearance As AppearanceObject)
            oOwner = oAppearance
        End Sub

        Public Property UseBackColor As Boolean
            Get
                Return _UseBackColor
            End Get
            Set(ByVal value As Boolean)
                _UseBackColor = value
                oOwner.OnChanged()
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return _UseForeColor
            End Get
            Set(ByVal value As Boolean)
                _UseForeColor = value
                oOwner.OnChanged()
            End Set
        End Property

        Public Property UseFont As Boolean
            Get
                Return _UseFont
            End Get
            Set(ByVal value As Boolean)
                _UseFont = value
                oOwner.OnChanged()
            End Set
        End Property

        Public Property UseTextOptions As Boolean
            Get
                Return _UseTextOptions
            End Get
            Set(ByVal value As Boolean)
                _UseTextOptions = value
                oOwner.OnChanged()
            End Set
        End Property

        Public Property UseImage As Boolean
            Get
                Return _UseImage
            End Get
            Set(ByVal value As Boolean)
                _UseImage = value
                oOwner.OnChanged()
            End Set
        End Property

    End Class

End Namespace
