''' <summary>The electronic-filing confirmation sheet (English), a report of dsEFConfirm.</summary>
Public Class rptEFConfirmation
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptEFConfirmation.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class

''' <summary>The electronic-filing confirmation sheet (Spanish).</summary>
Public Class rptEFConfirmation_SPA
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptEFConfirmation_SPA.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
