' Part of the report stand-ins (CrystalReports.vb, ReportViewer.vb): the read-only text box in
' which both viewers show what they are given.
Public Class PlainTextView
    Inherits TextBox

    Public Sub New()
        Multiline = True
        [ReadOnly] = True
        ScrollBars = ScrollBars.Both
    End Sub

    ''' <summary>Shows the text from its start.</summary>
    Protected Sub ShowText(value As String)
        Text = value
        [Select](0, 0)
    End Sub
End Class
