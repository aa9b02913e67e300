' Edits company details kept in application settings and a logo image kept in a database table.
' The Load handler fills the text boxes from My.Settings and shows any stored logo. Button1 writes
' the boxes back and saves them. Button3 picks a picture file, and Button2 stores that picture as
' PNG bytes, inserting or updating through LogoTableAdapter.
Imports System.IO

Public Class Parar

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim tva As Single
        ' If the rate does not parse, the handler exits before any setting is assigned, so no
        ' field is saved.
        If Not Single.TryParse(Tx_tva.Text, tva) Then
            MsgBox("قيمة رقمية غير صالحة", MsgBoxStyle.Critical, "خطأ")
            Exit Sub
        End If
        'recuperer les donnees
        My.Settings.Addresse = Tx_adres.Text
        My.Settings.AI = Tx_aimpo.Text
        My.Settings.MF = Tx_mf.Text
        My.Settings.NIS = Tx_nis.Text
        My.Settings.RC = Tx_rc.Text
        My.Settings.RIB = Tx_rib.Text
        My.Settings.rs = Tx_rs.Text
        My.Settings.Tel = Tx_tel.Text
        My.Settings.Lacation = Tx_location.Text
        ' The rate was parsed above with the current culture, the same one the Load handler uses
        ' when showing the value, before any setting changes.
        My.Settings.tva = tva
        My.Settings.Activite = T_activité.Text
        My.Settings.currency = Cb_curr.Text.ToString
        My.Settings.curencyc = Cb_cc.Text.ToString

        ' Without Save, the assigned values would last only until the application closes.
        My.Settings.Save()
        MsgBox("تم التسجل بنجاح", MsgBoxStyle.Information, "التسجيل")


    End Sub
    ''' <summary>
    ''' The image is encoded to PNG in memory and copied into an array with upper bound Length - 1,
    ''' for example 1200 elements for a 1200-byte stream.
    ''' </summary>
    Public Function convertImage(ByVal myImage As Image) As Byte()
        Dim strm As New MemoryStream
        myImage.Save(strm, System.Drawing.Imaging.ImageFormat.Png)
        Dim mybyte(strm.Length - 1) As Byte
        ' Save leaves the position at the end of the stream, so without rewinding, Read would copy
        ' nothing.
        strm.Position = 0.0
        strm.Read(mybyte, 0, strm.Length)
        Return mybyte
    End Function
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        ' Clearing FileName first means that a cancelled dialog leaves it Nothing, and the picture
        ' is kept.
        OpenFileDialog1.FileName = Nothing
        OpenFileDialog1.ShowDialog()

        If Not (OpenFileDialog1.FileName = Nothing) Then
            PictureBox1.ImageLocation = OpenFileDialog1.FileName
        End If

    End Sub
    Public Function convertByteImage(ByVal mybytes() As Byte) As Image

        ' Image.FromStream needs its stream to stay open while the image is in use, so it is not
        ' disposed here.
        Dim mystream1 As New System.IO.MemoryStream(mybytes)
        convertByteImage = Image.FromStream(mystream1)

    End Function

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        If IsNothing(PictureBox1.Image) = True Then
            MsgBox("....إختر صورة ", MsgBoxStyle.Critical, "خطأ")
        Else
            Me.Facturerap.logo.Clear()
            ' Refilling shows whether a row exists: with an empty table the bytes are inserted,
            ' otherwise updated, with 1 as the second argument in both cases.
            Me.LogoTableAdapter.Fill(Me.Facturerap.logo)
            If Me.Facturerap.logo.Rows.Count = 0 Then

                Me.LogoTableAdapter.Insert(convertImage(PictureBox1.Image), 1)

            Else
                Me.LogoTableAdapter.Update(convertImage(PictureBox1.Image), 1)
            End If
            Me.Facturerap.logo.Clear()
            Me.LogoTableAdapter.Fill(Me.Facturerap.logo)
            MsgBox("الصورة أضيفت بنجاح", MsgBoxStyle.Information, "التأكيد")

        End If


    End Sub

    Private Sub Parar_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The first column of the first row is read back as PNG bytes.
        Me.LogoTableAdapter.Fill(Me.Facturerap1.logo)
        If Me.Facturerap1.logo.Rows.Count <> 0 Then
            PictureBox1.Image = convertByteImage(CType(Me.Facturerap1.logo.Rows(0).Item(0), Byte()))

        End If

        Me.LogoTableAdapter.Fill(Me.Facturerap.logo)
        'charger les donnees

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
        T_activité.Text = My.Settings.Activite
        Cb_curr.Text = My.Settings.currency
        Cb_cc.Text = My.Settings.curencyc
    End Sub

End Class
