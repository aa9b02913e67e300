''' <summary>
''' The Arabic backup and restore: the job of BackupetRe, with Arabic captions, right to left.
''' </summary>
Public Class BacuprestAr
    Inherits BackupetRe

    Public Sub New()
        Done = "تمت العملية بنجاح"
        Text = "النسخ الاحتياطي والاسترجاع"
        RightToLeft = RightToLeft.Yes
        Bt_backup.Text = "حفظ نسخة احتياطية"
        Bt_restore.Text = "استرجاع نسخة احتياطية"
    End Sub
End Class
