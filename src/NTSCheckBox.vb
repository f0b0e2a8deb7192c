' NTSCheckBox: the framework's check box. Its value is held by NTSText, a hidden text box with
' NTSCheckValue or NTSUnCheckValue ("S"/"N"), which is what is bound to the column; Checked follows
' NTSText and a click writes the new value into it (and so into the bound row).
Public Class NTSCheckBox
    Inherits DevExpress.XtraEditors.CheckEdit

    Private ReadOnly oText As New NTSTextBoxStr
    Private bAllinea As Boolean

    Public Overridable Property NTSCheckValue As String = "S"
    Public Overridable Property NTSUnCheckValue As String = "N"
    Public Overridable Property strNomeCampo As String = ""

    Public Sub New()
        AddHandler oText.TextChanged, AddressOf NTSTextChanged
    End Sub

    Public Overridable ReadOnly Property NTSText As NTSTextBox
        Get
            Return oText
        End Get
    End Property

    Public Overridable Property NTSDbField As String
        Get
            Return oText.NTSDbField
        End Get
        Set(ByVal value As String)
            oText.NTSDbField = value
        End Set
    End Property

    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal strCheckValue As String, ByVal strUnCheckValue As String)
        Me.strNomeCampo = strNomeCampo
        NTSCheckValue = strCheckValue
        NTSUnCheckValue = strUnCheckValue
        oText.NTSSetParam(oMenu, strNomeCampo, 0)
        oText.Text = If(Checked, NTSCheckValue, NTSUnCheckValue)
    End Sub

    Public Overridable Sub NTSAddBinding(ByVal oSource As BindingSource)
        ' il testo nascosto non sta in nessun contenitore: prende il contesto del check box
        oText.BindingContext = BindingContext
        oText.NTSAddBinding(oSource)
    End Sub

    Public Overridable Sub NTSClearBinding()
        oText.NTSClearBinding()
    End Sub

    Private Sub NTSTextChanged(ByVal sender As Object, ByVal e As EventArgs)
        If bAllinea Then Return
        bAllinea = True
        Checked = (oText.Text = NTSCheckValue)
        bAllinea = False
    End Sub

    Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
        Dim strValore As String = If(Checked, NTSCheckValue, NTSUnCheckValue)
        If Not bAllinea AndAlso oText.Text <> strValore Then
            bAllinea = True
            oText.NTSTextDB = strValore
            bAllinea = False
        End If
        MyBase.OnCheckedChanged(e)
    End Sub

End Class
