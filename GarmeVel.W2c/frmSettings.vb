Public Class frmSettings

#Region " Private declarations "

    ' This will hold the tax return passed in
    Private TaxReturn As Object

    ' These will refer to Tax Payer
    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer

    Private DSOption As GarmeVel.dsClientData
    Private DSSelected As GarmeVel.dsClientData

    Private DVOption As DataView
    Private DVSelected As DataView

    Private FID As Integer
    Private FormTable As String

#End Region

#Region " Constructor "

    ''' <summary>
    ''' theTaxReturn must be an AnnualTaxReturn for annual hosts and a PayrollTaxReturn otherwise;
    ''' any other type makes CType throw.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn

        ' Depending on the type of form load different Data
        If (MyHostType = ReturnType.ANNUAL) Then
            Dim xTaxReturn As AnnualTaxReturn = CType(theTaxReturn, AnnualTaxReturn)
            Me.Connection = xTaxReturn.FileConnection
            Me.EntityID = xTaxReturn.EntityID
        Else
            Dim xTaxReturn As PayrollTaxReturn = CType(theTaxReturn, PayrollTaxReturn)
            Me.Connection = xTaxReturn.FileConnection
            Me.EntityID = xTaxReturn.EntityID
        End If

        '---- Set Style
        Font = My.Settings.DefaultFont
        BackColor = My.Settings.DefaultBackgroundColor
        ForeColor = My.Settings.DefaultForeColor

        '**************************
        Dim DSWork As New GarmeVel.dsClientData

        FormTable = "tblF499R2cW2c"

        DSSelected = DsClientData
        ' DVSelected wraps the scratch DSWork table, not DSSelected, so moving fields between the
        ' lists never changes the filled rows; the database changes only in cmdClose_Click.
        DVSelected = New DataView(DSWork.tblSortSettings)
        ' The saved order is this view's order, so it follows SortSettingID rather than the order
        ' in which fields were moved over.
        DVSelected.Sort = "SortSettingID"

        'DSOption
        DSOption = New GarmeVel.dsClientData

        'get the adapter ready to handle the current connection
        TblSortSettingsTableAdapter.Connection = Connection

        '12/31/2008 The table has changed to multiselection so we need to get
        'all of the settings for one table
        TblSortSettingsTableAdapter.Fill(DSSelected.tblSortSettings, FormTable)

        '- Get the name associated 
        DSOption.tblSortSettings.Clear()
        ' These rows live only in the in-memory temp table and are never saved; together they list
        ' every field that can be chosen.
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow("1", FormTable, _
                                                               "LastFatherCorr", 1, _
                                                               getDescription("LastFatherCorr"))
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow("2", FormTable, _
                                                               "FirstNameCorr", 2, _
                                                               getDescription("FirstNameCorr"))
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow("3", FormTable, _
                                                               "SocialSecurityNoCorr", 3, _
                                                               getDescription("SocialSecurityNoCorr"))
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow("4", FormTable, _
                                                   "StateCorr", 4, _
                                                   getDescription("StateCorr"))
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow("5", FormTable, _
                                                   "F499R2cW2cID", 5, _
                                                   getDescription("F499R2cW2cID"))
        DSOption.tblSortSettingsTemp.AddtblSortSettingsTempRow("6", FormTable, _
                                                   "ControlNumberCorr", 6, _
                                                   getDescription("ControlNumberCorr"))

        'DSOptions settings
        DVOption = New DataView(DSOption.tblSortSettingsTemp)
        ' DVOption.Find in the load loop searches this column, not SortSettingID.
        DVOption.Sort = "SortOrder"

        'load the data sets, update the OPTION dataset at the same time
        Dim SelectedRow As DataRowView
        ' Each saved field is taken out of the option list, so a field shows in only one of the
        ' two lists.
        For Each r As GarmeVel.dsClientData.tblSortSettingsRow In DSSelected.tblSortSettings.Rows
            ' This is the SELECTED
            SelectedRow = DVSelected.AddNew
            SelectedRow("SortSettingID") = r.SortSettingID
            SelectedRow("TableName") = r.TableName
            SelectedRow("FieldName") = r.FieldName
            SelectedRow("Description") = getDescription(r.FieldName)
            SelectedRow("SortOrder") = r.SortOrder
            ' EndEdit commits the row made by AddNew; until then it is a pending edit the view may
            ' discard.
            SelectedRow.EndEdit()
            ' Remove the index from the option dataview
            DVOption.Delete(DVOption.Find(getSettingIndex(r.FieldName)))
        Next

        'databind
        SortOptions.DataSource = DVOption
        SortSettings.DataSource = DVSelected

        'by what the operator will see 
        SortOptions.DisplayMember = "Description"
        SortSettings.DisplayMember = "Description"

    End Sub

#End Region

#Region "Private Helper Methods"

    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        'used to assign it to the name value
        Dim F499R2cW2cRow As DataRowView

        'make sure that there is something selected for the purpose of creating a new empty row
        If SortOptions.SelectedIndex >= 0 Then
            ' This is the SELECTED
            F499R2cW2cRow = DVSelected.AddNew
            ' SelectedIndex can address DVOption directly because SortOptions is bound to it and
            ' lists rows in the view's order. Every value is read before the option row is deleted
            ' below.
            F499R2cW2cRow("SortSettingID") = DVOption.Item(SortOptions.SelectedIndex)("SortSettingID")
            F499R2cW2cRow("TableName") = DVOption.Item(SortOptions.SelectedIndex)("TableName")
            F499R2cW2cRow("FieldName") = DVOption.Item(SortOptions.SelectedIndex)("FieldName")
            F499R2cW2cRow("Description") = DVOption.Item(SortOptions.SelectedIndex)("Description")
            F499R2cW2cRow.EndEdit()
            ' Remove the index from the option dataview
            DVOption.Delete(SortOptions.SelectedIndex)
        End If

    End Sub


    Private Sub cmdDeselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeselect.Click

        Dim F499R2cW2cRow As DataRowView

        'make sure that there is something selected for the purpose of creating a new empty row
        If SortSettings.SelectedIndex >= 0 Then
            ' This is the OPTION
            F499R2cW2cRow = DVOption.AddNew
            ' Reverse of cmdSelect_Click: values are read from DVSelected before its row is
            ' deleted.
            F499R2cW2cRow("SortSettingID") = DVSelected.Item(SortSettings.SelectedIndex)("SortSettingID")
            F499R2cW2cRow("TableName") = DVSelected.Item(SortSettings.SelectedIndex)("TableName")
            F499R2cW2cRow("FieldName") = DVSelected.Item(SortSettings.SelectedIndex)("FieldName")
            F499R2cW2cRow("Description") = DVSelected.Item(SortSettings.SelectedIndex)("Description")
            F499R2cW2cRow.EndEdit()
            ' Remove the index from the selected dataview
            DVSelected.Delete(SortSettings.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' The form hides its control box and has no other button, and this handler always rewrites the
    ''' saved settings, so the buttons offer no way to cancel.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Dim i As Integer
        Dim r As Integer

        Dim SettingID As Integer
        Dim TableName As String
        Dim FieldName As String

        '12/31/2008
        TblSortSettingsTableAdapter.DeletebyTableName(DsClientData.tblF499R2cW2c.TableName)

        ' The table's old rows are already deleted, so the saved set is exactly what the list
        ' holds, and an empty list leaves none. Row i is stored with SortOrder i + 1, so three
        ' fields save as 1, 2 and 3.
        For i = 0 To (DVSelected.Count - 1)
            SettingID = DVSelected.Item(i)("SortSettingID")
            TableName = DVSelected.Item(i)("TableName")
            FieldName = DVSelected.Item(i)("FieldName")
            r = i + 1
            TblSortSettingsTableAdapter.Insert1(TableName, FieldName, r)
        Next

        'End it
        Me.Close()

    End Sub
#End Region

    ''' <summary>
    ''' Unknown field names map to an empty string, which shows as a blank list entry.
    ''' </summary>
    Private Function getDescription(ByVal FieldName As String) As String
        Select Case FieldName
            Case "LastFatherCorr"
                Return "Last Name"

            Case "FirstNameCorr"
                Return "Name"

            Case "SocialSecurityNoCorr"
                Return "Social Security"

            Case "StateCorr"
                Return "State"

            Case "F499R2cW2cID"
                Return "Import Order"

            Case "ControlNumberCorr"
                Return "Control Number"

            Case Else
                Return ""

        End Select

    End Function

    ''' <summary>
    ''' Unknown field names return 0.
    ''' </summary>
    Private Function getSettingIndex(ByVal FieldName As String) As Integer
        Select Case FieldName
            Case "LastFatherCorr"
                Return 1
            Case "FirstNameCorr"
                Return 2
            Case "SocialSecurityNoCorr"
                Return 3
            Case "StateCorr"
                Return 4

            Case "F499R2cW2cID"
                Return 5

            Case "ControlNumberCorr"
                Return 6

            Case Else
                Return 0

        End Select

    End Function


End Class
