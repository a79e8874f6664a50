Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>The 480.30 report, page 1, over the return's data set (tblRptF48030).</summary>
Public Class rpt48030P1
    Inherits ReportClass

    ''' <summary>
    ''' Neither name property keeps an assigned value, because both setters are empty and the
    ''' getters return fixed strings.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "rpt48030P1.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Always True, and the empty setter discards any assignment.
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' The full name is the short name with the GarmeVel root namespace in front, and it
            ' names the page 1 layout.
            Return "GarmeVel.rpt48030P1.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class
