''' <summary>
''' Drives Form1 as a user would, through PerformClick on its buttons and the real dialogs, then
''' checks its public fields and its PictureBox. Each test starts from NouveauForm1, a fresh Form1
''' that is already shown, and closes it at the end. ShowDialog and Main block, so the work inside a
''' modal window runs from a Timer tick on the same message loop, through AvecDialogue or a local
''' Timer. Trackbar moves go through Declencher, which calls OnScroll, because setting Value alone
''' raises no Scroll.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub LeDemarrageAfficheForm1CommeFenetrePrincipale()
        Dim Affichee As Boolean
        ' The tick fires inside the message loop that Main runs, and closing the main form there
        ' is what lets Main return, so the assertion below is reached.
        Dim Minuteur As New Timer With {.Interval = 500}
        AddHandler Minuteur.Tick, Sub()
                                      Minuteur.Stop()
                                      ' OpenForms(0) is the first form opened, the startup form.
                                      Dim Principale As Form = Application.OpenForms(0)
                                      Affichee = Principale Is Instant_Photo.My.MyProject.Forms.Form1 AndAlso Principale.Visible
                                      Principale.Close()
                                  End Sub
        Minuteur.Start()
        Instant_Photo.My.MyApplication.Main(New String() {}) ' Ne rend la main qu'une fois la fenêtre principale fermée
        Assert.True(Affichee)
    End Sub

    <Fact>
    Public Sub UneImageImporteeDonneSaTailleEtLeType1()
        Dim F As Instant_Photo.Form1 = NouveauForm1()
        Importer(F, 30, 20, ".png")
        ' An imported file gives type 1 and keeps its own size as ImageWidth and ImageHeight.
        Assert.Equal({30, 20, 1}, {F.ImageWidth, F.ImageHeight, F.TypeImage})
        Assert.Same(F.PhotoSource, F.PB_Photo.Image)
        Assert.True(F.B_Sauvegarder.Enabled)
        F.Close()
    End Sub

    <Fact>
    Public Sub UneCaptureSansImportOuvreSauvegardeALaTailleDeLEcran()
        Dim F As Instant_Photo.Form1 = NouveauForm1()
        F.B_Capture.PerformClick()
        Assert.Equal({Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height, 0}, {F.ImageWidth, F.ImageHeight, F.TypeImage})
        AvecDialogue(Of Instant_Photo.Sauvegarde)(AddressOf F.B_Sauvegarder.PerformClick,
                                                  Sub(S)
                                                      Assert.Equal(F.ImageWidth, CInt(S.NUD_Width.Value))
                                                      S.Close()
                                                  End Sub)
        F.Close()
    End Sub

    <Fact>
    Public Sub LaBarreVitesseReduitLImageSansChangerSaTaille()
        Dim F As Instant_Photo.Form1 = NouveauForm1()
        Importer(F, 40, 20, ".png")
        AvecDialogue(Of Instant_Photo.Vitesse)(AddressOf F.B_Vitesse.PerformClick,
                                               Sub(V)
                                                   V.TBar_Vitesse.Value = 50
                                                   Declencher(V.TBar_Vitesse, "Scroll", EventArgs.Empty)
                                                   V.Close()
                                               End Sub)
        ' With the bar at 50 the test expects ReductionQualite 0.5, so TraiterImage turns 40 x 20
        ' into 20 x 10 while ImageWidth keeps the original 40 that Sauvegarde offers.
        Assert.Equal({20, 10, 40}, {F.PhotoSource.Width, F.PhotoSource.Height, F.ImageWidth})
        F.Close()
    End Sub

    <Fact>
    Public Sub LaBarreTransparenceDonneLAlphaDesPixels()
        Dim F As Instant_Photo.Form1 = NouveauForm1()
        Importer(F, 4, 4, ".png")
        ' Each pair is a bar value and the alpha expected for it. Both cases use the same form,
        ' but TraiterImage rebuilds PhotoSource from ImageOriginale, so the second alpha does not
        ' build on the first.
        For Each Cas As Integer() In {New Integer() {10, 235}, New Integer() {128, 0}}
            AvecDialogue(Of Instant_Photo.Transparence)(AddressOf F.B_Transparence.PerformClick,
                                                        Sub(T)
                                                            T.TBar_Transparence.Value = Cas(0)
                                                            Declencher(T.TBar_Transparence, "Scroll", EventArgs.Empty)
                                                            T.Close()
                                                        End Sub)
            ' Alpha is 255 - NiveauTransparence, so expecting 235 and 0 means bar values 10 and
            ' 128 must give levels 20 and 255.
            Assert.Equal(Cas(1), F.PhotoSource.GetPixel(3, 3).A)
        Next
        F.Close()
    End Sub

End Class
