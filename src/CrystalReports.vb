Imports CrystalDecisions.CrystalReports.Engine

' The Crystal report classes of the quotes and vouchers. Their .rpt layouts belong to the
' renderer, which is not rebuilt: each is a ReportDocument of the stand-in in stubs/.

''' <summary>The quote (parameters ml, telc, mtel, act, ad).</summary>
Public Class CrystalReportDevis
    Inherits ReportDocument
End Class

''' <summary>The Arabic quote (parameters ml, telc, mtel, act, ad).</summary>
Public Class Copie_de_CrystalReportDevis
    Inherits ReportDocument
End Class

''' <summary>The voucher in A5 (parameters ml, telc, mtel, mad).</summary>
Public Class A5CrystalBonPour
    Inherits ReportDocument
End Class

''' <summary>The voucher in full format (parameters ml, telc, mtel, mad).</summary>
Public Class CrystalBonPour
    Inherits ReportDocument
End Class

''' <summary>The Arabic voucher in A5 (parameters ml, telc, mtel, mad).</summary>
Public Class arab_A5CrystalBonPour
    Inherits ReportDocument
End Class
