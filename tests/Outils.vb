Imports System.Reflection

' Deux tests WinForms en même temps font planter l'hôte de test sous Mono.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Outils

    ' La fenêtre principale, remise à neuf et affichée (un bouton caché ne répond pas à PerformClick).
    Function NouveauForm1() As Instant_Photo.Form1
        Instant_Photo.My.MyProject.Forms.Form1 = Nothing
        Dim F As Instant_Photo.Form1 = Instant_Photo.My.MyProject.Forms.Form1
        F.Show()
        Return F
    End Function

    ' Appelle Ouvrir, qui affiche une fenêtre modale T, et pendant qu'elle est ouverte (la dernière ouverte) lui applique Agir.
    Sub AvecDialogue(Of T As Form)(ByVal Ouvrir As Action, ByVal Agir As Action(Of T))
        Dim Erreur As Exception = Nothing
        Dim Fait As Boolean = False
        Dim Minuteur As New Timer With {.Interval = 100}
        AddHandler Minuteur.Tick, Sub()
                                      Dim Fenetre As T = TryCast(Application.OpenForms(Application.OpenForms.Count - 1), T)
                                      If Fenetre Is Nothing OrElse Not Fenetre.Modal OrElse Not Fenetre.Visible Then Return
                                      Minuteur.Stop()
                                      Fait = True
                                      Try
                                          Agir(Fenetre)
                                      Catch ex As Exception
                                          Erreur = ex
                                          Fenetre.Close()
                                      End Try
                                  End Sub
        Minuteur.Start()
        Ouvrir()
        Minuteur.Dispose()
        If Erreur IsNot Nothing Then Throw New Exception(Erreur.Message, Erreur)
        Assert.True(Fait, GetType(T).Name & " ne s'est pas ouverte")
    End Sub

    ' Laisse tourner la boucle des messages jusqu'à ce que Condition soit vraie (au plus 10 secondes).
    Function Attendre(ByVal Condition As Func(Of Boolean)) As Boolean
        Dim Fin As Date = Now.AddSeconds(10)
        While Not Condition() AndAlso Now < Fin
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return Condition()
    End Function

    ' Ferme comme l'utilisateur, un moment après son affichage, le MsgBox (une fenêtre de System.Windows.Forms même) de la
    ' sauvegarde que S a lancée, et attend la fin de celle-ci. Rend vrai si le message était celui du Thread principal.
    Function FermerMessage(ByVal S As Instant_Photo.Sauvegarde) As Boolean
        Dim Principal As Boolean
        Dim Minuteur As New Timer With {.Interval = 300}
        AddHandler Minuteur.Tick, Sub()
                                      Dim Message As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(F) F.GetType().Assembly Is GetType(Form).Assembly)
                                      If Message Is Nothing Then Return
                                      Minuteur.Stop()
                                      Principal = Not Message.InvokeRequired
                                      Message.Close()
                                  End Sub
        Minuteur.Start()
        Attendre(Function() Not S.BW_Sauvegarde.IsBusy)
        Minuteur.Dispose()
        Return Principal
    End Function

    ' Ce que fait l'utilisateur sur une barre ou une case: l'événement (Scroll, MouseDown) du contrôle.
    Sub Declencher(ByVal Controle As Control, ByVal Evenement As String, ByVal Arguments As EventArgs)
        Controle.GetType().GetMethod("On" & Evenement, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Controle, {Arguments})
    End Sub

    ' Importe par le bouton et la vraie boîte de dialogue une image W x H créée pour le test.
    Sub Importer(ByVal F As Instant_Photo.Form1, ByVal W As Integer, ByVal H As Integer, ByVal Extension As String)
        Dim Fichier As String = IO.Path.Combine(IO.Path.GetTempPath(), "InstantPhoto-essai" & Extension)
        Using Photo As New Bitmap(W, H)
            Photo.Save(Fichier, If(Extension = ".jpg", Imaging.ImageFormat.Jpeg, Imaging.ImageFormat.Png))
        End Using
        AvecDialogue(Of Form)(AddressOf F.B_Importer.PerformClick,
                              Sub(D)
                                  D.Controls.OfType(Of ComboBox)().Single(Function(C) C.Text = F.OFD_ChoixPhoto.FileName).Text = Fichier
                                  CType(D.AcceptButton, Button).PerformClick()
                              End Sub)
    End Sub

End Module
