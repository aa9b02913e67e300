<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BackupetRe
    Inherits MetroFramework.Forms.MetroForm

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
        Me.Bt_backup = New System.Windows.Forms.Button()
        Me.Bt_restore = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'Bt_backup
        '
        Me.Bt_backup.Location = New System.Drawing.Point(40, 30)
        Me.Bt_backup.Name = "Bt_backup"
        Me.Bt_backup.Size = New System.Drawing.Size(300, 40)
        Me.Bt_backup.TabIndex = 0
        Me.Bt_backup.Text = "Sauvegarder la base de données"
        '
        'Bt_restore
        '
        Me.Bt_restore.Location = New System.Drawing.Point(40, 90)
        Me.Bt_restore.Name = "Bt_restore"
        Me.Bt_restore.Size = New System.Drawing.Size(300, 40)
        Me.Bt_restore.TabIndex = 1
        Me.Bt_restore.Text = "Restaurer une sauvegarde"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Base de données (*.sdf)|*.sdf"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Base de données (*.sdf)|*.sdf"
        '
        'BackupetRe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 160)
        Me.Controls.Add(Me.Bt_restore)
        Me.Controls.Add(Me.Bt_backup)
        Me.Name = "BackupetRe"
        Me.Text = "Backup et Réstoration"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Bt_backup As System.Windows.Forms.Button
    Friend WithEvents Bt_restore As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
