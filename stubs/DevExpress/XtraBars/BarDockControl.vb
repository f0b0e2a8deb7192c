' Stand-in for the DevExpress library: holds only what this program calls.
' A strip of the form where the BarManager puts its bars (the first one added holds the top bars).
Namespace DevExpress.XtraBars

    Public Class BarDockControl
        Inherits Control

    End Class

End Namespace
