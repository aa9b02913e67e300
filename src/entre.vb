''' <summary>
''' The login, the program's first form: checks the user name and password against table [user]
''' (only an active user is found), then hides itself and opens the main window in the chosen
''' language. It stays open, hidden, until the main window closes it, which ends the program.
''' </summary>
Public Class entre

    Private Sub Bt_connexion_Click(sender As System.Object, e As System.EventArgs) Handles Bt_connexion.Click
        Dim users As New FacturationDataSet.userDataTable()
        If UserTableAdapter.FillBy(users, Tx_user.Text, Tx_pass.Text) = 0 Then
            MsgBox("Nom d'utilisateur ou mot de passe incorrect" & vbCrLf & "اسم المستخدم أو كلمة المرور غير صحيحة", MsgBoxStyle.Critical, "erreur")
            Exit Sub
        End If
        username = users(0).username
        Me.Hide()
        If Rb_arabe.Checked Then
            faacc.Show()
        Else
            Accueil.Show()
        End If
    End Sub
End Class
