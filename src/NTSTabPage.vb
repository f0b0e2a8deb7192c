' NTSTabPage: a page of NTSTabControl; Enable enables or disables what the page holds.
Public Class NTSTabPage
    Inherits DevExpress.XtraTab.XtraTabPage

    Private bEnable As Boolean = True

    Public Overridable Property Enable As Boolean
        Get
            Return bEnable
        End Get
        Set(ByVal value As Boolean)
            bEnable = value
            For Each oCtl As Control In Controls
                oCtl.Enabled = value
            Next
        End Set
    End Property

End Class
