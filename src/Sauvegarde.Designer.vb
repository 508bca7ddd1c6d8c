<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sauvegarde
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sauvegarde))
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.L_PhotoImporte = New System.Windows.Forms.Label
        Me.NUD_Width = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.NUD_Height = New System.Windows.Forms.NumericUpDown
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PB_Etat = New System.Windows.Forms.ProgressBar
        Me.Button1 = New System.Windows.Forms.Button
        Me.BW_Sauvegarde = New System.ComponentModel.BackgroundWorker
        Me.Timer_Ratio = New System.Windows.Forms.Timer(Me.components)
        Me.CB_Ratio = New System.Windows.Forms.CheckBox
        CType(Me.NUD_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Height, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BackgroundImage = Global.Instant_Photo.My.Resources.Resources.Boutton
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel5.Location = New System.Drawing.Point(12, 12)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(17, 16)
        Me.Panel5.TabIndex = 43
        '
        'L_PhotoImporte
        '
        Me.L_PhotoImporte.AutoSize = True
        Me.L_PhotoImporte.BackColor = System.Drawing.Color.Transparent
        Me.L_PhotoImporte.Location = New System.Drawing.Point(29, 13)
        Me.L_PhotoImporte.Name = "L_PhotoImporte"
        Me.L_PhotoImporte.Size = New System.Drawing.Size(167, 13)
        Me.L_PhotoImporte.TabIndex = 42
        Me.L_PhotoImporte.Text = "Choisissez la taille de votre image:"
        '
        'NUD_Width
        '
        Me.NUD_Width.Location = New System.Drawing.Point(338, 11)
        Me.NUD_Width.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_Width.Name = "NUD_Width"
        Me.NUD_Width.Size = New System.Drawing.Size(79, 20)
        Me.NUD_Width.TabIndex = 45
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(423, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "x"
        '
        'NUD_Height
        '
        Me.NUD_Height.Location = New System.Drawing.Point(441, 11)
        Me.NUD_Height.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_Height.Name = "NUD_Height"
        Me.NUD_Height.Size = New System.Drawing.Size(79, 20)
        Me.NUD_Height.TabIndex = 47
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = Global.Instant_Photo.My.Resources.Resources.Boutton
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Location = New System.Drawing.Point(12, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(17, 16)
        Me.Panel1.TabIndex = 44
        '
        'PB_Etat
        '
        Me.PB_Etat.Enabled = False
        Me.PB_Etat.Location = New System.Drawing.Point(35, 60)
        Me.PB_Etat.MarqueeAnimationSpeed = 10
        Me.PB_Etat.Name = "PB_Etat"
        Me.PB_Etat.Size = New System.Drawing.Size(382, 16)
        Me.PB_Etat.TabIndex = 48
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(424, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Sauvegarder"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BW_Sauvegarde
        '
        '
        'Timer_Ratio
        '
        '
        'CB_Ratio
        '
        Me.CB_Ratio.AutoSize = True
        Me.CB_Ratio.BackColor = System.Drawing.Color.Transparent
        Me.CB_Ratio.Checked = True
        Me.CB_Ratio.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Ratio.Location = New System.Drawing.Point(202, 12)
        Me.CB_Ratio.Name = "CB_Ratio"
        Me.CB_Ratio.Size = New System.Drawing.Size(129, 17)
        Me.CB_Ratio.TabIndex = 49
        Me.CB_Ratio.Text = "Garder les proportions"
        Me.CB_Ratio.UseVisualStyleBackColor = False
        '
        'Sauvegarde
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Instant_Photo.My.Resources.Resources.Barre3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(538, 88)
        Me.Controls.Add(Me.CB_Ratio)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PB_Etat)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.NUD_Height)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NUD_Width)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.L_PhotoImporte)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Sauvegarde"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sauvegarder votre image"
        CType(Me.NUD_Width, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Height, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents L_PhotoImporte As System.Windows.Forms.Label
    Friend WithEvents NUD_Width As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NUD_Height As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PB_Etat As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BW_Sauvegarde As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer_Ratio As System.Windows.Forms.Timer
    Friend WithEvents CB_Ratio As System.Windows.Forms.CheckBox
End Class
