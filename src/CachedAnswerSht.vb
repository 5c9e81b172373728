''' <summary>
''' Cache wrapper that the Crystal Reports engine can use to build and hold AnswerSht instances.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedAnswerSht
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' Always True, and any value assigned to this property or the two below is discarded.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always False, so cached copies are not given shared database logon details.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Builds a new report on each call and hands it this component's Site, so it sits in the same
    ''' container.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As AnswerSht = New AnswerSht()
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing is returned, so no customized key is supplied and the default key applies.
        Dim key As String = Nothing

        'The key is used to uniquely identify a particular instance of a cached report for retrieval
        'The default is good when the report doesn't have parameters OR
        'the number of parameters are few and their values take on only a few discrete values
        'Since the number of cached instances of the report that can be in memory is limited by
        'the Cache Storage Size, you want to customize the key when the number of parameters is
        'large and/or they can take on many distinct values.  In such cases, pick the most significant
        'parameters that you think will be used frequently for viewing the report (the more requests to
        'view a report with the same parameter values the better the utilization of the cache) and
        'use them in the GetCustomizedCacheKey to return a key based on the actual runtime values of those
        'parameters.

        Return key
    End Function
End Class
