' Stand-in for the DevExpress library: holds only what this program calls.
' The colours, font and text options of a control part; Changed tells the owner to apply them.
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    ''' <summary>
    ''' Setting BackColor, ForeColor or Font here leaves the matching Options flag unchanged, unlike
    ''' DevExpress, which turns UseBackColor, UseForeColor or UseFont on when the value is set.
    ''' </summary>
    Public Class AppearanceObject

        Public Event Changed As EventHandler

        Private _BackColor As Color = Color.Empty
        Private _ForeColor As Color = Color.Empty
        Private _Font As Font
        Private _GradientMode As LinearGradientMode = LinearGradientMode.Horizontal

        Public ReadOnly Property Options As AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions

        Public Sub New()
            Options = New AppearanceOptions(Me)
            TextOptions = New TextOptions(Me)
        End Sub

        Public Property BackColor As Color
            Get
                Return _BackColor
            End Get
            Set(ByVal value As Color)
                _BackColor = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _ForeColor
            End Get
            Set(ByVal value As Color)
                _ForeColor = value
                OnChanged()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _Font
            End Get
            Set(ByVal value As Font)
                _Font = value
                OnChanged()
            End Set
        End Property

        Public Property GradientMode As LinearGradientMode
            Get
                Return _GradientMode
            End Get
            Set(ByVal value As LinearGradientMode)
                _GradientMode = value
                OnChanged()
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

    End Class

End Namespace
