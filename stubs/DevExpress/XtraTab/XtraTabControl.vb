' Stand-in for the DevExpress library: holds only what this program calls.
' A tab control of XtraTabPages; a change of page raises SelectedPageChanged.
Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Event SelectedPageChanged(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

        Private oPendingPage As XtraTabPage
        Private bInit As Boolean

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                ' the designer selects the page before adding it: EndInit selects it then
                If TabPages.Contains(value) Then SelectedTab = value Else oPendingPage = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            ' no event while the designer builds the control (the form's handlers are not ready)
            If Not bInit Then RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            bInit = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If oPendingPage IsNot Nothing AndAlso TabPages.Contains(oPendingPage) Then SelectedTab = oPendingPage
            oPendingPage = Nothing
            bInit = False
        End Sub

    End Class

End Namespace
