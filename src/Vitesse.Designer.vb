<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vitesse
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vitesse))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PB_Vitesse = New System.Windows.Forms.ProgressBar
        Me.TBar_Vitesse = New System.Windows.Forms.TrackBar
        Me.L_PhotoImporte = New System.Windows.Forms.Label
        Me.L_Pourcent = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        CType(Me.TBar_Vitesse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(449, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Qualité de l'image"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(29, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Vitesse de traitement"
        '
        'PB_Vitesse
        '
        Me.PB_Vitesse.Location = New System.Drawing.Point(32, 75)
        Me.PB_Vitesse.Minimum = 5
        Me.PB_Vitesse.Name = "PB_Vitesse"
        Me.PB_Vitesse.Size = New System.Drawing.Size(502, 14)
        Me.PB_Vitesse.TabIndex = 38
        Me.PB_Vitesse.Value = 100
        '
        'TBar_Vitesse
        '
        Me.TBar_Vitesse.AutoSize = False
        Me.TBar_Vitesse.BackColor = System.Drawing.Color.White
        Me.TBar_Vitesse.Location = New System.Drawing.Point(24, 43)
        Me.TBar_Vitesse.Maximum = 100
        Me.TBar_Vitesse.Minimum = 5
        Me.TBar_Vitesse.Name = "TBar_Vitesse"
        Me.TBar_Vitesse.Size = New System.Drawing.Size(518, 26)
        Me.TBar_Vitesse.TabIndex = 39
        Me.TBar_Vitesse.TabStop = False
        Me.TBar_Vitesse.Value = 100
        '
        'L_PhotoImporte
        '
        Me.L_PhotoImporte.AutoSize = True
        Me.L_PhotoImporte.BackColor = System.Drawing.Color.Transparent
        Me.L_PhotoImporte.Location = New System.Drawing.Point(29, 13)
        Me.L_PhotoImporte.Name = "L_PhotoImporte"
        Me.L_PhotoImporte.Size = New System.Drawing.Size(315, 13)
        Me.L_PhotoImporte.TabIndex = 40
        Me.L_PhotoImporte.Text = "Choisissez le rapport vitesse de traitement / qualité d'image finale:"
        '
        'L_Pourcent
        '
        Me.L_Pourcent.Location = New System.Drawing.Point(533, 71)
        Me.L_Pourcent.Name = "L_Pourcent"
        Me.L_Pourcent.Size = New System.Drawing.Size(33, 23)
        Me.L_Pourcent.TabIndex = 44
        Me.L_Pourcent.Text = "100%"
        Me.L_Pourcent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BackgroundImage = My.Resources.Resources.Boutton
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel5.Location = New System.Drawing.Point(12, 12)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(17, 16)
        Me.Panel5.TabIndex = 41
        '
        'Vitesse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(572, 126)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PB_Vitesse)
        Me.Controls.Add(Me.TBar_Vitesse)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.L_PhotoImporte)
        Me.Controls.Add(Me.L_Pourcent)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Vitesse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vitesse de traitement des images"
        CType(Me.TBar_Vitesse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PB_Vitesse As System.Windows.Forms.ProgressBar
    Friend WithEvents TBar_Vitesse As System.Windows.Forms.TrackBar
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents L_PhotoImporte As System.Windows.Forms.Label
    Friend WithEvents L_Pourcent As System.Windows.Forms.Label
End Class
