''' <summary>
''' Shows the report of a quote or a voucher, set by the caller in CrystalReportViewer1.
''' </summary>
Public Class FormViewRD

End Class
