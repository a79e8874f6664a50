Imports System.Data.OleDb
Imports VALRENO.UI
Imports VALRENO.Utilities
Imports VB = Microsoft.VisualBasic

Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

#Region "Print Functions"
    Private Sub PrintBC()


        ' Commits any pending grid edit first, so a checkbox the user just ticked is already in
        ' IsSelected when the loop reads it.
        FormsDataGridView.EndEdit()
        Dim MyProgressBar As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        ' Five fixed steps plus one per row: two before the loop, one after it, one after the sort
        ' settings load and one after printing. For 10 rows the maximum is 15.
        MyProgressBar.progressMax = 5 + FormsDataGridView.Rows.Count
        MyProgressBar.Show()
        Dim PDoc As New Printpdf
        Dim dsMyClientData As New dsClientData
        ' Constraints are off so that report rows and basic info can be loaded into this private
        ' dataset separately, without constraint checks between the tables.
        dsMyClientData.EnforceConstraints = False
        Dim NumSelected As Integer = 0
        MyProgressBar.IncreaseProgress()
        Dim F499R2W2DA As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
        F499R2W2DA.Connection = Me.Connection
        MyProgressBar.IncreaseProgress()
        For Each F499R2W2 As dsClientData.tblF499R2W2GridViewRow In DsClientData.tblF499R2W2GridView
            MyProgressBar.IncreaseProgress()
            If F499R2W2.IsSelected Then
                ' Fills the report table shared by the control. The selected row is then copied
                ' into the private dataset, so the grid's own data is left as it was.
                F499R2W2DA.FillbyForm(Me.DsClientData.tblRptF499R2W2, F499R2W2.F499R2W2ID)
                ' Only Rows(0) is copied, so this relies on FillbyForm leaving the form just
                ' filled as the first row. If it returns no row, Rows(0) throws.
                dsMyClientData.tblRptF499R2W2.ImportRow(DsClientData.tblRptF499R2W2.Rows(0))
                NumSelected += 1
            End If
        Next
        MyProgressBar.IncreaseProgress()
        If NumSelected > 0 Then
            'sorting the zero year records.
            Dim mydatview As New DataView(dsMyClientData.tblRptF499R2W2) 'creating instance of the dataview
            ' OLE DB binds "?" by position, so the parameter name given below is not used for
            ' matching. Settings are keyed by the grid table's name, not by the report table's
            ' name.
            Dim datadap As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Me.Connection)
            datadap.SelectCommand.Parameters.AddWithValue("TableName", Me.DsClientData.tblF499R2W2.TableName)
            Dim sSortString As String = ""

            Me.DsClientData.tblSortSettings.Clear()
            datadap.Fill(Me.DsClientData.tblSortSettings) 'populating tblsortsetting table for F499R2W2 form
            MyProgressBar.IncreaseProgress()
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                'code to get the proper sort parameters from the table TblSortsetting
                For Each SortRow As dsClientData.tblSortSettingsRow In Me.DsClientData.tblSortSettings.Rows
                    sSortString &= SortRow.FieldName & ", "
                Next
                ' Drops the trailing ", ". For example "LastName, FirstName, " becomes "LastName,
                ' FirstName". Each FieldName must be a column of tblRptF499R2W2, or setting Sort
                ' throws.
                sSortString = sSortString.Substring(0, sSortString.Length - 2)
                mydatview.Sort = sSortString
            Else
                ' With no saved settings, employees print in social security number order.
                sSortString = "SocialSecurityNo"
                mydatview.Sort = sSortString
            End If

            ' ToTable copies the rows in view order. Writing them out and reading them back puts
            ' the report table itself in sorted order, which is the order the print call receives.
            ' The file path is the same fixed name in Temp for all three print routines.
            Try
                'this code sorts the dataview and writes into temporary file.
                mydatview.ToTable.WriteXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch ex As Exception
                MyProgressBar.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Exit Sub
            End Try

            'this code reads the temporary file and loads into a dataset with the order
            dsMyClientData.tblRptF499R2W2.Clear()
            ' The table was cleared just before this, so the read replaces the rows rather than
            ' adding sorted copies after the unsorted ones.
            Try
                dsMyClientData.tblRptF499R2W2.ReadXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch ex As Exception
                MyProgressBar.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Exit Sub
            End Try

            Try

                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")

            Catch
                'Dont need to do anyting!
            End Try
            '<-------sorting code ends------------------>

            Dim BasicInfoDA As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            BasicInfoDA.Connection = Me.Connection
            ' Basic info is loaded by EntityID after the sort, so the XML round trip never touches
            ' it.
            BasicInfoDA.Fill(dsMyClientData.tblBasicInfo, EntityID)

            ' PrintBC, PrintD and PrintOrig differ only in this call: Print, PrintEmployerCopy or
            ' PrintSSaCopy. Any change to selection or sorting has to be made in all three.
            PDoc.Print(dsMyClientData, TaxReturn)
            MyProgressBar.IncreaseProgress()
            MyProgressBar.Close()
        Else
            ' The bar is closed before the message box so it does not stay open behind the dialog.
            MyProgressBar.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Escoja al menos una forma para imprimir"), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

        End If
    End Sub

    Private Sub PrintD()
        FormsDataGridView.EndEdit()
        Dim MyProgressBar As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        MyProgressBar.progressMax = 5 + FormsDataGridView.Rows.Count
        MyProgressBar.Show()
        Dim PDoc As New Printpdf
        Dim dsMyClientData As New dsClientData
        dsMyClientData.EnforceConstraints = False
        Dim NumSelected As Integer = 0
        MyProgressBar.IncreaseProgress()

        Dim F499R2W2DA As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
        F499R2W2DA.Connection = Me.Connection
        MyProgressBar.IncreaseProgress()
        For Each F499R2W2 As dsClientData.tblF499R2W2GridViewRow In DsClientData.tblF499R2W2GridView
            MyProgressBar.IncreaseProgress()
            If F499R2W2.IsSelected Then
                F499R2W2DA.FillbyForm(Me.DsClientData.tblRptF499R2W2, F499R2W2.F499R2W2ID)
                dsMyClientData.tblRptF499R2W2.ImportRow(DsClientData.tblRptF499R2W2.Rows(0))
                NumSelected += 1
            End If
        Next
        MyProgressBar.IncreaseProgress()
        If NumSelected > 0 Then
            'sorting the zero year records.
            Dim mydatview As New DataView(dsMyClientData.tblRptF499R2W2) 'creating instance of the dataview
            Dim datadap As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Me.Connection)
            datadap.SelectCommand.Parameters.AddWithValue("TableName", Me.DsClientData.tblF499R2W2.TableName)
            Dim sSortString As String = ""

            Me.DsClientData.tblSortSettings.Clear()
            datadap.Fill(Me.DsClientData.tblSortSettings) 'populating tblsortsetting table for F499R2W2 form
            MyProgressBar.IncreaseProgress()
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                'code to get the proper sort parameters from the table TblSortsetting
                For Each SortRow As dsClientData.tblSortSettingsRow In Me.DsClientData.tblSortSettings.Rows
                    sSortString &= SortRow.FieldName & ", "
                Next
                sSortString = sSortString.Substring(0, sSortString.Length - 2)
                mydatview.Sort = sSortString
            Else
                sSortString = "SocialSecurityNo"
                mydatview.Sort = sSortString
            End If

            Dim TmpXMLFile As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml"
            Try
                'this code sorts the dataview and writes into temporary file.
                mydatview.ToTable.WriteXml(TmpXMLFile)
            Catch ex As Exception
                MyProgressBar.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Exit Sub
            End Try

            'this code reads the temporary file and loads into a dataset with the order
            dsMyClientData.tblRptF499R2W2.Clear()
            Try
                dsMyClientData.tblRptF499R2W2.ReadXml(TmpXMLFile)
            Catch ex As Exception
                MyProgressBar.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Exit Sub
            End Try

            Try


                System.IO.File.Delete(TmpXMLFile)

            Catch
                'Dont need to do anyting!
            End Try
            '<-------sorting code ends------------------>

            Dim BasicInfoDA As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            BasicInfoDA.Connection = Me.Connection
            BasicInfoDA.Fill(dsMyClientData.tblBasicInfo, EntityID)

            ' Employer copy. Everything above this call is the same as in PrintBC.
            PDoc.PrintEmployerCopy(dsMyClientData, TaxReturn)
            MyProgressBar.IncreaseProgress()
            MyProgressBar.Close()
        Else
            MyProgressBar.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Escoja al menos una forma para imprimir"), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If
    End Sub
    Private Sub PrintOrig()
        FormsDataGridView.EndEdit()
        Dim MyProgressBar As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        MyProgressBar.progressMax = 5 + FormsDataGridView.Rows.Count
        MyProgressBar.Show()
        Dim PDoc As New Printpdf
        Dim dsMyClientData As New dsClientData
        dsMyClientData.EnforceConstraints = False
        Dim NumSelected As Integer = 0
        MyProgressBar.IncreaseProgress()

        Dim F499R2W2DA As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
        F499R2W2DA.Connection = Me.Connection
        MyProgressBar.IncreaseProgress()
        For Each F499R2W2 As dsClientData.tblF499R2W2GridViewRow In DsClientData.tblF499R2W2GridView
            MyProgressBar.IncreaseProgress()
            If F499R2W2.IsSelected Then
                F499R2W2DA.FillbyForm(Me.DsClientData.tblRptF499R2W2, F499R2W2.F499R2W2ID)
                dsMyClientData.tblRptF499R2W2.ImportRow(DsClientData.tblRptF499R2W2.Rows(0))
                NumSelected += 1
            End If
        Next
        MyProgressBar.IncreaseProgress()
        If NumSelected > 0 Then
            'sorting the zero year records.
            Dim mydatview As New DataView(dsMyClientData.tblRptF499R2W2) 'creating instance of the dataview
            Dim datadap As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Me.Connection)
            datadap.SelectCommand.Parameters.AddWithValue("TableName", Me.DsClientData.tblF499R2W2.TableName)
            Dim sSortString As String = ""

            Me.DsClientData.tblSortSettings.Clear()
            datadap.Fill(Me.DsClientData.tblSortSettings) 'populating tblsortsetting table for F499R2W2 form
            MyProgressBar.IncreaseProgress()
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                'code to get the proper sort parameters from the table TblSortsetting
                For Each SortRow As dsClientData.tblSortSettingsRow In Me.DsClientData.tblSortSettings.Rows
                    sSortString &= SortRow.FieldName & ", "
                Next
                sSortString = sSortString.Substring(0, sSortString.Length - 2)
                mydatview.Sort = sSortString
            Else
                sSortString = "SocialSecurityNo"
                mydatview.Sort = sSortString
            End If

            Dim TmpXMLFile As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml"
            Try
                'this code sorts the dataview and writes into temporary file.
                mydatview.ToTable.WriteXml(TmpXMLFile)

            Catch ex As Exception
                MyProgressBar.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Exit Sub
            End Try

            'this code reads the temporary file and loads into a dataset with the order
            dsMyClientData.tblRptF499R2W2.Clear()
            Try
                dsMyClientData.tblRptF499R2W2.ReadXml(TmpXMLFile)
            Catch ex As Exception
                MyProgressBar.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Exit Sub
            End Try
            Try

                System.IO.File.Delete(TmpXMLFile)

            Catch
                'Dont need to do anyting!
            End Try
            '<-------sorting code ends------------------>

            Dim BasicInfoDA As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            BasicInfoDA.Connection = Me.Connection
            BasicInfoDA.Fill(dsMyClientData.tblBasicInfo, EntityID)

            ' SSA copy. Everything above this call is the same as in PrintBC.
            PDoc.PrintSSaCopy(dsMyClientData, TaxReturn)
            MyProgressBar.IncreaseProgress()
            MyProgressBar.Close()
        Else
            MyProgressBar.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Escoja al menos una forma para imprimir"), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If
    End Sub
#End Region

#Region "Validations"
    ''' <summary>
    ''' validate whether the passed value is a valid date or not
    ''' </summary>
    ''' <param name="theDate"></param>
    ''' <returns>A boolean value which indicates whether a valid date is obtained or not</returns>
    ''' <remarks></remarks>
    Private Function ValidDate(ByVal theDate As String)
        ' The upper bound is inclusive. The function has no return type, so it returns an Object
        ' holding a Boolean.
        Dim maxDate As Date = #12/31/2011#
        ' Text that IsDate rejects returns False without being compared to the bound.
        If IsDate(theDate) Then
            Dim Tempdate As Date = CDate(theDate)
            If Tempdate <= maxDate Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Validate whether  the passed value is a valid SSN or not
    ''' </summary>
    ''' <param name="SSN">Social security no of employee (string value)</param>
    ''' <returns>A boolean value which indicates whether a valid Ssn is obtained or not</returns>
    ''' <remarks></remarks>
    Private Function ValidSSN(ByVal SSN As String) As Boolean
        Dim chA As Char
        ' Every character must be numeric, but the length is not checked. An empty string passes
        ' the loop and is not in the list below, so it returns True.
        For Each chA In SSN
            If Not IsNumeric(chA) Then
                Return False
            End If
        Next
        Select Case SSN
            ' Rejects nine repeated digits and the two ascending runs, even though every character
            ' in them is numeric.
            Case ("111111111"), ("222222222"), ("333333333"), ("444444444"), ("555555555"), ("666666666"), ("777777777"), ("888888888"), ("999999999"), ("000000000"), ("123456789"), ("012345678")
                Return False
        End Select
        Return True
    End Function
    ''' <summary>
    ''' Validate whether  the passed value is a valid Zip or not
    ''' </summary>
    ''' <param name="Zip">Zip Code of employee (string value)</param>
    ''' <returns>A boolean value which indicates whether a valid Zip is obtained or not</returns>
    ''' <remarks></remarks>
    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        ' Mid is 1-based, so num runs from 1 to Length. An empty ZIP skips the loop and returns
        ' True.
        For num = 1 To Zip.Length
            If Not IsNumeric(Mid(Zip, num, 1)) Then
                Return False
            End If
        Next
        Select Case Zip
            ' Covers both the 5-digit and the 9-digit forms of the same repeated and sequential
            ' patterns.
            Case ("11111"), ("22222"), ("33333"), ("44444"), ("55555"), ("66666"), ("77777"), ("88888"), ("99999"), ("00000"), ("12345"), ("111111111"), ("222222222"), ("333333333"), ("444444444"), ("555555555"), ("666666666"), ("777777777"), ("888888888"), ("999999999"), ("000000000"), ("123456789"), ("012345678")
                Return False
        End Select
        Return True
    End Function
    ''' <summary>
    ''' Validate whether  the passed value is a valid State or not
    ''' </summary>
    ''' <param name="State">State of employee (string value)</param>
    ''' <returns>A boolean value which indicates whether a valid State is obtained or not</returns>
    ''' <remarks></remarks>
    Private Function ValidState(ByVal State As String) As Boolean
        ' Only the first two characters are checked. Mid past the end returns "", which is not
        ' numeric, so an empty or one-letter state returns True.
        If IsNumeric(Mid(State, 1, 1)) Or IsNumeric(Mid(State, 2, 1)) Then
            Return False
        End If
        Return True
    End Function

#End Region

    Private Enum ImportSourceEnum As Integer
        Excel = 0
        Other = 1
    End Enum

End Class
