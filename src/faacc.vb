' Main MDI window of the application. On load it may restore the database from a copy kept in the
' user's application data folder, opens web pages in the system browser and in two embedded
' browser controls, and shows the connected user's name. Each menu handler either opens a child
' form inside this window or opens a web page. On close it copies the installed database back out
' to that folder, so each close writes the copy that the next load may restore.
Imports MetroFramework
Imports System.IO
Public Class faacc
    ''' <summary>
    ''' Each handler that opens a child form hides both embedded browsers first. Nothing in this
    ''' class shows them again, so they stay hidden for the rest of the session.
    ''' </summary>
    Private Sub NouveuaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NouveuaToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        ' Setting MdiParent before Show opens the form inside this window. The default form
        ' instance is reused, so a second click shows the same form again.
        nfa.MdiParent = Me
        nfa.Show()

    End Sub

    Private Sub ClientsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClientsToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        clientar.MdiParent = Me
        clientar.Show()

    End Sub

    Private Sub ModifierToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ModifierToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        FormUser.MdiParent = Me
        FormUser.Show()
    End Sub

    ''' <summary>
    ''' Because this runs on FormClosing, the copy is taken whether the user chooses the quit menu
    ''' item or uses the window's close button.
    ''' </summary>
    Private Sub Accueil_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' To backup database.
        Dim writableFolder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Facturation")
        ' The folder must exist before the copy, or CopyFile would fail and the backup would be
        ' skipped.
        If Not Directory.Exists(writableFolder) Then
            Directory.CreateDirectory(writableFolder)
        End If
        ' This overwrites the previous backup on every close, so the backup holds the installed
        ' database as it was last left. A failed copy is ignored so the close can go on.
        Try
            ' The last argument True lets CopyFile replace an existing copy.
            My.Computer.FileSystem.CopyFile(Path.Combine(My.Application.Info.DirectoryPath, "Facturation.sdf"), Path.Combine(writableFolder, "Facturation.sdf"), True)
        Catch ex As Exception

        End Try

        ' To close entre windows.
        entre.Close()
    End Sub

    ''' <summary>
    ''' The backup folder is the same one written in Accueil_FormClosing, so this reads what the
    ''' previous close left there.
    ''' </summary>
    Private Sub Accueil_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' To restore database if the previous backup is at least as big as the existing db.
        Dim writableFolder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Facturation")
        ' On the first run the folder is only created, and no restore is tried because no copy can
        ' exist yet.
        If Not Directory.Exists(writableFolder) Then
            Directory.CreateDirectory(writableFolder)
        Else
            Try
                Dim fii = New IO.FileInfo(Path.Combine(writableFolder, "Facturation.sdf"))
                Dim finf = New IO.FileInfo(Path.Combine(My.Application.Info.DirectoryPath, "Facturation.sdf"))
                ' With a 512 KB copy and a 480 KB installed file, the copy replaces the installed
                ' file. With a 400 KB copy, the installed file is kept. If the copy is missing,
                ' reading Length throws, the Catch absorbs it, and loading goes on.
                If fii.Length >= finf.Length Then
                    My.Computer.FileSystem.CopyFile(Path.Combine(writableFolder, "Facturation.sdf"), Path.Combine(My.Application.Info.DirectoryPath, "Facturation.sdf"), True)
                End If
            Catch ex As Exception

            End Try

        End If

        ' To open webpage in internet when the app loading.
        Process.Start("xdg-open", "http://www.vendor.example/")
        'To open web form in internet in the app.
        WebBrowser1.Navigate("http://www.vendor.example/ads1.html")
        ' Suppressing script errors keeps the pages' script failures from raising dialogs over the
        ' main window.
        WebBrowser1.ScriptErrorsSuppressed = True
        WebBrowser2.Navigate("http://www.vendor.example/ads2.html")
        WebBrowser2.ScriptErrorsSuppressed = True

        ' Toshow connectd user in the main form.
        Lb_Utilisateur.Text = Module1.username
    End Sub

    Private Sub FacturesToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles FacturesToolStripMenuItem1.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        Parar.MdiParent = Me
        Parar.Show()

    End Sub

    Private Sub HistoriqueToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        HistoriqA.MdiParent = Me
        HistoriqA.Show()

    End Sub

    ''' <summary>
    ''' Me.Close raises FormClosing, so quitting from the menu also takes the database copy and
    ''' closes entre.
    ''' </summary>
    Private Sub QuiterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles QuiterToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub BackupEtRéstorationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BackupEtRéstorationToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        BacuprestAr.MdiParent = Me
        BacuprestAr.Show()
    End Sub

    Private Sub BackupToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        ParamBackup.MdiParent = Me
        ParamBackup.Show()

    End Sub

    Private Sub جديدToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles جديدToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        DevisAr.MdiParent = Me
        DevisAr.Show()

    End Sub

    Private Sub HhToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HhToolStripMenuItem.Click
        ' The page opens in the system's default browser through xdg-open, not in one of the
        ' embedded browser controls.
        Process.Start("xdg-open", "http://www.shop.example")
    End Sub

    Private Sub RechercherToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RechercherToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        HistoriqA.MdiParent = Me
        HistoriqA.Show()
    End Sub

    Private Sub جديدToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles جديدToolStripMenuItem1.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        BonPourAr.MdiParent = Me
        BonPourAr.Show()
    End Sub

    Private Sub بحثToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles بحثToolStripMenuItem1.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        FormRBonArab.MdiParent = Me
        FormRBonArab.Show()
    End Sub

    Private Sub بحثToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles بحثToolStripMenuItem.Click
        WebBrowser1.Visible = False
        WebBrowser2.Visible = False
        RechercherDevi.MdiParent = Me
        RechercherDevi.Show()
    End Sub
End Class
