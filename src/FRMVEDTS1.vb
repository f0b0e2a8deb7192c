' Shows up to eight payment instalments of one document header row in oCleFdin.dttET and lets the
' user redistribute them. On load, the form copies each row's payment type, due date, amount and
' currency amount into controls it finds by name in pnSpese, and sums the amounts as reference
' totals. setStato then sets each row's editors from its payment type, and it runs again whenever
' a type combo changes. Editing a currency amount recomputes the base amount through
' oCleFdin.ConvImpValuta. cmdOk checks that the instalments are consecutive, dated and add up to
' the loaded totals before it sets bOk and closes.
Imports System.Math
Partial Public Class FRMVEDTS1

   ' Parametri in ingresso (nome in chiamata)
    ' oCallParams 

   ' Parametri restituiti (nome in chiamata)
   Public oCallParams As CLE__CLDP
   ''' <summary>
   ''' Result flag for the caller: cmdOk_Click sets it True only after every check passes, and
   ''' cmdAnnulla_Click sets it False.
   ''' </summary>
   Public bOk As Boolean

   ''' <summary>
   ''' Source of all instalment data; it must be assigned before the form loads, because
   ''' FRMVEDTS1_Load reads dttET.Rows(0) straight away.
   ''' </summary>
   Public oCleFdin As CLEVEFDIN
   Public strTiporkOrig As String = ""
   ''' <summary>
   ''' Sum of tm_impsca_1..8 as loaded, rounded at compare time; cmdOk_Click requires the edited
   ''' amounts to match it, so it must not be changed after load.
   ''' </summary>
   Public dTotaleRate As Decimal = 0
   ''' <summary>
   ''' Same as dTotaleRate for the currency amounts tm_impscav_1..8; it is only checked when the
   ''' header's Tm_valuta is non-zero.
   ''' </summary>
   Public dTotaleRatev As Decimal = 0





#Region " Codice generato dalla Gestione Form "

   ''' <summary>
   ''' Stores the menu, the application and the call parameters, then builds the designer controls;
   ''' an empty Ditta falls back to the application's current company, and the function always
   ''' returns True.
   ''' </summary>
   Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

      oMenu = Menu
      oApp = oMenu.App
      oCallParams = Param
      If Ditta <> "" Then
         DittaCorrente = Ditta
      Else
         DittaCorrente = oApp.Ditta
      End If

      InitializeComponent()

      ' Runs after InitializeComponent, so the designer size becomes the smallest size the user
      ' can shrink the form to.
      MinimumSize = Size

      Return True

   End Function

   ' Init dei Controls dell'interfaccia
   Overridable Sub InitControls()
      ' Paired with the True call at the end of the method, so the setup below runs between the
      ' two, even when an exception is caught.
      InitControlsBeginEndInit(Me, False)
      ' One lookup table of payment type codes 0 to 5, bound to all eight type combos; code 0
      ' "(Nessuno)" marks an unused instalment row for setStato and cmdOk_Click.
      Dim dt As New DataTable()
      Try
         dt.Columns.Add("cod", GetType(System.Int32))
         dt.Columns.Add("val", GetType(System.String))

         dt.Rows.Add(New Object() {0, "(Nessuno)"})
         dt.Rows.Add(New Object() {1, "Tratta"})
         dt.Rows.Add(New Object() {2, "R.B. o RIBA"})
         dt.Rows.Add(New Object() {3, "Rim.Diretta"})
         dt.Rows.Add(New Object() {4, "Contanti"})
         dt.Rows.Add(New Object() {5, "Accr.Bancario"})

         ' Marks the fixed rows as unchanged, so the table holds no pending edits.
         dt.AcceptChanges()

         cbTm_tippaga_1.DataSource = dt
         cbTm_tippaga_1.ValueMember = "cod"
         cbTm_tippaga_1.DisplayMember = "val"

         cbTm_tippaga_2.DataSource = dt
         cbTm_tippaga_2.ValueMember = "cod"
         cbTm_tippaga_2.DisplayMember = "val"

         cbTm_tippaga_3.DataSource = dt
         cbTm_tippaga_3.ValueMember = "cod"
         cbTm_tippaga_3.DisplayMember = "val"

         cbTm_tippaga_4.DataSource = dt
         cbTm_tippaga_4.ValueMember = "cod"
         cbTm_tippaga_4.DisplayMember = "val"

         cbTm_tippaga_5.DataSource = dt
         cbTm_tippaga_5.ValueMember = "cod"
         cbTm_tippaga_5.DisplayMember = "val"

         cbTm_tippaga_6.DataSource = dt
         cbTm_tippaga_6.ValueMember = "cod"
         cbTm_tippaga_6.DisplayMember = "val"

         cbTm_tippaga_7.DataSource = dt
         cbTm_tippaga_7.ValueMember = "cod"
         cbTm_tippaga_7.DisplayMember = "val"

         cbTm_tippaga_8.DataSource = dt
         cbTm_tippaga_8.ValueMember = "cod"
         cbTm_tippaga_8.DisplayMember = "val"

         ' Each caption goes through oApp.Tr with a numeric key and a default text, which the NTS
         ' control receives as its descriptive name.
         cbTm_tippaga_8.NTSSetParam(oApp.Tr(Me, 128686243031712500, "Tipo scadenza 8"))
         cbTm_tippaga_7.NTSSetParam(oApp.Tr(Me, 128686243031868750, "Tipo scadenza 7"))
         cbTm_tippaga_6.NTSSetParam(oApp.Tr(Me, 128686243032025000, "Tipo scadenza 6"))
         cbTm_tippaga_5.NTSSetParam(oApp.Tr(Me, 128686243032181250, "Tipo scadenza 5"))
         cbTm_tippaga_4.NTSSetParam(oApp.Tr(Me, 128686243032337500, "Tipo scadenza 4"))
         cbTm_tippaga_3.NTSSetParam(oApp.Tr(Me, 128686243032493750, "Tipo scadenza 3"))
         cbTm_tippaga_2.NTSSetParam(oApp.Tr(Me, 128686243032650000, "Tipo scadenza 2"))
         cbTm_tippaga_1.NTSSetParam(oApp.Tr(Me, 128686243032806250, "Tipo scadenza 1"))

         edTm_datsca_8.NTSSetParam(oMenu, oApp.Tr(Me, 128686243032962500, "Data scadenza 8"), True)
         edTm_datsca_7.NTSSetParam(oMenu, oApp.Tr(Me, 128686243033118750, "Data scadenza 7"), True)
         edTm_datsca_6.NTSSetParam(oMenu, oApp.Tr(Me, 128686243033275000, "Data scadenza 6"), True)
         edTm_datsca_5.NTSSetParam(oMenu, oApp.Tr(Me, 128686243033431250, "Data scadenza 5"), True)
         edTm_datsca_4.NTSSetParam(oMenu, oApp.Tr(Me, 128686243033587500, "Data scadenza 4"), True)
         edTm_datsca_3.NTSSetParam(oMenu, oApp.Tr(Me, 128686243033743750, "Data scadenza 3"), True)
         edTm_datsca_2.NTSSetParam(oMenu, oApp.Tr(Me, 128686243033900000, "Data scadenza 2"), True)
         edTm_datsca_1.NTSSetParam(oMenu, oApp.Tr(Me, 128686243034056250, "Data scadenza 1"), True)


         ' Currency-amount fields use the currency number format, while the base-amount fields
         ' below use the ordinary amount format.
         edTm_impscav_8.NTSSetParam(oMenu, oApp.Tr(Me, 128686243034212500, "Importo valuta 8"), oApp.FormatImpVal)
         edTm_impscav_7.NTSSetParam(oMenu, oApp.Tr(Me, 128686243034368750, "Importo valuta 7"), oApp.FormatImpVal)
         edTm_impscav_6.NTSSetParam(oMenu, oApp.Tr(Me, 128686243034525000, "Importo valuta 6"), oApp.FormatImpVal)
         edTm_impscav_5.NTSSetParam(oMenu, oApp.Tr(Me, 128686243034681250, "Importo valuta 5"), oApp.FormatImpVal)
         edTm_impscav_4.NTSSetParam(oMenu, oApp.Tr(Me, 128686243034837500, "Importo valuta 4"), oApp.FormatImpVal)
         edTm_impscav_3.NTSSetParam(oMenu, oApp.Tr(Me, 128686243034993750, "Importo valuta 3"), oApp.FormatImpVal)
         edTm_impscav_2.NTSSetParam(oMenu, oApp.Tr(Me, 128686243035150000, "Importo valuta 2"), oApp.FormatImpVal)
         edTm_impscav_1.NTSSetParam(oMenu, oApp.Tr(Me, 128686243035306250, "Importo valuta 1"), oApp.FormatImpVal)


         edTm_impsca_8.NTSSetParam(oMenu, oApp.Tr(Me, 128686243036243750, "Importo 8"), oApp.FormatImporti)
         edTm_impsca_7.NTSSetParam(oMenu, oApp.Tr(Me, 128686243036556250, "Importo 7"), oApp.FormatImporti)
         edTm_impsca_6.NTSSetParam(oMenu, oApp.Tr(Me, 128686243036868750, "Importo 6"), oApp.FormatImporti)
         edTm_impsca_5.NTSSetParam(oMenu, oApp.Tr(Me, 128686243037650000, "Importo 5"), oApp.FormatImporti)
         edTm_impsca_4.NTSSetParam(oMenu, oApp.Tr(Me, 128686243037806250, "Importo 4"), oApp.FormatImporti)
         edTm_impsca_3.NTSSetParam(oMenu, oApp.Tr(Me, 128686243037962500, "Importo 3"), oApp.FormatImporti)
         edTm_impsca_2.NTSSetParam(oMenu, oApp.Tr(Me, 128686243038118750, "Importo 2"), oApp.FormatImporti)
         edTm_impsca_1.NTSSetParam(oMenu, oApp.Tr(Me, 128686243038431250, "Importo 1"), oApp.FormatImporti)


         ' Runs the script hook for this form after all controls are set up, so a script sees the
         ' configured controls.
         NTSScriptExec("InitControls", Me, Nothing)
      Catch ex As System.Exception
         ' Any failure is reported through GestError and not re-thrown, so the form can open
         ' partly set up.
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try

      InitControlsBeginEndInit(Me, True)
   End Sub
#End Region


  
   ''' <summary>
   ''' InitControls must run first so the combos have their data source before SelectedValue is
   ''' assigned in the loop.
   ''' </summary>
   Overridable Sub FRMVEDTS1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Dim k As Integer = 0
      Try
         InitControls()
         ' Totals restart from zero, so loading again does not add twice to the reference sums.
         dTotaleRate = 0
         dTotaleRatev = 0
         ' GctlTipoDoc is taken from the document type before GctlSetRoules is called, which reads
         ' its rules after that value is set.
         Me.GctlTipoDoc = oCleFdin.dttET.Rows(0)("Tm_tipork").ToString

         GctlSetRoules()

         ' Controls are found by name built as prefix plus row number, so renaming any of the 32
         ' editors breaks the lookup; a missing name gives Nothing and an exception that the Catch
         ' reports.
         For k = 1 To 8
            ' Assigning SelectedValue raises SelectedValueChanged, which runs setStato while later
            ' rows are still unloaded; the values set below and the final setStato call settle
            ' every row.
            CType(pnSpese.Controls("cbTm_tippaga_" + k.ToString), NTSComboBox).SelectedValue = CLN__STD.NTSCInt(oCleFdin.dttET.Rows(0)("tm_tippaga_" + k.ToString)).ToString

            ' A NULL due date shows as empty text; if that row has a payment type, setStato later
            ' fills in the document date Tm_datdoc.
            If oCleFdin.dttET.Rows(0)("tm_datsca_" + k.ToString).Equals(DBNull.Value) = True Then
               CType(pnSpese.Controls("edTm_datsca_" + k.ToString), NTSTextBoxData).Text = ""
            Else
               CType(pnSpese.Controls("edTm_datsca_" + k.ToString), NTSTextBoxData).Text = CLN__STD.NTSCDate(oCleFdin.dttET.Rows(0)("tm_datsca_" + k.ToString)).ToShortDateString
            End If

            CType(pnSpese.Controls("edTm_impsca_" + k.ToString), NTSTextBoxNum).Text = CLN__STD.NTSCDec(oCleFdin.dttET.Rows(0)("tm_impsca_" + k.ToString)).ToString

            CType(pnSpese.Controls("edTm_impscav_" + k.ToString), NTSTextBoxNum).Text = CLN__STD.NTSCDec(oCleFdin.dttET.Rows(0)("tm_impscav_" + k.ToString)).ToString


            ' Totals come from the stored row values, not the text boxes, so they are unaffected
            ' by the zeroing in setStato. Example: stored amounts 600 and 400 with six zero rows
            ' give dTotaleRate = 1000.
            dTotaleRate = dTotaleRate + CLN__STD.NTSCDec(oCleFdin.dttET.Rows(0)("tm_impsca_" + k.ToString))
            dTotaleRatev = dTotaleRatev + CLN__STD.NTSCDec(oCleFdin.dttET.Rows(0)("tm_impscav_" + k.ToString))

         Next

         ' Final pass that sets enabling and default values from all eight loaded payment types.
         setStato()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try


   End Sub

   ''' <summary>
   ''' Runs the checks in a fixed order and stops at the first failure with a message, leaving bOk
   ''' unchanged and the form open; only a full pass sets bOk and closes.
   ''' </summary>
   Overridable Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click

      Dim k As Integer = 0
      Dim bRataVuota As Boolean = False
      Dim dtotalein As Decimal = 0

      Try

         ' Controlli
         ' 1) Le rate devono essere consecutive 
         ' 2) Se una rate è specificata la corrispondente data scadenza deve essere inserita obbligatoriamente 

         For k = 1 To 8
            ' The check runs before bRataVuota is updated for row k, so the first row with type 0
            ' passes and only a later row with a type set is rejected. Example: types 3,4,0,0
            ' pass; 3,0,4,0 fail at row 3.
            If bRataVuota = True And CLN__STD.NTSCInt(CType(pnSpese.Controls("cbTm_tippaga_" + k.ToString), NTSComboBox).SelectedValue) > 0 Then
               oApp.MsgBoxErr(oApp.Tr(Me, 128686266267337500, "L'inserimento delle rate deve essere consecutivo."))
               Exit Sub
            End If

            ' A row with code 0 marks the end of the used instalments; every later row must also
            ' be 0.
            If CLN__STD.NTSCInt(CType(pnSpese.Controls("cbTm_tippaga_" + k.ToString), NTSComboBox).SelectedValue) = 0 Then
               bRataVuota = True
            End If

            ' This is checked after bRataVuota may have been set for row 1, so an empty first row is
            ' rejected here rather than by the consecutive rule.
            If (bRataVuota = True) And (k = 1) Then
               oApp.MsgBoxErr(oApp.Tr(Me, 128686266535775000, "Almeno la prima rata deve essere specificata."))
               Exit Sub
            End If

         Next

         ' Every row with a payment type needs a due date. setStato fills empty dates, but the
         ' user can clear them again before pressing OK.
         For k = 1 To 8
            If CLN__STD.NTSCInt(CType(pnSpese.Controls("cbTm_tippaga_" + k.ToString), NTSComboBox).SelectedValue) > 0 Then
               If CType(pnSpese.Controls("edTm_datsca_" + k.ToString), NTSTextBoxData).Text = "" Then
                  oApp.MsgBoxErr(oApp.Tr(Me, 128686267085306250, "Se il tipo pagamento è diverso da (Nessuno) la data scadenza deve essere indicata"))
                  Exit Sub
               End If
            End If
         Next
 

         For k = 1 To 8
            ' Empty or non-numeric text is turned into a decimal by NTSCDec; disabled rows hold
            ' "0" from setStato, so they add nothing.
            dtotalein = dtotalein + CLN__STD.NTSCDec(CType(pnSpese.Controls("edTm_impsca_" + k.ToString), NTSTextBoxNum).Text)
         Next

         ' The reference total is the sum read at load, so instalments can be redistributed but
         ' not changed in total. Example: 600+400 loaded gives 1000, and 500+300+200 is accepted.
         If CLN__STD.ArrDbl(dTotaleRate, oMenu.TrovaNdec(0)) <> CLN__STD.ArrDbl(dtotalein, oMenu.TrovaNdec(0)) Then
            ' The message shows the required total, the entered total and their difference.
            ' Example: reference 1000 and entered 950 give a difference of 50.
            oApp.MsgBoxErr(oApp.Tr(Me, 128686269257181250, "Il totale delle rate deve essere |" + dTotaleRate.ToString(oApp.FormatImporti) + "| e non |" + dtotalein.ToString(oApp.FormatImporti) + "|; differenza = |" + (dTotaleRate - dtotalein).ToString(oApp.FormatImporti) + "|."))
            Exit Sub
         End If

         ' Currency totals are compared only for documents with a currency code; otherwise
         ' setStato has forced every currency field to 0.
         If CLN__STD.NTSCInt(oCleFdin.dttET.Rows(0)("Tm_valuta")) <> 0 Then
            dtotalein = 0
            For k = 1 To 8
               dtotalein = dtotalein + CLN__STD.NTSCDec(CType(pnSpese.Controls("edTm_impscav_" + k.ToString), NTSTextBoxNum).Text)
            Next

            ' Uses the same number of decimals as the base-amount check, from oMenu.TrovaNdec(0).
            If CLN__STD.ArrDbl(dTotaleRatev, oMenu.TrovaNdec(0)) <> CLN__STD.ArrDbl(dtotalein, oMenu.TrovaNdec(0)) Then
               oApp.MsgBoxErr(oApp.Tr(Me, 128686271094525000, "Il totale delle rate in valuta deve essere |" + dTotaleRatev.ToString(oApp.FormatImporti) + "| e non |" + dtotalein.ToString(oApp.FormatImporti) + "|; differenza = |" + (dTotaleRatev - dtotalein).ToString(oApp.FormatImporti) + "|."))
               Exit Sub
            End If

         End If

         ' Reached only when all checks pass.
         bOk = True
         Me.Close()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try

   End Sub


   ''' <summary>
   ''' Cancelling sets bOk to False, so the caller can tell cancel from confirm.
   ''' </summary>
   Overridable Sub cmdAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
      Try

         bOk = False
         Me.Close()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub


   ''' <summary>
   ''' Recomputes the state of all eight rows from their payment types. A row with a type has its
   ''' date, amount and currency amount handed to GctlSetVisEnab, and the currency amount only when
   ''' the document has a currency. A row with type 0 is disabled and cleared. Returns True on
   ''' success, or the default False if an exception is caught.
   ''' </summary>
   Overridable Function setStato() As Boolean

      Dim k As Integer = 0
      Try
         For k = 1 To 8
            If CLN__STD.NTSCInt(CType(pnSpese.Controls("cbTm_tippaga_" + k.ToString), NTSComboBox).SelectedValue) <> 0 Then
               Me.GctlSetVisEnab(CType(pnSpese.Controls("edTm_datsca_" + k.ToString), NTSTextBoxData), False)

               ' A typed row with no date gets the document date as default. Example: choosing
               ' "Contanti" on an empty row shows Tm_datdoc as its due date.
               If CType(pnSpese.Controls("edTm_datsca_" + k.ToString), NTSTextBoxData).Text = "" Then
                  CType(pnSpese.Controls("edTm_datsca_" + k.ToString), NTSTextBoxData).Text = CLN__STD.NTSCDate(oCleFdin.dttET.Rows(0)("Tm_datdoc")).ToShortDateString
               End If

               Me.GctlSetVisEnab(CType(pnSpese.Controls("edTm_impsca_" + k.ToString), NTSTextBoxNum), False)

               If CLN__STD.NTSCInt(oCleFdin.dttET.Rows(0)("Tm_valuta")) <> 0 Then
                  Me.GctlSetVisEnab(CType(pnSpese.Controls("edTm_impscav_" + k.ToString), NTSTextBoxNum), False)
               Else
                  ' Without a document currency, the currency amount stays disabled at 0, which
                  ' matches the reference total dTotaleRatev for that case.
                  CType(pnSpese.Controls("edTm_impscav_" + k.ToString), NTSTextBoxNum).Enabled = False
                  CType(pnSpese.Controls("edTm_impscav_" + k.ToString), NTSTextBoxNum).Text = "0"
               End If

            Else
               ' Setting a row back to (Nessuno) discards its amount. Example: with 600 and 400
               ' loaded, clearing row 2 leaves a total of 600, so cmdOk_Click rejects it until row
               ' 1 becomes 1000.
               CType(pnSpese.Controls("edTm_datsca_" + k.ToString), NTSTextBoxData).Enabled = False
               CType(pnSpese.Controls("edTm_datsca_" + k.ToString), NTSTextBoxData).Text = ""

               CType(pnSpese.Controls("edTm_impsca_" + k.ToString), NTSTextBoxNum).Enabled = False
               CType(pnSpese.Controls("edTm_impsca_" + k.ToString), NTSTextBoxNum).Text = "0"

               CType(pnSpese.Controls("edTm_impscav_" + k.ToString), NTSTextBoxNum).Enabled = False
               CType(pnSpese.Controls("edTm_impscav_" + k.ToString), NTSTextBoxNum).Text = "0"
            End If

         Next
         Return True
      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try

   End Function

   ''' <summary>
   ''' Every type combo handler calls setStato for all rows, not just its own, so the enabling and
   ''' defaults stay consistent after any change.
   ''' </summary>
   Overridable Sub cbTm_tippaga_1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTm_tippaga_1.SelectedValueChanged
      Try

         setStato()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub

   Overridable Sub cbTm_tippaga_2_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTm_tippaga_2.SelectedValueChanged
      Try

         setStato()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub

   Overridable Sub cbTm_tippaga_3_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTm_tippaga_3.SelectedValueChanged
      Try

         setStato()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub

   Overridable Sub cbTm_tippaga_4_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTm_tippaga_4.SelectedValueChanged
      Try

         setStato()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub

   Overridable Sub cbTm_tippaga_5_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTm_tippaga_5.SelectedValueChanged
      Try

         setStato()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub

   Overridable Sub cbTm_tippaga_6_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTm_tippaga_6.SelectedValueChanged
      Try

         setStato()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub

   Overridable Sub cbTm_tippaga_7_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTm_tippaga_7.SelectedValueChanged
      Try

         setStato()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub

   ''' <summary>
   ''' Same as the other type combo handlers, for the eighth row.
   ''' </summary>
   Overridable Sub cbTm_tippaga_8_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTm_tippaga_8.SelectedValueChanged
      Try

         setStato()

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub

   ''' <summary>
   ''' Converts the edited currency amount into the base amount of the same row through
   ''' oCleFdin.ConvImpValuta. While NTSActiveFirstOccured is false, the handler exits and the base
   ''' amount keeps its loaded value.
   ''' </summary>
   Overridable Sub edTm_impscav_1_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_impscav_1.ValidatedAndChanged
      Try

         If Not NTSActiveFirstOccured Then Exit Sub

         ' The converted base amount is then part of the base total checked in cmdOk_Click, so
         ' changing currency amounts can make the base check fail through rounding in the
         ' conversion.
         edTm_impsca_1.Text = oCleFdin.ConvImpValuta(CLN__STD.NTSCDec(edTm_impscav_1.Text)).ToString

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub


   ''' <summary>
   ''' Same conversion for the second row; each of the eight handlers writes only to the base amount
   ''' field with its own number.
   ''' </summary>
   Overridable Sub edTm_impscav_2_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_impscav_2.ValidatedAndChanged
      Try

         If Not NTSActiveFirstOccured Then Exit Sub

         edTm_impsca_2.Text = oCleFdin.ConvImpValuta(CLN__STD.NTSCDec(edTm_impscav_2.Text)).ToString

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub


   Overridable Sub edTm_impscav_3_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_impscav_3.ValidatedAndChanged
      Try

         If Not NTSActiveFirstOccured Then Exit Sub

         edTm_impsca_3.Text = oCleFdin.ConvImpValuta(CLN__STD.NTSCDec(edTm_impscav_3.Text)).ToString

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub


   Overridable Sub edTm_impscav_4_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_impscav_4.ValidatedAndChanged
      Try

         If Not NTSActiveFirstOccured Then Exit Sub

         edTm_impsca_4.Text = oCleFdin.ConvImpValuta(CLN__STD.NTSCDec(edTm_impscav_4.Text)).ToString

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub


   Overridable Sub edTm_impscav_5_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_impscav_5.ValidatedAndChanged
      Try

         If Not NTSActiveFirstOccured Then Exit Sub

         edTm_impsca_5.Text = oCleFdin.ConvImpValuta(CLN__STD.NTSCDec(edTm_impscav_5.Text)).ToString

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub


   Overridable Sub edTm_impscav_6_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_impscav_6.ValidatedAndChanged
      Try

         If Not NTSActiveFirstOccured Then Exit Sub

         edTm_impsca_6.Text = oCleFdin.ConvImpValuta(CLN__STD.NTSCDec(edTm_impscav_6.Text)).ToString

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub

   Overridable Sub edTm_impscav_7_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_impscav_7.ValidatedAndChanged
      Try

         If Not NTSActiveFirstOccured Then Exit Sub

         edTm_impsca_7.Text = oCleFdin.ConvImpValuta(CLN__STD.NTSCDec(edTm_impscav_7.Text)).ToString

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub


   ''' <summary>
   ''' Same conversion and NTSActiveFirstOccured guard for the eighth row.
   ''' </summary>
   Overridable Sub edTm_impscav_8_ValidatedAndChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_impscav_8.ValidatedAndChanged
      Try

         If Not NTSActiveFirstOccured Then Exit Sub

         ' The result is written as plain ToString text; the field's amount format from
         ' InitControls governs how it is shown.
         edTm_impsca_8.Text = oCleFdin.ConvImpValuta(CLN__STD.NTSCDec(edTm_impscav_8.Text)).ToString

      Catch ex As System.Exception
         Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try
   End Sub

End Class
