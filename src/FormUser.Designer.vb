<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUser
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
        Me.components = New System.ComponentModel.Container()
        Me.FacturationDataSet = New Facturation.FacturationDataSet()
        Me.UserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserTableAdapter = New Facturation.FacturationDataSetTableAdapters.userTableAdapter()
        Me.TableAdapterManager = New Facturation.FacturationDataSetTableAdapters.TableAdapterManager()
        Me.UserDataGridView = New System.Windows.Forms.DataGridView()
        Me.UsernameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActiveColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Bt_enregistrer = New System.Windows.Forms.Button()
        Me.Bt_nouveau = New System.Windows.Forms.Button()
        CType(Me.FacturationDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FacturationDataSet
        '
        Me.FacturationDataSet.DataSetName = "FacturationDataSet"
        Me.FacturationDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserBindingSource
        '
        Me.UserBindingSource.DataMember = "user"
        Me.UserBindingSource.DataSource = Me.FacturationDataSet
        '
        'UserTableAdapter
        '
        Me.UserTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientTableAdapter = Nothing
        Me.TableAdapterManager.DFacturesTableAdapter = Nothing
        Me.TableAdapterManager.FacturesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Facturation.FacturationDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userTableAdapter = Me.UserTableAdapter
        '
        'UserDataGridView
        '
        Me.UserDataGridView.AllowUserToAddRows = False
        Me.UserDataGridView.AutoGenerateColumns = False
        Me.UserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UsernameColumn, Me.PassColumn, Me.ActiveColumn})
        Me.UserDataGridView.DataSource = Me.UserBindingSource
        Me.UserDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.UserDataGridView.Name = "UserDataGridView"
        Me.UserDataGridView.Size = New System.Drawing.Size(484, 281)
        Me.UserDataGridView.TabIndex = 0
        '
        'UsernameColumn
        '
        Me.UsernameColumn.DataPropertyName = "username"
        Me.UsernameColumn.HeaderText = "Utilisateur / المستخدم"
        Me.UsernameColumn.Name = "UsernameColumn"
        Me.UsernameColumn.Width = 180
        '
        'PassColumn
        '
        Me.PassColumn.DataPropertyName = "pass"
        Me.PassColumn.HeaderText = "Mot de passe / كلمة المرور"
        Me.PassColumn.Name = "PassColumn"
        Me.PassColumn.Width = 180
        '
        'ActiveColumn
        '
        Me.ActiveColumn.DataPropertyName = "Active"
        Me.ActiveColumn.HeaderText = "Active / نشط"
        Me.ActiveColumn.Name = "ActiveColumn"
        Me.ActiveColumn.Width = 70
        '
        'Bt_enregistrer
        '
        Me.Bt_enregistrer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bt_enregistrer.Location = New System.Drawing.Point(0, 281)
        Me.Bt_enregistrer.Name = "Bt_enregistrer"
        Me.Bt_enregistrer.Size = New System.Drawing.Size(484, 30)
        Me.Bt_enregistrer.TabIndex = 1
        Me.Bt_enregistrer.Text = "Enregistrer / تسجيل"
        '
        'Bt_nouveau
        '
        Me.Bt_nouveau.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bt_nouveau.Location = New System.Drawing.Point(0, 251)
        Me.Bt_nouveau.Name = "Bt_nouveau"
        Me.Bt_nouveau.Size = New System.Drawing.Size(484, 30)
        Me.Bt_nouveau.TabIndex = 2
        Me.Bt_nouveau.Text = "Nouveau / جديد"
        '
        'FormUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 311)
        Me.Controls.Add(Me.UserDataGridView)
        Me.Controls.Add(Me.Bt_nouveau)
        Me.Controls.Add(Me.Bt_enregistrer)
        Me.Name = "FormUser"
        Me.Text = "Utilisateurs / المستخدمين"
        CType(Me.FacturationDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FacturationDataSet As Facturation.FacturationDataSet
    Friend WithEvents UserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserTableAdapter As Facturation.FacturationDataSetTableAdapters.userTableAdapter
    Friend WithEvents TableAdapterManager As Facturation.FacturationDataSetTableAdapters.TableAdapterManager
    Friend WithEvents UserDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents UsernameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActiveColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Bt_enregistrer As System.Windows.Forms.Button
    Friend WithEvents Bt_nouveau As System.Windows.Forms.Button
End Class
