' Stand-in for FRMOGGAS, the associated-objects program (files and notes linked to a document): writes the key of the document
' into the output folder.
Public Class FRMOGGAS
  Inherits PROGRAMMA_BASE
End Class
