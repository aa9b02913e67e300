<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Accueil
    Inherits MetroFramework.Forms.MetroForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Accueil))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Lb_Utilisateur = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveuaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RchercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BonPourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupEtRéstorationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuiterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParametresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Lb_Utilisateur, Me.ToolStripLabel2})
        Me.ToolStrip1.Location = New System.Drawing.Point(20, 86)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip1.Size = New System.Drawing.Size(957, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Lb_Utilisateur
        '
        Me.Lb_Utilisateur.Name = "Lb_Utilisateur"
        Me.Lb_Utilisateur.Size = New System.Drawing.Size(0, 22)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripLabel2.Text = ": Bienvenue"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(20, 111)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(957, 313)
        Me.WebBrowser2.TabIndex = 9
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebBrowser1.Location = New System.Drawing.Point(86, 142)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(331, 234)
        Me.WebBrowser1.TabIndex = 8
        Me.WebBrowser1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.ParametresToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(20, 60)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(957, 26)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacturesToolStripMenuItem, Me.DevisToolStripMenuItem, Me.BonPourToolStripMenuItem, Me.ClientsToolStripMenuItem, Me.BackupEtRéstorationToolStripMenuItem, Me.QuiterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(60, 22)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'FacturesToolStripMenuItem
        '
        Me.FacturesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveuaToolStripMenuItem, Me.RechercherToolStripMenuItem})
        Me.FacturesToolStripMenuItem.Name = "FacturesToolStripMenuItem"
        Me.FacturesToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.FacturesToolStripMenuItem.Text = "Factures"
        '
        'NouveuaToolStripMenuItem
        '
        Me.NouveuaToolStripMenuItem.Name = "NouveuaToolStripMenuItem"
        Me.NouveuaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NouveuaToolStripMenuItem.Text = "Nouveau"
        '
        'RechercherToolStripMenuItem
        '
        Me.RechercherToolStripMenuItem.Name = "RechercherToolStripMenuItem"
        Me.RechercherToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RechercherToolStripMenuItem.Text = "Rechercher"
        '
        'DevisToolStripMenuItem
        '
        Me.DevisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.RchercherToolStripMenuItem})
        Me.DevisToolStripMenuItem.Name = "DevisToolStripMenuItem"
        Me.DevisToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.DevisToolStripMenuItem.Text = "Devis"
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.NouveauToolStripMenuItem.Text = "Nouveau"
        '
        'RchercherToolStripMenuItem
        '
        Me.RchercherToolStripMenuItem.Name = "RchercherToolStripMenuItem"
        Me.RchercherToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.RchercherToolStripMenuItem.Text = "Rechercher"
        '
        'BonPourToolStripMenuItem
        '
        Me.BonPourToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem1, Me.RechercherToolStripMenuItem1})
        Me.BonPourToolStripMenuItem.Name = "BonPourToolStripMenuItem"
        Me.BonPourToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.BonPourToolStripMenuItem.Text = "Bon Pour"
        '
        'NouveauToolStripMenuItem1
        '
        Me.NouveauToolStripMenuItem1.Name = "NouveauToolStripMenuItem1"
        Me.NouveauToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.NouveauToolStripMenuItem1.Text = "Nouveau"
        '
        'RechercherToolStripMenuItem1
        '
        Me.RechercherToolStripMenuItem1.Name = "RechercherToolStripMenuItem1"
        Me.RechercherToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.RechercherToolStripMenuItem1.Text = "Rechercher"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.ClientsToolStripMenuItem.Text = "Clients"
        '
        'BackupEtRéstorationToolStripMenuItem
        '
        Me.BackupEtRéstorationToolStripMenuItem.Name = "BackupEtRéstorationToolStripMenuItem"
        Me.BackupEtRéstorationToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.BackupEtRéstorationToolStripMenuItem.Text = "Backup et Réstoration"
        '
        'QuiterToolStripMenuItem
        '
        Me.QuiterToolStripMenuItem.Name = "QuiterToolStripMenuItem"
        Me.QuiterToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.QuiterToolStripMenuItem.Text = "Quitter"
        '
        'ParametresToolStripMenuItem
        '
        Me.ParametresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModifierToolStripMenuItem, Me.FacturesToolStripMenuItem1, Me.BackupToolStripMenuItem})
        Me.ParametresToolStripMenuItem.Name = "ParametresToolStripMenuItem"
        Me.ParametresToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.ParametresToolStripMenuItem.Text = "Paramètres"
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.BackupToolStripMenuItem.Text = "Backup"
        '
        'ModifierToolStripMenuItem
        '
        Me.ModifierToolStripMenuItem.Name = "ModifierToolStripMenuItem"
        Me.ModifierToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ModifierToolStripMenuItem.Text = "Utilisteurs"
        '
        'FacturesToolStripMenuItem1
        '
        Me.FacturesToolStripMenuItem1.Name = "FacturesToolStripMenuItem1"
        Me.FacturesToolStripMenuItem1.Size = New System.Drawing.Size(137, 22)
        Me.FacturesToolStripMenuItem1.Text = "Factures"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.publicite_icone_follomie1
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(28, 22)
        '
        'Accueil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(997, 444)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Accueil"
        Me.Text = " Accueil"
        Me.TransparencyKey = System.Drawing.Color.Empty
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveuaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechercherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParametresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Lb_Utilisateur As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FacturesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuiterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupEtRéstorationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DevisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RchercherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BonPourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechercherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
