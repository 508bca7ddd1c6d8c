<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.B_Importer = New System.Windows.Forms.Button
        Me.B_Capture = New System.Windows.Forms.Button
        Me.B_Transparence = New System.Windows.Forms.Button
        Me.B_Vitesse = New System.Windows.Forms.Button
        Me.B_Sauvegarder = New System.Windows.Forms.Button
        Me.PB_Photo = New System.Windows.Forms.PictureBox
        Me.OFD_ChoixPhoto = New System.Windows.Forms.OpenFileDialog
        CType(Me.PB_Photo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'B_Importer
        '
        Me.B_Importer.Location = New System.Drawing.Point(12, 12)
        Me.B_Importer.Name = "B_Importer"
        Me.B_Importer.Size = New System.Drawing.Size(120, 23)
        Me.B_Importer.TabIndex = 0
        Me.B_Importer.Text = "Importer une photo"
        Me.B_Importer.UseVisualStyleBackColor = True
        '
        'B_Capture
        '
        Me.B_Capture.Location = New System.Drawing.Point(138, 12)
        Me.B_Capture.Name = "B_Capture"
        Me.B_Capture.Size = New System.Drawing.Size(120, 23)
        Me.B_Capture.TabIndex = 1
        Me.B_Capture.Text = "Capturer l'écran"
        Me.B_Capture.UseVisualStyleBackColor = True
        '
        'B_Transparence
        '
        Me.B_Transparence.Location = New System.Drawing.Point(264, 12)
        Me.B_Transparence.Name = "B_Transparence"
        Me.B_Transparence.Size = New System.Drawing.Size(96, 23)
        Me.B_Transparence.TabIndex = 2
        Me.B_Transparence.Text = "Transparence"
        Me.B_Transparence.UseVisualStyleBackColor = True
        '
        'B_Vitesse
        '
        Me.B_Vitesse.Location = New System.Drawing.Point(366, 12)
        Me.B_Vitesse.Name = "B_Vitesse"
        Me.B_Vitesse.Size = New System.Drawing.Size(96, 23)
        Me.B_Vitesse.TabIndex = 3
        Me.B_Vitesse.Text = "Vitesse"
        Me.B_Vitesse.UseVisualStyleBackColor = True
        '
        'B_Sauvegarder
        '
        Me.B_Sauvegarder.Enabled = False
        Me.B_Sauvegarder.Location = New System.Drawing.Point(468, 12)
        Me.B_Sauvegarder.Name = "B_Sauvegarder"
        Me.B_Sauvegarder.Size = New System.Drawing.Size(96, 23)
        Me.B_Sauvegarder.TabIndex = 4
        Me.B_Sauvegarder.Text = "Sauvegarder"
        Me.B_Sauvegarder.UseVisualStyleBackColor = True
        '
        'PB_Photo
        '
        Me.PB_Photo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Photo.Location = New System.Drawing.Point(12, 41)
        Me.PB_Photo.Name = "PB_Photo"
        Me.PB_Photo.Size = New System.Drawing.Size(552, 320)
        Me.PB_Photo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Photo.TabIndex = 5
        Me.PB_Photo.TabStop = False
        '
        'OFD_ChoixPhoto
        '
        Me.OFD_ChoixPhoto.FileName = "OpenFileDialog1"
        Me.OFD_ChoixPhoto.Filter = "Images|*.bmp;*.gif;*.jpg;*.jpeg;*.png"
        Me.OFD_ChoixPhoto.Title = "Choisissez une photo"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 373)
        Me.Controls.Add(Me.PB_Photo)
        Me.Controls.Add(Me.B_Sauvegarder)
        Me.Controls.Add(Me.B_Vitesse)
        Me.Controls.Add(Me.B_Transparence)
        Me.Controls.Add(Me.B_Capture)
        Me.Controls.Add(Me.B_Importer)
        Me.Name = "Form1"
        Me.Text = "Instant Photo"
        CType(Me.PB_Photo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents B_Importer As System.Windows.Forms.Button
    Friend WithEvents B_Capture As System.Windows.Forms.Button
    Friend WithEvents B_Transparence As System.Windows.Forms.Button
    Friend WithEvents B_Vitesse As System.Windows.Forms.Button
    Friend WithEvents B_Sauvegarder As System.Windows.Forms.Button
    Friend WithEvents PB_Photo As System.Windows.Forms.PictureBox
    Friend WithEvents OFD_ChoixPhoto As System.Windows.Forms.OpenFileDialog
End Class
