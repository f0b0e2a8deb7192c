' Stand-in for the report engine (the renderer of the .rpt report files, not part of SytaVan):
' a job collects the report file, the destination, the selection formula and the formulas, and
' running it writes them, readable, into the output folder instead of rendering the report.
Public Class MOTORE_REPORT

  Private strDirOutput As String
  Private Jobs As New Dictionary(Of Integer, STAMPA_JOB)

  Public Sub New(ByVal strDirOut As String)
    strDirOutput = strDirOut
  End Sub

  ' nDestin: 0 screen, 1 printer. Returns the job number.
  Public Function ApriJob(ByVal strDitta As String, ByVal strProg As String, ByVal strCaption As String, ByVal strReport As String, _
                          ByVal strTitolo As String, ByVal nDestin As Integer, ByVal strStampante As String) As Integer
    Dim oJob As New STAMPA_JOB
    oJob.strDitta = strDitta
    oJob.strProg = strProg
    oJob.strCaption = strCaption
    oJob.strReport = strReport
    oJob.strTitolo = strTitolo
    oJob.nDestin = nDestin
    oJob.strStampante = strStampante
    Jobs.Add(Jobs.Count + 1, oJob)
    Return Jobs.Count
  End Function

  Public Sub ImpostaFormula(ByVal nJob As Integer, ByVal strNome As String, ByVal strTesto As String)
    Jobs(nJob).Formule.Add(strNome & " = " & strTesto)
  End Sub

  Public Sub ImpostaSelezione(ByVal nJob As Integer, ByVal strTesto As String)
    Jobs(nJob).strSelezione = strTesto
  End Sub

  ' Writes the job into the output folder and returns the file written.
  Public Function Esegui(ByVal nJob As Integer) As String
    Dim oJob As STAMPA_JOB = Jobs(nJob)
    Dim strTesto As String = "Report: " & oJob.strReport & vbCrLf & _
                             "Destinazione: " & If(oJob.nDestin = 0, "video", "stampante") & vbCrLf & _
                             "Stampante: " & If(oJob.strStampante = "", "(predefinita)", oJob.strStampante) & vbCrLf & _
                             "Programma: " & oJob.strProg & vbCrLf & _
                             "Caption: " & oJob.strCaption & vbCrLf & _
                             "Titolo: " & oJob.strTitolo & vbCrLf & _
                             "Ditta: " & oJob.strDitta & vbCrLf & _
                             "Selezione: " & oJob.strSelezione & vbCrLf & _
                             "Formule:" & vbCrLf
    For Each strFormula As String In oJob.Formule
      strTesto &= "  " & strFormula & vbCrLf
    Next
    Return PROGRAMMA_BASE.ScriviOutput(strDirOutput, "STAMPA", strTesto)
  End Function

End Class
