' A print job of the report engine stand-in (MOTORE_REPORT).
Public Class STAMPA_JOB
  Public strDitta As String
  Public strProg As String
  Public strCaption As String
  Public strReport As String
  Public strTitolo As String
  Public nDestin As Integer
  Public strStampante As String
  Public strSelezione As String = ""
  Public Formule As New List(Of String)
End Class
