' Swiss PVR (ESR) reference numbers.
Public Module CLEPVR

  ' The check digit of a PVR number: modulo 10, recursive (characters that are not digits are skipped).
  Public Function calcolaPVRCheck(ByVal strNumero As String) As String
    Dim arrTabella() As Integer = {0, 9, 4, 6, 8, 2, 7, 1, 3, 5}
    Dim nRiporto As Integer = 0

    For Each c As Char In NTSCStr(strNumero)
      If c >= "0"c AndAlso c <= "9"c Then nRiporto = arrTabella((nRiporto + AscW(c) - AscW("0"c)) Mod 10)
    Next
    Return ((10 - nRiporto) Mod 10).ToString
  End Function

End Module
