''' <summary>
''' A return opened by the withholding host (PluginInterface.WithholdingReturn): its data file,
''' connection and entity, as the payroll host's PayrollTaxReturn holds them.
''' </summary>
Public Class InformativeTaxReturn
    Inherits PayrollTaxReturn

    Sub New(ByVal FilePath As String, Optional ByVal ShareMode As VALRENO.Utilities.MdbManagement.dbShareModes = VALRENO.Utilities.MdbManagement.dbShareModes.NotShare)
        MyBase.New(FilePath, ShareMode)
    End Sub

End Class
