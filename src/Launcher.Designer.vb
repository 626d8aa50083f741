<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Launcher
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
        Me.bPlay = New System.Windows.Forms.Button()
        Me.bAbout = New System.Windows.Forms.Button()
        Me.bQuit = New System.Windows.Forms.Button()
        Me.bSettings = New System.Windows.Forms.Button()
        Me.iLogo = New System.Windows.Forms.PictureBox()
        CType(Me.iLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bPlay
        '
        Me.bPlay.Location = New System.Drawing.Point(12, 153)
        Me.bPlay.Name = "bPlay"
        Me.bPlay.Size = New System.Drawing.Size(200, 50)
        Me.bPlay.TabIndex = 0
        Me.bPlay.Text = "Button1"
        Me.bPlay.UseVisualStyleBackColor = True
        '
        'bAbout
        '
        Me.bAbout.Location = New System.Drawing.Point(12, 209)
        Me.bAbout.Name = "bAbout"
        Me.bAbout.Size = New System.Drawing.Size(256, 50)
        Me.bAbout.TabIndex = 1
        Me.bAbout.Text = "Button2"
        Me.bAbout.UseVisualStyleBackColor = True
        '
        'bQuit
        '
        Me.bQuit.Location = New System.Drawing.Point(12, 265)
        Me.bQuit.Name = "bQuit"
        Me.bQuit.Size = New System.Drawing.Size(256, 50)
        Me.bQuit.TabIndex = 2
        Me.bQuit.Text = "Button3"
        Me.bQuit.UseVisualStyleBackColor = True
        '
        'bSettings
        '
        Me.bSettings.Location = New System.Drawing.Point(218, 153)
        Me.bSettings.Name = "bSettings"
        Me.bSettings.Size = New System.Drawing.Size(50, 50)
        Me.bSettings.TabIndex = 3
        Me.bSettings.UseVisualStyleBackColor = True
        '
        'iLogo
        '
        Me.iLogo.Location = New System.Drawing.Point(12, 12)
        Me.iLogo.Name = "iLogo"
        Me.iLogo.Size = New System.Drawing.Size(256, 128)
        Me.iLogo.TabIndex = 4
        Me.iLogo.TabStop = False
        '
        'Launcher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(283, 326)
        Me.Controls.Add(Me.iLogo)
        Me.Controls.Add(Me.bSettings)
        Me.Controls.Add(Me.bQuit)
        Me.Controls.Add(Me.bAbout)
        Me.Controls.Add(Me.bPlay)
        Me.Name = "Launcher"
        Me.Text = "Form1"
        CType(Me.iLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bPlay As System.Windows.Forms.Button
    Friend WithEvents bAbout As System.Windows.Forms.Button
    Friend WithEvents bQuit As System.Windows.Forms.Button
    Friend WithEvents bSettings As System.Windows.Forms.Button
    Friend WithEvents iLogo As System.Windows.Forms.PictureBox

End Class
