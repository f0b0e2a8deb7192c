' NTSComboBox: the framework's combo box; NTSDbField names the column its SelectedValue is bound to,
' and a choice of the user goes into the bound row.
' SelectedValue also takes a value of another type than the list's (the String "2" for an Int32 "cod"):
' it selects the row whose value reads the same.
Public Class NTSComboBox
    Inherits DevExpress.XtraEditors.ComboBoxEdit

    Public Overridable Property NTSDbField As String = ""
    Public Overridable Property strNomeCampo As String = ""

    Public Overridable Sub NTSSetParam(ByVal strNomeCampo As String)
        Me.strNomeCampo = strNomeCampo
    End Sub

    Public Shadows Property SelectedValue As Object
        Get
            Return MyBase.SelectedValue
        End Get
        Set(ByVal value As Object)
            Dim nIndice As Integer = -1
            For i As Integer = 0 To Items.Count - 1
                If Convert.ToString(FilterItemOnProperty(Items(i), ValueMember)) = Convert.ToString(value) Then
                    nIndice = i
                    Exit For
                End If
            Next
            If SelectedIndex <> nIndice Then SelectedIndex = nIndice
        End Set
    End Property

    Public Overridable Sub NTSAddBinding(ByVal oSource As BindingSource)
        DataBindings.Clear()
        If NTSDbField = "" Then Return
        DataBindings.Add(New Binding("SelectedValue", oSource, NTSDbField.Substring(NTSDbField.IndexOf("."c) + 1), True, DataSourceUpdateMode.Never))
    End Sub

    Protected Overrides Sub OnSelectionChangeCommitted(ByVal e As EventArgs)
        MyBase.OnSelectionChangeCommitted(e)
        For Each oBind As Binding In DataBindings
            oBind.WriteValue()
            ' la riga può aver cambiato anche altre colonne: tutti i controlli legati le mostrano
            If TypeOf oBind.BindingManagerBase Is CurrencyManager Then CType(oBind.BindingManagerBase, CurrencyManager).Refresh()
        Next
    End Sub

    Public Overridable Sub NTSClearBinding()
        DataBindings.Clear()
    End Sub

End Class
