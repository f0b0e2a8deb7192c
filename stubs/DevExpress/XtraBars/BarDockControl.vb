' Stand-in for the DevExpress library: holds only what this program calls.
' A strip of the form where the BarManager puts its bars (the first one added holds the top bars);
' it never takes the focus (Tab and Enter pass it by).
Namespace DevExpress.XtraBars

    Public Class BarDockControl
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
        End Sub

    End Class

End Namespace
