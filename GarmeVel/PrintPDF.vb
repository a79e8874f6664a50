' Fills a Crystal report with the given e-file confirmation data plus the company number and name
' from the first basic-info row, then opens it in a preview window while a two-step progress bar
' runs.
Imports CrystalDecisions.Shared
Imports VALRENO.Utilities

Public Class PrintPDF

    Public Sub PrintEFConf(ByVal dsDatatoPrint As dsEFConfirm, ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Dim MyProgress As New VALRENO.Utilities.ProgressBar("Creating MMTF Document", 0, 100, 1)
        Dim entity As New dsEntityInfo
        Dim entityrow As dsEntityInfo.tblBasicInfoRow
        Dim taBasicInfo As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter

        ' This lookup runs before the Try, so an empty basic-info table makes Item(0) throw
        ' straight to the caller with no progress bar or message box.
        taBasicInfo.Connection = Conn
        taBasicInfo.Fill(entity.tblBasicInfo)
        entityrow = entity.tblBasicInfo.Item(0)
        MyProgress.progressMax = 2
        Try
            MyProgress.Show()
            MyProgress.IncreaseProgress()
            rpt.SetDataSource(dsDatatoPrint)
            rpt.SetParameterValue("CompanyNo", entityrow.CompanyIDNumber)
            rpt.SetParameterValue("CompanyName", entityrow.CompanyName)

            MyProgress.IncreaseProgress()
            Dim Prev As VALRENO.Utilities.ReportPreview = New VALRENO.Utilities.ReportPreview(rpt, "Magnetic Media Tramital Form")
            MyProgress.Close()
            Prev.Show()

        Catch ex As Exception
            MyProgress.Close()
            MsgBox(ex.Message)

        End Try

    End Sub


End Class
