' The start of the program: creates the application and the menu for the company and runs the window
' named by the first argument (FRMVEFDIN when there is none) through the menu; the second argument,
' when given, is the window's call parameter (CLE__CLDP.strParam, e.g. "APRI;D;2026; ;1").
Public Module AVVIO

  <STAThread>
  Public Sub Main(ByVal args() As String)
    Dim oMenu As New CLE__MENU
    oMenu.App = New CLE__APP

    oMenu.RunChild("SytaVan", If(args.Length > 0, args(0), "FRMVEFDIN"), "", oMenu.App.Ditta, "", "", Nothing, _
                   If(args.Length > 1, args(1), ""), False, True)
    ' A window that could not open (its Load closed it) leaves nothing to run
    If Application.OpenForms.Count > 0 AndAlso Not Application.OpenForms(0).IsDisposed Then Application.Run(Application.OpenForms(0))
  End Sub

End Module
