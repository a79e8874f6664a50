' Contract for a main application module: it is initialized with an IsFull flag, contributes a
' navigation button per tax return file, reports its type and the versions of its modules.
Namespace PluginInterface
    Public Interface MainOptions
        Property Host() As IPluginHost

        Sub Initialize(ByVal IsFull As Boolean)
        Sub Dispose()
        Sub ReloadSettings()

        ReadOnly Property Name() As String
        ReadOnly Property Version() As String

        ReadOnly Property MainType() As MainTypes
        ReadOnly Property ActivationCode() As Integer
        ReadOnly Property NavigationButton(ByVal PayrollTaxReturn As PayrollTaxReturn) As VALRENO.NavigationBar.NavigateBarButton

        ReadOnly Property ModuleVersions As System.Collections.Specialized.StringCollection

        Function CreateStructure(ByVal PayrollTaxReturn As PayrollTaxReturn) As Boolean
        Function FileConsistency(ByVal PayrollTaxReturn As PayrollTaxReturn) As Boolean
        ''' <summary>
        ''' Besides the structure and consistency functions it shares with InformativeReturn, a main
        ''' module can also create a new tax year in the file.
        ''' </summary>
        Function CreateNewTaxYear(ByVal PayrollTaxReturn As PayrollTaxReturn) As Boolean
        Function ConvertFromPreviousYear(ByVal PayrollTaxReturn As PayrollTaxReturn, ByVal PreviousConnnection As System.Data.OleDb.OleDbConnection, ByVal ProgressIndicator As VALRENO.Utilities.ProgressBar) As Boolean

    End Interface

    ''' <summary>
    ''' Categories a main module reports through MainType.
    ''' </summary>
    Public Enum MainTypes
        Employee
        PayrollBasic
        PayrollPro
        Returns
        Reports
    End Enum
End Namespace
