' Stand-in for the DevExpress library: holds only what this program calls.
' The look of a panel: only keeps the designer's values.
Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel

        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Flat
        Public Property UseDefaultLookAndFeel As Boolean = True

    End Class

End Namespace
