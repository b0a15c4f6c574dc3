' Exposes the CrystalReport_DisCountLog_Net report through the Crystal Reports ICachedReport
' interface. The caching engine reads the fixed settings from the properties, calls CreateReport
' for a report instance and asks GetCustomizedCacheKey for a key.
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' The designer toolbox icon is the "report.bmp" resource taken from the assembly that defines
''' ExportOptions.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedCrystalReport_DisCountLog_Net
    Inherits Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' The getter always returns True and the empty setter drops any assigned value.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' The timeout is always the library's DEFAULT_TIMEOUT, whatever a caller assigns.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)

        End Set
    End Property

    ''' <summary>
    ''' Each call builds a new report and gives it this component's Site.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim tmpReport As CrystalReport_DisCountLog_Net = New CrystalReport_DisCountLog_Net()
        tmpReport.Site = Me.Site
        Return tmpReport
    End Function

    ''' <summary>
    ''' The request is not read, and every call returns Nothing.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function
End Class
