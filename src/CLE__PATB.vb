' Parameters of a zoom (NTSZOOM.ZoomStrIn): what the caller asks for and what the zoom gives back.
Public Class CLE__PATB
  Public bTipoProposto As Boolean
  Public bVisGriglia As Boolean
  Public lContoCF As Integer
  Public lNumpar As Integer
  Public nAnno As Integer
  Public nMastro As Integer
  Public nTipologia As Integer
  Public strAlfpar As String = ""
  Public strDescr As String = ""
  Public strOut As String = ""
  Public strTipo As String = ""
  ' The rows to list, when the caller knows them (ZOOMDDT).
  Public dttElenco As DataTable
End Class
