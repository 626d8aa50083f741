<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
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
        Me.bSettSave = New System.Windows.Forms.Button()
        Me.sFS = New System.Windows.Forms.RadioButton()
        Me.sFSB = New System.Windows.Forms.RadioButton()
        Me.sFW = New System.Windows.Forms.RadioButton()
        Me.sGodmode = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'bSettSave
        '
        Me.bSettSave.Location = New System.Drawing.Point(13, 106)
        Me.bSettSave.Name = "bSettSave"
        Me.bSettSave.Size = New System.Drawing.Size(203, 50)
        Me.bSettSave.TabIndex = 4
        Me.bSettSave.Text = "Button1"
        Me.bSettSave.UseVisualStyleBackColor = True
        '
        'sFS
        '
        Me.sFS.AutoSize = True
        Me.sFS.Location = New System.Drawing.Point(13, 13)
        Me.sFS.Name = "sFS"
        Me.sFS.Size = New System.Drawing.Size(90, 17)
        Me.sFS.TabIndex = 5
        Me.sFS.TabStop = True
        Me.sFS.Text = "RadioButton1"
        Me.sFS.UseVisualStyleBackColor = True
        '
        'sFSB
        '
        Me.sFSB.AutoSize = True
        Me.sFSB.Location = New System.Drawing.Point(13, 36)
        Me.sFSB.Name = "sFSB"
        Me.sFSB.Size = New System.Drawing.Size(90, 17)
        Me.sFSB.TabIndex = 6
        Me.sFSB.TabStop = True
        Me.sFSB.Text = "RadioButton2"
        Me.sFSB.UseVisualStyleBackColor = True
        '
        'sFW
        '
        Me.sFW.AutoSize = True
        Me.sFW.Location = New System.Drawing.Point(13, 58)
        Me.sFW.Name = "sFW"
        Me.sFW.Size = New System.Drawing.Size(90, 17)
        Me.sFW.TabIndex = 7
        Me.sFW.TabStop = True
        Me.sFW.Text = "RadioButton3"
        Me.sFW.UseVisualStyleBackColor = True
        '
        'sGodmode
        '
        Me.sGodmode.AutoSize = True
        Me.sGodmode.Location = New System.Drawing.Point(13, 82)
        Me.sGodmode.Name = "sGodmode"
        Me.sGodmode.Size = New System.Drawing.Size(81, 17)
        Me.sGodmode.TabIndex = 8
        Me.sGodmode.Text = "CheckBox1"
        Me.sGodmode.UseVisualStyleBackColor = True
        '
        'settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(228, 165)
        Me.Controls.Add(Me.sGodmode)
        Me.Controls.Add(Me.sFW)
        Me.Controls.Add(Me.sFSB)
        Me.Controls.Add(Me.sFS)
        Me.Controls.Add(Me.bSettSave)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settings"
        Me.Text = "settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bSettSave As Button
    Friend WithEvents sFS As RadioButton
    Friend WithEvents sFSB As RadioButton
    Friend WithEvents sFW As RadioButton
    Friend WithEvents sGodmode As CheckBox
End Class
