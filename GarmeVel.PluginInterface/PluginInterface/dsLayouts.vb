Namespace PluginInterface
    ''' <summary>
    ''' The layouts in which import add-ins hand their rows to the host (ImportEmployeesEventArgs,
    ''' ImportPayrollsEventArgs). The columns are those of the data loaded into each table.
    ''' </summary>
    <System.ComponentModel.DesignerCategory("code")>
    Partial Public Class dsLayouts
        Inherits DataSet

        Public Sub New()
            DataSetName = "dsLayouts"
            Tables.Add(New EmployeeInformationLayoutDataTable)
            Tables.Add(New PayrollDetailLayoutDataTable)
        End Sub

        Public Class EmployeeInformationLayoutDataTable
            Inherits DataTable

            Public Sub New()
                MyBase.New("EmployeeInformationLayout")
            End Sub
        End Class

        Public Class PayrollDetailLayoutDataTable
            Inherits DataTable

            Public Sub New()
                MyBase.New("PayrollDetailLayout")
            End Sub
        End Class
    End Class
End Namespace
