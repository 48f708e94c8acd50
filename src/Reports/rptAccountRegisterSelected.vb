''' <summary>
''' Crystal Reports report class adding nothing to ReportClass beyond its name.
''' </summary>
Public Class rptAccountRegisterSelected
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
