Imports VALRENO.Utilities
Imports System.Data.OleDb
Public Class frmControlNumbers
    Dim TaxReturn As Object
    Dim Connection As OleDbConnection
    Dim EntityID As Integer

    ''' <summary>
    ''' Snapshot of the rows as loaded. On save it is compared with the edited rows to tell whether
    ''' a range that may already be in use was changed.
    ''' </summary>
    Dim dsOriginal As New dsClientData

    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.TaxReturn = theTaxReturn
        If modUtilities.MyHostType = modUtilities.ReturnType.ANNUAL Then
            Dim objTaxReturn As AnnualTaxReturn = DirectCast(theTaxReturn, AnnualTaxReturn)
            Me.Connection = objTaxReturn.FileConnection
            Me.EntityID = objTaxReturn.EntityID
        ElseIf modUtilities.MyHostType = modUtilities.ReturnType.PARENT Then
            Dim objTaxReturn As PayrollTaxReturn = DirectCast(theTaxReturn, PayrollTaxReturn)
            Me.Connection = objTaxReturn.FileConnection
            Me.EntityID = objTaxReturn.EntityID
        Else
            Dim objTaxReturn As IELTaxReturn = DirectCast(theTaxReturn, IELTaxReturn)
            Me.Connection = objTaxReturn.FileConnection
            Me.EntityID = objTaxReturn.EntityID
        End If
        ' Defaults let a row added through the navigator belong to this entity and form without
        ' the user typing them.
        Me.DsClientData.tblControlNumbers.EntityIDColumn.DefaultValue = Me.EntityID
        Me.DsClientData.tblControlNumbers.ControlFormColumn.DefaultValue = Me.DsClientData.tblF499R2W2.TableName


        'Add TotalNumbers column
        Dim ColTotalNumbers As New DataColumn
        With ColTotalNumbers
            ' Counts both ends of the range: From 000000100 and To 000000199 give 100.
            .Expression = "convert([ControlTo], System.Int32) + 1 - convert([ControlFrom], System.Int32)"
            .DataType = GetType(String)
            .ColumnName = "TotalNumbers"
            .Caption = "Total Numbers"
        End With

        Me.DsClientData.tblControlNumbers.Columns.Add(ColTotalNumbers)

        'Add Total column to grid
        Dim colTotalNumbersGrid As New DataGridViewColumn(New DataGridViewTextBoxCell())
        With colTotalNumbersGrid
            .DataPropertyName = "TotalNumbers"
            .HeaderText = "Total Control Numbers"
            .ReadOnly = True
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End With
        Me.TblControlNumbersDataGridView.Columns.Add(colTotalNumbersGrid)
    End Sub
    Private Sub ExitForm()
        Me.TblControlNumbersBindingSource.CancelEdit()
        Me.Close()
    End Sub
    Private Sub frmControlNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblControlNumbersTableAdapter.Connection = Me.Connection
        Me.TblControlNumbersTableAdapter.Fill(Me.DsClientData.tblControlNumbers, Me.DsClientData.tblF499R2W2.TableName, Me.EntityID)
        ' The same query fills the snapshot, so both copies start identical.
        Me.TblControlNumbersTableAdapter.Fill(Me.dsOriginal.tblControlNumbers, Me.DsClientData.tblF499R2W2.TableName, Me.EntityID)

        Me.ComputeTotal()
    End Sub
    Private Sub ComputeTotal()
        Dim objFunction As New VALRENO.Utilities.Functions
        Dim objRow As dsClientData.tblControlNumbersRow
        Dim TotalNumbers As Integer = 0
        Dim ControlFrom As Integer
        Dim ControlTo As Integer
        ' Commits the grid's pending edit so the row state reflects it.
        Me.TblControlNumbersBindingSource.EndEdit()

        For Each objRow In Me.DsClientData.tblControlNumbers.Rows
            ' A row still missing From or To (one cell typed so far) is left as it is.
            If objRow.RowState <> DataRowState.Unchanged AndAlso Not objRow.IsNull("ControlFrom") AndAlso Not objRow.IsNull("ControlTo") Then
                ControlFrom = CInt(objRow.ControlFrom)
                ControlTo = CInt(objRow.ControlTo)
                objRow.ControlForm = Me.DsClientData.tblF499R2W2.TableName
                ' Setting ControlMax to From marks the range as having no numbers handed out. The
                ' delete check relies on this. For example, 42 becomes "000000042".
                objRow.ControlMax = Format(ControlFrom, "000000000")
                objRow.ControlFrom = Format(ControlFrom, "000000000")
                objRow.ControlTo = Format(ControlTo, "000000000")
            End If
        Next
        Me.TblControlNumbersBindingSource.EndEdit()
        Me.TblControlNumbersDataGridView.Refresh()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The grid's own new row goes first (the screen closes after saving): left on it, Mono's grid
        ' commits another empty row while the rows below are dropped, and that row would be saved.
        Me.TblControlNumbersDataGridView.AllowUserToAddRows = False
        ' Rows left with no From (the grid's empty new rows), and new rows left with no To, are
        ' dropped, not saved. A stored range with no To is kept.
        For Each blank As dsClientData.tblControlNumbersRow In Me.DsClientData.tblControlNumbers.Select()
            If blank.IsNull("ControlFrom") OrElse (blank.RowState = DataRowState.Added AndAlso blank.IsNull("ControlTo")) Then blank.Delete()
        Next
        Dim blnDoUpdate As Boolean = True
        Dim NewControlNumber As Boolean = False
        Dim blnDoReAssign As Boolean = False
        ' blnDoUpdate is reset for each row found below; a restart confirmed on any row is kept here.
        Dim blnConfirmed As Boolean = False

        For Each objRow As dsClientData.tblControlNumbersRow In Me.DsClientData.tblControlNumbers.Rows
            Dim OrigRow As dsClientData.tblControlNumbersRow = Me.dsOriginal.tblControlNumbers.NewRow
            Try
                OrigRow = Me.dsOriginal.tblControlNumbers.FindByControlFormID(objRow.ControlFormID)
                blnDoUpdate = False
            Catch
            End Try

            If objRow.RowState <> DataRowState.Added Then
                If objRow.RowState <> DataRowState.Deleted Then
                    ' Values are zero-padded to nine digits, so string comparison follows numeric
                    ' order. ComputeTotal resets ControlMax on any edited row, so a lower Max
                    ' means the used marker was reset.
                    If objRow.ControlFrom <> OrigRow.ControlFrom Or _
                        objRow.ControlMax < OrigRow.ControlMax Then
                        blnDoUpdate = True
                        ' Both prompts must be answered Yes. A No at either one restores the
                        ' stored values of this row and asks no reassignment for it.
                        If MsgBox("If you change the control ""From"" number any control number assigned previously to  F 499 R-2/W2 will be deleted. Do you want to continue?", vbYesNo, My.Settings.MsgBoxTitle) = vbNo Then
                            objRow.ControlFrom = OrigRow.ControlFrom
                            objRow.ControlTo = OrigRow.ControlTo
                            objRow.ControlMax = OrigRow.ControlMax
                            blnDoUpdate = False
                        ElseIf MsgBox("All control numbers assigned prevously to W2 will be deleted. Are you sure you want to continue?", vbYesNo, My.Settings.MsgBoxTitle) = vbNo Then
                            objRow.ControlFrom = OrigRow.ControlFrom
                            objRow.ControlTo = OrigRow.ControlTo
                            objRow.ControlMax = OrigRow.ControlMax
                            blnDoUpdate = False
                        End If
                        If blnDoUpdate Then blnConfirmed = True
                    ElseIf objRow.ControlTo <> OrigRow.ControlTo Then
                        ' A new end of a range with no number handed out only needs to be written.
                        blnDoReAssign = True
                    End If
                Else
                    ' A deleted range only needs to be written. It does not trigger reassignment.
                    blnDoReAssign = True
                End If

            Else
                NewControlNumber = True
            End If

        Next
        If blnConfirmed Then blnDoUpdate = True

        If blnDoUpdate = True Or NewControlNumber = True Or blnDoReAssign = True Then
            Me.TblControlNumbersBindingSource.EndEdit()
            Me.TblControlNumbersTableAdapter.Update(Me.DsClientData.tblControlNumbers)
            MsgBox("Save Complete.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If
        ' Reassignment runs only after the update has been written, so the new ranges are stored
        ' first.
        If blnDoUpdate = True Then
            Dim objControlNumbers As New ControlNumbers(Me.TaxReturn)
            objControlNumbers.ReAssignControlNumbers()
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ExitForm()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If Me.TblControlNumbersBindingSource.Current Is Nothing Then
            Return
        End If
        Dim objRowView As DataRowView = CType(Me.TblControlNumbersBindingSource.Current, DataRowView)
        Dim objRow As dsClientData.tblControlNumbersRow = DirectCast(objRowView.Row, dsClientData.tblControlNumbersRow)
        ' The navigator has no DeleteItem bound and the grid disallows row deletion, so this is
        ' the only delete path. A range may go only while none of its numbers has been assigned.
        If objRow.ControlMax = objRow.ControlFrom Then
            Me.TblControlNumbersBindingSource.RemoveCurrent()
        Else
            MsgBox("There are Control Number Asigned to 499R-2/W-2 Forms and cannot be deleted", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If

    End Sub

    Private Sub TblControlNumbersDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblControlNumbersDataGridView.CellEndEdit
        ' Pads the values and resets ControlMax as soon as a cell edit ends.
        Me.ComputeTotal()
    End Sub

    Private Sub TblControlNumbersDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TblControlNumbersDataGridView.CellValidating
        ' From and To take a whole number only: other text, or none, makes the Total Numbers
        ' conversion throw when the row is committed. The cell stays in edit until one is typed or Esc
        ' undoes the edit.
        e.Cancel = Not Me.TblControlNumbersDataGridView.Columns(e.ColumnIndex).ReadOnly AndAlso Not Integer.TryParse(CStr(e.FormattedValue), Nothing)
    End Sub

End Class
