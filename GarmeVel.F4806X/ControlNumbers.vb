' Hands out control numbers for 480.6 information forms of one entity from that entity's stored
' number ranges. The constructor reads the database connection and entity ID from the tax return
' object, and every method then queries through that shared connection. AssignControlNumbers
' numbers forms that are not e-filed and have no number yet, ReAssignControlNumbers renumbers
' forms already e-filed, and VerifyControlNumbers only checks that some numbers remain. Both
' assigning methods order the forms by the columns GetSortSettings returns and take numbers from
' each range starting at its ControlMax. They then write the numbers back and advance ControlMax,
' so the next run continues where this one stopped.
Option Explicit On

Imports System.Data.OleDb
Imports CR = CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Public Class ControlNumbers
    Private cls As VALRENO.Utilities.Functions
    ''' <summary>
    ''' Held as Object because its concrete class depends on the host type; only its connection and
    ''' entity ID are read from it.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDbConnection
    ''' <summary>
    ''' Set once in the constructor and concatenated into every query below, so each query only sees
    ''' this entity's rows.
    ''' </summary>
    Private EntityID As Integer

    Sub New(ByVal theTaxReturn As Object)
        Me.TaxReturn = theTaxReturn

        ' MyHostType decides which class the tax return is cast to; any host type other than
        ' ANNUAL or PARENT is treated as an IELTaxReturn, and an object of a different class makes
        ' CType throw an InvalidCastException.
        If MyHostType = ReturnType.ANNUAL Then
            With CType(Me.TaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        ElseIf MyHostType = ReturnType.PARENT Then
            With CType(Me.TaxReturn, InformativeTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With

        Else
            With CType(Me.TaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With

        End If
    End Sub

    ''' <summary>
    ''' Returns True when numbers were assigned or there was nothing to number, and False when the
    ''' ranges are too short or an exception was passed to ErrorHandler.
    ''' </summary>
    Public Function AssignControlNumbers(ByVal FormType As String) As Boolean
        'Control Numbers
        Dim oProgressBar As New VALRENO.Utilities.ProgressBar("Control Numbers", 0, 100, 1)

        oProgressBar.progressMax = 8
        oProgressBar.InitializeProgress()
        oProgressBar.Show()
        oProgressBar.IncreaseProgress()

        Dim theForm As String = ""
        Dim LastControlNumber As Long
        Dim oDA As OleDbDataAdapter
        Dim oDA2 As OleDbDataAdapter
        Dim ds As dsClientData
        Dim oParam As OleDbParameter
        Dim iControlNumber As Long
        Dim theCNProperty As String
        Dim theSortOrder As String
        Dim ixCounter As Long
        Dim iAssignedCN As Long
        Dim iCN As Long
        Dim oCommand As OleDbCommand
        Dim oCommand2 As OleDbCommand
        Dim oCNRow As dsClientData.tblControlNumbersRow
        Dim iCNRange As Long
        Dim iRowCounterForCN As Long
        Dim oCNRangeRow As dsClientData.tblControlNumbersRow
        Dim iCNTotalRange As Long
        Dim oNewCNRow As dsClientData.CNtoAssignDTRow
        Dim ix As Integer
        Dim oW2Row As dsClientData.tblF4806XRow

        ' FormType codes map to the form names stored in tblControlNumbers.ControlForm; an
        ' unrecognized code leaves theForm empty, so the range query looks for ControlForm = ''.
        Select Case FormType
            Case "2"
                theForm = "480.6A"
            Case "3"
                theForm = "480.6B"
            Case "5"
                theForm = "480.6C"
            Case "X"
                theForm = "480.6D"
        End Select
        Try
            oProgressBar.IncreaseProgress()
            ds = New dsClientData

            LastControlNumber = 0

            theCNProperty = theForm

            theSortOrder = GetSortSettings(FormType)
            ' Ranges come back ordered by ControlFrom, so lower ranges are used up before higher
            ' ones.
            Dim str2Select As String = "SELECT * FROM tblControlNumbers WHERE ControlForm='" & theForm & "' AND EntityID=" & EntityID & "  ORDER BY ControlFrom; "
            oDA2 = New OleDbDataAdapter(str2Select, Connection)

            oCommand = New OleDbCommand
            ' OleDb binds ? placeholders by position, so the parameters must be added as
            ' ControlMax then ControlFormID; SourceColumn lets the adapter fill each one from the
            ' changed row during Update.
            oCommand.CommandText = "UPDATE tblControlNumbers SET ControlMax = ? WHERE (ControlFormID = ?);"
            oCommand.Connection = Connection
            oParam = New OleDbParameter
            oParam.SourceColumn = ds.tblControlNumbers.ControlMaxColumn.ColumnName
            oCommand.Parameters.Add(oParam)
            oParam = New OleDbParameter
            oParam.SourceColumn = ds.tblControlNumbers.ControlFormIDColumn.ColumnName
            oCommand.Parameters.Add(oParam)
            oDA2.UpdateCommand = oCommand
            oDA2.Fill(ds.tblControlNumbers)

            oProgressBar.IncreaseProgress()
            ' Loads only forms of this type that are not e-filed and have an empty or null control
            ' number, in the order from GetSortSettings; that order decides which form receives
            ' which number.
            str2Select = "SELECT * FROM tblF4806X INNER JOIN tblPayees ON tblF4806X.PayeeID = tblPayees.PayeeID WHERE tblF4806X.EntityID=" & EntityID & " AND tblF4806X.Efiled=0 AND tblF4806X.F4806XType= ? AND (tblF4806X.ControlNumber='' or  tblF4806X.ControlNumber is null) ORDER BY " & theSortOrder & ";"
            oDA = New OleDbDataAdapter(str2Select, Connection)
            oDA.SelectCommand.Parameters.AddWithValue("F4806XType", If(FormType, ""))

            Dim iLastRow As Long

            oCommand2 = New OleDbCommand
            oCommand2.CommandText = "UPDATE tblF4806X SET ControlNumber = ? WHERE (F4806XID = ?);"
            oCommand2.Connection = Connection
            oParam = New OleDbParameter
            oParam.SourceColumn = ds.tblF4806X.ControlNumberColumn.ColumnName
            oCommand2.Parameters.Add(oParam)
            oParam = New OleDbParameter
            oParam.SourceColumn = ds.tblF4806X.F4806XIDColumn.ColumnName
            oCommand2.Parameters.Add(oParam)
            oProgressBar.IncreaseProgress()
            oDA.UpdateCommand = oCommand2
            oDA.Fill(ds.tblF4806X)
            ' Number of forms that need a control number.
            iLastRow = ds.tblF4806X.Rows.Count

            iAssignedCN = 0
            ' ControlMax holds the next unused number of a range, so ControlTo - ControlMax + 1 is
            ' how many remain; e.g. ControlTo 104 with ControlMax 102 leaves 102, 103 and 104,
            ' three numbers.
            For Each oCNRow In ds.tblControlNumbers.Rows
                iCNRange = CLng(oCNRow.ControlTo - oCNRow.ControlMax + 1)
                iAssignedCN += iCNRange
            Next

            ' Having no forms to number counts as success.
            If iLastRow <= 0 Then
                oProgressBar.Close()
                Return True
            End If


            oProgressBar.IncreaseProgress()
            ' The shortage check runs before anything is staged or written, so a shortage leaves
            ' both tables unchanged.
            If iLastRow > iAssignedCN Then
                MsgBox("You don't have suficient control numbers available for the amount of forms you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                oProgressBar.Close()
                Return False
            End If
            oProgressBar.IncreaseProgress()

            ' Candidate numbers are staged in CNtoAssignDT range by range until there is one per
            ' form. Example: five forms with ranges 100-104 (ControlMax 102) and 200-299
            ' (ControlMax 200) stage 102, 103, 104, 200 and 201, each padded to nine digits such
            ' as 000000102.
            For Each oCNRangeRow In ds.tblControlNumbers.Rows
                iCNTotalRange = CLng(oCNRangeRow.ControlTo - oCNRangeRow.ControlMax + 1)
                iRowCounterForCN = 0
                ' A fully used range gives iCNTotalRange 0, so this loop does nothing and that
                ' range's ControlMax stays as it is.
                For ix = 0 To iCNTotalRange - 1
                    iRowCounterForCN += 1
                    oNewCNRow = ds.CNtoAssignDT.NewCNtoAssignDTRow
                    oNewCNRow.CNRangeID = oCNRangeRow.ControlFormID
                    oNewCNRow.ControlNumber = Format(ix + oCNRangeRow.ControlMax, "000000000")
                    ds.CNtoAssignDT.AddCNtoAssignDTRow(oNewCNRow)
                    If ds.CNtoAssignDT.Rows.Count >= iLastRow Then Exit For
                Next
                ' ControlMax advances by the count taken from this range; in the example it
                ' becomes 105 and 202, so the first range then has 104 - 105 + 1 = 0 numbers left.
                oCNRangeRow.ControlMax = Format(iRowCounterForCN + oCNRangeRow.ControlMax, "000000000")
                ' Repeats the inner check so that later ranges are neither used nor advanced once
                ' enough numbers are staged.
                If ds.CNtoAssignDT.Rows.Count >= iLastRow Then Exit For
            Next


            oProgressBar.IncreaseProgress()


            iCN = 0
            ' Forms and staged numbers are matched by position, form i getting staged number i;
            ' the earlier count check ensures there is a staged number for each form.
            For Each oW2Row In ds.tblF4806X.Rows
                oW2Row.ControlNumber = ds.CNtoAssignDT.Rows(iCN)(ds.CNtoAssignDT.ControlNumberColumn.ColumnName)
                iCN += 1
            Next


            oProgressBar.IncreaseProgress()
            ' Writes the form numbers first and then the advanced ControlMax values; each adapter
            ' sends an UPDATE only for the rows changed above.
            oDA.Update(ds.tblF4806X)
            oDA2.Update(ds.tblControlNumbers)

            oProgressBar.IncreaseProgress()

            oProgressBar.Close()

            Return True


        Catch ex As Exception
            ' Any failure is reported through ErrorHandler and the method returns False.
            ErrorHandler(ex)
            oProgressBar.Close()
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Only checks that at least one number remains in this form's ranges; it does not compare this
    ''' against the number of forms, so True does not mean AssignControlNumbers will find enough.
    ''' </summary>
    Public Function VerifyControlNumbers(ByVal FormType As String) As Boolean
        Dim oProgressBar As New VALRENO.Utilities.ProgressBar("Control Numbers", 0, 100, 1)
        Dim theForm As String = ""
        oProgressBar.progressMax = 6
        oProgressBar.InitializeProgress()
        oProgressBar.Show()
        oProgressBar.IncreaseProgress()

        Select Case FormType
            Case "2"
                theForm = "480.6A"
            Case "3"
                theForm = "480.6B"
            Case "5"
                theForm = "480.6C"
            Case "X"
                theForm = "480.6D"
        End Select
        'Verify available Control Numbers
        oProgressBar.IncreaseProgress()
        Dim ds As New dsClientData
        Dim da As New dsClientDataTableAdapters.tblControlNumbersTableAdapter
        oProgressBar.IncreaseProgress()
        ' The typed table adapter takes the form name and entity ID as Fill arguments instead of
        ' building the SQL text here.
        da.Fill(ds.tblControlNumbers, theForm, EntityID)

        Dim iLastControlNumber As Long
        Dim oCNRow As dsClientData.tblControlNumbersRow
        iLastControlNumber = 0
        oProgressBar.IncreaseProgress()
        For Each oCNRow In ds.tblControlNumbers.Rows
            ' Same remaining-count formula as in AssignControlNumbers: ControlTo - ControlMax + 1
            ' for each range.
            iLastControlNumber += CLng(oCNRow.ControlTo - oCNRow.ControlMax + 1)
        Next
        oProgressBar.IncreaseProgress()
        If iLastControlNumber = 0 Then
            MsgBox("You don't have suficient control numbers available for the amount of forms W2 you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            oProgressBar.Close()
            Return False
        End If
        oProgressBar.IncreaseProgress()
        oProgressBar.Close()
        Return True
    End Function

    ''' <summary>
    ''' Gives fresh numbers to forms already e-filed and overwrites any control number they hold,
    ''' using the same staging and write-back as AssignControlNumbers. Unlike that method, it
    ''' returns False when no forms match and shows a success message at the end.
    ''' </summary>
    Public Function ReAssignControlNumbers(FormType As Object) As Boolean
        'Control Numbers
        Dim oProgressBar As New VALRENO.Utilities.ProgressBar("Control Numbers", 0, 100, 1)

        Try

            oProgressBar.progressMax = 9
            oProgressBar.InitializeProgress()
            oProgressBar.Show()
            oProgressBar.IncreaseProgress()
            Dim ds As New dsClientData
            Dim oDA As OleDbDataAdapter
            Dim oDA2 As OleDbDataAdapter
            Dim oParam As OleDbParameter
            Dim iLastControlNumber As Long
            Dim theSortOrder As String
            Dim theCNProperty As String
            Dim oCommand As OleDbCommand
            Dim oCommand2 As OleDbCommand
            Dim theForm As String = ""
            Dim oCNRow As dsClientData.tblControlNumbersRow
            Dim iCNRange As Long
            Dim iRowCounterForCN As Long
            Dim oCNRangeRow As dsClientData.tblControlNumbersRow
            Dim iCNTotalRange As Long
            Dim oNewCNRow As dsClientData.CNtoAssignDTRow
            Dim ixCounter As Long
            Dim LastControlNumber As Long
            Dim iLastRow As Long
            Dim iAssignedCN As Long

            iLastControlNumber = 0

            ' FormType is an Object here; Select Case compares it with the string codes, and CStr
            ' turns it into the query parameter below.
            Select Case FormType
                Case "2"
                    theForm = "480.6A"
                Case "3"
                    theForm = "480.6B"
                Case "5"
                    theForm = "480.6C"
                Case "X"
                    theForm = "480.6D"
            End Select

            theCNProperty = theForm
            theSortOrder = GetSortSettings(FormType)
            oProgressBar.IncreaseProgress()

            Dim str2Select As String = "SELECT * FROM tblControlNumbers WHERE ControlForm='" & theForm & "' AND entityID= " & EntityID & " ORDER BY ControlFrom; "
            oDA2 = New OleDbDataAdapter(str2Select, Connection)

            oCommand = New OleDbCommand
            oCommand.CommandText = "UPDATE tblControlNumbers SET ControlMax = ? WHERE (ControlFormID = ?);"
            oCommand.Connection = Connection
            oProgressBar.IncreaseProgress()
            oParam = New OleDbParameter
            oParam.SourceColumn = ds.tblControlNumbers.ControlMaxColumn.ColumnName
            oCommand.Parameters.Add(oParam)
            oParam = New OleDbParameter
            oParam.SourceColumn = ds.tblControlNumbers.ControlFormIDColumn.ColumnName
            oCommand.Parameters.Add(oParam)
            oDA2.UpdateCommand = oCommand
            oDA2.Fill(ds.tblControlNumbers)
            oProgressBar.IncreaseProgress()

            ' EFiled = -1 selects forms already e-filed, and there is no filter on ControlNumber,
            ' so forms that already have a number are loaded too.
            oDA = New OleDbDataAdapter("SELECT * FROM tblF4806X INNER JOIN tblPayees ON tblF4806X.PayeeID = tblPayees.PayeeID WHERE tblF4806X.EntityID=" & EntityID & _
                                       " AND tblF4806X.F4806XType= ? AND tblF4806X.EFiled=-1 " & _
                                       "ORDER BY " & theSortOrder & ";", Connection)
            oDA.SelectCommand.Parameters.AddWithValue("F4806XType", If(CStr(FormType), ""))
            oCommand2 = New OleDbCommand
            oCommand2.CommandText = "UPDATE tblF4806X SET ControlNumber = ? WHERE (F4806XID = ?);"
            oCommand2.Connection = Connection
            oParam = New OleDbParameter
            oParam.SourceColumn = ds.tblF4806X.ControlNumberColumn.ColumnName
            oCommand2.Parameters.Add(oParam)
            oParam = New OleDbParameter
            oParam.SourceColumn = ds.tblF4806X.F4806XIDColumn.ColumnName
            oCommand2.Parameters.Add(oParam)
            oProgressBar.IncreaseProgress()
            oDA.UpdateCommand = oCommand2
            oDA.Fill(ds.tblF4806X)
            iLastRow = ds.tblF4806X.Rows.Count

            iAssignedCN = 0
            For Each oCNRow In ds.tblControlNumbers.Rows
                iCNRange = CLng(oCNRow.ControlTo - oCNRow.ControlMax + 1)
                iAssignedCN += iCNRange
            Next
            ' Having no matching forms returns False here, whereas AssignControlNumbers treats an
            ' empty set as success.
            If iLastRow <= 0 Then
                oProgressBar.Close()
                Return False
            End If

            oProgressBar.IncreaseProgress()
            If iLastRow > iAssignedCN Then
                MsgBox("You don't have suficient control numbers available for the amount of forms you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                oProgressBar.Close()
                Return False
            End If

            oProgressBar.IncreaseProgress()

            ' Numbers are taken from ControlMax onward, so renumbered forms get numbers not handed
            ' out before instead of their old ones, and the ranges advance the same way as in
            ' AssignControlNumbers.
            For Each oCNRangeRow In ds.tblControlNumbers.Rows
                iCNTotalRange = CLng(oCNRangeRow.ControlTo - oCNRangeRow.ControlMax + 1)
                iRowCounterForCN = 0
                For ixCounter = 0 To iCNTotalRange - 1
                    iRowCounterForCN += 1
                    oNewCNRow = ds.CNtoAssignDT.NewCNtoAssignDTRow
                    oNewCNRow.CNRangeID = oCNRangeRow.ControlFormID
                    oNewCNRow.ControlNumber = Format(ixCounter + oCNRangeRow.ControlMax, "000000000")
                    ds.CNtoAssignDT.AddCNtoAssignDTRow(oNewCNRow)
                    If ds.CNtoAssignDT.Rows.Count >= iLastRow Then Exit For
                Next
                oCNRangeRow.ControlMax = Format(iRowCounterForCN + oCNRangeRow.ControlMax, "000000000")
                If ds.CNtoAssignDT.Rows.Count >= iLastRow Then Exit For
            Next

            oProgressBar.IncreaseProgress()

            Dim iCN As Long
            Dim oW2Row As dsClientData.tblF4806XRow
            iCN = 0
            For Each oW2Row In ds.tblF4806X.Rows
                oW2Row.ControlNumber = ds.CNtoAssignDT.Rows(iCN)(ds.CNtoAssignDT.ControlNumberColumn.ColumnName)
                iCN += 1
            Next
            ' Same write order as in AssignControlNumbers: the forms' new numbers first, then the
            ' advanced ControlMax values.
            oDA.Update(ds.tblF4806X)
            oDA2.Update(ds.tblControlNumbers)
            oProgressBar.IncreaseProgress()
            MsgBox("Control Numbers for " & theForm & " has been reassign succesfully!", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            oProgressBar.Close()
            Return True
        Catch ex As Exception
            oProgressBar.Close()
            ErrorHandler(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds the ORDER BY list for the form queries by joining the FieldName values of this form's
    ''' tblSortSettings rows in SortOrder; e.g. rows LastName then FirstName give "LastName,
    ''' FirstName". It has no declared return type, so the string comes back as an Object.
    ''' </summary>
    Private Function GetSortSettings(ByVal FormType As String)
        Dim theForm As String = ""
        Select Case FormType
            Case "2"
                theForm = "480.6A"
            Case "3"
                theForm = "480.6B"
            Case "5"
                theForm = "480.6C"
            Case "X"
                theForm = "480.6D"
        End Select
        Dim ds As New dsClientData
        Dim da As OleDbDataAdapter = _
         New OleDbDataAdapter("SELECT * FROM tblSortSettings " & _
             "WHERE TableName='" & theForm & "' ORDER BY SortOrder", Connection)
        Dim theSortString As String = ""
        da.Fill(ds.tblSortSettings)

        If ds.tblSortSettings.Rows.Count > 0 Then
            Dim oRow As dsClientData.tblSortSettingsRow
            For Each oRow In ds.tblSortSettings.Rows
                theSortString = theSortString & oRow.FieldName & ", "
            Next
            ' Removes the trailing comma and space left by the loop.
            theSortString = theSortString.Substring(0, theSortString.Length - 2)
        Else
            ' When no sort rows exist for the form, forms are ordered by SocialSecurityNo.
            theSortString = "SocialSecurityNo"
        End If
        Return theSortString
    End Function

End Class
