' Stand-in for the DevExpress library: holds only what this program calls.
' A column of a GridView: the field it shows, its caption, place and width; GetDisplayText gives the
' text of a cell.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Inherits Component

        Private _Caption As String = ""
        Private _FieldName As String = ""
        Private _Visible As Boolean = True
        Private _VisibleIndex As Integer = -1
        Private _Width As Integer = 75

        Public Property Name As String = ""
        Public Property FilterMode As ColumnFilterMode = ColumnFilterMode.Value
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Private oView As GridView

        Public Property View As GridView
            Get
                Return oView
            End Get
            Friend Set(ByVal value As GridView)
                oView = value
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _Caption
            End Get
            Set(ByVal value As String)
                _Caption = value
                OnChanged()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _FieldName
            End Get
            Set(ByVal value As String)
                _FieldName = value
                OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _Visible
            End Get
            Set(ByVal value As Boolean)
                _Visible = value
                OnChanged()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _VisibleIndex
            End Get
            Set(ByVal value As Integer)
                _VisibleIndex = value
                OnChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _Width
            End Get
            Set(ByVal value As Integer)
                _Width = value
                OnChanged()
            End Set
        End Property

        ' the text a cell of this column shows for a value of its field
        Public Overridable Function GetDisplayText(ByVal oValue As Object) As String
            Return Convert.ToString(oValue)
        End Function

        Protected Sub OnChanged()
            If oView IsNot Nothing Then oView.LayoutChanged()
        End Sub

    End Class

End Namespace
