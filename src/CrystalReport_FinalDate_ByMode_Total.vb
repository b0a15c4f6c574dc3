' Report class of CrystalReport_FinalDate_ByMode_Total.rpt, as Visual Studio generates it; the .rpt layout is not to be had, so
' the class declares the layout's text objects.
Public Class CrystalReport_FinalDate_ByMode_Total
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
        DeclareText("Text21", "Text23")
    End Sub
End Class
