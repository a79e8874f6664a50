''' <summary>
''' Edits the control number ranges that one entity keeps for form 480.7C, in a grid bound to the
''' tblControlNumbers table. The constructor takes the connection and entity from whichever tax
''' return class the host runs with, and adds a computed Total Numbers column. Load fills the bound
''' table and a second copy, dsOriginal, which btnSave_Click compares against. ComputeTotal pads
''' From and To after each cell edit, on load and before saving. btnSave_Click checks each row
''' against its loaded copy, asks before restarting a range, writes the table through the table
''' adapter and, when a restart was confirmed, has ControlNumbers reassign the numbers for the form.
''' </summary>
Public Class frmControlNumbers
    ''' <summary>
    ''' Kept as Object because it may be any of three return classes; New casts it by host type, and
    ''' btnSave_Click passes it unchanged to ControlNumbers.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer
    Private theFormType As String
    Private theFormName As String
    ''' <summary>
    ''' Copy of the rows as loaded, never bound to the grid; btnSave_Click looks up each row's
    ''' loaded values here by ControlFormID.
    ''' </summary>
    Private dsOriginal As New dsClientData

    Public Sub New(ByVal theTaxReturn As Object, ByVal FormName As String)
        InitializeComponent()
        Me.TaxReturn = theTaxReturn
        ' The host type decides which class TaxReturn is cast to; an object of another class makes
        ' CType throw here, before any data loads.
        If modUtilities.MyHostType = modUtilities.ReturnType.ANNUAL Then
            Dim theAnnualReturn As AnnualTaxReturn = CType(Me.TaxReturn, AnnualTaxReturn)
            Me.Connection = theAnnualReturn.FileConnection
            Me.EntityID = theAnnualReturn.EntityID
        ElseIf modUtilities.MyHostType = modUtilities.ReturnType.PARENT Then
            Dim theInformativeReturn As InformativeTaxReturn = CType(Me.TaxReturn, InformativeTaxReturn)
            Me.Connection = theInformativeReturn.FileConnection
            Me.EntityID = theInformativeReturn.EntityID
        Else
            Me.Connection = CType(Me.TaxReturn, IELTaxReturn).FileConnection
            Me.EntityID = CType(Me.TaxReturn, IELTaxReturn).EntityID
        End If


        Me.theFormName = "480.7C"
        Me.GroupBoxExt1.Text = Me.theFormName
        ' These defaults fill every new grid row, so an added row already belongs to this entity
        ' and form before anything is typed.
        Me.DsClientData.tblControlNumbers.EntityIDColumn.DefaultValue = Me.EntityID
        Me.DsClientData.tblControlNumbers.ControlFormColumn.DefaultValue = Me.theFormName

        Dim TotalNumbersColumn As New DataColumn()
        ' Counts a range inclusively: From 000000001 and To 000000100 give 100 - 1 + 1 = 100. Both
        ' ends are converted to Int64 so the padded text subtracts as numbers.
        TotalNumbersColumn.Expression = "convert([ControlTo], System.Int64) - convert([ControlFrom], System.Int64) + 1"
        TotalNumbersColumn.DataType = GetType(String)
        TotalNumbersColumn.ColumnName = "TotalNumbers"
        TotalNumbersColumn.Caption = "Total Numbers"

        ' The table gets the column before Load fills it; as an expression column it is recomputed
        ' from each row's From and To.
        Me.DsClientData.tblControlNumbers.Columns.Add(TotalNumbersColumn)


        Dim DataGridViewTotalNumbersColumn As New DataGridViewColumn(New DataGridViewTextBoxCell)
        With DataGridViewTotalNumbersColumn
            .DataPropertyName = "TotalNumbers"
            .HeaderText = "Total Control Numbers"
            ' Read-only, so the user can't type over the computed count and CellValidating lets
            ' the column through.
            .ReadOnly = True
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End With
        Me.TblControlNumbersDataGridView.Columns.Add(DataGridViewTotalNumbersColumn)

    End Sub

    Private Sub ExitForm()
        ' Drops an uncommitted row edit; nothing is written, since only btnSave_Click calls
        ' Update.
        Me.TblControlNumbersBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub frmControlNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblControlNumbersTableAdapter.Connection = Me.Connection
        ' The same query runs twice: the bound table takes the edits, while the copy in dsOriginal
        ' stays as loaded for the comparisons in btnSave_Click.
        Me.TblControlNumbersTableAdapter.Fill(Me.DsClientData.tblControlNumbers, Me.theFormName, Me.EntityID)
        Me.TblControlNumbersTableAdapter.Fill(Me.dsOriginal.tblControlNumbers, Me.theFormName, Me.EntityID)
        ' Mono's grid opens its new row as a pending AddNew: dropped so ComputeTotal commits no blank range, the grid bound anew.
        Me.TblControlNumbersBindingSource.CancelEdit()
        ' Pads the loaded From and To to nine digits before the grid shows them.
        ComputeTotal()
        Me.TblControlNumbersDataGridView.DataSource = Nothing : Me.TblControlNumbersDataGridView.DataSource = Me.TblControlNumbersBindingSource
    End Sub

    Private Sub TblControlNumbersDataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblControlNumbersDataGridView.CellEndEdit
        ComputeTotal()
    End Sub

    Private Sub TblControlNumbersDataGridView_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TblControlNumbersDataGridView.CellValidating
        ' From and To take a whole number only: other text, or none, makes the Total Numbers
        ' conversion throw when the row is committed. The cell stays in edit until one is typed or Esc
        ' undoes the edit.
        e.Cancel = Not Me.TblControlNumbersDataGridView.Columns(e.ColumnIndex).ReadOnly AndAlso Not Long.TryParse(CStr(e.FormattedValue), Nothing)
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If Not Me.TblControlNumbersBindingSource.Current Is Nothing Then
            Dim theRow As dsClientData.tblControlNumbersRow = CType(CType(Me.TblControlNumbersBindingSource.Current, DataRowView).Row, dsClientData.tblControlNumbersRow)
            ' A new row is saved with ControlMax equal to its From, so equality here means the
            ' range hasn't moved past its start; once it has, the row stays and the user is
            ' warned.
            If theRow.ControlMax = theRow.ControlFrom Then
                Me.TblControlNumbersBindingSource.RemoveCurrent()
            Else
                MsgBox("There are Control Number Asigned to " & Me.theFormName _
                & " Forms and cannot be deleted", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            End If
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The grid's own new row goes first (the screen closes after saving): left on it, Mono's grid
        ' commits another empty row while the rows below are dropped, and Save would fail on its empty From.
        Me.TblControlNumbersDataGridView.AllowUserToAddRows = False
        ComputeTotal()
        ' Rows left with no From (the grid's empty new rows) are dropped, not saved.
        For Each blank As dsClientData.tblControlNumbersRow In Me.DsClientData.tblControlNumbers.Select()
            If blank.ControlFrom.Trim = "" Then blank.Delete()
        Next
        Dim ForceReassignment As Boolean = True
        ' A restart confirmed on any row; ForceReassignment is set anew for each row.
        Dim RestartConfirmed As Boolean = False
        Dim theForm As ControlNumbers
        Dim writeRecord As Boolean = True
        Dim NewRecords As Boolean = False
        Dim DeletedRecord As Boolean = False
        For Each row As dsClientData.tblControlNumbersRow In Me.DsClientData.tblControlNumbers.Rows
            Dim rowOriginal As dsClientData.tblControlNumbersRow = CType(Me.dsOriginal.tblControlNumbers.NewRow, dsClientData.tblControlNumbersRow)
            Try
                ' If the lookup throws, rowOriginal stays the blank new row and ForceReassignment
                ' keeps its value from the previous row; a successful lookup clears the flag.
                rowOriginal = Me.dsOriginal.tblControlNumbers.FindByControlFormID(row.ControlFormID)
                ForceReassignment = False
            Catch
            End Try
            If row.RowState <> DataRowState.Added Then
                If row.RowState <> DataRowState.Deleted Then
                    ' Moving From, or a ControlMax below the loaded one, means a restart: the user
                    ' must confirm twice, and a No at either prompt puts From, To and ControlMax
                    ' back as loaded.
                    If row.ControlFrom <> rowOriginal.ControlFrom Or row.ControlMax < rowOriginal.ControlMax Then
                        ForceReassignment = True
                        If MsgBox("If you change the control ""From"" number any control number assigned previously to  " & Me.theFormName _
                            & " will be deleted. Do you want to continue?", MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.No Then
                            row.ControlFrom = rowOriginal.ControlFrom
                            row.ControlTo = rowOriginal.ControlTo
                            row.ControlMax = rowOriginal.ControlMax
                            ForceReassignment = False
                        ElseIf MsgBox("All control numbers assigned prevously to " & Me.theFormName _
                    & " will be deleted. Are you sure you want to continue?", MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.No Then
                            row.ControlFrom = rowOriginal.ControlFrom
                            row.ControlTo = rowOriginal.ControlTo
                            row.ControlMax = rowOriginal.ControlMax
                            ForceReassignment = False
                        End If
                        If ForceReassignment Then
                            ' A confirmed restart starts the range over at its From: a From of 500
                            ' sets ControlMax to 000000500.
                            row.ControlMax = Format(Long.Parse(row.ControlFrom), "000000000")
                            RestartConfirmed = True
                        End If
                    Else
                        ' With From kept, To may not fall below the loaded ControlMax. Return
                        ' leaves the form open with nothing written, though rows already changed
                        ' in this loop keep their changes.
                        If row.ControlTo < rowOriginal.ControlMax Then
                            MsgBox("The control number you specified is invalid because you have already assigned numbers.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
                            Return
                        ElseIf row.ControlTo <> rowOriginal.ControlTo Then
                            writeRecord = True
                        End If

                    End If
                Else
                    DeletedRecord = True
                End If
            Else
                ' A new row starts with ControlMax at its From, padded to nine digits, which is
                ' the state the delete button treats as unused.
                row.ControlMax = Format(Integer.Parse(row.ControlFrom), "000000000")
                NewRecords = True
            End If
        Next
        ' writeRecord starts True and is only ever set True, so every save that gets past the loop
        ' writes the table.
        If ForceReassignment Or writeRecord Or NewRecords Or DeletedRecord Then
            For Each row As dsClientData.tblControlNumbersRow In Me.DsClientData.tblControlNumbers.Rows
                If row.RowState <> DataRowState.Deleted Then
                    row.ControlForm = Me.theFormName
                End If
            Next
            ' Commits any pending row edit so Update sees it; Update then sends the added, changed
            ' and deleted rows through the adapter.
            Me.TblControlNumbersBindingSource.EndEdit()
            Me.TblControlNumbersTableAdapter.Update(Me.DsClientData.tblControlNumbers)
        End If
        ' Reassignment runs after Update, when a restart was confirmed on some row or the flag was
        ' left set by the last row.
        If ForceReassignment Or RestartConfirmed Then
            theForm = New ControlNumbers(Me.TaxReturn)
            theForm.ReAssignControlNumbers(Me.theFormName)
        End If
        ' The form closes after saving whether or not anything was written.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ExitForm()
    End Sub

    ''' <summary>
    ''' Pads From and To of every live row to nine digits, so 42 becomes 000000042, and stamps the
    ''' form name. A row still missing From or To (one cell typed so far) is left as it is.
    ''' </summary>
    Private Sub ComputeTotal()
        Dim theFunctions As New VALRENO.Utilities.Functions
        ' Commits the grid's current edit to its row first, so the loop reads the values just
        ' typed.
        Me.TblControlNumbersBindingSource.EndEdit()
        Dim TotalNumbers As Integer = 0
        For Each rowNumbers As dsClientData.tblControlNumbersRow In Me.DsClientData.tblControlNumbers.Rows
            ' Deleted rows are skipped, since reading their fields throws; IsNumeric leaves
            ' half-filled rows as typed.
            If rowNumbers.RowState <> DataRowState.Deleted AndAlso IsNumeric(rowNumbers.ControlFrom) AndAlso IsNumeric(rowNumbers.ControlTo) Then
                Dim ControlFrom As Long = CLng(rowNumbers.ControlFrom)
                Dim ControlTo As Long = CLng(rowNumbers.ControlTo)
                rowNumbers.ControlForm = Me.theFormName
                ' Fixed-width text, so 42 becomes 000000042; a value longer than nine digits is
                ' kept in full.
                rowNumbers.ControlFrom = Format(ControlFrom, "000000000")
                rowNumbers.ControlTo = Format(ControlTo, "000000000")
            End If
        Next

        Me.TblControlNumbersBindingSource.EndEdit()
        ' Repaints the grid so the padded values and recomputed totals show at once.
        Me.TblControlNumbersDataGridView.Refresh()
    End Sub
End Class
