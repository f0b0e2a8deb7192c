' Stand-in for CLS__FLDO, the document flow program (navigation between linked documents):
' writes the key it is handed (the APRI;... parameter string) into the output folder.
Public Class CLS__FLDO
  Inherits PROGRAMMA_BASE
End Class
