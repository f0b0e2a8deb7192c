' The application: company, currency, folders, number formats, texts and messages.
' The messages are Overridable so that a test can answer them.
Public Class CLE__APP

  ''' <summary>
  ''' Company code used when another class opens this company's database: CLE__MENU.TrovaNdec calls
  ''' CLN_DATA.ApriDatabase(App.Ditta), which reads the file DEMO.xml in the data folder until this
  ''' is changed.
  ''' </summary>
  Public Ditta As String = "DEMO"
  Public ValutaCorrente As String = "EUR"
  Public ServerDir As String
  Public NetDir As String
  Public ChildImageDir As String
  Public ErrorLogFile As String
  ''' <summary>
  ''' The form's error handler passes this as strInfo to GestError, so it appears in every line
  ''' written to the error log.
  ''' </summary>
  Public InfoError As String = "SytaVan"
  ''' <summary>
  ''' These are .NET custom numeric formats. With an invariant culture, "#,##0.00" shows 1234.5 as
  ''' "1,234.50". Quantities keep three decimals.
  ''' </summary>
  Public FormatImporti As String = "#,##0.00"
  Public FormatImpVal As String = "#,##0.00"
  Public FormatQta As String = "#,##0.000"
  Public FormatSconti As String = "#,##0.00"

  Public Sub New()
    ' DirDati creates the folder when it is missing, so the log file below can always be appended
    ' to.
    ServerDir = CLN_DATA.DirDati()
    NetDir = ServerDir
    ChildImageDir = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Images")
    ErrorLogFile = System.IO.Path.Combine(ServerDir, "error.log")
  End Sub

  ' The text as it is shown: the "|" markers around the variable parts are removed.
  Public Overridable Function Tr(ByVal oForm As Object, ByVal lId As Long, ByVal strText As String) As String
    ' oForm and lId are ignored. "Programma |X| non disponibile" becomes "Programma X non
    ' disponibile".
    Return strText.Replace("|", "")
  End Function

  Public Overridable Function MsgBoxErr(ByVal strMsg As String) As DialogResult
    Return MessageBox.Show(strMsg, "SytaVan", MessageBoxButtons.OK, MessageBoxIcon.Error)
  End Function

  Public Overridable Function MsgBoxInfo(ByVal strMsg As String) As DialogResult
    Return MessageBox.Show(strMsg, "SytaVan", MessageBoxButtons.OK, MessageBoxIcon.Information)
  End Function

  Public Overridable Function MsgBoxInfoYesNo_DefYes(ByVal strMsg As String) As DialogResult
    ' Button1 is Yes, so pressing Enter answers Yes.
    Return MessageBox.Show(strMsg, "SytaVan", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
  End Function

  Public Overridable Function MsgBoxInfoYesNoCancel_DefYes(ByVal strMsg As String) As DialogResult
    Return MessageBox.Show(strMsg, "SytaVan", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
  End Function

End Class
