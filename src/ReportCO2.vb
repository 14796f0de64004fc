''' <summary>
''' The typed report of ReportCO2.rpt, created by CachedReportCO2.
''' </summary>
Public Class ReportCO2
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument

    Public Sub New()
        Load(New CalCam().AppPath() & "\ReportCO2.rpt")
    End Sub

End Class
