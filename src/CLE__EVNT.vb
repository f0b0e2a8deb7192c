' Controls shared between windows (Init's SharedControls): nothing is shared in this program.
Public Class CLE__EVNT
End Class
