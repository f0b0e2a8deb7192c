' Fills two combo boxes on the form with fixed lists, each built in memory as a two-column
' DataTable whose "cod" column is bound as the value and "val" as the shown text; any exception
' goes to GestError with the form and the application's error settings.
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
            Dim dttTipoDoc As New DataTable
            Dim dttAcuradi As New DataTable

            dttTipoDoc.Columns.Add("cod", GetType(String))
            dttTipoDoc.Columns.Add("val", GetType(String))
            dttTipoDoc.Rows.Add("D", "Fattura diff. emessa")
            dttTipoDoc.Rows.Add("K", "Fattura diff. ricevuta")
            dttTipoDoc.Rows.Add("P", "Fatt.Ric.Fisc.Differita")
            ' Codes are single characters, including symbols such as "£" and "(", so the selected
            ' value is the literal character.
            dttTipoDoc.Rows.Add("£", "Nota accred. diff. emessa")
            dttTipoDoc.Rows.Add("(", "Nota accred. diff. ricevuta")
            cbTipoDoc.DataSource = dttTipoDoc
            cbTipoDoc.ValueMember = "cod"
            cbTipoDoc.DisplayMember = "val"

            dttAcuradi.Columns.Add("cod", GetType(String))
            dttAcuradi.Columns.Add("val", GetType(String))
            ' A single space, not an empty string, is the value stored when "(Nessuno)" is chosen.
            dttAcuradi.Rows.Add(" ", "(Nessuno)")
            dttAcuradi.Rows.Add("D", "Destinatario")
            dttAcuradi.Rows.Add("M", "Mittente")
            dttAcuradi.Rows.Add("V", "Vettore")

            cbTm_acuradi.DataSource = dttAcuradi
            cbTm_acuradi.ValueMember = "cod"
            cbTm_acuradi.DisplayMember = "val"

        Catch ex As Exception
            Dim strT As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class
