<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class faacc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(faacc))
        Me.ModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveuaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.كشفسعريToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.جديدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بحثToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.وصلإلىToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.جديدToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.بحثToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupEtRéstorationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuiterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParametresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HhToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lb_Utilisateur = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(165, 32)
        Me.BackupToolStripMenuItem.Text = "النسخ الاحتياطي"
        '
        'ModifierToolStripMenuItem
        '
        Me.ModifierToolStripMenuItem.Name = "ModifierToolStripMenuItem"
        Me.ModifierToolStripMenuItem.Size = New System.Drawing.Size(165, 32)
        Me.ModifierToolStripMenuItem.Text = "المستخدمين"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.ParametresToolStripMenuItem, Me.HhToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(20, 85)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MenuStrip1.Size = New System.Drawing.Size(994, 36)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacturesToolStripMenuItem, Me.كشفسعريToolStripMenuItem, Me.وصلإلىToolStripMenuItem, Me.ClientsToolStripMenuItem, Me.BackupEtRéstorationToolStripMenuItem, Me.QuiterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Font = New System.Drawing.Font("Droid Arabic Kufi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(53, 32)
        Me.FichierToolStripMenuItem.Text = "ملف"
        '
        'FacturesToolStripMenuItem
        '
        Me.FacturesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveuaToolStripMenuItem, Me.RechercherToolStripMenuItem})
        Me.FacturesToolStripMenuItem.Name = "FacturesToolStripMenuItem"
        Me.FacturesToolStripMenuItem.Size = New System.Drawing.Size(212, 32)
        Me.FacturesToolStripMenuItem.Text = "الفواتير"
        '
        'NouveuaToolStripMenuItem
        '
        Me.NouveuaToolStripMenuItem.Name = "NouveuaToolStripMenuItem"
        Me.NouveuaToolStripMenuItem.Size = New System.Drawing.Size(117, 32)
        Me.NouveuaToolStripMenuItem.Text = "جديد"
        '
        'RechercherToolStripMenuItem
        '
        Me.RechercherToolStripMenuItem.Name = "RechercherToolStripMenuItem"
        Me.RechercherToolStripMenuItem.Size = New System.Drawing.Size(117, 32)
        Me.RechercherToolStripMenuItem.Text = "بحث"
        '
        'كشفسعريToolStripMenuItem
        '
        Me.كشفسعريToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.جديدToolStripMenuItem, Me.بحثToolStripMenuItem})
        Me.كشفسعريToolStripMenuItem.Name = "كشفسعريToolStripMenuItem"
        Me.كشفسعريToolStripMenuItem.Size = New System.Drawing.Size(212, 32)
        Me.كشفسعريToolStripMenuItem.Text = "كشف سعري وكمي"
        '
        'جديدToolStripMenuItem
        '
        Me.جديدToolStripMenuItem.Name = "جديدToolStripMenuItem"
        Me.جديدToolStripMenuItem.Size = New System.Drawing.Size(152, 32)
        Me.جديدToolStripMenuItem.Text = "جديد"
        '
        'بحثToolStripMenuItem
        '
        Me.بحثToolStripMenuItem.Name = "بحثToolStripMenuItem"
        Me.بحثToolStripMenuItem.Size = New System.Drawing.Size(152, 32)
        Me.بحثToolStripMenuItem.Text = "بحث"
        '
        'وصلإلىToolStripMenuItem
        '
        Me.وصلإلىToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.جديدToolStripMenuItem1, Me.بحثToolStripMenuItem1})
        Me.وصلإلىToolStripMenuItem.Name = "وصلإلىToolStripMenuItem"
        Me.وصلإلىToolStripMenuItem.Size = New System.Drawing.Size(212, 32)
        Me.وصلإلىToolStripMenuItem.Text = "وصل إلى"
        '
        'جديدToolStripMenuItem1
        '
        Me.جديدToolStripMenuItem1.Name = "جديدToolStripMenuItem1"
        Me.جديدToolStripMenuItem1.Size = New System.Drawing.Size(117, 32)
        Me.جديدToolStripMenuItem1.Text = "جديد"
        '
        'بحثToolStripMenuItem1
        '
        Me.بحثToolStripMenuItem1.Name = "بحثToolStripMenuItem1"
        Me.بحثToolStripMenuItem1.Size = New System.Drawing.Size(117, 32)
        Me.بحثToolStripMenuItem1.Text = "بحث"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(212, 32)
        Me.ClientsToolStripMenuItem.Text = "العملاء"
        '
        'BackupEtRéstorationToolStripMenuItem
        '
        Me.BackupEtRéstorationToolStripMenuItem.Name = "BackupEtRéstorationToolStripMenuItem"
        Me.BackupEtRéstorationToolStripMenuItem.Size = New System.Drawing.Size(212, 32)
        Me.BackupEtRéstorationToolStripMenuItem.Text = "إعداد نسخ إحتياطية"
        '
        'QuiterToolStripMenuItem
        '
        Me.QuiterToolStripMenuItem.Name = "QuiterToolStripMenuItem"
        Me.QuiterToolStripMenuItem.Size = New System.Drawing.Size(212, 32)
        Me.QuiterToolStripMenuItem.Text = "خروج"
        '
        'ParametresToolStripMenuItem
        '
        Me.ParametresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModifierToolStripMenuItem, Me.FacturesToolStripMenuItem1, Me.BackupToolStripMenuItem})
        Me.ParametresToolStripMenuItem.Font = New System.Drawing.Font("Droid Arabic Kufi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParametresToolStripMenuItem.Name = "ParametresToolStripMenuItem"
        Me.ParametresToolStripMenuItem.Size = New System.Drawing.Size(73, 32)
        Me.ParametresToolStripMenuItem.Text = "إعدادات"
        '
        'FacturesToolStripMenuItem1
        '
        Me.FacturesToolStripMenuItem1.Name = "FacturesToolStripMenuItem1"
        Me.FacturesToolStripMenuItem1.Size = New System.Drawing.Size(165, 32)
        Me.FacturesToolStripMenuItem1.Text = "فواتير"
        '
        'HhToolStripMenuItem
        '
        Me.HhToolStripMenuItem.Image = My.Resources.Resources.publicite_icone_follomie
        Me.HhToolStripMenuItem.Name = "HhToolStripMenuItem"
        Me.HhToolStripMenuItem.Size = New System.Drawing.Size(28, 32)
        '
        'Lb_Utilisateur
        '
        Me.Lb_Utilisateur.Font = New System.Drawing.Font("Droid Arabic Kufi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_Utilisateur.Name = "Lb_Utilisateur"
        Me.Lb_Utilisateur.Size = New System.Drawing.Size(0, 22)
        Me.Lb_Utilisateur.ToolTipText = "المستخدم"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Lb_Utilisateur, Me.ToolStripLabel2})
        Me.ToolStrip1.Location = New System.Drawing.Point(20, 60)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip1.Size = New System.Drawing.Size(994, 25)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(62, 22)
        Me.ToolStripLabel2.Text = ": مرحبا بك"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebBrowser2.Location = New System.Drawing.Point(646, 129)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(349, 257)
        Me.WebBrowser2.TabIndex = 11
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebBrowser1.Location = New System.Drawing.Point(207, 129)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(352, 257)
        Me.WebBrowser1.TabIndex = 10
        '
        'faacc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1034, 600)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "faacc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "االفواتير"
        Me.TransparencyKey = System.Drawing.Color.Empty
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModifierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveuaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechercherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupEtRéstorationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuiterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParametresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacturesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lb_Utilisateur As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents كشفسعريToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents جديدToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بحثToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents وصلإلىToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents جديدToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بحثToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HhToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
