Imports CrystalDecisions.CrystalReports.Engine

'''<summary>
'''480.7C report, the employer's copy; Printpdf gives it dsClientData (tblRptF4807C) and the Amended, IEL and
'''Language parameters.
'''</summary>
Public Class rpt4807CDup
    Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "rpt4807CDup.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "GarmeVel.rpt4807CDup.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
End Class
