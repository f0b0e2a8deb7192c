' The company database: an ADO.NET DataSet kept as an XML file with its schema, one per company
' (DirDati()/<ditta>.xml), made from the seed DATI_SEED.xml (beside the exe) on first use.
' Coded tables: a dedicated table where extra columns are needed (code in the first column,
' description in the second), the generic TABELLE (tb_nome, tb_cod, tb_descr) for the others.
Public Module CLN_DATA

  Private dicDatabase As New Dictionary(Of String, DataSet)(StringComparer.OrdinalIgnoreCase)

  ' The data folder: env SYTAVAN_DATI when set, else <user profile>/SytaVan (created when missing).
  Public Function DirDati() As String
    Dim strDir As String = Environment.GetEnvironmentVariable("SYTAVAN_DATI")
    If String.IsNullOrEmpty(strDir) Then
      strDir = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "SytaVan")
    End If
    System.IO.Directory.CreateDirectory(strDir)
    Return strDir
  End Function

  Private Function FileDitta(ByVal strDitta As String) As String
    Return System.IO.Path.Combine(DirDati(), strDitta & ".xml")
  End Function

  ' The database of the company (kept once read).
  Public Function ApriDatabase(ByVal strDitta As String) As DataSet
    Dim ds As DataSet = Nothing
    Dim strFile As String = FileDitta(strDitta)

    If dicDatabase.TryGetValue(strDitta, ds) Then Return ds
    If Not System.IO.File.Exists(strFile) Then
      System.IO.File.Copy(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DATI_SEED.xml"), strFile)
    End If
    ds = New DataSet
    ds.ReadXml(strFile, XmlReadMode.ReadSchema)
    dicDatabase(strDitta) = ds
    Return ds
  End Function

  Public Sub SalvaDatabase(ByVal strDitta As String)
    ApriDatabase(strDitta).WriteXml(FileDitta(strDitta), XmlWriteMode.WriteSchema)
  End Sub

  ' The table behind an NTSSetParamTabe code, "" when none.
  Public Function NomeTabella(ByVal nTabe As Integer) As String
    Select Case nTabe
      Case 3, 4 : Return "ANAGRA"
      Case 8 : Return "DESTDIV"
      Case 10 : Return "TABCOMM"
      Case 11 : Return "TABSCOM"
      Case 48 : Return "TABABI"
      Case 49 : Return "TABCAB"
      Case 59 : Return "TABASPE"
      Case 62 : Return "TABBANC"
      Case 69 : Return "TABAGEN"
      Case 87 : Return "TABCAUS"
      Case 97 : Return "TABCENA"
      Case 99 : Return "TABCFAM"
      Case 110 : Return "TABESEN"
      Case 127 : Return "TABCOVE"
      Case 193 : Return "TABLIST"
      Case 200 : Return "TABMAGA"
      Case 205 : Return "TABMTRA"
      Case 211 : Return "TABNTRA"
      Case 215 : Return "TABPAGA"
      Case 225 : Return "TABPORT"
      Case 247 : Return "TABRSTA"
      Case 263 : Return "TABSTAG"
      Case 283 : Return "TABTIPB"
      Case 301 : Return "TABVALU"
      Case 304 : Return "TABVETT"
      Case Else : Return ""
    End Select
  End Function

  ' Codes and descriptions (columns "cod" and "descr") of a table named by NomeTabella, or of the
  ' customers (ANAGRA_CLI) or suppliers (ANAGRA_FOR).
  Public Function ElencoCodici(ByVal strDitta As String, ByVal strTabName As String) As DataTable
    Dim ds As DataSet = ApriDatabase(strDitta)
    Dim dttOut As New DataTable(strTabName)

    dttOut.Columns.Add("cod", GetType(String))
    dttOut.Columns.Add("descr", GetType(String))
    Select Case strTabName.ToUpper
      Case "ANAGRA_CLI", "ANAGRA_FOR"
        For Each dtrT As DataRow In ds.Tables("ANAGRA").Rows
          If NTSCStr(dtrT("an_tipo")) = IIf(strTabName.ToUpper = "ANAGRA_CLI", "C", "F").ToString Then
            dttOut.Rows.Add(NTSCStr(dtrT(0)), NTSCStr(dtrT(1)))
          End If
        Next
      Case Else
        If strTabName = "" Then Return dttOut
        If ds.Tables.Contains(strTabName) Then
          For Each dtrT As DataRow In ds.Tables(strTabName).Rows
            dttOut.Rows.Add(NTSCStr(dtrT(0)), NTSCStr(dtrT(1)))
          Next
        Else
          For Each dtrT As DataRow In ds.Tables("TABELLE").Rows
            If NTSCStr(dtrT("tb_nome")).ToUpper = strTabName.ToUpper Then dttOut.Rows.Add(NTSCStr(dtrT("tb_cod")), NTSCStr(dtrT("tb_descr")))
          Next
        End If
    End Select
    dttOut.AcceptChanges()
    Return dttOut
  End Function

End Module
