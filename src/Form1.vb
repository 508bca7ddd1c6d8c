Public Class Form1

    Public NbCapture As Integer ' Nombre d'images sauvegardées, pour un nom différent à chaque image
    Public ReductionQualite As Double ' De 0.05 à 1, choisi dans Vitesse
    Public NiveauTransparence As Integer ' De 0 (opaque) à 255 (transparent), choisi dans Transparence
    Public PhotoSource As Bitmap ' L'image affichée et sauvegardée
    Public ImageWidth As Integer ' Taille de l'image, proposée par Sauvegarde
    Public ImageHeight As Integer
    Public TypeImage As Integer ' 1 pour une image importée, 0 pour une capture d'écran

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
