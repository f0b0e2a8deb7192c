' The framework's message window: a multi-line text (edMess), OK closes it; cmdAnnulla closes it
' answering Cancel; every caller hides cmdZoom.
Public Class FRM__MSG2
  Inherits FRM__CHIL

  ''' <summary>
  ''' edMess shows the text; the three buttons sit in a row along its bottom edge.
  ''' </summary>
  Public WithEvents edMess As TextBox
  Public WithEvents cmdOk As Button
  Public WithEvents cmdZoom As Button
  Public WithEvents cmdAnnulla As Button

  Public Sub New()
    MyBase.New()
    edMess = New TextBox
    cmdOk = New Button
    cmdZoom = New Button
    cmdAnnulla = New Button

    edMess.Multiline = True
    edMess.ReadOnly = True
    edMess.ScrollBars = ScrollBars.Vertical
    ' edMess is anchored on all four sides, so it grows with the window while the buttons stay at
    ' the bottom right.
    edMess.Location = New Point(8, 8)
    edMess.Size = New Size(476, 214)
    edMess.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
    ' The tab order runs OK (0), Annulla (1), Zoom (2), then the text (3).
    edMess.TabIndex = 3

    cmdZoom.Text = "Zoom"
    ' The buttons are placed right to left, 80 px apart (408, 328, 248), each 75 wide, leaving a 5
    ' px gap; OK ends at 483, just inside the text's right edge at 484.
    cmdZoom.Location = New Point(248, 230)
    cmdZoom.Size = New Size(75, 25)
    cmdZoom.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
    cmdZoom.TabIndex = 2

    cmdAnnulla.Text = "Annulla"
    cmdAnnulla.DialogResult = DialogResult.Cancel
    cmdAnnulla.Location = New Point(328, 230)
    cmdAnnulla.Size = New Size(75, 25)
    cmdAnnulla.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
    cmdAnnulla.TabIndex = 1

    cmdOk.Text = "OK"
    cmdOk.DialogResult = DialogResult.OK
    cmdOk.Location = New Point(408, 230)
    cmdOk.Size = New Size(75, 25)
    cmdOk.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
    cmdOk.TabIndex = 0

    Me.ClientSize = New Size(492, 263)
    Me.Controls.AddRange(New Control() {edMess, cmdZoom, cmdAnnulla, cmdOk})
    Me.AcceptButton = cmdOk
    ' Esc presses cmdAnnulla, which closes the window answering Cancel.
    Me.CancelButton = cmdAnnulla
    Me.StartPosition = FormStartPosition.CenterParent
    Me.MinimizeBox = False
    Me.ShowInTaskbar = False
    ' GctlRegola and GctlSetRoules match rc_form against this name, so the REGOLECTL rules of this
    ' window must use "FRM__MSG2".
    Me.Name = "FRM__MSG2"
    Me.Text = "Messaggio"
  End Sub

  ''' <summary>
  ''' Always returns True; the Ditta passed in wins, and an empty one falls back to the
  ''' application's company.
  ''' </summary>
  Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", _
                       Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
    oMenu = Menu
    ' The application comes from the menu, so Menu must be set before Init.
    oApp = oMenu.App
    If Ditta <> "" Then
      DittaCorrente = Ditta
    Else
      DittaCorrente = oApp.Ditta
    End If
    Return True
  End Function

End Class
