' The menu: settings per user, currencies, the windows and programs run from a window, and the
' report engine's side of printing (the engine and the other programs are stand-ins in stubs/Programmi).
Public Class CLE__MENU

  Public App As CLE__APP
  Public oCleComm As Object

  Private dsSettings As DataSet
  Private oMotore As MOTORE_REPORT
  Private strStampante As String = ""

  Private ReadOnly Property DirOutput() As String
    Get
      Return System.IO.Path.Combine(CLN_DATA.DirDati(), "Output")
    End Get
  End Property

#Region "Settings"

  Private ReadOnly Property FileSettings() As String
    Get
      Return System.IO.Path.Combine(CLN_DATA.DirDati(), "settings.xml")
    End Get
  End Property

  ' Settings of the current user, read from settings.xml on first use.
  Private Function Settings() As DataTable
    If dsSettings Is Nothing Then
      dsSettings = New DataSet("SETTINGS")
      If System.IO.File.Exists(FileSettings) Then
        dsSettings.ReadXml(FileSettings)
      Else
        dsSettings.Tables.Add("SETTING")
        dsSettings.Tables(0).Columns.Add("utente", GetType(String))
        dsSettings.Tables(0).Columns.Add("chiave", GetType(String))
        dsSettings.Tables(0).Columns.Add("valore", GetType(String))
      End If
    End If
    Return dsSettings.Tables(0)
  End Function

  Private Function TrovaSetting(ByVal strChiave As String) As DataRow
    For Each dtrT As DataRow In Settings().Rows
      If dtrT("utente").ToString = Environment.UserName And dtrT("chiave").ToString = strChiave Then Return dtrT
    Next
    Return Nothing
  End Function

  ' The key is made of program, section, subsection, name and option (strOpz, e.g. the document
  ' type); strDefault is given back when the setting was never saved.
  Public Function GetSettingBus(ByVal strProg As String, ByVal strSezione As String, ByVal strSottoSez As String, ByVal strNome As String, _
                                ByVal strDefaultDitta As String, ByVal strOpz As String, ByVal strDefault As String) As String
    Dim dtrT As DataRow = TrovaSetting(strProg & "|" & strSezione & "|" & strSottoSez & "|" & strNome & "|" & strOpz)
    If dtrT Is Nothing Then Return strDefault
    Return dtrT("valore").ToString
  End Function

  Public Sub SaveSettingBus(ByVal strProg As String, ByVal strSezione As String, ByVal strSottoSez As String, ByVal strNome As String, _
                            ByVal strValore As String, ByVal strOpz As String, ByVal strX1 As String, ByVal strX2 As String, ByVal strX3 As String)
    Dim strChiave As String = strProg & "|" & strSezione & "|" & strSottoSez & "|" & strNome & "|" & strOpz
    Dim dtrT As DataRow = TrovaSetting(strChiave)
    If dtrT Is Nothing Then
      Settings().Rows.Add(Environment.UserName, strChiave, strValore)
    Else
      dtrT("valore") = strValore
    End If
    dsSettings.WriteXml(FileSettings, XmlWriteMode.WriteSchema)
  End Sub

#End Region

  ' Decimals of a currency: 2 for the domestic one (code 0), else from the currency table.
  Public Function TrovaNdec(ByVal nValuta As Integer) As Integer
    If nValuta = 0 Then Return 2
    For Each dtrT As DataRow In CLN_DATA.ApriDatabase(App.Ditta).Tables(CLN_DATA.NomeTabella(301)).Rows
      If NTSCInt(dtrT("tb_codvalu")) = nValuta Then Return NTSCInt(dtrT("tb_ndec"))
    Next
    Return 2
  End Function

  ' No remote server here.
  Public Function Remoting(ByVal strBus As String, ByRef strServer As String, ByRef strPort As String) As Boolean
    strServer = ""
    strPort = ""
    Return False
  End Function

  ' Opens a window of this program (class SytaVan.<strNomeClasse>: Init, then Show or ShowDialog)
  ' or hands the work to another program of the suite (a stand-in class of stubs/Programmi).
  Public Sub RunChild(ByVal strNamespace As String, ByVal strNomeClasse As String, ByVal strCaption As String, ByVal strDitta As String, _
                      ByVal strX As String, ByVal strBusName As String, ByVal oCallParams As CLE__CLDP, ByVal strParam As String, _
                      ByVal bModale As Boolean, ByVal bMostra As Boolean)
    Dim tipo As Type = GetType(CLE__MENU).Assembly.GetType("SytaVan." & strNomeClasse, False, True)
    Dim oChild As Object

    If strParam <> "" Then
      If oCallParams Is Nothing Then oCallParams = New CLE__CLDP
      oCallParams.strParam = strParam
    End If

    If tipo Is Nothing Then
      tipo = GetType(PROGRAMMA_BASE).Assembly.GetType(strNomeClasse, False, True)
      If tipo Is Nothing Then
        App.MsgBoxErr(App.Tr(Me, 0, "Programma |" & strNomeClasse & "| non disponibile"))
        Return
      End If
      oChild = Activator.CreateInstance(tipo)
      oChild.Esegui(DirOutput, strDitta, strCaption, oCallParams)
      Return
    End If

    oChild = Activator.CreateInstance(tipo)
    If Not oChild.Init(Me, oCallParams, strDitta) Then
      oChild.Dispose()
      Return
    End If
    If strCaption <> "" Then oChild.Text = strCaption
    If Not bMostra Then Return
    If bModale Then
      oChild.ShowDialog()
      oChild.Dispose()
    Else
      oChild.Show()
    End If
  End Sub

#Region "Report engine"

  ' The table Stampa reads: one column (1) per report; row 0 the job, row 2 the selection
  ' template, rows 3-12 the formula names and 13-22 their texts, from the company's settings of
  ' the program and report (IMPREPORT). Nothing when there is no report to print.
  Public Function ReportPEInit(ByVal strDitta As String, ByVal oForm As Object, ByVal strProg As String, ByVal strCaption As String, _
                               ByVal strTipo As String, ByVal nX As Integer, ByVal nDestin As Integer, ByVal strReport As String, _
                               ByVal bX1 As Boolean, ByVal strTitolo As String, ByVal bX2 As Boolean) As Object
    Dim arrRet(22, 1) As Object

    If strReport = "" Then Return Nothing
    If oMotore Is Nothing Then oMotore = New MOTORE_REPORT(DirOutput)
    For i As Integer = 0 To 22
      arrRet(i, 1) = ""
    Next
    arrRet(0, 1) = oMotore.ApriJob(strDitta, strProg, strCaption, strReport, strTitolo, nDestin, strStampante)
    For Each dtrT As DataRow In CLN_DATA.ApriDatabase(strDitta).Tables("IMPREPORT").Rows
      If NTSCStr(dtrT("ir_prog")).ToUpper = strProg.ToUpper AndAlso NTSCStr(dtrT("ir_report")).ToUpper = strReport.ToUpper Then
        arrRet(2, 1) = NTSCStr(dtrT("ir_selezione"))
        For i As Integer = 1 To 10
          arrRet(i + 2, 1) = NTSCStr(dtrT("ir_nome" & i))
          arrRet(i + 12, 1) = NTSCStr(dtrT("ir_formula" & i))
        Next
      End If
    Next
    Return arrRet
  End Function

  Public Function PESetFormula(ByVal nJob As Integer, ByVal strNome As String, ByVal strTesto As String) As Integer
    oMotore.ImpostaFormula(nJob, strNome, strTesto)
    Return 0
  End Function

  Public Function PESetSelectionFormula(ByVal nJob As Integer, ByVal strTesto As String) As Integer
    oMotore.ImpostaSelezione(nJob, strTesto)
    Return 0
  End Function

  ' Runs the job to the destination asked in ReportPEInit (0 screen, 1 printer).
  Public Function ReportPEVai(ByVal nJob As Integer) As Integer
    oMotore.Esegui(nJob)
    Return 0
  End Function

  ' Lets the user pick the printer of the next prints.
  Public Sub ReportImposta(ByVal oForm As Object)
    Using dlgStampa As New PrintDialog
      If strStampante <> "" Then dlgStampa.PrinterSettings.PrinterName = strStampante
      If dlgStampa.ShowDialog(oForm) = DialogResult.OK Then strStampante = dlgStampa.PrinterSettings.PrinterName
    End Using
  End Sub

#End Region

End Class
