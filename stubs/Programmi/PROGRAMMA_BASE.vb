' Stand-in for the other programs of the suite that a window hands work to (RunChild): the real
' programs are not part of SytaVan. A stand-in writes what it is handed, readable, into the
' output folder. A program with no special parameters is a class that only inherits this one.
Public Class PROGRAMMA_BASE

  ' oCallParams is the program's CLE__CLDP (late bound: the stand-ins can't reference SytaVan).
  Public Overridable Function Esegui(ByVal strDirOutput As String, ByVal strDitta As String, ByVal strCaption As String, _
                                     ByVal oCallParams As Object) As Boolean
    Dim strTesto As String = Intestazione(strDitta, strCaption)

    If oCallParams IsNot Nothing Then
      strTesto &= "Chiave: " & oCallParams.strParam & vbCrLf & _
                  "strPar1: " & oCallParams.strPar1 & vbCrLf & _
                  "strPar2: " & oCallParams.strPar2 & vbCrLf & _
                  "strPar3: " & oCallParams.strPar3 & vbCrLf & _
                  "strPar4: " & oCallParams.strPar4 & vbCrLf & _
                  "strPar5: " & oCallParams.strPar5 & vbCrLf
    End If
    ScriviOutput(strDirOutput, Me.GetType.Name, strTesto)
    Return True
  End Function

  Protected Function Intestazione(ByVal strDitta As String, ByVal strCaption As String) As String
    Return "Programma: " & Me.GetType.Name & vbCrLf & _
           "Titolo: " & strCaption & vbCrLf & _
           "Ditta: " & strDitta & vbCrLf
  End Function

  ' Writes strTesto into a new file <strNome>_<time>.txt of the output folder and returns its path.
  Public Shared Function ScriviOutput(ByVal strDirOutput As String, ByVal strNome As String, ByVal strTesto As String) As String
    Dim strFile As String
    Dim n As Integer = 0

    System.IO.Directory.CreateDirectory(strDirOutput)
    Do
      n += 1
      strFile = System.IO.Path.Combine(strDirOutput, strNome & "_" & DateTime.Now.ToString("yyyyMMdd_HHmmss") & "_" & n.ToString("000") & ".txt")
    Loop While System.IO.File.Exists(strFile)
    System.IO.File.WriteAllText(strFile, strTesto)
    Return strFile
  End Function

End Class
