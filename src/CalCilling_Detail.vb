' Report class of CalCilling_Detail.rpt, as Visual Studio generates it; the .rpt layout is not to be had, so
' the class declares that the layout has no text objects to set.
Public Class CalCilling_Detail
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub
End Class
