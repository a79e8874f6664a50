Imports System.Data.OleDb

''' <summary>
''' Hands out control numbers for one entity's tblF499R2cW2c forms (ControlNumberCorr) from the
''' ranges stored in tblControlNumbers for that table, and saves the used part of each range.
''' </summary>
Public Class ControlNumbers

    Private TaxReturn As Object
    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer

    ''' <summary>
    ''' Connection and EntityID come from the return type that matches MyHostType; a return of
    ''' another type fails the cast.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)
        Me.TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            With CType(theTaxReturn, AnnualTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
        ElseIf MyHostType = ReturnType.PARENT Then
            With CType(theTaxReturn, PayrollTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
        Else
            With CType(theTaxReturn, IELTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
        End If
    End Sub

    ''' <summary>
    ''' Numbers only corrections not e-filed whose ControlNumberCorr is empty, in the sort order of
    ''' the sort settings. True when there is nothing to number; False after a message when the
    ''' ranges are too small, or after an error.
    ''' </summary>
    Public Function AssignControlNumbers() As Boolean
        Try
            Dim ds As New dsClientData
            Dim tablename As String = ds.tblF499R2cW2c.TableName
            ' Ranges are read in ControlFrom order, so lower ranges are used up before higher
            ' ones.
            Dim daControlNumbers As New OleDbDataAdapter("SELECT * FROM tblControlNumbers WHERE ControlForm = ? AND EntityID = ? ORDER BY ControlFrom", Me.Connection)
            daControlNumbers.SelectCommand.Parameters.AddWithValue("ControlForm", tablename)
            daControlNumbers.SelectCommand.Parameters.AddWithValue("EntityID", EntityID)
            ' OleDb binds ? placeholders by position, so the parameters are added in the order
            ' ControlMax, then ControlFormID. SourceColumn makes Update take each value from the
            ' changed row.
            Dim CNUpdate As New OleDbCommand("UPDATE tblControlNumbers SET ControlMax = ? WHERE (ControlFormID = ?)", Me.Connection)
            CNUpdate.Parameters.Add(New OleDbParameter With {.SourceColumn = ds.tblControlNumbers.ControlMaxColumn.ColumnName})
            CNUpdate.Parameters.Add(New OleDbParameter With {.SourceColumn = ds.tblControlNumbers.ControlFormIDColumn.ColumnName})
            daControlNumbers.UpdateCommand = CNUpdate
            daControlNumbers.Fill(ds.tblControlNumbers)

            ' The ORDER BY list is built from the stored field names, so forms are numbered in the
            ' saved sort order.
            Dim daForms As New OleDbDataAdapter("SELECT * FROM tblF499R2cW2c WHERE EntityID = ? AND EFiled = 0 AND (ControlNumberCorr = '' OR ControlNumberCorr IS NULL) ORDER BY " & GetSortSettings(tablename), Me.Connection)
            daForms.SelectCommand.Parameters.AddWithValue("EntityID", EntityID)
            Dim FormUpdate As New OleDbCommand("UPDATE tblF499R2cW2c SET ControlNumberCorr = ? WHERE (F499R2cW2cID = ?)", Me.Connection)
            FormUpdate.Parameters.Add(New OleDbParameter With {.SourceColumn = ds.tblF499R2cW2c.ControlNumberCorrColumn.ColumnName})
            FormUpdate.Parameters.Add(New OleDbParameter With {.SourceColumn = ds.tblF499R2cW2c.F499R2cW2cIDColumn.ColumnName})
            daForms.UpdateCommand = FormUpdate
            daForms.Fill(ds.tblF499R2cW2c)

            Dim totalForms As Integer = ds.tblF499R2cW2c.Rows.Count
            ' With no unnumbered forms there is nothing to do, and the ranges are left unchanged.
            If totalForms <= 0 Then Return True
            Dim totalCN As Integer = 0
            For Each cn As dsClientData.tblControlNumbersRow In ds.tblControlNumbers.Rows
                ' ControlMax is the next unused number: ControlMax 91 and ControlTo 100 give 10.
                totalCN += CInt(cn.ControlTo - cn.ControlMax + 1)
            Next
            ' The remainder of every range is summed first, so a shortfall is reported before any
            ' number is reserved or written.
            If totalForms > totalCN Then
                MsgBox("You don't have suficient control numbers available for the amount of forms W2c you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Return False
            End If

            ' For example, 4 forms and a range with ControlMax 91 and ControlTo 100 yield
            ' 000000091 to 000000094, and count ends at 4.
            For Each r As dsClientData.tblControlNumbersRow In ds.tblControlNumbers.Rows
                Dim totalNumbers As Integer = CInt(r.ControlTo - r.ControlMax + 1)
                Dim count As Integer = 0
                For i As Integer = 0 To totalNumbers - 1
                    count += 1
                    ds.CNtoAssignDT.AddCNtoAssignDTRow(Format(i + r.ControlMax, "000000000"), r.ControlFormID)
                    ' Once there are as many numbers as forms, this check and the outer one both
                    ' stop, leaving later ranges untouched.
                    If ds.CNtoAssignDT.Rows.Count >= totalForms Then Exit For
                Next
                ' This becomes the next unused number: 91 plus 4 gives 000000095 in the example
                ' above.
                r.ControlMax = Format(count + r.ControlMax, "000000000")
                If ds.CNtoAssignDT.Rows.Count >= totalForms Then Exit For
            Next

            Dim counter As Integer = 0
            For Each w2c As dsClientData.tblF499R2cW2cRow In ds.tblF499R2cW2c.Rows
                ' Forms take numbers in query order. counter stays in range because the list ends
                ' with exactly totalForms rows once the total has been checked.
                w2c.ControlNumberCorr = ds.CNtoAssignDT(counter).ControlNumber
                counter += 1
            Next
            ' Forms are saved before the ranges' new ControlMax values.
            daForms.Update(ds.tblF499R2cW2c)
            daControlNumbers.Update(ds.tblControlNumbers)
            Return True
        Catch ex As Exception
            MyErrorHandler(ex)
            ' After the error is shown, False is returned; any update already sent stays in the
            ' database.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The ORDER BY list from the sort settings of tableName, in SortOrder; SocialSecurityNoCorr
    ''' when there are none.
    ''' </summary>
    Private Function GetSortSettings(ByVal tableName As String) As String
        Dim ds As New dsClientData
        Dim da As New dsClientDataTableAdapters.tblSortSettingsTableAdapter
        da.Connection = Me.Connection
        ' Only the saved settings for tableName are loaded.
        da.Fill(ds.tblSortSettings, tableName)
        Dim fields As New List(Of String)
        ' Field names are taken in the row order the adapter returns.
        For Each r As dsClientData.tblSortSettingsRow In ds.tblSortSettings.Rows
            fields.Add(r.FieldName)
        Next
        If fields.Count = 0 Then Return "SocialSecurityNoCorr"
        ' For example, saved fields A then B give "A, B".
        Return String.Join(", ", fields)
    End Function
End Class
