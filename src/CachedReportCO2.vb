' Exposes ReportCO2 to a Crystal Reports report cache as an ICachedReport component. CreateReport
' builds the report, and the getters below fix its cache settings; every setter discards the value
' assigned to it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedReportCO2
    Inherits Component
    Implements ICachedReport
#Region " Component Designer generated code "



#End Region

#Region " Auto-Generated "

    ''' <summary>
    ''' Each call builds a new ReportCO2 and hands it this component's Site.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport

        Dim oReport As New ReportCO2

        oReport.Site = Me.Site

        CreateReport = oReport

    End Function

    ''' <summary>
    ''' Returns Nothing for every request, so no request-specific key is supplied.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey

        Dim key As String = Nothing

        GetCustomizedCacheKey = key

    End Function

    ''' <summary>
    ''' Always True, whatever is assigned.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            IsCacheable = True
        End Get
        Set(ByVal Value As Boolean)
            'Do nothing
        End Set
    End Property


    ''' <summary>
    ''' Always False, whatever is assigned.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ShareDBLogonInfo = False
        End Get
        Set(ByVal Value As Boolean)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always CachedReportConstants.DEFAULT_TIMEOUT, whatever is assigned.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
            'Do nothing
        End Set
    End Property
#End Region
End Class
