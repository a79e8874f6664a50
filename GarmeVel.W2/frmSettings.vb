''' <summary>
''' Lets the user choose and order the fields used to sort the form's records, with two list boxes:
''' available fields (SortOptions over DVOption) and chosen fields (SortSettings over DVSelected).
''' The constructor loads the saved settings for FormTable through the table adapter, builds the
''' full option list, and moves each saved field from the options into the selection. cmdSelect and
''' cmdDeselect move rows between the two views, and cmdClose rewrites the saved settings from the
''' selection's current order.
''' </summary>
Public Class frmSettings
    Dim TaxReturn As Object
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer
    Dim DSOption As dsClientData
    Dim DSSelected As dsClientData
    Dim DVOption As DataView
    Dim DVSelected As DataView
    Dim FID As Integer
    ''' <summary>
    ''' The key that every saved row for this form is loaded, deleted and inserted under.
    ''' </summary>
    Dim FormTable As String = "tblF499R2W2"

    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn
        ' All three host return types expose FileConnection and EntityID, so only the cast differs
        ' between branches.
        If MyHostType = ReturnType.ANNUAL Then
            Dim atr As AnnualTaxReturn = theTaxReturn
            Connection = atr.FileConnection
            EntityID = atr.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim ptr As PayrollTaxReturn = theTaxReturn
            Connection = ptr.FileConnection
            EntityID = ptr.EntityID
        Else
            Dim itr As IELTaxReturn = theTaxReturn
            Connection = itr.FileConnection
            EntityID = itr.EntityID
        End If
        Dim ds As New dsClientData
        DSSelected = DsClientData
        DVSelected = New DataView(ds.tblSortSettings)
        DVSelected.Sort = "SortSettingID"
        DSOption = New dsClientData
        ' The connection must be set before Fill so the adapter reads the file that belongs to
        ' this return.
        Me.TblSortSettingsTableAdapter.Connection = Connection
        Me.TblSortSettingsTableAdapter.Fill(DSSelected.tblSortSettings, FormTable)
        DSOption.tblSortSettings.Clear()
        ' The full set of offered fields. Each row's SortOrder equals the index getSettingIndex
        ' gives for that field, except for the rows whose first value is 7.
        With DSOption.tblSortSettingsTemp
            .AddtblSortSettingsTempRow(1, FormTable, "LastFather", 1, getDescription("LastFather"))
            .AddtblSortSettingsTempRow(3, FormTable, "SocialSecurityNo", 3, getDescription("SocialSecurityNo"))
            .AddtblSortSettingsTempRow(4, FormTable, "GroupCode", 4, getDescription("GroupCode"))
            .AddtblSortSettingsTempRow(5, FormTable, "State", 5, getDescription("State"))
            .AddtblSortSettingsTempRow(6, FormTable, "F499R2W2ID", 6, getDescription("F499R2W2ID"))
            .AddtblSortSettingsTempRow(7, FormTable, "F499R2W2ControlNumber", 7, getDescription("F499R2W2ControlNumber"))
            .AddtblSortSettingsTempRow(7, FormTable, "EmployeeNumber", 8, getDescription("EmployeeNumber"))
        End With
        DVOption = New DataView(DSOption.tblSortSettingsTemp)
        DVOption.Sort = "SortOrder"
        Dim drv As DataRowView
        ' Each saved field is copied into the selected view with its ID and description rebuilt
        ' from its field name, then removed from the options so it is not offered twice.
        For Each dr As dsClientData.tblSortSettingsRow In DSSelected.tblSortSettings.Rows
            drv = DVSelected.AddNew
            drv.Item("SortSettingID") = getSettingIndex(dr.FieldName)
            drv.Item("TableName") = dr.TableName
            drv.Item("FieldName") = dr.FieldName
            drv.Item("Description") = getDescription(dr.FieldName)
            drv.Item("SortOrder") = dr.SortOrder
            drv.EndEdit()
            ' DVOption is sorted by SortOrder, so Find matches the setting index against
            ' SortOrder. For example, "State" gives 5 and finds the option row whose SortOrder is
            ' 5.
            DVOption.Delete(DVOption.Find(getSettingIndex(dr.FieldName)))
        Next
        DVSelected.Sort = "SortOrder"
        ' With Sorted off, the list box keeps the view's SortOrder sequence instead of sorting
        ' alphabetically.
        SortSettings.Sorted = False
        SortOptions.DataSource = DVOption
        SortSettings.DataSource = DVSelected
        SortOptions.DisplayMember = "Description"
        SortSettings.DisplayMember = "Description"


    End Sub

    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        If SortOptions.SelectedIndex >= 0 Then
            Dim maxOrder As Integer = 0
            ' With saved orders 1 and 3, maxOrder ends at 3 and the new field gets 4.
            For Each row As DataRowView In DVSelected
                If CInt(row.Item("SortOrder")) > maxOrder Then maxOrder = CInt(row.Item("SortOrder"))
            Next
            Dim drv As DataRowView = DVSelected.AddNew
            drv.Item("SortSettingID") = DVOption.Item(SortOptions.SelectedIndex).Item("SortSettingID")
            drv.Item("TableName") = DVOption.Item(SortOptions.SelectedIndex).Item("TableName")
            drv.Item("FieldName") = DVOption.Item(SortOptions.SelectedIndex).Item("FieldName")
            drv.Item("Description") = DVOption.Item(SortOptions.SelectedIndex).Item("Description")
            ' maxOrder + 1 is above every existing SortOrder, so the new field sorts last.
            drv.Item("SortOrder") = maxOrder + 1
            ' The sort is set before EndEdit so the committed row is placed by its SortOrder.
            DVSelected.Sort = "SortOrder"
            drv.EndEdit()
            ' The list box is bound to DVOption, so its selected index is also the row's index in
            ' the view.
            DVOption.Delete(SortOptions.SelectedIndex)
        End If
    End Sub

    Private Sub cmdDeselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeselect.Click
        If SortSettings.SelectedIndex >= 0 Then
            ' SortOrder is not copied, so a field put back among the options carries no order from
            ' the selection.
            Dim drv As DataRowView = DVOption.AddNew
            drv.Item("SortSettingID") = DVSelected.Item(SortSettings.SelectedIndex).Item("SortSettingID")
            drv.Item("TableName") = DVSelected.Item(SortSettings.SelectedIndex).Item("TableName")
            drv.Item("FieldName") = DVSelected.Item(SortSettings.SelectedIndex).Item("FieldName")
            drv.Item("Description") = DVSelected.Item(SortSettings.SelectedIndex).Item("Description")
            drv.EndEdit()
            DVSelected.Delete(SortSettings.SelectedIndex)
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click

        ' All saved rows for this form are removed first, so the inserts below replace the
        ' settings rather than adding to them.
        Me.TblSortSettingsTableAdapter.DeletebyTableName(FormTable)
        Dim sortOrder As Integer
        Dim fieldName As String
        Dim TNam As String
        Dim sortSettingsID As Integer


        For index As Integer = 0 To DVSelected.Count - 1
            sortSettingsID = DVSelected.Item(index).Item("SortSettingID")
            TNam = DVSelected.Item(index).Item("TableName")
            fieldName = DVSelected.Item(index).Item("FieldName")
            ' The order is renumbered from the view position, which closes gaps left by
            ' deselection. For example, stored orders 1, 4 and 6 are saved as 1, 2 and 3.
            sortOrder = index + 1

            Me.TblSortSettingsTableAdapter.Insert1(TNam, fieldName, sortOrder)
        Next
        Me.Close()
    End Sub
    ''' <summary>
    ''' Maps a stored field name to its list label, and returns an empty string for any name not
    ''' listed.
    ''' </summary>
    Private Function getDescription(ByVal FieldName As String) As String
        Select Case FieldName
            Case "LastFather"
                Return "Last Name"
            Case "FirstName"
                Return "Name"
            Case "SocialSecurityNo"
                Return "Social Security"
            Case "GroupCode"
                Return "Group Code"
            Case "State"
                Return "State"
            Case "F499R2W2ID"
                Return "Import Order"
            Case "F499R2W2ControlNumber"
                Return "Control Number"
            Case "EmployeeNumber"
                Return "EmployeeNumber"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Gives each field a fixed setting ID from 1 to 8, or 0 for an unknown name. "FirstName" has
    ''' an ID here, but the constructor adds no option row for it.
    ''' </summary>
    Private Function getSettingIndex(ByVal FieldName As String) As Integer
        Select Case FieldName
            Case "LastFather"
                Return 1
            Case "FirstName"
                Return 2
            Case "SocialSecurityNo"
                Return 3
            Case "GroupCode"
                Return 4
            Case "State"
                Return 5
            Case "F499R2W2ID"
                Return 6
            Case "F499R2W2ControlNumber"
                Return 7
            Case "EmployeeNumber"
                Return 8
            Case Else
                Return 0
        End Select
    End Function
End Class
