Public Class Sauvegarde

    Dim Image As Bitmap
    Dim ImHeight As Integer
    Dim ImWidth As Integer
    Dim TypeImage As Integer
    Dim ExtensionImage As String
    Dim ChangeWidthOrHeigth As Boolean ' Sert à choisir si c'est le Width qui est modifier par l'utilisateur (True) ou Height (False) pour le cas ou le ratio est vérouillé.
    Const _Width As Boolean = True
    Const _Heigth As Boolean = False

    Dim Ratio As Double

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PB_Etat.Style = ProgressBarStyle.Marquee
        PB_Etat.Refresh()
        ' A second click while the worker is still saving starts nothing.
        If Not BW_Sauvegarde.IsBusy Then BW_Sauvegarde.RunWorkerAsync()
    End Sub

    Private Sub BW_Sauvegarde_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BW_Sauvegarde.DoWork ' L'enregistrement de l'image se fait dans un BackGroundWorker afin de éviter que le programme ne reste figé à cause du traitement qui est long et donc ne plante pas le programme
        ' The counter goes up even when the save fails.
        Form1.NbCapture += 1 ' On s'assure que chaque image est sauvegardé avec un nom différent
        Dim CaptureName As String
        If TypeImage = 1 Then ' Si c'est une Image importée
            CaptureName = "Image N°" & Form1.NbCapture & ExtensionImage ' On concatène "Image N°" avec le numero de la photo et l'extension de la photo choisie => Exemple: Image N°2.jpg
        Else
            CaptureName = "Capture N°" & Form1.NbCapture & ".png" ' On concatène "Capture N°" avec le nombre de la capture et le png, on obtient donc par exemple pour la première capture: Capture N°1.png
        End If
        Try
            Dim Bureau As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & IO.Path.DirectorySeparatorChar
            ' Any failure here, including a width or height of 0, ends up in the Catch below.
            Using FirstImage As Bitmap = New Bitmap(Image, Convert.ToInt32(NUD_Width.Value), Convert.ToInt32(NUD_Height.Value)) ' On crée un photo qui comporte les dimensions Width et Height dans les deux NumericUpDown
                FirstImage.Save(Bureau & CaptureName, Imaging.ImageCodecInfo.GetImageEncoders().First(Function(Codec) Codec.FilenameExtension.Contains(CaptureName.Substring(CaptureName.Length - 4).ToUpper())), Nothing) ' On enregistre la première image dans le répértoire où l'on veut ainsi que le nom, au format de ses quatre derniers caractères (.png, .jpg, jpeg...)
            End Using
            Me.Invoke(Sub()
                          MsgBox("Votre image à été sauvegardée sur votre bureau:" & vbLf & Bureau & CaptureName, MsgBoxStyle.Information, "") ' et on informe l'utilisateur que l'enregistrement s'est correctement éffectué.
                          Me.Close()
                      End Sub) ' Le message et la fermeture se font dans le Thread principal
        Catch ex As Exception ' si il y a eu une erreur, on arrête la barre et on dit laquelle
            Me.Invoke(Sub()
                          PB_Etat.Style = ProgressBarStyle.Blocks
                          MsgBox("Impossible d'enregistrer: " & ex.Message, MsgBoxStyle.Critical, "")
                      End Sub)
        End Try
    End Sub

    Private Sub Sauvegarde_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NUD_Width.Validate()
        PB_Etat.Style = ProgressBarStyle.Blocks
        PB_Etat.Refresh()
        ' DoWork reads the two NumericUpDown values from the worker thread, which relies on this
        ' setting.
        Control.CheckForIllegalCrossThreadCalls = False
        Control.CheckForIllegalCrossThreadCalls = False 'Ces deux lignes servent à dire que l'on autorise à manipuler un objet du Thread principale à partir d'un sous Thread, On Initialize alors l'image "Image" avec l'image de Form1 (soit l'image originale) et les autres variables avec celles de Form1.
        Image = New Bitmap(Form1.PhotoSource)
        ImHeight = Form1.ImageHeight
        ImWidth = Form1.ImageWidth
        TypeImage = Form1.TypeImage
        ' Keeps only the last four characters of the chosen file name, so "photo.jpg" gives
        ' ".jpg". A name shorter than four characters makes Remove throw.
        ExtensionImage = Form1.OFD_ChoixPhoto.FileName.Remove(0, Form1.OFD_ChoixPhoto.FileName.Length - 4)
        ' The timer is still off here, so these two writes do not trigger a ratio adjustment.
        NUD_Height.Value = ImHeight
        NUD_Width.Value = ImWidth
        ' The ratio comes from the copied bitmap, not from ImWidth and ImHeight.
        Ratio = Image.Width / Image.Height ' Calcul qui permet de déterminer le ratio quand l'user entre la hauteur ou la largeur.
        Timer_Ratio.Enabled = True ' On active le timer qui gère le ratio
    End Sub

    Private Sub NUD_Width_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_Width.Click, NUD_Width.MouseDown ' Correspond au changement de largeur
        ChangeWidthOrHeigth = _Width
    End Sub

    Private Sub NUD_Height_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_Height.Click, NUD_Height.MouseDown ' Idem pour hauteur
        ChangeWidthOrHeigth = _Heigth
    End Sub

    Private Sub Timer_Ratio_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Ratio.Tick ' Sert à gérer les ratios entre la hauteur et la largeur; Lorsque l'utilisateur tente de modifer la hauteur ou la largeur afin de réimensionner, le programme ajuste automatique la hauteur ou la largeur en fonction du ratio
        If CB_Ratio.Checked Then ' Si la checkbox est cochée, c'est que l'utilisateur a choisi de vérouiller le ratio
            ' The flag starts False, which equals _Heigth, so until the width box is clicked the
            ' width follows the height.
            If ChangeWidthOrHeigth = _Width Then
                ' Ceiling rounds up. For a 1920x1080 source, Ratio is about 1.778, so a width of
                ' 1000 gives a height of 563.
                NUD_Height.Value = Math.Min(Math.Ceiling(NUD_Width.Value / Ratio), NUD_Height.Maximum) ' Si il a changé la largeur, on calcul la nouvelle hauteur en fonction de la nouvelle largeur
            Else
                NUD_Width.Value = Math.Min(Math.Ceiling(NUD_Height.Value * Ratio), NUD_Width.Maximum) ' Idem dans l'autre sens
            End If
        End If
    End Sub

    Private Sub Sauvegarde_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Timer_Ratio.Enabled = False
    End Sub

End Class
