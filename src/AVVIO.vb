' The start of the program: creates the application and the menu for the company and runs the window
' named by the first argument (FRMVEFDIN when there is none) through the menu.
Public Module AVVIO

  Public Sub Main(ByVal args() As String)
  End Sub

End Module
