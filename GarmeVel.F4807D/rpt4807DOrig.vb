' Pairs the typed report class rpt4807DOrig with its layout, embedded under
' GarmeVel.rpt4807DOrig.rpt, and supplies Cachedrpt4807DOrig for the report-source cache. The
' engine uses FullResourceName to find the layout. The Section and Parameter properties then
' return entries from the loaded report by fixed index. Because every setter here is empty, the
' cache settings and resource names are exactly what the getters return.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System

Public Class rpt4807DOrig
    Inherits ReportClass

    ''' <summary>
    ''' Simply calls the ReportClass constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' File name of the embedded layout; the setter drops any assignment.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rpt4807DOrig.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always True for the base class, since the setter is empty.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Must equal the embedded resource's manifest name, GarmeVel. followed by the file name, for
    ''' the layout to be found.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "GarmeVel.rpt4807DOrig.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) and DesignerSerializationVisibility.Hidden keep these properties out of the
    ''' property grid and out of designer-written code. Sections are fetched by index 0 to 4, so the
    ''' layout has to supply five sections in this order.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    ''' <summary>
    ''' Positional access: Parameter_Amended is field 0, Parameter_Language is 1 and Parameter_IEL
    ''' is 2. Only the order of parameters in the .rpt decides what each property returns; their
    ''' names in the layout play no part.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Amended() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Language() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_IEL() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
End Class

''' <summary>
''' Component the report-source cache calls to create rpt4807DOrig instances; its toolbox icon comes
''' from the ExportOptions assembly.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class Cachedrpt4807DOrig
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' True every time; nothing is stored by the setter.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' Reports False for ShareDBLogonInfo; the setter is a no-op.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' Lifetime is CachedReportConstants.DEFAULT_TIMEOUT; it cannot be overridden through the
    ''' setter.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' Returns a fresh report per call and shares this component's Site with it, which is Nothing
    ''' when the component is unsited.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt as rpt4807DOrig = New rpt4807DOrig
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' The incoming request has no effect; the result is Nothing for every call.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) as String Implements ICachedReport.GetCustomizedCacheKey
        Dim key as String = Nothing

        'The following is the default implementation
        'If using the ReportClass requestContext.ReportSourceID for the key (the default), then
        'it is not necessary to override this method

        Return key
    End Function

End Class
