''' <summary>
''' Form that shows the FileInstall setting in TextBox1 when it loads, and on Button1 stores the
''' edited text back, saves the settings and confirms.
''' </summary>
Public Class ParamBackup

    Private Sub ParamBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.FileInstall.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.FileInstall = TextBox1.Text.ToString
        My.Settings.Save()
        MsgBox("L'opération est éfféctuer avec succès..!", MsgBoxStyle.Information, "confirmation")
    End Sub
End Class
