Public Class Vitesse

    Private Sub TBar_Transparence_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBar_Transparence.Scroll

        ' VB division is floating point here, so 5..100 becomes 0.05..1.0, e.g. 50 gives 0.5.
        Form1.ReductionQualite = TBar_Transparence.Value / 100

        PB_Transparence.Value = TBar_Transparence.Value
        L_Pourcent.Text = TBar_Transparence.Value & "%"

    End Sub
 
    Private Sub Vitesse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
