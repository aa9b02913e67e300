''' <summary>
''' The Arabic client list: the job of ajouterncl (the clients loaded, edited and saved), with
''' Arabic captions, right to left.
''' </summary>
Public Class clientar
    Inherits ajouterncl

    Public Sub New()
        Text = "قائمة الزبائن"
        RightToLeft = RightToLeft.Yes
        DataGridViewTextBoxColumn1.HeaderText = "الاسم"
        DataGridViewTextBoxColumn2.HeaderText = "العنوان"
        DataGridViewTextBoxColumn3.HeaderText = "الهاتف"
    End Sub
End Class
