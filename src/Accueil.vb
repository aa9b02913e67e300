''' <summary>
''' Main MDI window that hosts the application's child forms and keeps a copy of the Facturation.sdf
''' database in a Facturation folder under the user's application data. On load it may restore the
''' local database from that copy, then fills the embedded browser and shows the current user. On
''' closing it writes the local database back to the copy, so load and close form a round trip for
''' the file. Each menu handler hides both embedded browsers and opens one child form inside this
''' window.
''' </summary>
Public Class Accueil
    Private Sub NouveuaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouveuaToolStripMenuItem.Click
        ' Both browsers are hidden before a child form is shown, and nothing in this class makes
        ' them visible again, so they only show until the first menu choice.
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        ' Setting MdiParent before Show opens the form as a child inside this window; the default
        ' form instance is used, so a repeat click shows the same open form again.
        NFacture.MdiParent = Me
        NFacture.Show()
    End Sub

    Private Sub ClientsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientsToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        ajouterncl.MdiParent = Me
        ajouterncl.Show()
    End Sub

    
    Private Sub ModifierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        FormUser.MdiParent = Me
        FormUser.Show()
    End Sub

    Private Sub Accueil_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim BackupPath As String
        ' Must be built the same way as in Accueil_Load, or the restore at startup would look for
        ' the copy in a different folder.
        BackupPath = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Facturation")
        If Not IO.Directory.Exists(BackupPath) Then
            IO.Directory.CreateDirectory(BackupPath)
        End If
       
        ' Closing always overwrites the backup with the current database, and the next start
        ' restores from this copy. A failed copy is ignored so the close can go on.
        Try
            My.Computer.FileSystem.CopyFile(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Facturation.sdf"), IO.Path.Combine(BackupPath, "Facturation.sdf"), True)
        Catch ex As Exception

        End Try
        ' This runs whether or not the copy has succeeded.
        entre.Close()
    End Sub

    Private Sub Accueil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim BackupPath As String
        BackupPath = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Facturation")
        ' A newly created folder cannot hold a copy yet, so the restore branch runs only when the
        ' folder already existed.
        If Not IO.Directory.Exists(BackupPath) Then
            IO.Directory.CreateDirectory(BackupPath)
        Else

            Try
                ' If either file is missing, reading Length throws FileNotFoundException, which
                ' the empty Catch swallows, so startup goes on with no restore.
                Dim file1 As New IO.FileInfo(IO.Path.Combine(BackupPath, "Facturation.sdf"))
                Dim file2 As New IO.FileInfo(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Facturation.sdf"))
                ' Size decides the restore: a 2,048,000-byte copy over a 1,024,000-byte local file
                ' is copied back, equal sizes also copy, and a smaller copy leaves the local file
                ' as it is.
                If file1.Length >= file2.Length Then
                    My.Computer.FileSystem.CopyFile(IO.Path.Combine(BackupPath, "Facturation.sdf"), System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Facturation.sdf"), True)
                End If

            Catch ex As Exception

            End Try

        End If

        ' Hands a web address to an external opener, separate from the embedded browsers.
        System.Diagnostics.Process.Start("xdg-open", "http://vendor.example/")
        WebBrowser2.Navigate("https://www.youtube.com/channel/VENDOR_CHANNEL_ID")
        ' WebBrowser1 is given no address here; only this error setting applies to it.
        WebBrowser1.ScriptErrorsSuppressed = True
        WebBrowser2.ScriptErrorsSuppressed = True
        Lb_Utilisateur.Text = username


    End Sub

    Private Sub FacturesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FacturesToolStripMenuItem1.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        Parametre.MdiParent = Me
        Parametre.Show()
    End Sub

    Private Sub HistoriqueToolStripMenuItem_Click(sender As Object, e As EventArgs)
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        Historiue.MdiParent = Me
        Historiue.Show()
    End Sub

    Private Sub QuiterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuiterToolStripMenuItem.Click
        ' Close raises FormClosing, so quitting from the menu also runs the backup copy.
        Me.Close()
    End Sub

    Private Sub BackupEtRéstorationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupEtRéstorationToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        BackupetRe.MdiParent = Me
        BackupetRe.Show()

    End Sub

    Private Sub BackupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        ParamBackup.MdiParent = Me
        ParamBackup.Show()


    End Sub

    Private Sub NouveauToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouveauToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        Crierundevis.MdiParent = Me
        Crierundevis.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' Opens the same channel WebBrowser2 loads at startup, but in an external opener.
        System.Diagnostics.Process.Start("xdg-open", "https://www.youtube.com/channel/VENDOR_CHANNEL_ID")
    End Sub

    Private Sub NouveauToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NouveauToolStripMenuItem1.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        BonPour.MdiParent = Me
        BonPour.Show()
    End Sub

    Private Sub RechercherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RechercherToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        ' Opens the same child form as HistoriqueToolStripMenuItem_Click.
        Historiue.MdiParent = Me
        Historiue.Show()
    End Sub

    Private Sub RechercherToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RechercherToolStripMenuItem1.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        HitoriqueBon.MdiParent = Me
        HitoriqueBon.Show()
    End Sub

    Private Sub RchercherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RchercherToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        RechercherDevi.MdiParent = Me
        RechercherDevi.Show()
    End Sub
End Class
