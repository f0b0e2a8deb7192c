' Connects a document form to a business entity loaded at run time, and reacts to the text events
' that entity raises. Init must run first. It sets the menu, the application, the call parameters
' and the company, builds the form and loads the entity DLL. It then attaches GestisciEventiEntity
' to the entity's RemoteEvent and initializes the entity. Each event string can carry several
' messages separated by "|", and each message holds a 10-character tag, one separator character
' and a payload. GestisciEventiEntity acts on the tag: it shows account notes, changes the
' first-payment date field, refreshes the totals or opens a document.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports SytaVan.CLN__STD

Partial Public Class FRMVEFDIN_F
    Inherits FRM__CHIL

    ''' <summary>
    ''' WithEvents lets handlers in this partial class attach to these controls with Handles
    ''' clauses.
    ''' </summary>
    Public WithEvents edTm_codport As NTSTextBoxStr
    Public WithEvents lbXx_codrsta As NTSLabel
    Public WithEvents edTm_codrsta As NTSTextBoxNum
    Public WithEvents lbTm_codrsta As NTSLabel
    Public WithEvents lbXx_codport As NTSLabel
    Public WithEvents lbTm_codport As NTSLabel
    Public WithEvents lbXx_codntra As NTSLabel
    Public WithEvents edTm_codntra As NTSTextBoxNum
    Public WithEvents lbTm_codntra As NTSLabel
    Public WithEvents pnPage4Fill As NTSPanel
    Public WithEvents TabPage4 As NTSTabPage
    Public WithEvents pnNote As NTSPanel
    Public WithEvents edTm_note As NTSMemoBox
    Public WithEvents ckTm_vistato As NTSCheckBox
    Public WithEvents pnDDT As NTSPanel
    Public WithEvents pnGrid As NTSPanel
    Public WithEvents grDDT As NTSGrid
    Public WithEvents grvDDT As NTSGridView
    Public WithEvents tm_tipork As NTSGridColumn
    Public WithEvents tm_anno As NTSGridColumn
    Public WithEvents cmdDDTDel As NTSButton
    Public WithEvents cmdDDTMod As NTSButton
    Public WithEvents cmdDDTAdd As NTSButton
    Public WithEvents tm_serie As NTSGridColumn
    Public WithEvents tm_numdoc As NTSGridColumn
    Public WithEvents tm_datdoc As NTSGridColumn
    Public WithEvents tm_totdoc As NTSGridColumn
    Public WithEvents tm_valuta As NTSGridColumn
    Public WithEvents tm_cambio As NTSGridColumn
    Public WithEvents tm_annpar As NTSGridColumn
    Public WithEvents tm_alfpar As NTSGridColumn
    Public WithEvents tm_numpar As NTSGridColumn
    Public WithEvents tm_datpar As NTSGridColumn
    Public WithEvents tm_coddest As NTSGridColumn
    Public WithEvents tm_codagen As NTSGridColumn
    Public WithEvents tm_riferim As NTSGridColumn
    Public WithEvents tlbFlussoDoc As NTSBarButtonItem
    Public WithEvents lbXx_codpaga2 As NTSLabel
    Public WithEvents edTm_codpaga2 As NTSTextBoxNum
    Public WithEvents lbTm_codpaga2 As NTSLabel
    Public WithEvents edTm_pagato2 As NTSTextBoxNum
    Public WithEvents lbIncassato2 As NTSLabel
    Public WithEvents lbResto As NTSLabel
    Public WithEvents edTm_resto As NTSTextBoxNum
    Public WithEvents edTotQuant As NTSTextBoxNum
    Public WithEvents edTm_alfpro As NTSTextBoxStr

    ''' <summary>
    ''' Handles every RemoteEvent of oCleFdin. It returns at once unless IsMyThrowRemoteEvent
    ''' accepts the event. After the base handler has run, it also does nothing while bInLoadDoc is
    ''' set. Exceptions are passed to GestError.
    ''' </summary>
    Public Overrides Sub GestisciEventiEntity(ByVal sender As Object, ByRef e As NTSEventArgs)
        Dim i As Integer = 0
        Dim Messaggio As FRM__MSG2
        Messaggio = Nothing
        If Not IsMyThrowRemoteEvent() Then
            Exit Sub
        End If
        MyBase.GestisciEventiEntity(sender, e)

        Try
            If Me.bInLoadDoc = True Then Exit Sub

            ' This only checks the whole string. A part split on "|" shorter than 10 characters (the
            ' empty one before a leading "|") is padded and matches no message.
            If e.TipoEvento.Trim.Length < 10 Then Exit Sub
            Dim events() As String = e.TipoEvento.Split("|"c)
            For i = 0 To events.Length - 1
                ' The tag is the first 10 characters of each part, padded if the part is shorter.
                ' The payload starts at index 11. For example, "edDtPrimoP:N" gives the tag
                ' "edDtPrimoP" and the flag "N".
                Select Case events(i).PadRight(10).Substring(0, 10)
                    Case "VNoteConto"
                        Messaggio = NTSNewFormModal("FRM__MSG2")
                        Messaggio.Init(oMenu, Nothing, DittaCorrente, Nothing)
                        Messaggio.cmdZoom.Visible = False
                        Messaggio.cmdAnnulla.Visible = False
                        Messaggio.edMess.Text = events(i).Substring(11)
                        ' The title takes the account number from the entity's lContoCF, and
                        ' ShowDialog blocks until the user closes the box.
                        Messaggio.Text = "NOTE RELATIVE AL CONTO " & oCleFdin.lContoCF.ToString
                        Messaggio.ShowDialog()
                    Case "edDtPrimoP"
                        ' "N" disables the date field directly. Any other flag hands the field to
                        ' GctlSetVisEnab with False.
                        If events(i).Substring(11, 1) = "N" Then
                            Me.edTm_datapag.Enabled = False
                        Else
                            Me.GctlSetVisEnab(Me.edTm_datapag, False)
                        End If
                    Case "AggTotali."
                        ' The payload is split on "§". The first ten values fill, in order,
                        ' expenses, taxable amount, VAT, total and residual, each followed by its
                        ' "v" field. An eleventh value, if present, fills the total quantity.
                        ' Fewer than ten values raise an exception that ends in GestError.
                        Dim sValues() As String = events(i).Substring(11).Split("§"c)
                        Me.edTotSpese.NTSTextDB = sValues(0)
                        Me.edTotSpesev.NTSTextDB = sValues(1)
                        Me.edTotImponib.NTSTextDB = sValues(2)
                        Me.edTotImponibv.NTSTextDB = sValues(3)
                        Me.edTotIva.NTSTextDB = sValues(4)
                        Me.edTotIvav.NTSTextDB = sValues(5)
                        Me.edTotale.NTSTextDB = sValues(6)
                        Me.edTotalev.NTSTextDB = sValues(7)
                        Me.edResiduo.NTSTextDB = sValues(8)
                        Me.edResiduov.NTSTextDB = sValues(9)
                        If sValues.Length > 10 Then Me.edTotQuant.NTSTextDB = sValues(10)
                    Case "ApriDocum."
                        Dim sValues() As String = events(i).Substring(11).Split("§"c)
                        ' The payload holds four "§" values. The second and fourth are converted
                        ' with NTSCInt, and the first and third go to ApriDoc as strings.
                        Me.ApriDoc(sValues(0), NTSCInt(sValues(1)), sValues(2), NTSCInt(sValues(3)))
                End Select
            Next
        Catch ex As Exception
            'Rabbrividisco all'idea che la procedura possa arrivare qui con una gestione errori diversa.
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        Finally
            ' This runs in Finally, so the note form is disposed even when setting it up or
            ' showing it threw.
            If Not Messaggio Is Nothing Then Messaggio.Dispose()
            Messaggio = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Returns False when the entity DLL cannot be created or when the entity's own Init fails. An
    ''' exception is logged by GestError, and the function then returns its default value, False. An
    ''' empty Ditta falls back to oApp.Ditta.
    ''' </summary>
    Public Overloads Function Init(ByRef Menu As CLE__MENU, _
                                   ByRef Param As CLE__CLDP, _
                                   Optional ByVal Ditta As String = "", _
                                   Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        Dim strErrore As String
        Dim oDll As Object

        Try
            oMenu = Menu
            oApp = oMenu.App
            oCallParams = Param

            If Not Ditta = "" Then
                DittaCorrente = Ditta
            Else
                DittaCorrente = oApp.Ditta
            End If

            'Inizializzazione della fnestra
            InitializeComponent()
            'Inizializzazione delle variabili locali
            Me.MinimumSize = Me.Size
            strErrore = ""
            oDll = Nothing
            'Istanza della BE.
            If Not NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNVEFDIN", "BEVEFDIN", oDll, strErrore) Then
                oApp.MsgBoxErr(oApp.Tr(Me, 127791222114531250, "ERRORE in fase di creazione Entity:" & vbNewLine & "|" & strErrore & "|"))
                Return False
            End If
            oCleFdin = DirectCast(oDll, CLEVEFDIN)

            ' Menu.Remoting sets bRemoting for the entity name. The same server and port variables
            ' are then passed to oCleFdin.Init, so this call must come before it.
            Me.bRemoting = Menu.Remoting("BNVEFDIN", strRemoteServer, strRemotePort)

            ' The handler is attached before oCleFdin.Init, so any event the entity raises while
            ' it initializes already reaches GestisciEventiEntity.
            AddHandler oCleFdin.RemoteEvent, AddressOf GestisciEventiEntity

            If Not oCleFdin.Init(oApp, oScript, oMenu.oCleComm, "", bRemoting, _
                                 strRemoteServer, strRemotePort) Then
                Return False
            End If

            Return True

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try

    End Function

    ''' <summary>
    ''' The six Shadows properties hide the base members with the same names, and each one returns
    ''' its _P field. Code holding a reference typed as this form reads these values instead of the
    ''' base ones.
    ''' </summary>
    Public Shadows ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property
    Public Shadows ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property
    Public Shadows ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property
    Public Shadows ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property
    Public Shadows ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property
    Public Shadows ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property

End Class
