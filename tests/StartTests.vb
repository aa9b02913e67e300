Imports Facturation.My

''' <summary>
''' The program's start: login, the main windows' database copy, clients, users, backup.
''' </summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new database and a new application data folder.
    ''' </summary>
    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Dispose()
        Next
        ' This clears the logged-in name, so a login in one test is not seen by the next.
        username = Nothing
    End Sub

    Private Shared Function LogIn(user As String, pass As String, arabic As Boolean) As Screens
        ' The default instance is used, the same one the assertions read through MyProject.Forms.
        Dim screen = MyProject.Forms.entre
        screen.Show()
        screen.Tx_user.Text = user
        screen.Tx_pass.Text = pass
        ' The choice picks the main window: checked opens faacc, unchecked opens Accueil, as the
        ' tests below show.
        screen.Rb_arabe.Checked = arabic
        Return Screens.Run(AddressOf screen.Bt_connexion.PerformClick)
    End Function

    <Fact>
    Public Sub LoginOpensTheChosenMainWindowWithTheUserName()
        ' The name is typed in capitals, yet the login succeeds and the label shows "admin", so
        ' the lookup ignores case and the label shows the stored name.
        Dim seen = LogIn("ADMIN", "admin", arabic:=True)

        Assert.Empty(seen.Messages)
        Assert.False(MyProject.Forms.entre.Visible)
        Assert.True(MyProject.Forms.faacc.Visible)
        Assert.Equal("admin", MyProject.Forms.faacc.Lb_Utilisateur.Text)
    End Sub

    <Fact>
    Public Sub LoginWithAWrongPasswordShowsAMessageAndOpensNothing()
        ' A wrong password gives one message, leaves the login window shown and opens no Accueil.
        Dim seen = LogIn("admin", "nimda", arabic:=False)

        Assert.Single(seen.Messages)
        Assert.True(MyProject.Forms.entre.Visible)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(window) TypeOf window Is Accueil)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowKeepsACopyThatTheNextStartRestores()
        ' The folder that ApplicationData resolves to is the new one Fresh set through
        ' XDG_CONFIG_HOME.
        Dim copy = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Facturation", "Facturation.sdf")
        Dim main As New Accueil()
        main.Show()
        main.Close()
        ' Closing writes a byte-for-byte copy of the database.
        Assert.Equal(IO.File.ReadAllBytes(TestDatabase.Path), IO.File.ReadAllBytes(copy))

        ' A row with a long address goes only into the copy. Opening the main window again must
        ' restore the copy over the database, so the row then appears there.
        TestDatabase.Execute(copy, "INSERT INTO Client (RS, Addresse) VALUES ('Sarl Atlas', '" & New String("x"c, 5000) & "')")
        main = New Accueil()
        main.Show()

        Assert.Equal(1L, TestDatabase.Scalar("SELECT COUNT(*) FROM Client WHERE RS = 'Sarl Atlas'"))
    End Sub

    <Fact>
    Public Sub TheMainWindowsCloseEvenWhenTheDatabaseCannotBeCopied()
        Dim french As New Accueil()
        Dim arabic As New faacc()
        french.Show()
        arabic.Show()
        ' Without the database file, the copy made on closing cannot be taken. Both windows must
        ' still close and be disposed.
        IO.File.Delete(TestDatabase.Path)

        french.Close()
        arabic.Close()

        Assert.True(french.IsDisposed)
        Assert.True(arabic.IsDisposed)
    End Sub

    <Fact>
    Public Sub AClientAddedInTheListIsSaved()
        Dim clients As New ajouterncl()
        clients.Show()
        ' The new row is row 0, because the client table starts empty. Its name is typed into the
        ' RS column and then saved.
        clients.BindingNavigatorAddNewItem.PerformClick()
        Screens.Enter(clients.ClientDataGridView, 0, clients.DataGridViewTextBoxColumn1.Index, "Sarl Atlas")
        clients.ClientBindingNavigatorSaveItem.PerformClick()

        Assert.Equal(1L, TestDatabase.Scalar("SELECT COUNT(*) FROM Client WHERE RS = 'Sarl Atlas'"))
    End Sub

    <Fact>
    Public Sub AUserAddedInTheUsersScreenCanLogIn()
        Dim users As New FormUser()
        users.Show()
        users.Bt_nouveau.PerformClick()
        ' The new user is the grid's last row.
        Dim row = users.UserDataGridView.RowCount - 1
        Screens.Enter(users.UserDataGridView, row, users.UsernameColumn.Index, "sara")
        Screens.Enter(users.UserDataGridView, row, users.PassColumn.Index, "s3cret")
        users.Bt_enregistrer.PerformClick()

        LogIn("sara", "s3cret", arabic:=False)

        Assert.True(MyProject.Forms.Accueil.Visible)
        Assert.Equal("sara", MyProject.Forms.Accueil.Lb_Utilisateur.Text)
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsBackTheSavedDatabase()
        ' The backup file goes into the per-run temp folder, under a Guid name.
        Dim backupFile = IO.Path.Combine(IO.Path.GetTempPath(), "facturation-tests", Guid.NewGuid().ToString() & ".sdf")
        Dim screen As New BackupetRe()
        screen.Show()
        Dim saved = Screens.Run(AddressOf screen.Bt_backup.PerformClick, backupFile)
        ' This row is added after the backup. A restore must remove it, which the count of 0
        ' checks.
        TestDatabase.Execute(TestDatabase.Path, "INSERT INTO Client (RS) VALUES ('Sarl Atlas')")

        Dim restored = Screens.Run(AddressOf screen.Bt_restore.PerformClick, backupFile)

        ' Backup and restore each report exactly one message.
        Assert.Single(saved.Messages)
        Assert.Single(restored.Messages)
        Assert.Equal(0L, TestDatabase.Scalar("SELECT COUNT(*) FROM Client"))
    End Sub
End Class
