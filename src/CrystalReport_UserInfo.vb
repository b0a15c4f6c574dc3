' Report class of CrystalReport_UserInfo.rpt, as Visual Studio generates it; the .rpt layout is not to be had, so
' the class declares the layout's text objects and its parameter HIP.
Public Class CrystalReport_UserInfo
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
        DeclareText("Text30")
        DeclareParameter("HIP")
    End Sub
End Class
