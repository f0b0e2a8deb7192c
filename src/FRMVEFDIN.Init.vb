Option Strict Off
Option Explicit On
Partial Public Class FRMVEFDIN
    Inherits FRM__CHIL


    Public WithEvents NtsTextBoxNum3 As NTSTextBoxNum



    ''' <summary>
    ''' Each of these six read-only properties returns its matching field with the _P suffix
    ''' unchanged, so callers can read the module values but never set them through this class.
    ''' </summary>
    Public ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property

    Public ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property

    Public ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property

    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property

    Public ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property

    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property

    ''' <summary>
    ''' Prepares the form and its entity, in this order: store the menu, app and call parameters,
    ''' choose the company, build the controls, create the entity, attach its event handler and run
    ''' the entity's Init. It returns True only if every step succeeds. On an exception it logs
    ''' through GestError and leaves the function without a Return, so the Boolean result is False.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, _
                         ByRef Param As CLE__CLDP, _
                         Optional ByVal Ditta As String = "", _
                         Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

        Dim strErrore As String
        Dim Entity As Object

        Try

            oMenu = Menu
            oApp = oMenu.App

            oCallParams = Param

            ' An empty Ditta means the company currently set on the application object is used.
            If Ditta <> "" Then
                DittaCorrente = Ditta
            Else
                DittaCorrente = oApp.Ditta
            End If

            Call InitializeComponent()

            ' This runs after InitializeComponent, so the designer size becomes the smallest size
            ' the user can shrink the form to.
            Me.MinimumSize = Me.Size

            strErrore = ""
            Entity = Nothing
            ' The entity is created at run time by name instead of being referenced directly.
            ' Because Option Strict is Off, the Object it returns can be assigned to oCleFdin
            ' below.
            If Not SytaVan.CLN__STD.NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNVEFDIN", "BEVEFDIN", Entity, strErrore, False, "", "") Then
                oApp.MsgBoxErr(oApp.Tr(Me, 127791222114531250, "ERRORE in fase di creazione Entity:" & vbCrLf & _
                                                             "|" & strErrore & "|"))
                Return False
            End If

            oCleFdin = Entity
            bRemoting = Menu.Remoting("BNVEFDIN", strRemoteServer, strRemotePort)
            ' The handler is attached before oCleFdin.Init, so any RemoteEvent raised during that
            ' Init already reaches GestisciEventiEntity.
            AddHandler oCleFdin.RemoteEvent, AddressOf GestisciEventiEntity

            If oCleFdin.Init(oApp, oScript, oMenu.oCleComm, "", bRemoting, strRemoteServer, strRemotePort) = False Then
                Return False
            End If

            Return True

        Catch ex As Exception
            strErrore = SytaVan.CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function

    ''' <summary>
    ''' Handles messages from the entity. TipoEvento can carry several "|"-separated messages, and
    ''' each is dispatched on its first ten characters.
    ''' </summary>
    Public Overrides Sub GestisciEventiEntity(ByVal sender As Object, ByRef e As NTSEventArgs)

        Dim i As Integer = 0
        Dim strErrore As String
        Dim FrmMsg As FRM__MSG2

        If Not IsMyThrowRemoteEvent() Then
            Exit Sub
        End If

        'Necessario la chiamata altrimenti dopo aver aperto il documento gli eventi non si propagano
        'al gestore attivita'
        MyBase.GestisciEventiEntity(sender, e)

        Try

            FrmMsg = Nothing

            ' While a document is loading, every message is ignored. Returning here still runs the
            ' Finally block.
            If bInLoadDoc Then Exit Sub

            ' The whole event is dropped when its trimmed text is under ten characters, because no
            ' message name could fit.
            If e.TipoEvento.Trim.Length < 10 Then Exit Sub

            'Passano come (|Nome Messaggio|P1|P2|...)
            'TIPO MESSAGGIO|
            Dim arrMessEvent() As String = e.TipoEvento.Split("|")

            For i = 0 To arrMessEvent.Length - 1

                ' The first ten characters name the message (a shorter segment, such as the empty one
                ' before a leading "|", matches none), character 10 is skipped and the payload starts
                ' at index 11.
                Select Case arrMessEvent(i).PadRight(10).Substring(0, 10)

                    Case "VNoteConto"

                        'Gestione notifica eventi.
                        'Mostro in un MSG la nota del cliente
                        FrmMsg = NTSNewFormModal("FRM__MSG2")
                        ' Shows the payload as a modal note with the zoom and cancel buttons
                        ' hidden. The title adds the entity's current account number.
                        FrmMsg.Init(oMenu, Nothing, DittaCorrente, Nothing)
                        FrmMsg.cmdZoom.Visible = False
                        FrmMsg.cmdAnnulla.Visible = False

                        FrmMsg.edMess.Text = arrMessEvent(i).Substring(11)

                        FrmMsg.Text = "NOTE RELATIVE AL CONTO " & oCleFdin.lContoCF.ToString()
                        FrmMsg.ShowDialog()


                    Case "edDtPrimoP"
                        ' The character at index 11 is a flag. "N" only disables the date field;
                        ' any other value passes it to GctlSetVisEnab with False.
                        If arrMessEvent(i).Substring(11, 1) = "N" Then
                            edTm_datapag.Enabled = False
                        Else
                            GctlSetVisEnab(edTm_datapag, False)
                        End If

                    Case "AggTotali."

                        ' The payload holds at least ten "§"-separated values in a fixed order,
                        ' each shown as paired base and "v" totals, then the residual pair. For
                        ' example, "AggTotali.:1§2§3§4§5§6§7§8§9§10" sets edTotSpese to 1 and
                        ' edResiduov to 10. An eleventh value, when present, fills the quantity
                        ' total.
                        Dim arrTotali() As String = arrMessEvent(i).Substring(11).Split("§")

                        edTotSpese.NTSTextDB = arrTotali(0)
                        edTotSpesev.NTSTextDB = arrTotali(1)
                        edTotImponib.NTSTextDB = arrTotali(2)
                        edTotImponibv.NTSTextDB = arrTotali(3)
                        edTotIva.NTSTextDB = arrTotali(4)
                        edTotIvav.NTSTextDB = arrTotali(5)
                        edTotale.NTSTextDB = arrTotali(6)
                        edTotalev.NTSTextDB = arrTotali(7)
                        edResiduo.NTSTextDB = arrTotali(8)
                        edResiduov.NTSTextDB = arrTotali(9)

                        If arrTotali.Length > 10 Then
                            'Le vendite hanno il campo TOTALE QUANTITA'
                            edTotQuant.NTSTextDB = arrTotali(10)
                        End If

                    Case "ApriDocum."

                        Dim arrDocum() As String = arrMessEvent(i).Substring(11).Split("§")
                        ' The payload has four "§"-separated parts. The second and fourth are
                        ' converted to integers with NTSCInt before ApriDoc is called.
                        ApriDoc(arrDocum(0), SytaVan.CLN__STD.NTSCInt(arrDocum(1)), arrDocum(2), SytaVan.CLN__STD.NTSCInt(arrDocum(3)))

                End Select

            Next


        Catch ex As Exception
            strErrore = SytaVan.CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' The note dialog is disposed here whether the loop ends normally, exits early or
            ' fails.
            If Not FrmMsg Is Nothing Then
                FrmMsg.Dispose()
            End If
            FrmMsg = Nothing
        End Try

    End Sub

End Class
