<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Transparence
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Transparence))
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.L_PhotoImporte = New System.Windows.Forms.Label
        Me.PB_Transparence = New System.Windows.Forms.ProgressBar
        Me.TBar_Transparence = New System.Windows.Forms.TrackBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.TBar_Transparence, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BackgroundImage = My.Resources.Resources.Boutton
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel5.Location = New System.Drawing.Point(12, 12)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(17, 16)
        Me.Panel5.TabIndex = 33
        '
        'L_PhotoImporte
        '
        Me.L_PhotoImporte.AutoSize = True
        Me.L_PhotoImporte.BackColor = System.Drawing.Color.Transparent
        Me.L_PhotoImporte.Location = New System.Drawing.Point(29, 13)
        Me.L_PhotoImporte.Name = "L_PhotoImporte"
        Me.L_PhotoImporte.Size = New System.Drawing.Size(448, 13)
        Me.L_PhotoImporte.TabIndex = 32
        Me.L_PhotoImporte.Text = "Choisissez la transparence de votre image finale (sur une image qui supporte la tr" & _
            "ansparence):"
        '
        'PB_Transparence
        '
        Me.PB_Transparence.Location = New System.Drawing.Point(32, 75)
        Me.PB_Transparence.Maximum = 128
        Me.PB_Transparence.Name = "PB_Transparence"
        Me.PB_Transparence.Size = New System.Drawing.Size(502, 14)
        Me.PB_Transparence.TabIndex = 0
        '
        'TBar_Transparence
        '
        Me.TBar_Transparence.AutoSize = False
        Me.TBar_Transparence.BackColor = System.Drawing.Color.White
        Me.TBar_Transparence.Location = New System.Drawing.Point(24, 43)
        Me.TBar_Transparence.Maximum = 128
        Me.TBar_Transparence.Name = "TBar_Transparence"
        Me.TBar_Transparence.Size = New System.Drawing.Size(518, 26)
        Me.TBar_Transparence.TabIndex = 2
        Me.TBar_Transparence.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(29, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Opaque"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(474, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Transparent"
        '
        'Transparence
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(568, 126)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PB_Transparence)
        Me.Controls.Add(Me.TBar_Transparence)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.L_PhotoImporte)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Transparence"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transparence de l'image modifiée"
        CType(Me.TBar_Transparence, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents L_PhotoImporte As System.Windows.Forms.Label
    Friend WithEvents PB_Transparence As System.Windows.Forms.ProgressBar
    Friend WithEvents TBar_Transparence As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
