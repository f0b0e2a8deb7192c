' Common routines: tolerant conversions, error handling, entity creation, series length,
' rounding and the resolution of report formulas.
Public Module CLN__STD

  Public Const FRIENDLY As Boolean = False

  Public Enum STATO_DATA
    NonEditabile = 0
    Editabile = 1
  End Enum

  ' Longest document series.
  Public ReadOnly Property SerieMaxLen() As Integer
    Get
      Return 1
    End Get
  End Property

  ' Nothing, DBNull and text that is not a number give 0.
  Public Function NTSCInt(ByVal oValore As Object) As Integer
    If oValore Is Nothing OrElse IsDBNull(oValore) OrElse Not IsNumeric(oValore) Then Return 0
    Return CInt(oValore)
  End Function

  Public Function NTSCDec(ByVal oValore As Object) As Decimal
    If oValore Is Nothing OrElse IsDBNull(oValore) OrElse Not IsNumeric(oValore) Then Return 0
    Return CDec(oValore)
  End Function

  Public Function NTSCStr(ByVal oValore As Object) As String
    If oValore Is Nothing OrElse IsDBNull(oValore) Then Return ""
    Return oValore.ToString
  End Function

  ' Nothing, DBNull and text that is not a date give the empty date (Date.MinValue).
  Public Function NTSCDate(ByVal oValore As Object) As Date
    If oValore Is Nothing OrElse IsDBNull(oValore) OrElse Not IsDate(oValore) Then Return Date.MinValue
    Return CDate(oValore)
  End Function

  ' Writes the error to the log and, unless bMostra is False, shows it (through the window's
  ' application when there is one). Returns the message text.
  Public Function GestError(ByVal ex As Exception, ByVal oForm As Object, ByVal strDettaglio As String, ByVal strInfo As String, _
                            ByVal strLog As String, Optional ByVal bMostra As Boolean = True) As String
    Dim strMsg As String = ex.Message
    Dim strForm As String = ""

    If TypeOf oForm Is Control Then strForm = CType(oForm, Control).Name
    If strLog <> "" Then
      System.IO.File.AppendAllText(strLog, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & strInfo & " " & strForm & " " & strDettaglio & vbCrLf & ex.ToString & vbCrLf)
    End If
    If bMostra Then
      If TypeOf oForm Is FRM__CHIL AndAlso CType(oForm, FRM__CHIL).oApp IsNot Nothing Then
        CType(oForm, FRM__CHIL).oApp.MsgBoxErr(strMsg)
      Else
        MessageBox.Show(strMsg, "SytaVan", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End If
    End If
    Return strMsg
  End Function

  ' Creates the entity named by its DLL name (strBE).
  Public Function NTSIstanziaDll(ByVal strServerDir As String, ByVal strNetDir As String, ByVal strBN As String, ByVal strBE As String, _
                                 ByRef oEntity As Object, ByRef strErrore As String, Optional ByVal bX As Boolean = False, _
                                 Optional ByVal strX1 As String = "", Optional ByVal strX2 As String = "") As Boolean
    Select Case strBE.ToUpper
      Case "BEVEFDIN"
        oEntity = New CLEVEFDIN
        Return True
      Case Else
        strErrore = "Entity sconosciuta: " & strBE
        Return False
    End Select
  End Function

  ' Cuts a series to SerieMaxLen (bX is not used here).
  Public Function TestSerieMaxLen(ByVal strSerie As String, ByVal bX As Boolean) As String
    If strSerie.Length > SerieMaxLen Then Return strSerie.Substring(0, SerieMaxLen)
    Return strSerie
  End Function

  ' Rounds to nDec decimals, half away from zero.
  Public Function ArrDbl(ByVal dValore As Decimal, ByVal nDec As Integer) As Decimal
    Return Math.Round(dValore, nDec, MidpointRounding.AwayFromZero)
  End Function

  ' Fills the {#FIELD} fields of a report template through oForm.ResolveField("#FIELD");
  ' an empty template gives strSelezione as it is.
  Public Function CrpeResolveFormula(ByVal oForm As Object, ByVal strTemplate As String, ByVal strSelezione As String) As String
    Dim nInizio As Integer
    Dim nFine As Integer

    If NTSCStr(strTemplate).Trim = "" Then Return strSelezione
    nInizio = strTemplate.IndexOf("{#")
    Do While nInizio >= 0
      nFine = strTemplate.IndexOf("}", nInizio)
      If nFine < 0 Then Exit Do
      Dim strCampo As String = oForm.ResolveField(strTemplate.Substring(nInizio + 1, nFine - nInizio - 1))
      strTemplate = strTemplate.Substring(0, nInizio) & strCampo & strTemplate.Substring(nFine + 1)
      nInizio = strTemplate.IndexOf("{#", nInizio + strCampo.Length)
    Loop
    Return strTemplate
  End Function

End Module
