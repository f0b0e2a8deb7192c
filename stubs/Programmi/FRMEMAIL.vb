' Stand-in for FRMEMAIL, the e-mail archive: writes the key of the document whose e-mails it is asked to show
' into the output folder.
Public Class FRMEMAIL
  Inherits PROGRAMMA_BASE
End Class
