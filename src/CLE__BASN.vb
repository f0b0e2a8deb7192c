' Base of the entities: the RemoteEvent the windows handle (GestisciEventiEntity) and the way an entity raises it.
Public Class CLE__BASN

  Public Event RemoteEvent(ByVal sender As Object, ByRef e As NTSEventArgs)

  Protected Overridable Sub ThrowRemoteEvent(ByVal e As NTSEventArgs)
    RaiseEvent RemoteEvent(Me, e)
  End Sub

End Class
