' Stand-in for FRMVEDDT, the program that keeps the delivery notes (DDT): writes the key of the DDT it is asked to open
' into the output folder.
Public Class FRMVEDDT
  Inherits PROGRAMMA_BASE
End Class
