' Stand-in for FRMPDGENP, the program that makes the PDF of a document: writes the formula, the
' query and the parameters table it is handed into the output folder. It prints nothing
' afterwards (bPar4 stays False).
Public Class FRMPDGENP
  Inherits PROGRAMMA_BASE

  Public Overrides Function Esegui(ByVal strDirOutput As String, ByVal strDitta As String, ByVal strCaption As String, _
                                   ByVal oCallParams As Object) As Boolean
    Dim strTesto As String = Intestazione(strDitta, oCallParams.strParam)

    strTesto &= "Programma di stampa: " & oCallParams.strPar1 & vbCrLf & _
                "Formula: " & oCallParams.strPar2 & vbCrLf & _
                "Formula record: " & oCallParams.strPar3 & vbCrLf & _
                "Query: " & oCallParams.strPar4 & vbCrLf & _
                "Chiave lettura: " & oCallParams.strPar5 & vbCrLf & _
                "Parametri:" & vbCrLf
    If oCallParams.ctlPar2 IsNot Nothing Then
      For Each dtrT As DataRow In CType(oCallParams.ctlPar2, DataTable).Rows
        strTesto &= "  " & dtrT("name").ToString & " = " & dtrT("num").ToString & dtrT("str").ToString & dtrT("data").ToString & vbCrLf
      Next
    End If
    ScriviOutput(strDirOutput, "FRMPDGENP", strTesto)
    Return True
  End Function

End Class
