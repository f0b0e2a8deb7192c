' Test support: an application that records the messages and answers the questions from a queue, a
' fresh company for each test (its database made anew from the seed), the windows opened through the
' menu as the program opens them, and the modal dialogs driven while they are shown.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class APPTEST
  Inherits CLE__APP

  Public lMessaggi As New List(Of String)
  Public qRisposte As New Queue(Of DialogResult)

  Public Overrides Function MsgBoxErr(ByVal strMsg As String) As DialogResult
    lMessaggi.Add("E:" & strMsg)
    Return DialogResult.OK
  End Function

  Public Overrides Function MsgBoxInfo(ByVal strMsg As String) As DialogResult
    lMessaggi.Add("I:" & strMsg)
    Return DialogResult.OK
  End Function

  Public Overrides Function MsgBoxInfoYesNo_DefYes(ByVal strMsg As String) As DialogResult
    lMessaggi.Add("D:" & strMsg)
    Return If(qRisposte.Count > 0, qRisposte.Dequeue, DialogResult.Yes)
  End Function

  Public Overrides Function MsgBoxInfoYesNoCancel_DefYes(ByVal strMsg As String) As DialogResult
    lMessaggi.Add("D:" & strMsg)
    Return If(qRisposte.Count > 0, qRisposte.Dequeue, DialogResult.Yes)
  End Function

  Public ReadOnly Property Errori As List(Of String)
    Get
      Return lMessaggi.FindAll(Function(s) s.StartsWith("E:"))
    End Get
  End Property

End Class

Public Module SUPPORTO

  Private nDitte As Integer

  ' A menu and an application for a company of its own, so that each test starts from the seed.
  Public Function NuovoMenu() As CLE__MENU
    Dim oMenu As New CLE__MENU
    Environment.SetEnvironmentVariable("SYTAVAN_DATI", IO.Path.Combine(IO.Path.GetTempPath(), "sytavan-test-" & Process.GetCurrentProcess.Id))
    nDitte += 1
    oMenu.App = New APPTEST
    oMenu.App.Ditta = "T" & nDitte.ToString
    Return oMenu
  End Function

  ' Opens a window of the program through the menu (as the start does) and waits for its first display.
  Public Function ApriFinestra(Of T As Form)(ByVal oMenu As CLE__MENU, ByVal strNome As String, Optional ByVal strParam As String = "") As T
    oMenu.RunChild("SytaVan", strNome, "", oMenu.App.Ditta, "", "", Nothing, strParam, False, True)
    Attendi()
    Return Application.OpenForms.OfType(Of T).Last
  End Function

  Public Sub Attendi()
    For i As Integer = 1 To 5
      Application.DoEvents()
    Next
  End Sub

  ' Runs azione on the next dialog of type T shown (modal), while it is shown.
  Public Sub AlProssimo(Of T As Form)(ByVal azione As Action(Of T))
    Dim tmr As New Timer With {.Interval = 50}
    AddHandler tmr.Tick, Sub()
                           Dim frm As T = Application.OpenForms.OfType(Of T).LastOrDefault
                           If frm Is Nothing OrElse Not frm.Visible Then Return
                           tmr.Stop()
                           tmr.Dispose()
                           azione(frm)
                         End Sub
    tmr.Start()
  End Sub

  ' On the next zoom list: keeps its codes in lstCodici, picks the row of strCod, then runs dopo (the
  ' next dialog's driver) and confirms.
  Public Sub Scegli(ByVal strCod As String, Optional ByVal lstCodici As List(Of String) = Nothing, Optional ByVal dopo As Action = Nothing)
    AlProssimo(Of NTSZOOM)(Sub(f)
                             For i As Integer = 0 To f.dttZoom.Rows.Count - 1
                               If lstCodici IsNot Nothing Then lstCodici.Add(f.dttZoom.Rows(i)("cod").ToString)
                               If f.dttZoom.Rows(i)("cod").ToString = strCod Then f.lbLista.SelectedIndex = i
                             Next
                             If dopo IsNot Nothing Then dopo()
                             f.cmdOk.PerformClick()
                           End Sub)
  End Sub

  ' The newest file that the stand-in strProgramma wrote into the output folder.
  Public Function UltimoOutput(ByVal strProgramma As String) As String
    Dim strDir As String = IO.Path.Combine(CLN_DATA.DirDati(), "Output")
    If Not IO.Directory.Exists(strDir) Then Return ""
    Dim arrFile() As String = IO.Directory.GetFiles(strDir, strProgramma & "_*.txt")
    If arrFile.Length = 0 Then Return ""
    Array.Sort(arrFile)
    Return IO.File.ReadAllText(arrFile(arrFile.Length - 1))
  End Function

  ' The company database as saved on disk (what a restarted program reads).
  Public Function DatabaseSalvato(ByVal oMenu As CLE__MENU) As DataSet
    Dim ds As New DataSet
    ds.ReadXml(IO.Path.Combine(CLN_DATA.DirDati(), oMenu.App.Ditta & ".xml"), XmlReadMode.ReadSchema)
    Return ds
  End Function

End Module
