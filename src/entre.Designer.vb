<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class entre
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tx_user = New System.Windows.Forms.TextBox()
        Me.Tx_pass = New System.Windows.Forms.TextBox()
        Me.Rb_francais = New System.Windows.Forms.RadioButton()
        Me.Rb_arabe = New System.Windows.Forms.RadioButton()
        Me.Bt_connexion = New System.Windows.Forms.Button()
        Me.UserTableAdapter = New Facturation.FacturationDataSetTableAdapters.userTableAdapter()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Utilisateur / المستخدم"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Mot de passe / كلمة المرور"
        '
        'Tx_user
        '
        Me.Tx_user.Location = New System.Drawing.Point(180, 30)
        Me.Tx_user.Name = "Tx_user"
        Me.Tx_user.Size = New System.Drawing.Size(180, 20)
        Me.Tx_user.TabIndex = 1
        '
        'Tx_pass
        '
        Me.Tx_pass.Location = New System.Drawing.Point(180, 66)
        Me.Tx_pass.Name = "Tx_pass"
        Me.Tx_pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Tx_pass.Size = New System.Drawing.Size(180, 20)
        Me.Tx_pass.TabIndex = 3
        '
        'Rb_francais
        '
        Me.Rb_francais.AutoSize = True
        Me.Rb_francais.Checked = True
        Me.Rb_francais.Location = New System.Drawing.Point(180, 100)
        Me.Rb_francais.Name = "Rb_francais"
        Me.Rb_francais.Size = New System.Drawing.Size(65, 17)
        Me.Rb_francais.TabIndex = 4
        Me.Rb_francais.TabStop = True
        Me.Rb_francais.Text = "Français"
        '
        'Rb_arabe
        '
        Me.Rb_arabe.AutoSize = True
        Me.Rb_arabe.Location = New System.Drawing.Point(280, 100)
        Me.Rb_arabe.Name = "Rb_arabe"
        Me.Rb_arabe.Size = New System.Drawing.Size(60, 17)
        Me.Rb_arabe.TabIndex = 5
        Me.Rb_arabe.Text = "العربية"
        '
        'Bt_connexion
        '
        Me.Bt_connexion.Location = New System.Drawing.Point(180, 135)
        Me.Bt_connexion.Name = "Bt_connexion"
        Me.Bt_connexion.Size = New System.Drawing.Size(180, 30)
        Me.Bt_connexion.TabIndex = 6
        Me.Bt_connexion.Text = "Connexion / دخول"
        '
        'UserTableAdapter
        '
        Me.UserTableAdapter.ClearBeforeFill = True
        '
        'entre
        '
        Me.AcceptButton = Me.Bt_connexion
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 190)
        Me.Controls.Add(Me.Bt_connexion)
        Me.Controls.Add(Me.Rb_arabe)
        Me.Controls.Add(Me.Rb_francais)
        Me.Controls.Add(Me.Tx_pass)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Tx_user)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "entre"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Facturation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tx_user As System.Windows.Forms.TextBox
    Friend WithEvents Tx_pass As System.Windows.Forms.TextBox
    Friend WithEvents Rb_francais As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_arabe As System.Windows.Forms.RadioButton
    Friend WithEvents Bt_connexion As System.Windows.Forms.Button
    Friend WithEvents UserTableAdapter As Facturation.FacturationDataSetTableAdapters.userTableAdapter
End Class
