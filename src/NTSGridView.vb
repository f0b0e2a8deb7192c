' NTSGridView: the framework's grid view; it can be changed only while Enabled and while NTSAllowInsert,
' NTSAllowUpdate or NTSAllowDelete is True (read-only when all three are False).
Public Class NTSGridView
    Inherits DevExpress.XtraGrid.Views.Grid.GridView

    ''' <summary>
    ''' All four start True, so a new view is editable.
    ''' </summary>
    Private bEnabled As Boolean = True
    Private bAllowInsert As Boolean = True
    Private bAllowUpdate As Boolean = True
    Private bAllowDelete As Boolean = True

    Public Overridable Property strNomeCampo As String = ""
    Public Overridable Property NTSMenuContext As ContextMenuStrip

    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String)
        Me.strNomeCampo = strNomeCampo
    End Sub

    Public Overridable Property Enabled As Boolean
        Get
            Return bEnabled
        End Get
        Set(ByVal value As Boolean)
            ' Each setter stores its flag and then recomputes, so the order in which the four are
            ' set doesn't matter: only their final values count.
            bEnabled = value
            NTSAggiorna()
        End Set
    End Property

    Public Overridable Property NTSAllowInsert As Boolean
        Get
            Return bAllowInsert
        End Get
        Set(ByVal value As Boolean)
            bAllowInsert = value
            NTSAggiorna()
        End Set
    End Property

    Public Overridable Property NTSAllowUpdate As Boolean
        Get
            Return bAllowUpdate
        End Get
        Set(ByVal value As Boolean)
            bAllowUpdate = value
            NTSAggiorna()
        End Set
    End Property

    Public Overridable Property NTSAllowDelete As Boolean
        Get
            Return bAllowDelete
        End Get
        Set(ByVal value As Boolean)
            bAllowDelete = value
            NTSAggiorna()
        End Set
    End Property

    Private Sub NTSAggiorna()
        ' E.g. Enabled True with only NTSAllowDelete True still gives Editable True; Enabled False
        ' gives False whatever the other three are.
        OptionsBehavior.Editable = bEnabled AndAlso (bAllowInsert OrElse bAllowUpdate OrElse bAllowDelete)
        ' Makes the view redraw with its new editability.
        LayoutChanged()
    End Sub

End Class
