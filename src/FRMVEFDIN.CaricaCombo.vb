' Fills the form's document-type and "acuradi" combo boxes from two fixed code/description tables,
' so each shows a description and returns a short code as its value.
Partial Public Class FRMVEFDIN
    Inherits SytaVan.FRM__CHIL

#Region "Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Overridable, so a derived form can supply its own lists; each table gets a "cod" column
    ''' holding the value and a "val" column holding the displayed text.
    ''' </summary>
    Public Overridable Sub CaricaCombo()
        Try
            'tipo doc diff

            Dim oTabDoc As New DataTable
            Dim oTabAcuradi As New DataTable

            oTabDoc.Columns.Add("cod", GetType(String))
            oTabDoc.Columns.Add("val", GetType(String))
            ' Codes are single characters, including symbols such as "£" and "(", and come back
            ' unchanged as the selected value.
            oTabDoc.Rows.Add(New Object() {"D", "Fattura diff. emessa"})
            oTabDoc.Rows.Add(New Object() {"K", "Fattura diff. ricevuta"})
            oTabDoc.Rows.Add(New Object() {"P", "Fatt.Ric.Fisc.Differita"})

            oTabDoc.Rows.Add(New Object() {"£", "Nota accred. diff. emessa"})
            oTabDoc.Rows.Add(New Object() {"(", "Nota accred. diff. ricevuta"})

            cbTipoDoc.DataSource = oTabDoc
            cbTipoDoc.ValueMember = "cod"
            cbTipoDoc.DisplayMember = "val"

            oTabAcuradi.Columns.Add("cod", GetType(String))
            oTabAcuradi.Columns.Add("val", GetType(String))
            ' The "(Nessuno)" entry uses a single space as its code, so choosing it yields " " as
            ' the value.
            oTabAcuradi.Rows.Add(New Object() {" ", "(Nessuno)"})
            oTabAcuradi.Rows.Add(New Object() {"D", "Destinatario"})
            oTabAcuradi.Rows.Add(New Object() {"M", "Mittente"})
            oTabAcuradi.Rows.Add(New Object() {"V", "Vettore"})

            cbTm_acuradi.DataSource = oTabAcuradi
            cbTm_acuradi.ValueMember = "cod"
            cbTm_acuradi.DisplayMember = "val"

        Catch ex As Exception
            ' Exceptions go to GestError and are not rethrown, so the form keeps whichever lists
            ' were already bound.
            Dim ErrorString As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class
