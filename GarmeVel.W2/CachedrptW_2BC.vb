<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptW_2BC
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
	
    ''' <summary>
    ''' Each call builds a new rptW_2BC, so nothing from an earlier request carries over.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim oRpt As New rptW_2BC
		' Gives the report this component's site, so both share one container.
		oRpt.Site = MyBase.Site
		Return oRpt
	End Function
	
	Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) _
           As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Dim key As String
		'The default cache key is produced internally by the ReportDocument.BuildCacheKeyFromRequestContext,  
		'method override this method to produce a cache key by yourself. 
		'Note: the generated cache key can not be too long, we recommend less than 128 characters. 
		key = Nothing
		Return key
	End Function
	
    ''' <summary>
    ''' Setter ignores assignments; this stays True.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always False, whatever is assigned, so cached copies keep their own logon details.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Library default lifetime; assigning has no effect.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'Do nothing
        End Set
    End Property
End Class
