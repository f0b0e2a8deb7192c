Imports System.Data.OleDb
Imports SytaVan.CLN__STD
Imports SytaVan.CLS__STD
Imports SytaVan.CLN__STR
Imports SytaVan.CLS__LOG
Imports SytaVan.CLS_CHILKIT
Imports SytaVan.CLDP__CHILKIT
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports SytaVan.CLE__APP
Imports SytaVan.NTSLbMenu
Imports SytaVan.CLEVEFDIN
Imports SytaVan.CLEPVR
Imports CLDP__FRWK.CLDP__FRWK.GFN

Partial Public Class FRMVEFDIN
    Inherits FRM__CHIL

    ' --------------------------------------------------------------------------------
    ' Stampa documento
    ' --------------------------------------------------------------------------------
    Overridable Sub Stampa(ByVal nDestin As Integer)
        Dim rc As Integer = 0
        Dim nRetPE As Object
        Dim nNumTab As Integer
        Dim cFuncPE As String = ""
        Dim cCaption As String = "Reports1"
        Dim cProgrammaRpt As String = "BSVEFATD.rpt"
        Dim cSelezioneRp As String = ""

        Try

            ' A non-zero tm_valuta takes precedence over tm_scorpo for both the caption and the
            ' report file.
            If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) <> 0 Then
                cCaption = "Reports3"
            ElseIf dsFdin.Tables("TESTMAG").Rows(0).Item("tm_scorpo").ToString = "S" Then
                cCaption = "Reports2"
            Else
                cCaption = "Reports1"
            End If

            ' Only these document types can be printed. Any other type shows a message and returns
            ' without printing.
            Select Case dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString
                Case "D", "K", "£", "("
                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) <> 0 Then
                        cProgrammaRpt = "BSVEFADV.RPT"
                    ElseIf dsFdin.Tables("TESTMAG").Rows(0).Item("tm_scorpo").ToString = "S" Then
                        cProgrammaRpt = "BSVEFADC.RPT"
                    Else
                        cProgrammaRpt = "BSVEFATD.RPT"
                    End If
                Case "P"
                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) <> 0 Then
                        cProgrammaRpt = "BSVEFRDV.RPT"
                    ElseIf dsFdin.Tables("TESTMAG").Rows(0).Item("tm_scorpo").ToString = "S" Then
                        cProgrammaRpt = "BSVEFRDC.RPT"
                    Else
                        cProgrammaRpt = "BSVEFRFD.RPT"
                    End If
                Case Else
                    oApp.MsgBoxErr(oApp.Tr(Me, 128727080808437500, "Tipo documento |" & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString & "| non consentito."))
                    Return
            End Select

            Dim cValNumDoc As String
            cValNumDoc = ""

            ' Only type "D" gets a payment-slip reference, and only when PVR handling is on. The
            ' number is the 6-digit customer number, led by a 2-digit currency code and followed
            ' by a check digit.
            If dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString = "D" Then
                If oCleFdin.bGestPVR Then

                    cValNumDoc = oMenu.GetSettingBus("OPZIONI", ".", ".", "NsNumCliPVR", "", " ", "")

                    ' Left-pads with zeros to 6 digits, e.g. "1234" becomes "001234". Longer
                    ' values are left as they are, because the loop does not run.
                    For i As Integer = 1 To 6 - Len(cValNumDoc)
                        cValNumDoc = "0" & cValNumDoc
                    Next

                    ' A zero tm_valuta gives "03" when the program currency is EUR and "01"
                    ' otherwise. A non-zero tm_valuta swaps them. For example, "001234" with zero
                    ' tm_valuta under EUR becomes "03001234".
                    If NTSCInt(dsFdin.Tables("TESTMAG").Rows(0).Item("tm_valuta")) = 0 Then
                        cValNumDoc = IIf(oApp.ValutaCorrente = "EUR", "03", "01").ToString & cValNumDoc
                    Else
                        cValNumDoc = IIf(oApp.ValutaCorrente = "EUR", "01", "03").ToString & cValNumDoc
                    End If

                    ' The check digit is computed over the full 8-character prefix, so it must be
                    ' appended after the currency code.
                    cValNumDoc = cValNumDoc & calcolaPVRCheck(cValNumDoc)

                End If
            End If

            ' The selection formula takes every key from row 0 of TESTMAG. Lines whose mm_stasino
            ' is 'N' or 'B' are left off the print.
            cSelezioneRp = "{testmag.codditt} = '" & oApp.Ditta & "' And " & _
                           "{testmag.tm_anno} = " & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_anno").ToString & " AND " & _
                           "{testmag.tm_numdoc} = " & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_numdoc").ToString & " AND " & _
                           "{testmag.tm_serie} = '" & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_serie").ToString & "' AND " & _
                           "{testmag.tm_tipork} = '" & dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString & "' AND " & _
                           "{movmag.mm_stasino} <> 'N' AND {movmag.mm_stasino} <> 'B'"

            ' This adds the magazine match between KEYMAG and MOVMAG only when bUsaKeyMag is set.
            If oCleFdin.bUsaKeyMag Then cSelezioneRp = cSelezioneRp & " AND {KEYMAG.km_magaz} = {MOVMAG.mm_magaz}"

            nRetPE = oMenu.ReportPEInit(oApp.Ditta, Me, "BSVEFDIN", cCaption, dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString, 0, nDestin, cProgrammaRpt, False, "Stampa Fattura differita", False)

            ' When the print setup returns Nothing, nothing is printed.
            If nRetPE Is Nothing Then Exit Sub

            ' Each column from index 1 describes one report. Row 0 holds the print-engine handle,
            ' row 2 the selection template, rows 3-12 formula names, and rows 13-22 the matching
            ' formula texts.
            For i As Integer = 1 To UBound(nRetPE, 2)

                If dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString = "D" Then
                    ' For "D" the formula is always set, and it holds an empty string when PVR
                    ' handling is off.
                    rc = oMenu.PESetFormula(NTSCInt(nRetPE(0, i)), "NUMCLIPVR", "'" & cValNumDoc & "'")
                End If

                rc = oMenu.PESetSelectionFormula(NTSCInt(nRetPE(0, i)), CrpeResolveFormula(Me, nRetPE(2, i), cSelezioneRp))
                For nNumTab = 3 To 12
                    If Trim(nRetPE(nNumTab, i)) <> "" Then
                        rc = oMenu.PESetFormula(NTSCInt(nRetPE(0, i)), nRetPE(nNumTab, i), CrpeResolveFormula(Me, nRetPE(nNumTab + 10, i), ""))
                    End If
                Next
                rc = oMenu.ReportPEVai(NTSCInt(nRetPE(0, i)))
            Next

            Exit Sub

LblErr:
        Catch ex As Exception
            Dim cErrMsg As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try


    End Sub

    '---------------------------------------------------------------------------------------------
    'Gestione stampe
    '---------------------------------------------------------------------------------------------
    Public Overrides Function ResolveField(ByVal strIn As String) As String

        ' An empty strIn raises an exception here, before any check.
        Dim strvar As String = strIn.Substring(0, 1)

        If strvar = "#" Then
            ' Field names after "#" are case-insensitive. Unknown names return a placeholder text
            ' instead of failing.
            Select Case UCase(Mid(strIn, 2))
                Case "TIPORK"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_tipork").ToString
                Case "ANNO"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_anno").ToString
                Case "SERIE"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_serie").ToString
                Case "NUMDOC"
                    Return dsFdin.Tables("TESTMAG").Rows(0).Item("tm_numdoc").ToString
                Case Else
                    Return "{Variabile '" & Mid(strIn, 2) & "' sconosciuta}"
            End Select
        Else
            Return MyBase.ResolveField(strIn)
        End If

    End Function

    Public Overridable Function BloccaSbloccaControlli() As Boolean
        Dim cErrMsg As String
        Try
            '---------------------------------------------------------------------------------------
            'Se richiesta nuova rg non effetto nessun controllo
            '---------------------------------------------------------------------------------------
            If nStatoForm = 0 Then
                Return True
            End If

            '---------------------------------------------------------------------------------------
            ' Blocco / sblocco i controlli in funzione dei dati caricati dalla query principale
            '---------------------------------------------------------------------------------------
            If dsFdin.Tables("ELENCODDT").Rows.Count = 0 Then
                TabPage1.Enable = False
                TabPage3.Enable = False
                TabPage4.Enable = False
                edTm_coddest.Enabled = False
                cmdDDTMod.Enabled = False
                cmdDDTDel.Enabled = False
                tlbZoomBanche.Enabled = False
                GctlSetVisEnab(edTm_conto, False)
                ckTm_flscdb.Checked = False
            Else
                TabPage1.Enable = True
                TabPage3.Enable = True
                TabPage4.Enable = True
                GctlSetVisEnab(edTm_coddest, False)
                GctlSetVisEnab(cmdDDTMod, False)
                GctlSetVisEnab(cmdDDTDel, False)
                GctlSetVisEnab(tlbZoomBanche, False)
                edTm_conto.Enabled = False
                tsFdin.Enabled = True
            End If

            ' Importing PVR is offered only for type "K" with a customer code set.
            If oCleFdin.bGestPVR And cbTipoDoc.SelectedValue = "K" And NTSCInt(edTm_conto.Text) <> 0 Then
                GctlSetVisEnab(tlbImportaPVR, False)
            Else
                tlbImportaPVR.Enabled = False
            End If


            Return True
LblErr:
        Catch exc As Exception
            ' On error the function returns False.
            cErrMsg = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Function
    Public Overridable Sub edTm_alfpar_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_alfpar.Validated

        Dim cValue As String
        cValue = ""
        Try

            ' The series code is shortened to its maximum length. Text is reassigned only when the
            ' value changed.
            cValue = TestSerieMaxLen(edTm_alfpar.Text, False)
            If cValue <> edTm_alfpar.Text Then
                edTm_alfpar.Text = cValue
            End If

            Exit Sub
LblErr:
        Catch exc As Exception
            Dim cErrMsg As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub edTm_alfpro_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edTm_alfpro.Validated

        Dim cValue As String
        cValue = ""
        Try

            ' This is the same length limit as for edTm_alfpar.
            cValue = TestSerieMaxLen(edTm_alfpro.Text, False)
            If cValue <> edTm_alfpro.Text Then
                edTm_alfpro.Text = cValue
            End If

            Exit Sub
LblErr:
        Catch exc As Exception
            Dim cErrMsg As String = GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class
