''' <summary>
''' Holds CrystalReportViewer1, which SabtEV in frmSabtE fills with a report.
''' </summary>
Public Class frmRptVeiw

End Class
