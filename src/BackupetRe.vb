''' <summary>
''' Backup and restore: copies the database beside the program (Facturation.sdf) to a file the
''' user chooses, or a chosen backup back over it. Both choosers open in the backup location
''' that ParamBackup sets (My.Settings.FileInstall).
''' </summary>
Public Class BackupetRe
    Protected Done As String = "L'opération est effectuée avec succès..!"

    Private ReadOnly Property Database As String
        Get
            Return IO.Path.Combine(My.Application.Info.DirectoryPath, "Facturation.sdf")
        End Get
    End Property

    Private Sub Bt_backup_Click(sender As System.Object, e As System.EventArgs) Handles Bt_backup.Click
        SaveFileDialog1.InitialDirectory = My.Settings.FileInstall
        SaveFileDialog1.FileName = "Facturation.sdf"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        IO.File.Copy(Database, SaveFileDialog1.FileName, True)
        MsgBox(Done, MsgBoxStyle.Information, "confirmation")
    End Sub

    Private Sub Bt_restore_Click(sender As System.Object, e As System.EventArgs) Handles Bt_restore.Click
        OpenFileDialog1.InitialDirectory = My.Settings.FileInstall
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        IO.File.Copy(OpenFileDialog1.FileName, Database, True)
        MsgBox(Done, MsgBoxStyle.Information, "confirmation")
    End Sub
End Class
