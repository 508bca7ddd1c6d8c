''' <summary>
''' Writes the trackbar position divided by 100 into Form1.ReductionQualite. The same position is
''' mirrored in the progress bar and shown as a percentage label.
''' </summary>
Public Class Vitesse

    Private Sub TBar_Vitesse_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBar_Vitesse.Scroll

        Form1.ReductionQualite = TBar_Vitesse.Value / 100

        PB_Vitesse.Value = TBar_Vitesse.Value
        L_Pourcent.Text = TBar_Vitesse.Value & "%"

    End Sub
 
    Private Sub Vitesse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
