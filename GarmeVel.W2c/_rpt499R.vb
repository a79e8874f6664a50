' Wraps embedded Crystal Reports layouts as strongly typed report classes, and pairs each one with
' a component that the report engine can cache. Each ReportClass subclass names its .rpt resource
' and exposes its layout sections and parameter fields by fixed position. Those accessors
' therefore depend on the order in which the items are stored inside the .rpt, not on their names.
' Each Cached companion implements ICachedReport: the engine calls CreateReport to get a fresh
' report carrying the component's Site, then reads the caching flags and timeout from getters that
' return fixed values. Every property setter here has an empty body, so assignments are accepted
' but discarded.
Imports GarmeVel.CodeClasses
Imports Microsoft.VisualBasic

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Data.SqlClient

''' <summary>
''' Three output modes for a generated PDF. No member here reads it, so whatever each value means is
''' decided by the code that switches on it.
''' </summary>
Public Enum PDFAction
    Print
    Preview
    Save
End Enum

''' <summary>
''' Cacheable factory for the CopyA variant of report 499R. The ToolboxBitmap attribute only chooses
''' the designer icon, taken from the "report.bmp" resource next to ExportOptions.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
 Public Class Cachedrpt499R_2cW2cCopyA
  Inherits System.ComponentModel.Component
  Implements CrystalDecisions.ReportSource.ICachedReport

  ''' <summary>
  ''' Builds a new report object on every call and copies this component's Site onto it, so the
  ''' report can reach the same container services the component was sited in. If the component is
  ''' not sited, Site is Nothing and the report gets Nothing too.
  ''' </summary>
  Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
    Dim rpt As New rpt499R_2cW2cCopyA
    rpt.Site = Me.Site
    Return rpt
  End Function

  ''' <summary>
  ''' Always returns Nothing, whatever the request context. No custom key is supplied, so the engine
  ''' uses its own key for the cached job.
  ''' </summary>
  Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    Dim key As String = Nothing

    Return key
  End Function

  ''' <summary>
  ''' Always True, so the engine may keep report jobs built from this factory. Setting the property
  ''' has no effect.
  ''' </summary>
  Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
    Get
      Return True
    End Get
    Set
    End Set
  End Property

  ''' <summary>
  ''' False keeps database logon details from being shared between cached jobs. The empty setter
  ''' means callers cannot switch it on.
  ''' </summary>
  Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
      Return False
    End Get
    Set
    End Set
  End Property

  ''' <summary>
  ''' The cache lifetime comes from the shared library constant. Changing the lifetime means
  ''' replacing this getter, because assigning the property is ignored.
  ''' </summary>
  Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
      Return CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set
    End Set
  End Property

End Class
''' <summary>
''' Typed wrapper for the CopyBC layout of report 499R. It has five sections and two parameters,
''' matching its CopyD and Original siblings.
''' </summary>
Public Class rpt499R_2cW2cCopyBC
  Inherits ReportClass

  ''' <summary>
  ''' Short resource file name the Crystal base class uses to locate the layout. The hyphens must
  ''' match the embedded file name exactly, even though the class name uses underscores.
  ''' </summary>
  Public Overrides Property ResourceName() As String
    Get
      Return "rpt499R-2cW2cCopyBC.rpt"
    End Get
    Set
    End Set
  End Property
  ''' <summary>
  ''' Always True. The empty setter discards assignments, as it does on every other property in this
  ''' file.
  ''' </summary>
  Public Overrides Property NewGenerator() As Boolean
    Get
      Return True
    End Get
    Set
    End Set
  End Property
  ''' <summary>
  ''' Manifest resource name: the "GarmeVel." prefix plus the file name. Renaming the namespace or
  ''' moving the .rpt breaks loading at run time, because this string is not checked at compile
  ''' time.
  ''' </summary>
  Public Overrides Property FullResourceName() As String
    Get
      Return "GarmeVel.rpt499R-2cW2cCopyBC.rpt"
    End Get
    Set
    End Set
  End Property

  ''' <summary>
  ''' Sections are fetched by index, so Section1 is whatever the layout stores first. If the .rpt
  ''' has fewer than five sections, reading Section5 fails with an out-of-range error. The
  ''' attributes hide these accessors from the designer's property grid and from serialization.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(0)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(1)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(2)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(3)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(4)
    End Get
  End Property

  ''' <summary>
  ''' Returns the parameter in position 0, not a parameter looked up by name. If the parameters in
  ''' the .rpt are reordered, IEL and Language swap their meanings without any error.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_IEL() As CrystalDecisions.Shared.IParameterField
    Get
      Return DataDefinition.ParameterFields(0)
    End Get
  End Property

  ''' <summary>
  ''' Position 1 in the layout's parameter list. Values are set through the returned IParameterField
  ''' before the report is run.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_Language() As CrystalDecisions.Shared.IParameterField
    Get
      Return DataDefinition.ParameterFields(1)
    End Get
  End Property

End Class
''' <summary>
''' Same caching contract as the CopyA factory, but it produces the CopyBC report.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedrpt499R_2cW2cCopyBC
  Inherits System.ComponentModel.Component
  Implements CrystalDecisions.ReportSource.ICachedReport

  Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
    ' A fresh instance each time, so callers never share a report object through this factory.
    ' Only the engine's cache can reuse a job.
    Dim rpt As New rpt499R_2cW2cCopyBC
    rpt.Site = Me.Site
    Return rpt
  End Function

  ''' <summary>
  ''' Always Nothing, so the engine falls back to its default key for this report.
  ''' </summary>
  Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    Dim key As String = Nothing

    Return key
  End Function

  Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
    Get
      Return True
    End Get
    Set
    End Set
  End Property

  Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
      Return False
    End Get
    Set
    End Set
  End Property

  ''' <summary>
  ''' The timeout constant is shared by every factory in this file, so changing it affects all of
  ''' them together.
  ''' </summary>
  Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
      Return CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set
    End Set
  End Property

End Class
''' <summary>
''' Typed wrapper for the CopyD layout. Its accessors mirror CopyBC, with sections at indexes 0 to 4
''' and parameters at 0 and 1.
''' </summary>
Public Class rpt499R_2cW2cCopyD
  Inherits ReportClass

  Public Overrides Property ResourceName() As String
    Get
      Return "rpt499R-2cW2cCopyD.rpt"
    End Get
    Set
    End Set
  End Property
  Public Overrides Property NewGenerator() As Boolean
    Get
      Return True
    End Get
    Set
    End Set
  End Property
  ''' <summary>
  ''' Must equal the embedded resource's full name. A mismatch only shows up when the report is
  ''' first loaded, not at compile time.
  ''' </summary>
  Public Overrides Property FullResourceName() As String
    Get
      Return "GarmeVel.rpt499R-2cW2cCopyD.rpt"
    End Get
    Set
    End Set
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(0)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(1)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(2)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(3)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(4)
    End Get
  End Property

  ''' <summary>
  ''' Position-based, like the CopyBC accessor. It assumes the CopyD layout declares IEL first.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_IEL() As CrystalDecisions.Shared.IParameterField
    Get
      Return DataDefinition.ParameterFields(0)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_Language() As CrystalDecisions.Shared.IParameterField
    Get
      Return DataDefinition.ParameterFields(1)
    End Get
  End Property

End Class
''' <summary>
''' Caching factory for CopyD. Its flags and timeout are identical to the other factories.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedrpt499R_2cW2cCopyD
  Inherits System.ComponentModel.Component
  Implements CrystalDecisions.ReportSource.ICachedReport

  ''' <summary>
  ''' Each call yields a new CopyD object sited in this component's container.
  ''' </summary>
  Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
    Dim rpt As New rpt499R_2cW2cCopyD
    rpt.Site = Me.Site
    Return rpt
  End Function

  Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    Dim key As String = Nothing

    Return key
  End Function

  Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
    Get
      Return True
    End Get
    Set
    End Set
  End Property

  ''' <summary>
  ''' Always False, so cached CopyD jobs keep separate database logons.
  ''' </summary>
  Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
      Return False
    End Get
    Set
    End Set
  End Property

  Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
      Return CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set
    End Set
  End Property

End Class
''' <summary>
''' Typed wrapper for the rpt499R-2cW2cOriginal.rpt layout. It exposes the same five sections and
''' the same two positional parameters as the Copy layouts.
''' </summary>
Public Class rpt499R_2cW2cOriginal
  Inherits ReportClass

   Public Overrides Property ResourceName() As String
    Get
      Return "rpt499R-2cW2cOriginal.rpt"
    End Get
    Set
    End Set
  End Property
  Public Overrides Property NewGenerator() As Boolean
    Get
      Return True
    End Get
    Set
    End Set
  End Property
  ''' <summary>
  ''' The resource path follows the same "GarmeVel." plus file-name pattern. The file name must keep
  ''' its hyphens.
  ''' </summary>
  Public Overrides Property FullResourceName() As String
    Get
      Return "GarmeVel.rpt499R-2cW2cOriginal.rpt"
    End Get
    Set
    End Set
  End Property

  ''' <summary>
  ''' Index 0 of ReportDefinition.Sections. Adding or removing a section in this .rpt shifts what
  ''' Section1 to Section5 return.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(0)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(1)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(2)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(3)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(4)
    End Get
  End Property

  ''' <summary>
  ''' Parameter 0 is taken to be IEL. This holds only while the layout keeps it first.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_IEL() As CrystalDecisions.Shared.IParameterField
    Get
      Return DataDefinition.ParameterFields(0)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_Language() As CrystalDecisions.Shared.IParameterField
    Get
      Return DataDefinition.ParameterFields(1)
    End Get
  End Property
End Class
''' <summary>
''' Factory for the Original layout, with the same fixed cache settings as the other factories.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedrpt499R_2cW2cOriginal
  Inherits System.ComponentModel.Component
  Implements CrystalDecisions.ReportSource.ICachedReport

  Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
    Dim rpt As New rpt499R_2cW2cOriginal
    rpt.Site = Me.Site
    Return rpt
  End Function

  ''' <summary>
  ''' No customised key: Nothing for every request.
  ''' </summary>
  Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    Dim key As String = Nothing

    Return key
  End Function

  Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
    Get
      Return True
    End Get
    Set
    End Set
  End Property

  Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
      Return False
    End Get
    Set
    End Set
  End Property

  ''' <summary>
  ''' Uses the shared default cache lifetime, and assignments to the property are ignored.
  ''' </summary>
  Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
      Return CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set
    End Set
  End Property

End Class

''' <summary>
''' Typed wrapper for the import-error layout. It differs from the 499R classes in having a single
''' parameter.
''' </summary>
Public Class rptImportError
  Inherits ReportClass

     Public Overrides Property ResourceName() As String
    Get
      Return "rptImportError.rpt"
    End Get
    Set
    End Set
  End Property
  Public Overrides Property NewGenerator() As Boolean
    Get
      Return True
    End Get
    Set
    End Set
  End Property
  ''' <summary>
  ''' The resource name is built the same way as in the other classes, so the embedded file must be
  ''' rptImportError.rpt under the GarmeVel namespace.
  ''' </summary>
  Public Overrides Property FullResourceName() As String
    Get
      Return "GarmeVel.rptImportError.rpt"
    End Get
    Set
    End Set
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(0)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(1)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(2)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(3)
    End Get
  End Property

  ''' <summary>
  ''' Fifth section by position. This fails if the layout has only four.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(4)
    End Get
  End Property

  ''' <summary>
  ''' The layout's only typed parameter, at index 0. Any other parameter added to the .rpt has no
  ''' accessor here and must be reached through DataDefinition.ParameterFields.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_CompanyName() As CrystalDecisions.Shared.IParameterField
    Get
      Return DataDefinition.ParameterFields(0)
    End Get
  End Property

End Class
''' <summary>
''' Caching factory for the import-error report. It follows the same contract as the 499R factories.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptImportError
  Inherits System.ComponentModel.Component
  Implements CrystalDecisions.ReportSource.ICachedReport

  ''' <summary>
  ''' Creates a new import-error report for each request and passes this component's Site on to it.
  ''' </summary>
  Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
    Dim rpt As New rptImportError
    rpt.Site = Me.Site
    Return rpt
  End Function

  Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    Dim key As String = Nothing

    Return key
  End Function

  Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
    Get
      Return True
    End Get
    Set
    End Set
  End Property

  ''' <summary>
  ''' False, so logon details are not shared between cached import-error jobs.
  ''' </summary>
  Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
      Return False
    End Get
    Set
    End Set
  End Property

  ''' <summary>
  ''' The same default timeout as every other factory in this file.
  ''' </summary>
  Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
      Return CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set
    End Set
  End Property

End Class

'**************************** End of Class *************************
