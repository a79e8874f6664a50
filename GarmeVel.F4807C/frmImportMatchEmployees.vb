''' <summary>
''' Lets the user decide, for each imported F4807C row that matches an existing payee, whether to
''' overwrite the stored data or skip it. The constructor picks the file connection and entity ID
''' from the tax return according to the host type, then binds the matching rows to the grid. Load
''' and the two bulk buttons set each row's first cell to "Replace" or "Ignore". Continue checks
''' that every row holds one of those values, rewrites the payee and F4807C records for each
''' "Replace" row through table adapters sharing that connection, and closes the form. ImportCount
''' counts the rows currently marked "Replace".
''' </summary>
Public Class frmImportMatchEmployees
    Dim TaxReturn As Object
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer

    Dim theImportID As Integer

    ''' <summary>
    ''' Reads the grid as it stands, so after Replace All on five rows it returns 5, and after
    ''' Ignore All it returns 0.
    ''' </summary>
    Public ReadOnly Property ImportCount() As Integer
        Get
            Dim Count As Integer = 0
            For Each theRow As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
                If theRow.Cells(0).Value = "Replace" Then
                    Count += 1
                End If
            Next
            Return Count
        End Get
    End Property

    Sub New(ByVal theTaxReturn As Object, ByVal ImportID As Integer, ByVal importDuplicates As dsImport.F4807CImportLayoutDataTable)

        InitializeComponent()
        TaxReturn = theTaxReturn
        ' Any host type other than ANNUAL or PARENT is cast to an IEL return, and the cast fails
        ' if the object is of another type.
        If modUtilities.MyHostType = ReturnType.ANNUAL Then
            With CType(TaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        ElseIf modUtilities.MyHostType = ReturnType.PARENT Then
            With CType(TaxReturn, InformativeTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        Else
            With CType(TaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        End If

        F4807CImportLayoutBindingSource.DataSource = importDuplicates
        theImportID = ImportID
    End Sub

    ''' <summary>
    ''' Marks every row "Replace" by default, so Continue writes every match unless the user changes
    ''' it.
    ''' </summary>
    Private Sub frmImportMatchPayees_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'set default values
        For Each theRow As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            theRow.Cells(0).Value = "Replace"
        Next
    End Sub
    Private Sub btnReplaceAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplaceAll.Click
        For Each row As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            row.Cells(0).Value = "Replace"
        Next
    End Sub

    Private Sub btnIgnoreAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIgnoreAll.Click
        For Each row As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            row.Cells(0).Value = "Ignore"
        Next
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Dim EmpDA As New dsClientDataTableAdapters.tblPayeesTableAdapter
        Dim FormDA As New dsClientDataTableAdapters.tblF4807CTableAdapter
        Dim DaAccts As New dsClientDataTableAdapters.tblPayeesAcctsTableAdapter


        ' All three adapters share the return's file connection, so lookups and updates act on the
        ' same database.
        EmpDA.Connection = Connection
        FormDA.Connection = Connection
        DaAccts.Connection = Connection
        'validate that each row is either replace or ignore
        For Each theRow As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            ' A blank cell fails both tests and stops the save before any row is written.
            If theRow.Cells(0).Value <> "Replace" And theRow.Cells(0).Value <> "Ignore" Then
                MsgBox("Please select an action to take in every payee.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Exit Sub
            End If
        Next
        For Each theRow As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            If theRow.Cells(0).Value = "Replace" Then
                Try
                    Dim theImportRow As dsImport.F4807CImportLayoutRow = CType(CType(theRow.DataBoundItem, DataRowView).Row, dsImport.F4807CImportLayoutRow)
                    ' Finds the existing payee by entity and social security number.
                    Dim EmpID As Integer = EmpDA.GetPayeeID(EntityID, theImportRow.SocialSecurityNo)
                    Dim SSNNumberCode As Boolean = False
                    ' The flag is True only for a value exactly nine characters long; any other
                    ' length leaves it False.
                    If theImportRow.SocialSecurityNo.Length = 9 Then
                        SSNNumberCode = True
                    End If


                    ' When no account matches, the Nothing result becomes 0, and that 0 is used
                    ' for both the form lookup and the form update.
                    Dim AcctID As Integer? = DaAccts.GetAccntId(EmpID, theImportRow.BankAccountNumber)
                    If AcctID Is Nothing Then
                        AcctID = 0
                    End If

                    ' Overwrites the payee with the imported fields, keyed by EmpID as the last
                    ' argument, and stamps the current time.
                    EmpDA.Update(EntityID, theImportRow.Name, theImportRow.SocialSecurityNo, theImportRow.PayeeCode, theImportRow.PayeeAddress1, theImportRow.PayeeAddress2, theImportRow.PayeeCity, theImportRow.PayeeState, theImportRow.PayeeZipCode, "", CInt(theImportRow.TypeOfBusiness), 0, 0, SSNNumberCode, 0, 0, True, 0, Date.Now, EmpID)
                    Dim F4807CID As Integer = FormDA.GetF4807CID(EmpID, AcctID)
                    ' Paid15 is the total of its four parts, for example 100 + 50 + 25 + 0 = 175,
                    ' and is passed twice below.
                    Dim Paid15 As Decimal = CDec(theImportRow.Paid15A) + CDec(theImportRow.Paid15B) + CDec(theImportRow.Paid15C) + CDec(theImportRow.Paid15D)
                    FormDA.Update(EntityID, EmpID, False, False, modValidations.GetoptFormDist(theImportRow.TypeOfFormDist), modValidations.GetoptPlan(theImportRow.TypeOfPlan), CDec(theImportRow.Paid1), CDec(theImportRow.Paid2), CDec(theImportRow.Paid3), CDec(theImportRow.Paid4), CDec(theImportRow.Paid5), CDec(theImportRow.Paid6), CDec(theImportRow.Paid7), CDec(theImportRow.Paid8), CDec(theImportRow.Paid9), CDec(theImportRow.Paid10), CDec(theImportRow.Paid11), Paid15, CDec(theImportRow.Paid13), CDec(theImportRow.Paid14), CDec(theImportRow.Paid15A), CDec(theImportRow.Paid15B), CDec(theImportRow.Paid15C), CDec(theImportRow.Paid15D), Paid15, theImportRow.DistributionCode, AcctID, "", False, Nothing, "", F4807CID)


                Catch ex As Exception
                    ' An error affects only this row; the loop moves on, and rows already written
                    ' stay saved.
                    MyErrorHandler(ex)
                End Try
            End If
        Next
        ' The form closes even when some rows failed.
        Me.Close()

    End Sub
End Class
