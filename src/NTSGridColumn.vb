' NTSGridColumn: a column of NTSGridView. NTSSetParamNUM/STR/DATA/CMB/NUMTabe set its caption and how a
' cell shows its value: numbers in the format, dates as short dates, and for CMB the "val" of the row
' whose "cod" the cell holds. The NTSRepository* members and Enabled only keep the designer's values.
Public Class NTSGridColumn
    Inherits DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' These fields pick the GetDisplayText branch: the combo table first, then the date flag, then
    ''' the number format.
    ''' </summary>
    Private strFormat As String = ""
    Private bData As Boolean
    Private dttCombo As DataTable
    Private strDisplayMember As String = ""
    Private strValueMember As String = ""

    Public Overridable Property Enabled As Boolean = True
    Public Overridable Property NTSRepositoryComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Public Overridable Property NTSRepositoryItemCheck As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Public Overridable Property NTSRepositoryItemMemo As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Public Overridable Property NTSRepositoryItemText As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    ''' <summary>
    ''' The field name becomes the caption; strFormat is used for display only when the column has
    ''' no combo table and is not a date.
    ''' </summary>
    Public Overridable Sub NTSSetParamNUM(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal strFormat As String, Optional ByVal nMaxLen As Integer = 0, Optional ByVal dMin As Decimal = Decimal.MinValue, Optional ByVal dMax As Decimal = Decimal.MaxValue)
        Me.strFormat = strFormat
        Caption = strNomeCampo
    End Sub

    Public Overridable Sub NTSSetParamNUMTabe(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal nTabe As Integer)
        ' With the "0" format a value shows with no decimals, e.g. 12.7 is shown as "13".
        NTSSetParamNUM(oMenu, strNomeCampo, "0")
    End Sub

    Public Overridable Sub NTSSetParamSTR(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal nMaxLen As Integer, Optional ByVal bAccettaVuoto As Boolean = True)
        Caption = strNomeCampo
    End Sub

    Public Overridable Sub NTSSetParamDATA(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal bAccettaVuoto As Boolean)
        bData = True
        Caption = strNomeCampo
    End Sub

    Public Overridable Sub NTSSetParamCMB(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal dttValori As DataTable, ByVal strDisplayMember As String, ByVal strValueMember As String)
        ' The table is searched again at each display, so GetDisplayText reads its rows as they
        ' are at that moment.
        dttCombo = dttValori
        Me.strDisplayMember = strDisplayMember
        Me.strValueMember = strValueMember
        Caption = strNomeCampo
    End Sub

    ''' <summary>
    ''' Nothing or DBNull shows as ""; a combo value with no matching row falls through to the plain
    ''' text, e.g. with rows cod 1 → val "Alpha", a cell holding 1 shows "Alpha" and one holding 5
    ''' shows "5".
    ''' </summary>
    Public Overrides Function GetDisplayText(ByVal oValore As Object) As String
        If oValore Is Nothing OrElse IsDBNull(oValore) Then Return ""
        If dttCombo IsNot Nothing Then
            For Each dtrRiga As DataRow In dttCombo.Rows
                ' Comparing as strings lets an Int32 1 in the cell match a "1" in the table.
                If Convert.ToString(dtrRiga(strValueMember)) = Convert.ToString(oValore) Then Return Convert.ToString(dtrRiga(strDisplayMember))
            Next
        ElseIf bData Then
            ' The short date format of the current culture.
            Return Convert.ToDateTime(oValore).ToShortDateString
        ElseIf strFormat <> "" Then
            ' Formatted with the current culture, e.g. 1234.5 with "#,##0.00" gives "1,234.50" in
            ' English.
            Return Convert.ToDecimal(oValore).ToString(strFormat)
        End If
        Return Convert.ToString(oValore)
    End Function

End Class
