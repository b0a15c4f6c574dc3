' Report class of CrystalReport_MemberLog.rpt, as Visual Studio generates it; the .rpt layout is not to be had, so
' the class declares the layout's text objects and its parameter HIP.
Public Class CrystalReport_MemberLog
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
        DeclareText("Text21", "Text23", "Text24", "Text8")
        DeclareParameter("HIP")
    End Sub
End Class
