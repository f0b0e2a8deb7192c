' Base of every child window: application, menu and company; the first activation; the binding of
' the NTS controls to a binding source; the control rules (table REGOLECTL of the company); Enter
' moving to the next field like Tab; F1 help; the zoom and the autocompletion of coded fields.
Public Class FRM__CHIL
  Inherits Form

  Public oApp As CLE__APP
  Public oMenu As CLE__MENU
  Public DittaCorrente As String = ""
  Public bRemoting As Boolean
  Public strRemoteServer As String = ""
  Public strRemotePort As String = ""
  Public oScript As Object
  Public GctlTipoDoc As String = ""
  Public NTSLastControlFocussed As Control
  Public NTSActiveFirstOccured As Boolean
  Public frmPopup As New DevExpress.Utils.ToolTipController
  Public frmAuto As New DevExpress.Utils.ToolTipController
  Public dttSmartArt As New DataTable

  ' Raised once, at the first activation after Load.
  Public Event ActivatedFirst(ByVal sender As Object, ByVal e As EventArgs)

  Private bEmulaTab As Boolean

  Public Sub New()
    MyBase.New()
    Me.KeyPreview = True
  End Sub

  Protected Overrides Sub OnActivated(ByVal e As EventArgs)
    MyBase.OnActivated(e)
    AttivazionePrima()
  End Sub

  ' Without a window manager (Xvfb) a window is never activated: there the first display counts.
  Protected Overrides Sub OnShown(ByVal e As EventArgs)
    MyBase.OnShown(e)
    AttivazionePrima()
  End Sub

  Private Sub AttivazionePrima()
    If NTSActiveFirstOccured Then Return
    NTSActiveFirstOccured = True
    If NTSLastControlFocussed IsNot Nothing Then NTSLastControlFocussed.Focus()
    RaiseEvent ActivatedFirst(Me, EventArgs.Empty)
  End Sub

  ' Enter moves to the next field like Tab, when the key is released: the field's own KeyDown has run
  ' by then and may have cancelled it (NTSKeyDownEnterNotEmulateTabNow). Not on buttons; the notes
  ' switch KeyPreview off to keep their Enter. F1 opens the help of the window.
  Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
    MyBase.OnKeyDown(e)
    If e.KeyCode = Keys.F1 Then
      oApp.MsgBoxInfo(oApp.Tr(Me, 0, "Guida: |" & Me.Text & "|"))
    ElseIf e.KeyCode = Keys.Enter AndAlso e.Modifiers = Keys.None Then
      Dim ctl As Control = NTSControlloAttivo()
      bEmulaTab = Not (ctl Is Nothing OrElse TypeOf ctl Is ButtonBase)
    End If
  End Sub

  Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
    MyBase.OnKeyUp(e)
    If e.KeyCode = Keys.Enter AndAlso bEmulaTab Then
      bEmulaTab = False
      Me.SelectNextControl(NTSControlloAttivo(), True, True, True, True)
    End If
  End Sub

  ' Cancels the Tab emulation of the Enter being handled.
  Public Overridable Sub NTSKeyDownEnterNotEmulateTabNow()
    bEmulaTab = False
  End Sub

  ' The focused control, inside nested containers too.
  Private Function NTSControlloAttivo() As Control
    Dim ctl As Control = Me.ActiveControl
    Do While TypeOf ctl Is ContainerControl AndAlso CType(ctl, ContainerControl).ActiveControl IsNot Nothing
      ctl = CType(ctl, ContainerControl).ActiveControl
    Loop
    Return ctl
  End Function

  ' The NTS text box that has the focus (or contains it), Nothing when none.
  Private Function NTSTextBoxAttivo() As NTSTextBox
    Dim ctl As Control = NTSControlloAttivo()
    Do While ctl IsNot Nothing AndAlso Not TypeOf ctl Is NTSTextBox
      ctl = ctl.Parent
    Loop
    Return ctl
  End Function

  Public Overridable Sub InitControlsBeginEndInit(ByVal ctl As Control, ByVal bFine As Boolean)
    If bFine Then
      ctl.ResumeLayout(True)
    Else
      ctl.SuspendLayout()
    End If
  End Sub

#Region "Binding"

  ' Binds every NTS control under ctlPadre that names a column in NTSDbField to that column of oSource.
  Public Overridable Sub NTSFormAddDataBinding(ByVal oSource As BindingSource, ByVal ctlPadre As Control)
    For Each ctl As Control In ctlPadre.Controls
      If NTSBindabile(ctl) Then
        CObj(ctl).NTSAddBinding(oSource)
      Else
        NTSFormAddDataBinding(oSource, ctl)
      End If
    Next
  End Sub

  Public Overridable Sub NTSFormClearDataBinding(ByVal ctlPadre As Control)
    For Each ctl As Control In ctlPadre.Controls
      If NTSBindabile(ctl) Then
        CObj(ctl).NTSClearBinding()
      Else
        NTSFormClearDataBinding(ctl)
      End If
    Next
  End Sub

  ' NTSCheckBox binds its hidden NTSText itself.
  Private Function NTSBindabile(ByVal ctl As Control) As Boolean
    Return TypeOf ctl Is NTSTextBox OrElse TypeOf ctl Is NTSLabel OrElse TypeOf ctl Is NTSComboBox OrElse _
           TypeOf ctl Is NTSMemoBox OrElse TypeOf ctl Is NTSCheckBox
  End Function

  ' Validates the focused field (a text or a memo), so that its value reaches the bound row (not one
  ' disabled, e.g. in a panel disabled while it had the focus: Mono leaves the focus there, .NET moves
  ' it on).
  Public Overridable Sub ValidaLastControl()
    Dim ctl As NTSTextBox = NTSTextBoxAttivo()
    If ctl IsNot Nothing AndAlso ctl.Enabled Then ctl.NTSTextDB = ctl.Text
    Dim edMemo As NTSMemoBox = TryCast(NTSControlloAttivo(), NTSMemoBox)
    If edMemo IsNot Nothing AndAlso edMemo.Enabled Then edMemo.NTSConferma()
  End Sub

  ' Closing a window validates the focused field only, as Windows does: Mono validates every field,
  ' and a field never entered would confirm the text the code gave it as if typed.
  Public Overrides Function ValidateChildren() As Boolean
    ValidaLastControl()
    Return True
  End Function

#End Region

#Region "Script and entity events"

  ' Runs the customer's script routine strNome, when a script is loaded (oScript).
  Public Overridable Function NTSScriptExec(ByVal strNome As String, ByVal oForm As Object, ByVal oParam As Object) As Object
    If oScript Is Nothing Then Return Nothing
    Return CallByName(oScript, strNome, CallType.Method, oForm, oParam)
  End Function

  ' Whether this window should handle the entity's event.
  Public Overridable Function IsMyThrowRemoteEvent() As Boolean
    Return Not Me.IsDisposed
  End Function

  Public Overridable Sub GestisciEventiEntity(ByVal sender As Object, ByRef e As NTSEventArgs)
  End Sub

#End Region

#Region "Control rules"

  ' The rule of REGOLECTL for a control of this window and the current document type (a rule with
  ' an empty type holds for every type): "N" hidden, "B" locked, "" none.
  Private Function GctlRegola(ByVal strControllo As String) As String
    For Each dtrT As DataRow In CLN_DATA.ApriDatabase(DittaCorrente).Tables("REGOLECTL").Rows
      If NTSCStr(dtrT("rc_form")).ToUpper = Me.Name.ToUpper AndAlso NTSCStr(dtrT("rc_controllo")).ToUpper = strControllo.ToUpper AndAlso _
         (NTSCStr(dtrT("rc_tipodoc")).Trim = "" OrElse NTSCStr(dtrT("rc_tipodoc")) = GctlTipoDoc) Then
        Return NTSCStr(dtrT("rc_azione")).ToUpper
      End If
    Next
    Return ""
  End Function

  ' Applies the rules of GctlTipoDoc to the controls (and bar items) named by the rules of this window:
  ' hides those that a rule hides, shows the others, locks those that a rule locks.
  Public Overridable Sub GctlSetRoules()
    For Each dtrT As DataRow In CLN_DATA.ApriDatabase(DittaCorrente).Tables("REGOLECTL").Rows
      If NTSCStr(dtrT("rc_form")).ToUpper = Me.Name.ToUpper Then
        Dim oCtl As Object = GctlTrovaControllo(NTSCStr(dtrT("rc_controllo")))
        If oCtl IsNot Nothing Then
          Dim strRegola As String = GctlRegola(oCtl.Name)
          oCtl.Visible = (strRegola <> "N")
          If strRegola = "B" Then oCtl.Enabled = False
        End If
      End If
    Next
  End Sub

  ' A control of the window by name, or a bar item (a member of the window); Nothing when none.
  Private Function GctlTrovaControllo(ByVal strNome As String) As Object
    Dim arrCtl() As Control = Me.Controls.Find(strNome, True)
    If arrCtl.Length > 0 Then Return arrCtl(0)
    Dim oProp As System.Reflection.PropertyInfo = Me.GetType.GetProperty(strNome, System.Reflection.BindingFlags.Public Or _
                                                  System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
    If oProp Is Nothing Then Return Nothing
    Return oProp.GetValue(Me, Nothing)
  End Function

  ' Enables oCtl (a control or a bar item) unless a rule locks or hides it; with bSoloVisibile
  ' only its visibility is set: shown unless a rule hides it.
  Public Overridable Sub GctlSetVisEnab(ByVal oCtl As Object, ByVal bSoloVisibile As Boolean)
    Dim strRegola As String = GctlRegola(oCtl.Name)
    If bSoloVisibile Then
      oCtl.Visible = (strRegola <> "N")
    Else
      If strRegola = "N" Then oCtl.Visible = False
      oCtl.Enabled = (strRegola = "")
    End If
  End Sub

#End Region

#Region "Zoom, autocompletion, reports, windows"

  ' The rows of the table strTabName (CLN_DATA.ElencoCodici: cod, descr) whose description starts
  ' with strDescr, into dsOut.Tables(0). True when there is at least one.
  Public Overridable Function NTSGetDataAutocompletamento(ByVal strTabName As String, ByVal strDescr As String, ByVal IsCrmUser As Boolean, _
                                                          ByRef dsOut As DataSet) As Boolean
    Dim dttCodici As DataTable = CLN_DATA.ElencoCodici(DittaCorrente, strTabName)
    Dim dttOut As DataTable = dttCodici.Clone

    For Each dtrT As DataRow In dttCodici.Rows
      If NTSCStr(dtrT("descr")).StartsWith(strDescr, StringComparison.CurrentCultureIgnoreCase) Then dttOut.ImportRow(dtrT)
    Next
    dsOut = New DataSet
    dsOut.Tables.Add(dttOut)
    Return dttOut.Rows.Count > 0
  End Function

  ' Base resolution of a report field name: the name itself.
  Public Overridable Function ResolveField(ByVal strIn As String) As String
    Return strIn
  End Function

  ' Creates a window of the framework by its class name (e.g. FRM__MSG2).
  Public Overridable Function NTSNewFormModal(ByVal strNome As String) As Object
    Return Activator.CreateInstance(GetType(FRM__CHIL).Assembly.GetType("SytaVan." & strNome, True, True))
  End Function

  ' The focused field that has a standard zoom (NTSTextBox with an NTSTabe code), else Nothing.
  Public Overridable Function NTSFindControlForZoom() As Control
    Dim ctl As NTSTextBox = NTSTextBoxAttivo()
    If ctl Is Nothing OrElse ctl.NTSTabe = 0 Then Return Nothing
    Return ctl
  End Function

  ' The standard zoom: the list of the table of the focused field's NTSTabe code; the chosen code
  ' goes into the field.
  Public Overridable Sub NTSCallStandardZoom()
    Dim ctl As NTSTextBox = NTSFindControlForZoom()
    Dim oPar As New CLE__PATB

    If ctl Is Nothing Then Return
    SetFastZoom(ctl.Text, oPar)
    NTSZOOM.ZoomStrIn(CLN_DATA.NomeTabella(ctl.NTSTabe), DittaCorrente, oPar)
    If NTSZOOM.strIn <> ctl.Text Then ctl.NTSTextDB = NTSZOOM.strIn
  End Sub

  ' Starts a zoom from the text typed in the field.
  Public Overridable Sub SetFastZoom(ByVal strTesto As String, ByRef oPar As CLE__PATB)
    NTSZOOM.strIn = strTesto
  End Sub

#End Region

End Class
