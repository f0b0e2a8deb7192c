' Stand-in for the DevExpress library: holds only what this program calls.
' Options of a Bar: only keep the designer's values.
Namespace DevExpress.XtraBars

    Public Class BarOptions

        Public Property AllowQuickCustomization As Boolean = True
        Public Property DisableClose As Boolean
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean

    End Class

End Namespace
