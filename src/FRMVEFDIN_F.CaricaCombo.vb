Imports System.Data.SqlClient
Imports SytaVan.CLN__STD
Imports SytaVan.GLOBTYPEENUM
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils

Partial Public Class FRMVEFDIN_F
    Inherits FRM__CHIL

    Public Overridable Sub CaricaCombo()
        Try
            Dim dataT As New DataTable
            Dim dataT1 As New DataTable
            Dim dataTAcuradi As New DataTable
            Dim dataT4 As New DataTable

            dataT.Columns.Add("cod", GetType(String))
            dataT.Columns.Add("val", GetType(String))
            ' Each type is keyed by a one-character code, symbols such as "£" and "("
            ' included; the code, not the label, is the selected value.
            dataT.Rows.Add("D", "Fattura diff. emessa")
            dataT.Rows.Add("K", "Fattura diff. ricevuta")
            dataT.Rows.Add("P", "Fatt.Ric.Fisc.Differita")
            dataT.Rows.Add("£", "Nota accred. diff. emessa")
            dataT.Rows.Add("(", "Nota accred. diff. ricevuta")
            cbTipoDoc.DataSource = dataT
            cbTipoDoc.ValueMember = "cod"
            cbTipoDoc.DisplayMember = "val"

            dataT1.Columns.Add("cod", GetType(String))
            dataT1.Columns.Add("val", GetType(String))
            ' The "none" choice stores a single space, not an empty string, so code reading
            ' this value must compare against " ".
            dataT1.Rows.Add(" ", "(Nessuno)")
            dataT1.Rows.Add("D", "Destinatario")
            dataT1.Rows.Add("M", "Mittente")
            dataT1.Rows.Add("V", "Vettore")

            cbTm_acuradi.DataSource = dataT1
            cbTm_acuradi.ValueMember = "cod"
            cbTm_acuradi.DisplayMember = "val"

        Catch ex As Exception
            ' The error is not rethrown, so a failure leaves later lists unfilled and the
            ' caller continues.
            Dim strT As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class
