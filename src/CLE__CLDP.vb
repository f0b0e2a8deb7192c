' Call parameters handed from a window to the window or program it opens (RunChild).
Public Class CLE__CLDP
  Public Ditta As String = ""
  Public strPar1 As String = ""
  Public strPar2 As String = ""
  Public strPar3 As String = ""
  Public strPar4 As String = ""
  Public strPar5 As String = ""
  Public strParam As String = ""
  Public ctlPar1 As Object
  Public ctlPar2 As Object
  Public bPar4 As Boolean
  Public bPar5 As Boolean
End Class
