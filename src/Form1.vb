Public Class Form1

    Public Shared NbCapture As Integer ' Nombre d'images sauvegardées, pour un nom différent à chaque image. Shared: Sauvegarde l'incrémente depuis son BackgroundWorker, un autre Thread, où Form1 serait une autre instance
    Public ReductionQualite As Double = 1 ' De 0.05 à 1, choisi dans Vitesse: l'image est réduite de ce facteur avant son traitement
    Public NiveauTransparence As Integer = 0 ' De 0 (opaque) à 255 (transparent), choisi dans Transparence
    Public PhotoSource As Bitmap ' L'image traitée, celle qui est affichée et sauvegardée
    Public ImageWidth As Integer ' Taille de l'image d'origine, proposée par Sauvegarde
    Public ImageHeight As Integer
    Public TypeImage As Integer ' 1 pour une image importée, 0 pour une capture d'écran
    Dim ImageOriginale As Bitmap ' L'image importée ou capturée, telle qu'elle est venue

    Private Sub B_Importer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Importer.Click
        If OFD_ChoixPhoto.ShowDialog() = DialogResult.OK Then
            NouvelleImage(New Bitmap(OFD_ChoixPhoto.FileName), 1)
        End If
    End Sub

    Private Sub B_Capture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Capture.Click
        Dim Ecran As Rectangle = Screen.PrimaryScreen.Bounds
        Dim Capture As New Bitmap(Ecran.Width, Ecran.Height)
        Graphics.FromImage(Capture).CopyFromScreen(Ecran.Location, Point.Empty, Ecran.Size) ' On copie tout l'écran dans l'image
        NouvelleImage(Capture, 0)
    End Sub

    Private Sub NouvelleImage(ByVal Image As Bitmap, ByVal Type As Integer)
        ImageOriginale = Image
        TypeImage = Type
        ImageWidth = Image.Width
        ImageHeight = Image.Height
        TraiterImage()
        B_Sauvegarder.Enabled = True ' Il y a maintenant une image à sauvegarder
    End Sub

    Private Sub TraiterImage() ' On réduit l'image selon ReductionQualite, puis on règle la transparence de chaque pixel: plus l'image est petite, plus le traitement est rapide
        PhotoSource = New Bitmap(ImageOriginale, Math.Max(1, CInt(ImageOriginale.Width * ReductionQualite)), Math.Max(1, CInt(ImageOriginale.Height * ReductionQualite)))
        For X As Integer = 0 To PhotoSource.Width - 1
            For Y As Integer = 0 To PhotoSource.Height - 1
                PhotoSource.SetPixel(X, Y, Color.FromArgb(255 - NiveauTransparence, PhotoSource.GetPixel(X, Y)))
            Next
        Next
        PB_Photo.Image = PhotoSource
    End Sub

    Private Sub B_Transparence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Transparence.Click
        Transparence.ShowDialog()
        If ImageOriginale IsNot Nothing Then TraiterImage()
    End Sub

    Private Sub B_Vitesse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Vitesse.Click
        Vitesse.ShowDialog()
        If ImageOriginale IsNot Nothing Then TraiterImage()
    End Sub

    Private Sub B_Sauvegarder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Sauvegarder.Click
        Sauvegarde.ShowDialog()
        Sauvegarde.Dispose() ' Une nouvelle fenêtre à chaque fois, dont le Load relit l'image de Form1
    End Sub

End Class
