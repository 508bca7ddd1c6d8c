Public Class Form1

    Public NbCapture As Integer ' Nombre d'images sauvegardées, pour un nom différent à chaque image
    Public ReductionQualite As Double ' De 0.05 à 1, choisi dans Vitesse
    Public NiveauTransparence As Integer ' De 0 (opaque) à 255 (transparent), choisi dans Transparence
    Public PhotoSource As Bitmap ' L'image affichée et sauvegardée
    Public ImageWidth As Integer ' Taille de l'image, proposée par Sauvegarde
    Public ImageHeight As Integer
    Public TypeImage As Integer ' 1 pour une image importée, 0 pour une capture d'écran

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
        PhotoSource = Image
        TypeImage = Type
        ImageWidth = Image.Width
        ImageHeight = Image.Height
        PB_Photo.Image = PhotoSource
        B_Sauvegarder.Enabled = True ' Il y a maintenant une image à sauvegarder
    End Sub

    Private Sub B_Transparence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Transparence.Click
        Transparence.ShowDialog()
    End Sub

    Private Sub B_Vitesse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Vitesse.Click
        Vitesse.ShowDialog()
    End Sub

    Private Sub B_Sauvegarder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Sauvegarder.Click
        Sauvegarde.ShowDialog()
    End Sub

End Class
