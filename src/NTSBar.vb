' NTSBar: the framework's toolbar; NTSSetToolTip gives each of its items its caption as tooltip.
Public Class NTSBar
    Inherits DevExpress.XtraBars.Bar

    Public Overridable Sub NTSSetToolTip()
        For Each oLink As DevExpress.XtraBars.LinkPersistInfo In LinksPersistInfo
            oLink.Item.Hint = oLink.Item.Caption
        Next
    End Sub

End Class
