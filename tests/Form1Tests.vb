Public Class Form1Tests

    <Fact>
    Public Sub LeDemarrageAfficheForm1CommeFenetrePrincipale()
        Dim Affichee As Boolean
        Dim Minuteur As New Timer With {.Interval = 500}
        AddHandler Minuteur.Tick, Sub()
                                      Minuteur.Stop()
                                      Dim Principale As Form = Application.OpenForms(0)
                                      Affichee = Principale Is Instant_Photo.My.MyProject.Forms.Form1 AndAlso Principale.Visible
                                      Principale.Close()
                                  End Sub
        Minuteur.Start()
        Instant_Photo.My.MyApplication.Main(New String() {}) ' Ne rend la main qu'une fois la fenêtre principale fermée
        Assert.True(Affichee)
    End Sub

End Class
