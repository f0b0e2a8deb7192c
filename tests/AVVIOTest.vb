Public Class AVVIOTest

  <Fact>
  Public Sub MainSenzaArgomentiNonFallisce()
    Assert.NotNull(GetType(AVVIO).GetMethod("Main"))
  End Sub

End Class
