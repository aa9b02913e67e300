' Edits the company details kept in application settings and the logo image kept in a logo table.
' On load, the form shows the first stored logo and copies each setting into its text box or combo
' box. The save button writes every field back to settings. The logo buttons let the user pick an
' image file and store it as PNG bytes through LogoTableAdapter.
Imports System.Drawing.Imaging
Imports System.IO

Public Class Parametre
    Private Sub Parametre_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.LogoTableAdapter.Fill(Me.Facturerap1.logo)
        If Facturerap1.logo.Rows.Count <> 0 Then
            ' The first column of the first row holds the image bytes, which convertByteImage
            ' decodes for display.
            PictureBox1.Image = convertByteImage(CType(Facturerap1.logo.Rows.Item(0)(0), Byte()))
        End If

        LogoTableAdapter.Fill(Facturerap.logo)

        Tx_adres.Text = My.Settings.Addresse.ToString
        Tx_aimpo.Text = My.Settings.AI.ToString
        Tx_mf.Text = My.Settings.MF.ToString
        Tx_nis.Text = My.Settings.NIS.ToString
        Tx_rc.Text = My.Settings.RC.ToString
        Tx_rib.Text = My.Settings.RIB.ToString
        Tx_rs.Text = My.Settings.rs.ToString
        Tx_tel.Text = My.Settings.Tel.ToString
        Tx_location.Text = My.Settings.Lacation.ToString
        Tx_tva.Text = My.Settings.tva.ToString
        Tx_Activité.Text = My.Settings.Activite.ToString
        Cb_devise.Text = My.Settings.currency.ToString
        ComboBox1.Text = My.Settings.curencyc.ToString
        Tx_tax.Text = My.Settings.tax.ToString

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim tva As Single
        Dim tax As Single
        ' Both numbers are checked before any setting is assigned, so one bad entry leaves every
        ' setting unchanged.
        If Not Single.TryParse(Tx_tva.Text, tva) OrElse Not Single.TryParse(Tx_tax.Text, tax) Then
            MsgBox("Valeur numérique invalide", MsgBoxStyle.Critical, "erreur")
            Exit Sub
        End If
        My.Settings.Addresse = Tx_adres.Text
        My.Settings.AI = Tx_aimpo.Text
        My.Settings.MF = Tx_mf.Text
        My.Settings.NIS = Tx_nis.Text
        My.Settings.RC = Tx_rc.Text
        My.Settings.RIB = Tx_rib.Text
        My.Settings.rs = Tx_rs.Text
        My.Settings.Tel = Tx_tel.Text
        My.Settings.Lacation = Tx_location.Text
        ' The numeric fields were parsed above with the current culture, before any setting changes.
        My.Settings.tva = tva
        My.Settings.Activite = Tx_Activité.Text
        My.Settings.currency = Cb_devise.Text
        My.Settings.curencyc = ComboBox1.Text
        My.Settings.tax = tax

        ' Without Save, the assigned values are not kept for the next run of the application.
        My.Settings.Save()
        MsgBox("enregistrement avec succées", MsgBoxStyle.Information, "confirmation")
    End Sub
    Public Function convertImage(ByVal myImage As Image) As Byte()
        Dim myStream As New MemoryStream()

        myImage.Save(myStream, ImageFormat.Png)
        ' VB array bounds are inclusive, so a 1000-byte stream gives indices 0 to 999.
        Dim myBytes(myStream.Length - 1) As Byte
        ' Saving left the position at the end of the stream, so Read would copy nothing without
        ' this rewind.
        myStream.Position = 0
        myStream.Read(myBytes, 0, myStream.Length)

        Return myBytes
    End Function

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' If the dialog is cancelled, FileName stays cleared and the picture is not replaced.
        OpenFileDialog1.FileName = Nothing
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> Nothing Then
            PictureBox1.ImageLocation = OpenFileDialog1.FileName
        End If
    End Sub


    'function to converte Byte into image
    Public Function convertByteImage(ByVal mybytes() As Byte) As Image
        Dim myinputimage As Image
        Dim ms As New MemoryStream(mybytes)

        ' FromStream needs the stream kept open for as long as the image is used, so ms is not
        ' closed here.
        myinputimage = Bitmap.FromStream(ms)


        Return myinputimage
    End Function

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If (IsNothing(PictureBox1.Image)) Then
            MsgBox("Selectionnez une image ", vbCritical, "erreur")
            Exit Sub
        End If

        ' Refilling shows whether a logo row already exists: if there is none, the image is
        ' inserted, otherwise it is updated, with 1 passed as the second argument either way.
        Facturerap.logo.Clear()
        LogoTableAdapter.Fill(Facturerap.logo)
        If Facturerap.logo.Rows.Count = 0 Then
            LogoTableAdapter.Insert(convertImage(PictureBox1.Image), 1)
        Else
            LogoTableAdapter.Update(convertImage(PictureBox1.Image), 1)
        End If
        ' The table is reloaded so the dataset matches what was just stored.
        Facturerap.logo.Clear()
        LogoTableAdapter.Fill(Facturerap.logo)
        MsgBox("L'image est ajouter avec succés", MsgBoxStyle.Information, "confirmaion")

    End Sub

End Class
