' The zoom: a list of rows of the company's data from which the user picks one (OK) or none
' (Annulla). ZoomStrIn builds the list the zoom name asks for; the chosen code goes into strIn
' (cancelling leaves it as it was) and, for some zooms, into fields of the CLE__PATB.
Public Class NTSZOOM
  Inherits Form

  Public Shared strIn As String = ""

  Public WithEvents lbLista As ListBox
  Public WithEvents cmdOk As Button
  Public WithEvents cmdAnnulla As Button
  ' The rows listed (cod, descr, serie, numero, anno), in the order of lbLista.
  Public dttZoom As DataTable

  Public Sub New()
    MyBase.New()
    lbLista = New ListBox
    cmdOk = New Button
    cmdAnnulla = New Button

    lbLista.Location = New Point(8, 8)
    lbLista.Size = New Size(476, 290)
    lbLista.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
    lbLista.Font = New Font(FontFamily.GenericMonospace, 9)
    lbLista.IntegralHeight = False
    lbLista.TabIndex = 0

    cmdOk.Text = "OK"
    cmdOk.DialogResult = DialogResult.OK
    cmdOk.Location = New Point(328, 306)
    cmdOk.Size = New Size(75, 25)
    cmdOk.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
    cmdOk.TabIndex = 1

    cmdAnnulla.Text = "Annulla"
    cmdAnnulla.DialogResult = DialogResult.Cancel
    cmdAnnulla.Location = New Point(409, 306)
    cmdAnnulla.Size = New Size(75, 25)
    cmdAnnulla.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
    cmdAnnulla.TabIndex = 2

    Me.Name = "NTSZOOM"
    Me.ClientSize = New Size(492, 339)
    Me.Controls.AddRange(New Control() {lbLista, cmdOk, cmdAnnulla})
    Me.AcceptButton = cmdOk
    Me.CancelButton = cmdAnnulla
    Me.StartPosition = FormStartPosition.CenterScreen
    Me.MinimizeBox = False
    Me.MaximizeBox = False
    Me.ShowInTaskbar = False
  End Sub

  Private Sub lbLista_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lbLista.DoubleClick
    If lbLista.SelectedIndex >= 0 Then cmdOk.PerformClick()
  End Sub

  ' Shows the list of the zoom strZoom: ZOOMANAGRA (customers or suppliers by oPar.strTipo),
  ' ZOOMDESTDIV (destinations of oPar.lContoCF), ZOOMDOCUMENTI (documents of type oPar.strTipo, year
  ' oPar.nAnno, series oPar.strAlfpar: fills strAlfpar and lNumpar), ZOOMDDT (the DDTs oPar.dttElenco
  ' lists, of the account oPar.lContoCF: fills nAnno, strAlfpar and lNumpar), ZOOMSERIE (series of the type
  ' oPar.strDescr in the year oPar.lContoCF: fills strOut), ZOOMABICAB (branches of the bank ABI
  ' oPar.strDescr), else the table strZoom of CLN_DATA.ElencoCodici (the standard zoom).
  Public Shared Sub ZoomStrIn(ByVal strZoom As String, ByVal strDitta As String, ByRef oPar As CLE__PATB)
    Dim ds As DataSet = CLN_DATA.ApriDatabase(strDitta)
    Dim dtt As New DataTable("ZOOM")
    Dim strTitolo As String = strZoom

    If oPar Is Nothing Then oPar = New CLE__PATB
    dtt.Columns.Add("cod", GetType(String))
    dtt.Columns.Add("descr", GetType(String))
    dtt.Columns.Add("serie", GetType(String))
    dtt.Columns.Add("numero", GetType(Integer))
    dtt.Columns.Add("anno", GetType(Integer))

    Select Case strZoom.ToUpper
      Case "ZOOMANAGRA"
        strTitolo = IIf(oPar.strTipo = "F", "Fornitori", IIf(oPar.strTipo = "C", "Clienti", "Clienti e fornitori")).ToString
        For Each dtrT As DataRow In ds.Tables("ANAGRA").Rows
          If oPar.strTipo = "" OrElse NTSCStr(dtrT("an_tipo")) = oPar.strTipo Then dtt.Rows.Add(NTSCStr(dtrT("an_conto")), NTSCStr(dtrT("an_descr1")))
        Next
      Case "ZOOMDESTDIV"
        strTitolo = "Destinazioni diverse del conto " & oPar.lContoCF.ToString
        For Each dtrT As DataRow In ds.Tables("DESTDIV").Rows
          If NTSCInt(dtrT("dd_conto")) = oPar.lContoCF Then dtt.Rows.Add(NTSCStr(dtrT("dd_coddest")), NTSCStr(dtrT("dd_nomdest")))
        Next
      Case "ZOOMDOCUMENTI"
        strTitolo = "Documenti"
        For Each dtrT As DataRow In ds.Tables("TESTMAG").Rows
          If NTSCStr(dtrT("tm_tipork")) = oPar.strTipo AndAlso NTSCInt(dtrT("tm_anno")) = oPar.nAnno AndAlso _
             NTSCStr(dtrT("tm_serie")).Trim = NTSCStr(oPar.strAlfpar).Trim Then
            dtt.Rows.Add(NTSCStr(dtrT("tm_numdoc")), NTSCDate(dtrT("tm_datdoc")).ToShortDateString & "  " & DescrConto(ds, NTSCInt(dtrT("tm_conto"))), _
                         NTSCStr(dtrT("tm_serie")), NTSCInt(dtrT("tm_numdoc")), NTSCInt(dtrT("tm_anno")))
          End If
        Next
      Case "ZOOMDDT"
        strTitolo = "DDT da fatturare del conto " & oPar.lContoCF.ToString
        For Each dtrT As DataRow In oPar.dttElenco.Rows
          dtt.Rows.Add(NTSCStr(dtrT("tm_numdoc")), NTSCStr(dtrT("tm_anno")) & "  " & NTSCDate(dtrT("tm_datdoc")).ToShortDateString, _
                       NTSCStr(dtrT("tm_serie")), NTSCInt(dtrT("tm_numdoc")), NTSCInt(dtrT("tm_anno")))
        Next
      Case "ZOOMSERIE"
        strTitolo = "Serie"
        For Each dtrT As DataRow In ds.Tables("TESTMAG").Rows
          If NTSCStr(dtrT("tm_tipork")) = oPar.strDescr AndAlso NTSCInt(dtrT("tm_anno")) = oPar.lContoCF AndAlso _
             dtt.Select("cod = '" & NTSCStr(dtrT("tm_serie")).Replace("'", "''") & "'").Length = 0 Then
            dtt.Rows.Add(NTSCStr(dtrT("tm_serie")), "Serie '" & NTSCStr(dtrT("tm_serie")) & "'")
          End If
        Next
      Case "ZOOMABICAB"
        strTitolo = "Filiali della banca ABI " & oPar.strDescr
        For Each dtrT As DataRow In ds.Tables("TABCAB").Rows
          If NTSCInt(dtrT("tb_codabi")) = NTSCInt(oPar.strDescr) Then dtt.Rows.Add(NTSCStr(dtrT("tb_codcab")), NTSCStr(dtrT("tb_descab")))
        Next
      Case Else
        For Each dtrT As DataRow In CLN_DATA.ElencoCodici(strDitta, strZoom).Rows
          dtt.Rows.Add(dtrT("cod"), dtrT("descr"))
        Next
    End Select

    ' The field the zoom is opened from gets the focus back after it (Mono without a window manager
    ' gives it back to nobody, and the windows read which field has it)
    Dim ctlFocus As Control = Nothing
    For Each frmAperta As Form In Application.OpenForms
      If frmAperta.ContainsFocus Then ctlFocus = frmAperta.ActiveControl
    Next

    Using frm As New NTSZOOM
      frm.Text = strTitolo
      frm.dttZoom = dtt
      For Each dtrT As DataRow In dtt.Rows
        frm.lbLista.Items.Add(NTSCStr(dtrT("cod")).PadRight(10) & " " & NTSCStr(dtrT("descr")))
        If NTSCStr(dtrT("cod")).Trim <> "" AndAlso NTSCStr(dtrT("cod")).Trim = NTSCStr(strIn).Trim Then frm.lbLista.SelectedIndex = frm.lbLista.Items.Count - 1
      Next
      Dim dlgRes As DialogResult = frm.ShowDialog()
      If ctlFocus IsNot Nothing Then ctlFocus.Focus()
      If dlgRes <> DialogResult.OK OrElse frm.lbLista.SelectedIndex < 0 Then Return

      Dim dtrScelta As DataRow = dtt.Rows(frm.lbLista.SelectedIndex)
      strIn = NTSCStr(dtrScelta("cod"))
      Select Case strZoom.ToUpper
        Case "ZOOMDOCUMENTI", "ZOOMDDT"
          oPar.strAlfpar = NTSCStr(dtrScelta("serie"))
          oPar.lNumpar = NTSCInt(dtrScelta("numero"))
          oPar.nAnno = NTSCInt(dtrScelta("anno"))
        Case "ZOOMSERIE"
          oPar.strOut = strIn
      End Select
    End Using
  End Sub

  Private Shared Function DescrConto(ByVal ds As DataSet, ByVal lConto As Integer) As String
    For Each dtrT As DataRow In ds.Tables("ANAGRA").Rows
      If NTSCInt(dtrT("an_conto")) = lConto Then Return NTSCStr(dtrT("an_descr1"))
    Next
    Return ""
  End Function

End Class
