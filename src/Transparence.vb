''' <summary>
''' Converts the trackbar position into a transparency level on Form1 by doubling it (40 gives 80),
''' except at the trackbar maximum, which sets 255. The same position is mirrored in the progress
''' bar.
''' </summary>
Public Class Transparence


    Private Sub TBar_Transparence_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBar_Transparence.Scroll

        If TBar_Transparence.Value = TBar_Transparence.Maximum Then
            Form1.NiveauTransparence = 255
        Else
            Form1.NiveauTransparence = TBar_Transparence.Value * 2
        End If

        PB_Transparence.Value = TBar_Transparence.Value

    End Sub

    Private Sub Transparence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TBar_Transparence.Refresh()

    End Sub
End Class
