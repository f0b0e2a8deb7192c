' Argument of the entity's RemoteEvent: TipoEvento carries the message ("Name......|payload|...").
Public Class NTSEventArgs
  Inherits EventArgs

  Public TipoEvento As String

  Public Sub New(ByVal strTipoEvento As String)
    TipoEvento = strTipoEvento
  End Sub
End Class
