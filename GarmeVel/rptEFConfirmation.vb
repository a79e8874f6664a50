Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The electronic-filing confirmation sheet (English): the tables of dsEFConfirm (the last accepted
''' filing of each form, and every filing with its status) with the CompanyNo and CompanyName
''' parameters PrintPDF.PrintEFConf sets.
''' </summary>
Public Class rptEFConfirmation
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptEFConfirmation.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GarmeVel.rptEFConfirmation.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class

''' <summary>The electronic-filing confirmation sheet (Spanish).</summary>
Public Class rptEFConfirmation_SPA
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptEFConfirmation_SPA.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GarmeVel.rptEFConfirmation_SPA.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
