' A dialog for choosing and ordering the fields used to sort the records of one form table. The
' constructor maps the form-type code to a table name, loads that table's saved sort fields into
' one list and puts the remaining six fixed candidate fields into another. The select and deselect
' buttons move rows between the two DataViews. When the form is validated, the chosen fields are
' written back in their displayed order.
Imports System.Data.OleDb

Public Class SortSettings

    Private TaxReturn As Object
    Private Connection As OleDbConnection
    Private EntityID As Integer
    ''' <summary>
    ''' DSOption holds the candidate fields. DSSelected receives the rows saved in the file, which
    ''' are copied into DVSelected rather than edited in place.
    ''' </summary>
    Private DSOption As dsClientData, DSSelected As dsClientData
    ''' <summary>
    ''' Each view is the data source of one list box, so a list box's SelectedIndex is the row
    ''' position in its view.
    ''' </summary>
    Private DVOption As DataView, DVSelected As DataView
    Private FID As Integer
    ''' <summary>
    ''' Table-name key used to load, delete and insert the saved settings and to tag every row.
    ''' </summary>
    Private FormTable As String = ""

    Public Sub New(ByVal theTaxReturn As Object, ByVal FormType As String)
        Dim DS As dsClientData
        TaxReturn = theTaxReturn
        'Determine type of return and get corresponding connection and EntityID
        If MyHostType = ReturnType.ANNUAL Then
            With CType(theTaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        Else
            With CType(theTaxReturn, InformativeTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        End If
        ' Codes ending in "c" select the CORRECTION variant of the same form.
        Select Case FormType
            Case "2"
                FormTable = "480.6A"
            Case "3"
                FormTable = "480.6B"
            Case "5"
                FormTable = "480.6C"
            Case "X"
                FormTable = "480.6D"
            Case "2c"
                FormTable = "480.6A CORRECTION"
            Case "3c"
                FormTable = "480.6B CORRECTION"
            Case "5c"
                FormTable = "480.6C CORRECTION"
            Case "Xc"
                FormTable = "480.6D CORRECTION"
        End Select
        InitializeComponent()
        DS = New dsClientData
        DSSelected = DsClientData
        DVSelected = New DataView(DS.tblSortSettings)
        DVSelected.Sort = "SortSettingID"
        DSOption = New dsClientData
        ' The adapter uses the return's own file connection, so settings are read from and saved
        ' to that return's file.
        TblSortSettingsTableAdapter.Connection = Connection
        TblSortSettingsTableAdapter.Fill(DSSelected.tblSortSettings, FormTable)
        DSOption.tblSortSettings.Clear()
        ' Each candidate gets the same number as its SortSettingID and its SortOrder, matching
        ' getSettingIndex. Because DVOption is sorted by SortOrder, Find with a setting index
        ' locates the candidate row.
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow(CStr(1), FormTable, "AccountNumber", CStr(1), getDescription("AccountNumber"))
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow(CStr(2), FormTable, "ControlNumber", CStr(2), getDescription("ControlNumber"))
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow(CStr(3), FormTable, "PayeeCity", CStr(3), getDescription("PayeeCity"))
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow(CStr(4), FormTable, "PayeeCode", CStr(4), getDescription("PayeeCode"))
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow(CStr(5), FormTable, "SocialSecurityNo", CStr(5), getDescription("SocialSecurityNo"))
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow(CStr(6), FormTable, "Name", CStr(6), getDescription("Name"))
        DVOption = New DataView(DSOption.tblSortSettingsTemp)
        DVOption.Sort = "SortOrder"
        Dim DR As dsClientData.tblSortSettingsRow
        Dim DRV As DataRowView
        For Each DR In DSSelected.tblSortSettings.Rows
            DRV = DVSelected.AddNew
            DRV("SortSettingID") = getSettingIndex(DR.FieldName)
            DRV("TableName") = DR.TableName
            DRV("FieldName") = DR.FieldName
            DRV("Description") = getDescription(DR.FieldName)
            DRV("SortOrder") = DR.SortOrder
            DRV.EndEdit()
            ' Removes each already-saved field from the candidates, so a field cannot appear in
            ' both lists.
            DVOption.Delete(DVOption.Find(getSettingIndex(DR.FieldName)))
        Next
        DVSelected.Sort = "SortOrder"
        ' Keeps the list box from re-sorting alphabetically, so it shows the SortOrder sequence of
        ' DVSelected.
        CurrentSortSettings.Sorted = False
        SortOptions.DataSource = DVOption
        CurrentSortSettings.DataSource = DVSelected
        SortOptions.DisplayMember = "Description"
        CurrentSortSettings.DisplayMember = "Description"
    End Sub

    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        If SortOptions.SelectedIndex >= 0 Then
            Dim DRV As DataRowView
            Dim NextOrder As Integer = 1
            ' The view is sorted by SortOrder, so its last row holds the highest order. For
            ' example, with orders 1 and 3 the next order is 4, and an empty list starts at 1.
            If DVSelected.Count > 0 Then NextOrder = CInt(DVSelected(DVSelected.Count - 1).Item("SortOrder")) + 1
            DRV = DVSelected.AddNew
            DRV("SortSettingID") = DVOption.Item(SortOptions.SelectedIndex).Item("SortSettingID")
            DRV("TableName") = DVOption.Item(SortOptions.SelectedIndex).Item("TableName")
            DRV("FieldName") = DVOption.Item(SortOptions.SelectedIndex).Item("FieldName")
            DRV("Description") = DVOption.Item(SortOptions.SelectedIndex).Item("Description")
            DRV("SortOrder") = NextOrder
            ' Re-applies the sort so the new row takes its place by SortOrder once EndEdit commits
            ' it.
            DVSelected.Sort = "SortOrder"
            DRV.EndEdit()
            DVOption.Delete(SortOptions.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Returns the selected field to the candidates without a SortOrder and leaves a gap in the
    ''' selected orders. The gap is harmless because saving renumbers the rows by position.
    ''' </summary>
    Private Sub cmdDeselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeselect.Click
        Dim DRV As DataRowView
        If CurrentSortSettings.SelectedIndex >= 0 Then
            DRV = DVOption.AddNew
            DRV("SortSettingID") = DVSelected.Item(CurrentSortSettings.SelectedIndex).Item("SortSettingID")
            DRV("TableName") = DVSelected.Item(CurrentSortSettings.SelectedIndex).Item("TableName")
            DRV("FieldName") = DVSelected.Item(CurrentSortSettings.SelectedIndex).Item("FieldName")
            DRV("Description") = DVSelected.Item(CurrentSortSettings.SelectedIndex).Item("Description")
            DRV.EndEdit()
            DVSelected.Delete(CurrentSortSettings.SelectedIndex)
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Function getDescription(ByVal FieldName As String) As String
        Select Case FieldName
            Case "AccountNumber"
                Return "Account Number"
            Case "ControlNumber"
                Return "Control Number"
            Case "PayeeCity"
                Return "Municipality"
            Case "PayeeCode"
                Return "Payee Code"
            Case "SocialSecurityNo"
                Return "Social Security Number"
            Case "Name"
                Return "Payee Name"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Fixed IDs 1 to 6, matching the candidates built in the constructor. Any other name gives 0.
    ''' </summary>
    Private Function getSettingIndex(ByVal FieldName As String) As Integer
        Select Case FieldName
            Case "AccountNumber"
                Return 1
            Case "ControlNumber"
                Return 2
            Case "PayeeCity"
                Return 3
            Case "PayeeCode"
                Return 4
            Case "SocialSecurityNo"
                Return 5
            Case "Name"
                Return 6
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Replaces the saved settings wholesale: all rows for FormTable are deleted, then each
    ''' selected row is inserted.
    ''' </summary>
    Private Sub SortSettings_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Validated
        TblSortSettingsTableAdapter.DeletebyTableName(FormTable)
        Dim ID As Integer, Order As Integer
        Dim TName As String, FName As String
        For i As Integer = 0 To DVSelected.Count - 1
            ID = CInt(DVSelected(i).Item("SortSettingID"))
            TName = CStr(DVSelected(i).Item("TableName"))
            FName = CStr(DVSelected(i).Item("FieldName"))
            ' The order comes from the view position, not the stored SortOrder. For example,
            ' orders 1, 3 and 4 are saved as 1, 2 and 3.
            Order = i + 1
            TblSortSettingsTableAdapter.Insert1(TName, FName, Order)
        Next
    End Sub

End Class
