' Report class of CrystalReport_InsertCoinLog3.rpt, as Visual Studio generates it; the .rpt layout is not to be had, so
' the class declares the layout's text objects.
Public Class CrystalReport_InsertCoinLog3
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
        DeclareText("Text21", "Text23", "Text24", "Text25")
    End Sub
End Class
