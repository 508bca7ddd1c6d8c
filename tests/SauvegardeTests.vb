''' <summary>
''' Saves through the Sauvegarde dialog opened from Form1 and checks the files left on the Desktop.
''' Each test sets the shared Form1.NbCapture to 900, so the numbered file names are known in
''' advance, and deletes those files in Finally. Sauvegarder is the common path: it fills in the
''' size, clicks twice, then lets FermerMessage close the message and wait for BW_Sauvegarde to
''' finish.
''' </summary>
Public Class SauvegardeTests

    ReadOnly Bureau As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)

    Sub New()
        ' The Desktop folder may not exist on a test machine, and CreateDirectory does nothing
        ' when it already does.
        IO.Directory.CreateDirectory(Bureau)
    End Sub

    ' Ouvre Sauvegarde depuis Form1, y met la taille W x H sans garder les proportions et clique deux fois sur Sauvegarder.
    ' Rend vrai si la fenêtre s'est fermée d'elle-même après le message, comme après une sauvegarde réussie.
    Function Sauvegarder(ByVal F As Instant_Photo.Form1, ByVal W As Integer, ByVal H As Integer) As Boolean
        Dim Fermee As Boolean
        AvecDialogue(Of Instant_Photo.Sauvegarde)(AddressOf F.B_Sauvegarder.PerformClick,
                                                  Sub(S)
                                                      ' Unchecked so that the height typed next is not
                                                      ' recomputed from the width.
                                                      S.CB_Ratio.Checked = False
                                                      S.NUD_Width.Value = W
                                                      S.NUD_Height.Value = H
                                                      S.Button1.PerformClick()
                                                      S.Button1.PerformClick() ' Pendant la sauvegarde: ne lance rien
                                                      Assert.True(FermerMessage(S), "Aucun message du Thread principal")
                                                      ' After a successful save the dialog hides itself,
                                                      ' so a dialog that is still visible was kept open,
                                                      ' as after an error.
                                                      Fermee = Not S.Visible
                                                      If Not Fermee Then S.Close()
                                                  End Sub)
        Return Fermee
    End Function

    <Fact>
    Public Sub UneCaptureEstSauvegardeeEnPngNumeroteeSurLeBureau()
        Dim F As Instant_Photo.Form1 = NouveauForm1()
        F.B_Capture.PerformClick()
        ' This is set after the capture, which does not use the counter, and the save adds one to
        ' it, giving N°901.
        Instant_Photo.Form1.NbCapture = 900
        Dim Fichier As String = IO.Path.Combine(Bureau, "Capture N°901.png")
        Try
            Assert.True(Sauvegarder(F, 64, 48))
            Using Image As New Bitmap(Fichier)
                Assert.Equal(Imaging.ImageFormat.Png.Guid, Image.RawFormat.Guid)
                ' The file has the size typed in the dialog, not the size of the screen.
                Assert.Equal(New Size(64, 48), Image.Size)
            End Using
        Finally
            IO.File.Delete(Fichier)
        End Try
        F.Close()
    End Sub

    <Fact>
    Public Sub UneImageImporteeGardeSonExtensionPuisUneCaptureSuitAvecLeNumeroSuivant()
        Dim F As Instant_Photo.Form1 = NouveauForm1()
        Instant_Photo.Form1.NbCapture = 900
        Importer(F, 30, 20, ".jpg")
        ' The imported JPEG keeps .jpg under the name Image, and the capture then becomes a .png
        ' named Capture, while the shared counter gives 901 and then 902.
        Dim Fichiers As String() = {IO.Path.Combine(Bureau, "Image N°901.jpg"), IO.Path.Combine(Bureau, "Capture N°902.png")}
        Try
            Assert.True(Sauvegarder(F, 30, 20))
            F.B_Capture.PerformClick()
            Assert.True(Sauvegarder(F, 15, 10))
            Assert.True(Array.TrueForAll(Fichiers, AddressOf IO.File.Exists))
        Finally
            Array.ForEach(Fichiers, AddressOf IO.File.Delete)
        End Try
        F.Close()
    End Sub

    <Fact>
    Public Sub UneLargeurDe0DonneLeMessageDErreurEtAucunFichier()
        Dim F As Instant_Photo.Form1 = NouveauForm1()
        Importer(F, 30, 20, ".png")
        Instant_Photo.Form1.NbCapture = 900
        ' A width of 0 shows the error message and leaves the dialog open, so Sauvegarder returns
        ' False.
        Assert.False(Sauvegarder(F, 0, 20))
        Assert.False(IO.File.Exists(IO.Path.Combine(Bureau, "Image N°901.png")))
        F.Close()
    End Sub

    <Fact>
    Public Sub AvecLesProportionsUneNouvelleLargeurDonneLaHauteurDuRatio()
        Dim F As Instant_Photo.Form1 = NouveauForm1()
        Importer(F, 200, 300, ".png")
        AvecDialogue(Of Instant_Photo.Sauvegarde)(AddressOf F.B_Sauvegarder.PerformClick,
                                                  Sub(S)
                                                      Declencher(S.NUD_Width, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)) ' Sous Mono, un clic dans la case ne donne que MouseDown
                                                      S.NUD_Width.Value = 101
                                                      ' 200 x 300 is a ratio of 1.5, so 101 * 1.5 = 151.5,
                                                      ' which is expected as 152. Attendre keeps the
                                                      ' message loop running while the height follows the
                                                      ' width.
                                                      Assert.True(Attendre(Function() S.NUD_Height.Value = 152), "Hauteur: " & S.NUD_Height.Value)
                                                      S.NUD_Width.Value = 9000 ' La hauteur du ratio, 13500, dépasse le maximum
                                                      ' The test expects the height to be held at the
                                                      ' box's Maximum rather than an error.
                                                      Assert.True(Attendre(Function() S.NUD_Height.Value = S.NUD_Height.Maximum), "Hauteur: " & S.NUD_Height.Value)
                                                      S.Close()
                                                  End Sub)
        F.Close()
    End Sub

End Class
