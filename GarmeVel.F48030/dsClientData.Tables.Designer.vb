Option Strict Off
Option Explicit On

' Completes the typed DataSet: the members its other pieces lack (tables, columns, rows, events).
Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "dsClientData"
        Me.Namespace = "http://tempuri.org/dsClientData.xsd"
        Me.EnforceConstraints = true
        Me.tabletblF48030 = New tblF48030DataTable()
        MyBase.Tables.Add(Me.tabletblF48030)
        Me.tabletblForms = New tblFormsDataTable()
        MyBase.Tables.Add(Me.tabletblForms)
        Me.tabletblF48030PartII = New tblF48030PartIIDataTable()
        MyBase.Tables.Add(Me.tabletblF48030PartII)
        Me.tabletblControlNumbers = New tblControlNumbersDataTable()
        MyBase.Tables.Add(Me.tabletblControlNumbers)
        Me.tabletblSortSettings = New tblSortSettingsDataTable()
        MyBase.Tables.Add(Me.tabletblSortSettings)
        Me.tabletblF48030PartI = New tblF48030PartIDataTable()
        MyBase.Tables.Add(Me.tabletblF48030PartI)
        Me.tabletblRptF48030 = New tblRptF48030DataTable()
        MyBase.Tables.Add(Me.tabletblRptF48030)
        Me.tabletblBasicInfo = New tblBasicInfoDataTable()
        MyBase.Tables.Add(Me.tabletblBasicInfo)
        Me.tabletblEfileLogFiller = New tblEfileLogFillerDataTable()
        MyBase.Tables.Add(Me.tabletblEfileLogFiller)
        Me.tabletblElectronicFilingLog = New tblElectronicFilingLogDataTable()
        MyBase.Tables.Add(Me.tabletblElectronicFilingLog)
        Me.tabletblSelectedSpecialist = New tblSelectedSpecialistDataTable()
        MyBase.Tables.Add(Me.tabletblSelectedSpecialist)
        Me.tabletblF4806XEF = New tblF4806XEFDataTable()
        MyBase.Tables.Add(Me.tabletblF4806XEF)
        Me.tabletblF4806XcEF = New tblF4806XcEFDataTable()
        MyBase.Tables.Add(Me.tabletblF4806XcEF)
        Me.tabletblF4806XAll = New tblF4806XAllDataTable()
        MyBase.Tables.Add(Me.tabletblF4806XAll)
        Me.tabletblF4806XcAll = New tblF4806XcAllDataTable()
        MyBase.Tables.Add(Me.tabletblF4806XcAll)
        Me.tabletblF4806CEFDate = New tblF4806CEFDateDataTable()
        MyBase.Tables.Add(Me.tabletblF4806CEFDate)
        Me.tabletblF4806CCEFDate = New tblF4806CCEFDateDataTable()
        MyBase.Tables.Add(Me.tabletblF4806CCEFDate)
        Me.tabletblMunicipalCodes = New tblMunicipalCodesDataTable()
        MyBase.Tables.Add(Me.tabletblMunicipalCodes)
        Me.tableCNtoAssignDT = New CNtoAssignDTDataTable()
        MyBase.Tables.Add(Me.tableCNtoAssignDT)
    End Sub

    Partial Public Class tblF48030DataTable
        Private columnF48030ID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnF48030_C1_L01 As Global.System.Data.DataColumn
        Private columnF48030_C1_L02 As Global.System.Data.DataColumn
        Private columnF48030_C1_L03 As Global.System.Data.DataColumn
        Private columnF48030_C1_L04 As Global.System.Data.DataColumn
        Private columnF48030_C1_L05 As Global.System.Data.DataColumn
        Private columnF48030_C1_L06 As Global.System.Data.DataColumn
        Private columnF48030_C1_L07 As Global.System.Data.DataColumn
        Private columnF48030_C1_L08 As Global.System.Data.DataColumn
        Private columnF48030_C1_L09 As Global.System.Data.DataColumn
        Private columnF48030_C1_L10 As Global.System.Data.DataColumn
        Private columnF48030_C1_Total As Global.System.Data.DataColumn
        Private columnF48030_C2_L01 As Global.System.Data.DataColumn
        Private columnF48030_C2_L02 As Global.System.Data.DataColumn
        Private columnF48030_C2_L03 As Global.System.Data.DataColumn
        Private columnF48030_C2_L04 As Global.System.Data.DataColumn
        Private columnF48030_C2_L05 As Global.System.Data.DataColumn
        Private columnF48030_C2_L06 As Global.System.Data.DataColumn
        Private columnF48030_C2_L07 As Global.System.Data.DataColumn
        Private columnF48030_C2_L08 As Global.System.Data.DataColumn
        Private columnF48030_C2_L09 As Global.System.Data.DataColumn
        Private columnF48030_C2_L10 As Global.System.Data.DataColumn
        Private columnF48030_C2_Total As Global.System.Data.DataColumn
        Private columnF48030_C3_L01 As Global.System.Data.DataColumn
        Private columnF48030_C3_L02 As Global.System.Data.DataColumn
        Private columnF48030_C3_L03 As Global.System.Data.DataColumn
        Private columnF48030_C3_L04 As Global.System.Data.DataColumn
        Private columnF48030_C3_L05 As Global.System.Data.DataColumn
        Private columnF48030_C3_L07 As Global.System.Data.DataColumn
        Private columnF48030_C3_L08 As Global.System.Data.DataColumn
        Private columnF48030_C3_L09 As Global.System.Data.DataColumn
        Private columnF48030_C3_L10 As Global.System.Data.DataColumn
        Private columnF48030_C4_L01 As Global.System.Data.DataColumn
        Private columnF48030_C4_L02 As Global.System.Data.DataColumn
        Private columnF48030_C4_L03 As Global.System.Data.DataColumn
        Private columnF48030_C4_L04 As Global.System.Data.DataColumn
        Private columnF48030_C4_L05 As Global.System.Data.DataColumn
        Private columnF48030_C4_L06 As Global.System.Data.DataColumn
        Private columnF48030_C4_L07 As Global.System.Data.DataColumn
        Private columnF48030_C4_L08 As Global.System.Data.DataColumn
        Private columnF48030_C4_L09 As Global.System.Data.DataColumn
        Private columnF48030_C4_L10 As Global.System.Data.DataColumn
        Private columnF48030_C5_L01 As Global.System.Data.DataColumn
        Private columnF48030_C5_L02 As Global.System.Data.DataColumn
        Private columnF48030_C5_L03 As Global.System.Data.DataColumn
        Private columnF48030_C5_L04 As Global.System.Data.DataColumn
        Private columnF48030_C5_L05 As Global.System.Data.DataColumn
        Private columnF48030_C5_L06 As Global.System.Data.DataColumn
        Private columnF48030_C5_L07 As Global.System.Data.DataColumn
        Private columnF48030_C5_L08 As Global.System.Data.DataColumn
        Private columnF48030_C5_L09 As Global.System.Data.DataColumn
        Private columnF48030_C5_L10 As Global.System.Data.DataColumn
        Private columnF48030_C5_Total As Global.System.Data.DataColumn
        Private columnF48030_C6_L01 As Global.System.Data.DataColumn
        Private columnF48030_C6_L02 As Global.System.Data.DataColumn
        Private columnF48030_C6_L03 As Global.System.Data.DataColumn
        Private columnF48030_C6_L04 As Global.System.Data.DataColumn
        Private columnF48030_C6_L05 As Global.System.Data.DataColumn
        Private columnF48030_C6_L06 As Global.System.Data.DataColumn
        Private columnF48030_C6_L07 As Global.System.Data.DataColumn
        Private columnF48030_C6_L08 As Global.System.Data.DataColumn
        Private columnF48030_C6_L09 As Global.System.Data.DataColumn
        Private columnF48030_C6_L10 As Global.System.Data.DataColumn
        Private columnF48030_C7_L01 As Global.System.Data.DataColumn
        Private columnF48030_C7_L02 As Global.System.Data.DataColumn
        Private columnF48030_C7_L03 As Global.System.Data.DataColumn
        Private columnF48030_C7_L04 As Global.System.Data.DataColumn
        Private columnF48030_C7_L05 As Global.System.Data.DataColumn
        Private columnF48030_C7_L06 As Global.System.Data.DataColumn
        Private columnF48030_C7_L07 As Global.System.Data.DataColumn
        Private columnF48030_C7_L08 As Global.System.Data.DataColumn
        Private columnF48030_C7_L09 As Global.System.Data.DataColumn
        Private columnF48030_C7_L10 As Global.System.Data.DataColumn
        Private columnSameAsPostal As Global.System.Data.DataColumn
        Private columnF48030_C3_L06 As Global.System.Data.DataColumn
        Private columnTaxPaid01 As Global.System.Data.DataColumn
        Private columnTaxPaid02 As Global.System.Data.DataColumn
        Private columnTaxPaid03 As Global.System.Data.DataColumn
        Private columnTaxPaid04 As Global.System.Data.DataColumn
        Private columnTaxPaid05 As Global.System.Data.DataColumn
        Private columnTaxPaid06 As Global.System.Data.DataColumn
        Private columnTaxPaid07 As Global.System.Data.DataColumn
        Private columnTaxPaid08 As Global.System.Data.DataColumn
        Private columnTaxPaid09 As Global.System.Data.DataColumn
        Private columnTaxPaid10 As Global.System.Data.DataColumn
        Private columnTaxPaid11 As Global.System.Data.DataColumn
        Private columnTaxPaid12 As Global.System.Data.DataColumn
        Private columnTaxPaidTotal As Global.System.Data.DataColumn
        Private columnTaxWith01 As Global.System.Data.DataColumn
        Private columnTaxWith02 As Global.System.Data.DataColumn
        Private columnTaxWith03 As Global.System.Data.DataColumn
        Private columnTaxWith04 As Global.System.Data.DataColumn
        Private columnTaxWith05 As Global.System.Data.DataColumn
        Private columnTaxWith06 As Global.System.Data.DataColumn
        Private columnTaxWith07 As Global.System.Data.DataColumn
        Private columnTaxWith08 As Global.System.Data.DataColumn
        Private columnTaxWith09 As Global.System.Data.DataColumn
        Private columnTaxWith10 As Global.System.Data.DataColumn
        Private columnTaxWith11 As Global.System.Data.DataColumn
        Private columnTaxWith12 As Global.System.Data.DataColumn
        Private columnTaxWithTotal As Global.System.Data.DataColumn
        Private columnTaxDep01 As Global.System.Data.DataColumn
        Private columnTaxDep02 As Global.System.Data.DataColumn
        Private columnTaxDep03 As Global.System.Data.DataColumn
        Private columnTaxDep04 As Global.System.Data.DataColumn
        Private columnTaxDep05 As Global.System.Data.DataColumn
        Private columnTaxDep06 As Global.System.Data.DataColumn
        Private columnTaxDep07 As Global.System.Data.DataColumn
        Private columnTaxDep08 As Global.System.Data.DataColumn
        Private columnTaxDep09 As Global.System.Data.DataColumn
        Private columnTaxDep10 As Global.System.Data.DataColumn
        Private columnTaxDep11 As Global.System.Data.DataColumn
        Private columnTaxDep12 As Global.System.Data.DataColumn
        Private columnTaxDepTotal As Global.System.Data.DataColumn
        Private columnDiff01 As Global.System.Data.DataColumn
        Private columnDiff02 As Global.System.Data.DataColumn
        Private columnDiff03 As Global.System.Data.DataColumn
        Private columnDiff04 As Global.System.Data.DataColumn
        Private columnDiff05 As Global.System.Data.DataColumn
        Private columnDiff06 As Global.System.Data.DataColumn
        Private columnDiff07 As Global.System.Data.DataColumn
        Private columnDiff08 As Global.System.Data.DataColumn
        Private columnDiff09 As Global.System.Data.DataColumn
        Private columnDiff10 As Global.System.Data.DataColumn
        Private columnDiff11 As Global.System.Data.DataColumn
        Private columnDiff12 As Global.System.Data.DataColumn
        Private columnDiffTotal As Global.System.Data.DataColumn
        Private columnAmountToPaid As Global.System.Data.DataColumn
        Private columnCreditForward As Global.System.Data.DataColumn
        Private columnF48030TypeOfIndustry As Global.System.Data.DataColumn
        Private columnEFiled As Global.System.Data.DataColumn
        Private columnEfiledDate As Global.System.Data.DataColumn
        Private columnChangeOfAddress As Global.System.Data.DataColumn
        Private columnAmended As Global.System.Data.DataColumn
        Private columnAmendedDate As Global.System.Data.DataColumn
        Private columnEntityID1 As Global.System.Data.DataColumn
        Private columnF48030_C1_L11 As Global.System.Data.DataColumn
        Private columnF48030_C2_L11 As Global.System.Data.DataColumn
        Private columnF48030_C3_L11 As Global.System.Data.DataColumn
        Private columnF48030_C4_L11 As Global.System.Data.DataColumn
        Private columnF48030_C5_L11 As Global.System.Data.DataColumn
        Private columnF48030_C6_L11 As Global.System.Data.DataColumn
        Private columnF48030_C7_L11 As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF48030"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property F48030IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030ID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C1_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C2_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C5_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L10
            End Get
        End Property
        Public ReadOnly Property SameAsPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSameAsPostal
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L06
            End Get
        End Property
        Public ReadOnly Property TaxPaid01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid01
            End Get
        End Property
        Public ReadOnly Property TaxPaid02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid02
            End Get
        End Property
        Public ReadOnly Property TaxPaid03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid03
            End Get
        End Property
        Public ReadOnly Property TaxPaid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid04
            End Get
        End Property
        Public ReadOnly Property TaxPaid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid05
            End Get
        End Property
        Public ReadOnly Property TaxPaid06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid06
            End Get
        End Property
        Public ReadOnly Property TaxPaid07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid07
            End Get
        End Property
        Public ReadOnly Property TaxPaid08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid08
            End Get
        End Property
        Public ReadOnly Property TaxPaid09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid09
            End Get
        End Property
        Public ReadOnly Property TaxPaid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid10
            End Get
        End Property
        Public ReadOnly Property TaxPaid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid11
            End Get
        End Property
        Public ReadOnly Property TaxPaid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid12
            End Get
        End Property
        Public ReadOnly Property TaxPaidTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaidTotal
            End Get
        End Property
        Public ReadOnly Property TaxWith01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith01
            End Get
        End Property
        Public ReadOnly Property TaxWith02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith02
            End Get
        End Property
        Public ReadOnly Property TaxWith03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith03
            End Get
        End Property
        Public ReadOnly Property TaxWith04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith04
            End Get
        End Property
        Public ReadOnly Property TaxWith05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith05
            End Get
        End Property
        Public ReadOnly Property TaxWith06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith06
            End Get
        End Property
        Public ReadOnly Property TaxWith07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith07
            End Get
        End Property
        Public ReadOnly Property TaxWith08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith08
            End Get
        End Property
        Public ReadOnly Property TaxWith09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith09
            End Get
        End Property
        Public ReadOnly Property TaxWith10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith10
            End Get
        End Property
        Public ReadOnly Property TaxWith11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith11
            End Get
        End Property
        Public ReadOnly Property TaxWith12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith12
            End Get
        End Property
        Public ReadOnly Property TaxWithTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithTotal
            End Get
        End Property
        Public ReadOnly Property TaxDep01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep01
            End Get
        End Property
        Public ReadOnly Property TaxDep02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep02
            End Get
        End Property
        Public ReadOnly Property TaxDep03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep03
            End Get
        End Property
        Public ReadOnly Property TaxDep04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep04
            End Get
        End Property
        Public ReadOnly Property TaxDep05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep05
            End Get
        End Property
        Public ReadOnly Property TaxDep06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep06
            End Get
        End Property
        Public ReadOnly Property TaxDep07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep07
            End Get
        End Property
        Public ReadOnly Property TaxDep08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep08
            End Get
        End Property
        Public ReadOnly Property TaxDep09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep09
            End Get
        End Property
        Public ReadOnly Property TaxDep10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep10
            End Get
        End Property
        Public ReadOnly Property TaxDep11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep11
            End Get
        End Property
        Public ReadOnly Property TaxDep12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep12
            End Get
        End Property
        Public ReadOnly Property TaxDepTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDepTotal
            End Get
        End Property
        Public ReadOnly Property Diff01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff01
            End Get
        End Property
        Public ReadOnly Property Diff02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff02
            End Get
        End Property
        Public ReadOnly Property Diff03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff03
            End Get
        End Property
        Public ReadOnly Property Diff04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff04
            End Get
        End Property
        Public ReadOnly Property Diff05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff05
            End Get
        End Property
        Public ReadOnly Property Diff06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff06
            End Get
        End Property
        Public ReadOnly Property Diff07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff07
            End Get
        End Property
        Public ReadOnly Property Diff08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff08
            End Get
        End Property
        Public ReadOnly Property Diff09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff09
            End Get
        End Property
        Public ReadOnly Property Diff10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff10
            End Get
        End Property
        Public ReadOnly Property Diff11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff11
            End Get
        End Property
        Public ReadOnly Property Diff12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff12
            End Get
        End Property
        Public ReadOnly Property DiffTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiffTotal
            End Get
        End Property
        Public ReadOnly Property AmountToPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountToPaid
            End Get
        End Property
        Public ReadOnly Property CreditForwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditForward
            End Get
        End Property
        Public ReadOnly Property F48030TypeOfIndustryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030TypeOfIndustry
            End Get
        End Property
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property
        Public ReadOnly Property ChangeOfAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeOfAddress
            End Get
        End Property
        Public ReadOnly Property AmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmended
            End Get
        End Property
    End Class

    Partial Public Class tblF48030Row
        Public Property Diff11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.Diff11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.Diff11Column) = value
            End Set
        End Property
        Public Property Diff12() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.Diff12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff12' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.Diff12Column) = value
            End Set
        End Property
        Public Property DiffTotal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.DiffTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiffTotal' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.DiffTotalColumn) = value
            End Set
        End Property
        Public Property AmountToPaid() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.AmountToPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountToPaid' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.AmountToPaidColumn) = value
            End Set
        End Property
        Public Property CreditForward() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.CreditForwardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditForward' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.CreditForwardColumn) = value
            End Set
        End Property
        Public Property F48030TypeOfIndustry() As String
            Get
                If Me.IsF48030TypeOfIndustryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF48030.F48030TypeOfIndustryColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF48030.F48030TypeOfIndustryColumn) = value
            End Set
        End Property
        Public Function IsF48030TypeOfIndustryNull() As Boolean
            Return Me.IsNull(Me.tabletblF48030.F48030TypeOfIndustryColumn)
        End Function
        Public Property EFiled() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.EFiledColumn) = value
            End Set
        End Property
        Public Property EfiledDate() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.EfiledDateColumn) = value
            End Set
        End Property
        Public Property ChangeOfAddress() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.ChangeOfAddressColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeOfAddress' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.ChangeOfAddressColumn) = value
            End Set
        End Property
        Public Property Amended() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.AmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amended' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.AmendedColumn) = value
            End Set
        End Property
        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF48030.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF48030.AmendedDateColumn) = value
            End Set
        End Property
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF48030.AmendedDateColumn)
        End Function
        Public Property F48030_C1_L11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L11Column) = value
            End Set
        End Property
        Public Property F48030_C2_L11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L11Column) = value
            End Set
        End Property
        Public Property F48030_C3_L11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.F48030_C3_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C3_L11Column) = value
            End Set
        End Property
        Public Property F48030_C4_L11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.F48030_C4_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C4_L11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C4_L11Column) = value
            End Set
        End Property
        Public Property F48030_C5_L11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L11Column) = value
            End Set
        End Property
        Public Property F48030_C6_L11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L11Column) = value
            End Set
        End Property
        Public Property F48030_C7_L11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L11Column) = value
            End Set
        End Property
    End Class

    Public Class tblF48030RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF48030Row
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF48030Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF48030Row
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblF48030RowChangeEventHandler(ByVal sender As Object, ByVal e As tblF48030RowChangeEvent)

    Partial Public Class tblFormsDataTable
    End Class

    Partial Public Class tblFormsRow
        Inherits Global.System.Data.DataRow
        Private tabletblForms As tblFormsDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblForms = CType(Me.Table,tblFormsDataTable)
        End Sub
        Public Property EntityID() As Short
            Get
                Try
                    Return CType(Me(Me.tabletblForms.EntityIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblForms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForms.EntityIDColumn) = value
            End Set
        End Property
        Public Property F48030ID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblForms.F48030IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030ID' in table 'tblForms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForms.F48030IDColumn) = value
            End Set
        End Property
    End Class

    Public Class tblFormsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblFormsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblFormsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblFormsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblFormsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblFormsRowChangeEvent)

    Partial Public Class tblF48030PartIIDataTable
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF48030PartIIRow
            Get
                Return CType(Me.Rows(index),tblF48030PartIIRow)
            End Get
        End Property
        Public ReadOnly Property TaxPaid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid04
            End Get
        End Property
        Public ReadOnly Property TaxPaid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid05
            End Get
        End Property
        Public ReadOnly Property TaxPaid06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid06
            End Get
        End Property
        Public ReadOnly Property TaxPaid07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid07
            End Get
        End Property
        Public ReadOnly Property TaxPaid08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid08
            End Get
        End Property
        Public ReadOnly Property TaxPaid09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid09
            End Get
        End Property
        Public ReadOnly Property TaxPaid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid10
            End Get
        End Property
        Public ReadOnly Property TaxPaid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid11
            End Get
        End Property
        Public ReadOnly Property TaxPaid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid12
            End Get
        End Property
        Public ReadOnly Property TaxPaidTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaidTotal
            End Get
        End Property
        Public ReadOnly Property TaxWith01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith01
            End Get
        End Property
        Public ReadOnly Property TaxWith02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith02
            End Get
        End Property
        Public ReadOnly Property TaxWith03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith03
            End Get
        End Property
        Public ReadOnly Property TaxWith04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith04
            End Get
        End Property
        Public ReadOnly Property TaxWith05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith05
            End Get
        End Property
        Public ReadOnly Property TaxWith06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith06
            End Get
        End Property
        Public ReadOnly Property TaxWith07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith07
            End Get
        End Property
        Public ReadOnly Property TaxWith08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith08
            End Get
        End Property
        Public ReadOnly Property TaxWith09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith09
            End Get
        End Property
        Public ReadOnly Property TaxWith10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith10
            End Get
        End Property
        Public ReadOnly Property TaxWith11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith11
            End Get
        End Property
        Public ReadOnly Property TaxWith12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith12
            End Get
        End Property
        Public ReadOnly Property TaxWithTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithTotal
            End Get
        End Property
        Public ReadOnly Property TaxDep01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep01
            End Get
        End Property
        Public ReadOnly Property TaxDep02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep02
            End Get
        End Property
        Public ReadOnly Property TaxDep03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep03
            End Get
        End Property
        Public ReadOnly Property TaxDep04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep04
            End Get
        End Property
        Public ReadOnly Property TaxDep05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep05
            End Get
        End Property
        Public ReadOnly Property TaxDep06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep06
            End Get
        End Property
        Public ReadOnly Property TaxDep07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep07
            End Get
        End Property
        Public ReadOnly Property TaxDep08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep08
            End Get
        End Property
        Public ReadOnly Property TaxDep09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep09
            End Get
        End Property
        Public ReadOnly Property TaxDep10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep10
            End Get
        End Property
        Public ReadOnly Property TaxDep11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep11
            End Get
        End Property
        Public ReadOnly Property TaxDep12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep12
            End Get
        End Property
        Public ReadOnly Property TaxDepTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDepTotal
            End Get
        End Property
        Public ReadOnly Property Diff01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff01
            End Get
        End Property
        Public ReadOnly Property Diff02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff02
            End Get
        End Property
        Public ReadOnly Property Diff03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff03
            End Get
        End Property
        Public ReadOnly Property Diff04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff04
            End Get
        End Property
        Public ReadOnly Property Diff05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff05
            End Get
        End Property
        Public ReadOnly Property Diff06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff06
            End Get
        End Property
        Public ReadOnly Property Diff07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff07
            End Get
        End Property
        Public ReadOnly Property Diff08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff08
            End Get
        End Property
        Public ReadOnly Property Diff09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff09
            End Get
        End Property
        Public ReadOnly Property Diff10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff10
            End Get
        End Property
        Public ReadOnly Property Diff11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff11
            End Get
        End Property
        Public ReadOnly Property Diff12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff12
            End Get
        End Property
        Public ReadOnly Property DiffTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiffTotal
            End Get
        End Property
        Public ReadOnly Property AmountToPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountToPaid
            End Get
        End Property
        Public ReadOnly Property CreditForwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditForward
            End Get
        End Property
        Public ReadOnly Property AmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmended
            End Get
        End Property
        Public ReadOnly Property F48030TypeOfIndustryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030TypeOfIndustry
            End Get
        End Property
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property
        Public ReadOnly Property ChangeOfAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeOfAddress
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF48030PartIIDataTable = CType(MyBase.Clone,tblF48030PartIIDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF48030PartIIDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnF48030ID = MyBase.Columns("F48030ID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnTaxPaid01 = MyBase.Columns("TaxPaid01")
            Me.columnTaxPaid02 = MyBase.Columns("TaxPaid02")
            Me.columnTaxPaid03 = MyBase.Columns("TaxPaid03")
            Me.columnTaxPaid04 = MyBase.Columns("TaxPaid04")
            Me.columnTaxPaid05 = MyBase.Columns("TaxPaid05")
            Me.columnTaxPaid06 = MyBase.Columns("TaxPaid06")
            Me.columnTaxPaid07 = MyBase.Columns("TaxPaid07")
            Me.columnTaxPaid08 = MyBase.Columns("TaxPaid08")
            Me.columnTaxPaid09 = MyBase.Columns("TaxPaid09")
            Me.columnTaxPaid10 = MyBase.Columns("TaxPaid10")
            Me.columnTaxPaid11 = MyBase.Columns("TaxPaid11")
            Me.columnTaxPaid12 = MyBase.Columns("TaxPaid12")
            Me.columnTaxPaidTotal = MyBase.Columns("TaxPaidTotal")
            Me.columnTaxWith01 = MyBase.Columns("TaxWith01")
            Me.columnTaxWith02 = MyBase.Columns("TaxWith02")
            Me.columnTaxWith03 = MyBase.Columns("TaxWith03")
            Me.columnTaxWith04 = MyBase.Columns("TaxWith04")
            Me.columnTaxWith05 = MyBase.Columns("TaxWith05")
            Me.columnTaxWith06 = MyBase.Columns("TaxWith06")
            Me.columnTaxWith07 = MyBase.Columns("TaxWith07")
            Me.columnTaxWith08 = MyBase.Columns("TaxWith08")
            Me.columnTaxWith09 = MyBase.Columns("TaxWith09")
            Me.columnTaxWith10 = MyBase.Columns("TaxWith10")
            Me.columnTaxWith11 = MyBase.Columns("TaxWith11")
            Me.columnTaxWith12 = MyBase.Columns("TaxWith12")
            Me.columnTaxWithTotal = MyBase.Columns("TaxWithTotal")
            Me.columnTaxDep01 = MyBase.Columns("TaxDep01")
            Me.columnTaxDep02 = MyBase.Columns("TaxDep02")
            Me.columnTaxDep03 = MyBase.Columns("TaxDep03")
            Me.columnTaxDep04 = MyBase.Columns("TaxDep04")
            Me.columnTaxDep05 = MyBase.Columns("TaxDep05")
            Me.columnTaxDep06 = MyBase.Columns("TaxDep06")
            Me.columnTaxDep07 = MyBase.Columns("TaxDep07")
            Me.columnTaxDep08 = MyBase.Columns("TaxDep08")
            Me.columnTaxDep09 = MyBase.Columns("TaxDep09")
            Me.columnTaxDep10 = MyBase.Columns("TaxDep10")
            Me.columnTaxDep11 = MyBase.Columns("TaxDep11")
            Me.columnTaxDep12 = MyBase.Columns("TaxDep12")
            Me.columnTaxDepTotal = MyBase.Columns("TaxDepTotal")
            Me.columnDiff01 = MyBase.Columns("Diff01")
            Me.columnDiff02 = MyBase.Columns("Diff02")
            Me.columnDiff03 = MyBase.Columns("Diff03")
            Me.columnDiff04 = MyBase.Columns("Diff04")
            Me.columnDiff05 = MyBase.Columns("Diff05")
            Me.columnDiff06 = MyBase.Columns("Diff06")
            Me.columnDiff07 = MyBase.Columns("Diff07")
            Me.columnDiff08 = MyBase.Columns("Diff08")
            Me.columnDiff09 = MyBase.Columns("Diff09")
            Me.columnDiff10 = MyBase.Columns("Diff10")
            Me.columnDiff11 = MyBase.Columns("Diff11")
            Me.columnDiff12 = MyBase.Columns("Diff12")
            Me.columnDiffTotal = MyBase.Columns("DiffTotal")
            Me.columnAmountToPaid = MyBase.Columns("AmountToPaid")
            Me.columnCreditForward = MyBase.Columns("CreditForward")
            Me.columnAmended = MyBase.Columns("Amended")
            Me.columnF48030TypeOfIndustry = MyBase.Columns("F48030TypeOfIndustry")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnChangeOfAddress = MyBase.Columns("ChangeOfAddress")
        End Sub
    End Class

    Partial Public Class tblF48030PartIIRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF48030PartII = CType(Me.Table,tblF48030PartIIDataTable)
        End Sub
        Public Property F48030ID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.F48030IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030ID' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.F48030IDColumn) = value
            End Set
        End Property
        Public Property EntityID() As Short
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.EntityIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.EntityIDColumn) = value
            End Set
        End Property
        Public Property TaxPaid01() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid01' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid01Column) = value
            End Set
        End Property
        Public Property TaxPaid02() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid02' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid02Column) = value
            End Set
        End Property
        Public Property TaxPaid03() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid03' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid03Column) = value
            End Set
        End Property
        Public Property TaxPaid04() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid04' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid04Column) = value
            End Set
        End Property
        Public Property TaxPaid05() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid05' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid05Column) = value
            End Set
        End Property
        Public Property TaxPaid06() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid06' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid06Column) = value
            End Set
        End Property
        Public Property Diff05() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.Diff05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff05' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff05Column) = value
            End Set
        End Property
        Public Property Diff06() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.Diff06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff06' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff06Column) = value
            End Set
        End Property
        Public Property Diff07() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.Diff07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff07' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff07Column) = value
            End Set
        End Property
        Public Property Diff08() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.Diff08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff08' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff08Column) = value
            End Set
        End Property
        Public Property Diff09() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.Diff09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff09' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff09Column) = value
            End Set
        End Property
        Public Property Diff10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.Diff10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff10' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff10Column) = value
            End Set
        End Property
        Public Property Diff11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.Diff11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff11' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff11Column) = value
            End Set
        End Property
        Public Property Diff12() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.Diff12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff12' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff12Column) = value
            End Set
        End Property
        Public Property DiffTotal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.DiffTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiffTotal' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.DiffTotalColumn) = value
            End Set
        End Property
        Public Property AmountToPaid() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.AmountToPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountToPaid' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.AmountToPaidColumn) = value
            End Set
        End Property
        Public Property CreditForward() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.CreditForwardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditForward' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.CreditForwardColumn) = value
            End Set
        End Property
        Public Property Amended() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.AmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amended' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.AmendedColumn) = value
            End Set
        End Property
        Public Property F48030TypeOfIndustry() As String
            Get
                If Me.IsF48030TypeOfIndustryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF48030PartII.F48030TypeOfIndustryColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF48030PartII.F48030TypeOfIndustryColumn) = value
            End Set
        End Property
        Public Function IsF48030TypeOfIndustryNull() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartII.F48030TypeOfIndustryColumn)
        End Function
        Public Property EFiled() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.EFiledColumn) = value
            End Set
        End Property
        Public Property EfiledDate() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.EfiledDateColumn) = value
            End Set
        End Property
        Public Property ChangeOfAddress() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF48030PartII.ChangeOfAddressColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeOfAddress' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.ChangeOfAddressColumn) = value
            End Set
        End Property
    End Class

    Public Class tblF48030PartIIRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF48030PartIIRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF48030PartIIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF48030PartIIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblF48030PartIIRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF48030PartIIRowChangeEvent)

    Partial Public Class tblControlNumbersDataTable
        Private Sub InitClass()
            Me.columnControlFormID = MyBase.Columns.Add("ControlFormID", GetType(System.Int32))
            Me.columnEntityID = MyBase.Columns.Add("EntityID", GetType(System.Int16))
            Me.columnControlFrom = MyBase.Columns.Add("ControlFrom", GetType(System.String))
            Me.columnControlTo = MyBase.Columns.Add("ControlTo", GetType(System.String))
            Me.columnControlMax = MyBase.Columns.Add("ControlMax", GetType(System.String))
            Me.columnControlForm = MyBase.Columns.Add("ControlForm", GetType(System.String))
        End Sub
        Public Function NewtblControlNumbersRow() As tblControlNumbersRow
            Return CType(Me.NewRow,tblControlNumbersRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblControlNumbersRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblControlNumbersRow)
        End Function
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblControlNumbersRowChanging(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblControlNumbersRowChanged(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblControlNumbersRowDeleting(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblControlNumbersRowDeleted(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblControlNumbersRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblControlNumbers = CType(Me.Table,tblControlNumbersDataTable)
        End Sub
        Public Property EntityID() As Short
            Get
                Try
                    Return CType(Me(Me.tabletblControlNumbers.EntityIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblControlNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblControlNumbers.EntityIDColumn) = value
            End Set
        End Property
    End Class

    Public Class tblControlNumbersRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblControlNumbersRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblControlNumbersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblControlNumbersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblControlNumbersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblControlNumbersRowChangeEvent)

    Partial Public Class tblSortSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSortSettingsRow)
        Private columnSortSettingID As Global.System.Data.DataColumn
        Private columnTableName As Global.System.Data.DataColumn
        Private columnFieldName As Global.System.Data.DataColumn
        Private columnSortOrder As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSortSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSortSettingsRow
            Get
                Return CType(Me.Rows(index),tblSortSettingsRow)
            End Get
        End Property
        Public ReadOnly Property SortSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortSettingID
            End Get
        End Property
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property
        Public ReadOnly Property FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName
            End Get
        End Property
        Public ReadOnly Property SortOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortOrder
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public Event tblSortSettingsRowChanging As tblSortSettingsRowChangeEventHandler
        Public Event tblSortSettingsRowChanged As tblSortSettingsRowChangeEventHandler
        Public Event tblSortSettingsRowDeleting As tblSortSettingsRowChangeEventHandler
        Public Event tblSortSettingsRowDeleted As tblSortSettingsRowChangeEventHandler
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSortSettingsDataTable = CType(MyBase.Clone,tblSortSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSortSettingsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnSortSettingID = MyBase.Columns("SortSettingID")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnFieldName = MyBase.Columns("FieldName")
            Me.columnSortOrder = MyBase.Columns("SortOrder")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnSortSettingID = MyBase.Columns.Add("SortSettingID", GetType(System.Int32))
            Me.columnTableName = MyBase.Columns.Add("TableName", GetType(System.String))
            Me.columnFieldName = MyBase.Columns.Add("FieldName", GetType(System.String))
            Me.columnSortOrder = MyBase.Columns.Add("SortOrder", GetType(System.Int32))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(System.String))
        End Sub
        Public Function NewtblSortSettingsRow() As tblSortSettingsRow
            Return CType(Me.NewRow,tblSortSettingsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSortSettingsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSortSettingsRow)
        End Function
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSortSettingsRowChanging(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSortSettingsRowChanged(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSortSettingsRowDeleting(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSortSettingsRowDeleted(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblSortSettingsRow
    End Class

    Public Class tblSortSettingsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSortSettingsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblSortSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSortSettingsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblSortSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSortSettingsRowChangeEvent)

    Partial Public Class tblF48030PartIDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF48030PartI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property F48030IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030ID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property SameAsPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSameAsPostal
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C1_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C2_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C5_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L10
            End Get
        End Property
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property
        Public ReadOnly Property EntityID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID1
            End Get
        End Property
    End Class

    Partial Public Class tblF48030PartIRow
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.AmendedDateColumn)
        End Function
    End Class

    Public Class tblF48030PartIRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF48030PartIRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF48030PartIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF48030PartIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblF48030PartIRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF48030PartIRowChangeEvent)

    Partial Public Class tblRptF48030DataTable
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnCompanyName As Global.System.Data.DataColumn
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn
        Private columnCompanyPostalCity As Global.System.Data.DataColumn
        Private columnCompanyPostalState As Global.System.Data.DataColumn
        Private columnCompanyPostalZip As Global.System.Data.DataColumn
        Private columnCompanyPhysicalAddress1 As Global.System.Data.DataColumn
        Private columnCompanyPhysicalAddress2 As Global.System.Data.DataColumn
        Private columnCompanyPhysicalCity As Global.System.Data.DataColumn
        Private columnCompanyPhysicalState As Global.System.Data.DataColumn
        Private columnCompanyPhysicalZip As Global.System.Data.DataColumn
        Private columnCompanyPhone As Global.System.Data.DataColumn
        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn
        Private columnCompanyTaxYear As Global.System.Data.DataColumn
        Private columnCompanyBankAcct As Global.System.Data.DataColumn
        Private columnContactPerson As Global.System.Data.DataColumn
        Private columnContactPhone As Global.System.Data.DataColumn
        Private columnCreatedBy As Global.System.Data.DataColumn
        Private columnCreatedDateTime As Global.System.Data.DataColumn
        Private columnContactEmail As Global.System.Data.DataColumn
        Private columnCompanyPIN As Global.System.Data.DataColumn
        Private columnCompanyMuninID As Global.System.Data.DataColumn
        Private columnCompanyIndustrialCode As Global.System.Data.DataColumn
        Private columnF48030ID As Global.System.Data.DataColumn
        Private columnChangeOfAddress As Global.System.Data.DataColumn
        Private columnSameAsPostal As Global.System.Data.DataColumn
        Private columnF48030_C1_L01 As Global.System.Data.DataColumn
        Private columnF48030_C1_L02 As Global.System.Data.DataColumn
        Private columnF48030_C1_L03 As Global.System.Data.DataColumn
        Private columnF48030_C1_L04 As Global.System.Data.DataColumn
        Private columnF48030_C1_L05 As Global.System.Data.DataColumn
        Private columnF48030_C1_L06 As Global.System.Data.DataColumn
        Private columnF48030_C1_L07 As Global.System.Data.DataColumn
        Private columnF48030_C1_L08 As Global.System.Data.DataColumn
        Private columnF48030_C1_Total As Global.System.Data.DataColumn
        Private columnF48030_C1_L09 As Global.System.Data.DataColumn
        Private columnF48030_C1_L10 As Global.System.Data.DataColumn
        Private columnF48030_C2_L01 As Global.System.Data.DataColumn
        Private columnF48030_C2_L02 As Global.System.Data.DataColumn
        Private columnF48030_C2_L03 As Global.System.Data.DataColumn
        Private columnF48030_C2_L04 As Global.System.Data.DataColumn
        Private columnF48030_C2_L06 As Global.System.Data.DataColumn
        Private columnF48030_C2_L05 As Global.System.Data.DataColumn
        Private columnF48030_C2_L07 As Global.System.Data.DataColumn
        Private columnF48030_C2_L08 As Global.System.Data.DataColumn
        Private columnF48030_C2_L09 As Global.System.Data.DataColumn
        Private columnF48030_C2_L10 As Global.System.Data.DataColumn
        Private columnF48030_C2_Total As Global.System.Data.DataColumn
        Private columnF48030_C3_L01 As Global.System.Data.DataColumn
        Private columnF48030_C3_L02 As Global.System.Data.DataColumn
        Private columnF48030_C3_L03 As Global.System.Data.DataColumn
        Private columnF48030_C3_L04 As Global.System.Data.DataColumn
        Private columnF48030_C3_L05 As Global.System.Data.DataColumn
        Private columnF48030_C3_L06 As Global.System.Data.DataColumn
        Private columnF48030_C3_L07 As Global.System.Data.DataColumn
        Private columnF48030_C3_L08 As Global.System.Data.DataColumn
        Private columnF48030_C3_L09 As Global.System.Data.DataColumn
        Private columnF48030_C3_L10 As Global.System.Data.DataColumn
        Private columnF48030_C4_L01 As Global.System.Data.DataColumn
        Private columnF48030_C4_L02 As Global.System.Data.DataColumn
        Private columnF48030_C4_L03 As Global.System.Data.DataColumn
        Private columnF48030_C4_L04 As Global.System.Data.DataColumn
        Private columnF48030_C4_L05 As Global.System.Data.DataColumn
        Private columnF48030_C4_L06 As Global.System.Data.DataColumn
        Private columnF48030_C4_L07 As Global.System.Data.DataColumn
        Private columnF48030_C4_L09 As Global.System.Data.DataColumn
        Private columnF48030_C4_L08 As Global.System.Data.DataColumn
        Private columnF48030_C4_L10 As Global.System.Data.DataColumn
        Private columnF48030_C5_L01 As Global.System.Data.DataColumn
        Private columnF48030_C5_L02 As Global.System.Data.DataColumn
        Private columnF48030_C5_L03 As Global.System.Data.DataColumn
        Private columnF48030_C5_L04 As Global.System.Data.DataColumn
        Private columnF48030_C5_L05 As Global.System.Data.DataColumn
        Private columnF48030_C5_L06 As Global.System.Data.DataColumn
        Private columnF48030_C5_L07 As Global.System.Data.DataColumn
        Private columnF48030_C5_L08 As Global.System.Data.DataColumn
        Private columnF48030_C5_L09 As Global.System.Data.DataColumn
        Private columnF48030_C5_L10 As Global.System.Data.DataColumn
        Private columnF48030_C5_Total As Global.System.Data.DataColumn
        Private columnF48030_C6_L01 As Global.System.Data.DataColumn
        Private columnF48030_C6_L02 As Global.System.Data.DataColumn
        Private columnF48030_C6_L03 As Global.System.Data.DataColumn
        Private columnF48030_C6_L04 As Global.System.Data.DataColumn
        Private columnF48030_C6_L05 As Global.System.Data.DataColumn
        Private columnF48030_C6_L06 As Global.System.Data.DataColumn
        Private columnF48030_C6_L07 As Global.System.Data.DataColumn
        Private columnF48030_C6_L08 As Global.System.Data.DataColumn
        Private columnF48030_C6_L09 As Global.System.Data.DataColumn
        Private columnF48030_C6_L10 As Global.System.Data.DataColumn
        Private columnF48030_C7_L01 As Global.System.Data.DataColumn
        Private columnF48030_C7_L02 As Global.System.Data.DataColumn
        Private columnF48030_C7_L03 As Global.System.Data.DataColumn
        Private columnF48030_C7_L04 As Global.System.Data.DataColumn
        Private columnF48030_C7_L05 As Global.System.Data.DataColumn
        Private columnF48030_C7_L06 As Global.System.Data.DataColumn
        Private columnF48030_C7_L07 As Global.System.Data.DataColumn
        Private columnF48030_C7_L08 As Global.System.Data.DataColumn
        Private columnF48030_C7_L09 As Global.System.Data.DataColumn
        Private columnF48030_C7_L10 As Global.System.Data.DataColumn
        Private columnTaxPaid01 As Global.System.Data.DataColumn
        Private columnTaxPaid02 As Global.System.Data.DataColumn
        Private columnTaxPaid03 As Global.System.Data.DataColumn
        Private columnTaxPaid04 As Global.System.Data.DataColumn
        Private columnTaxPaid05 As Global.System.Data.DataColumn
        Private columnTaxPaid06 As Global.System.Data.DataColumn
        Private columnTaxPaid07 As Global.System.Data.DataColumn
        Private columnTaxPaid08 As Global.System.Data.DataColumn
        Private columnTaxPaid09 As Global.System.Data.DataColumn
        Private columnTaxPaid10 As Global.System.Data.DataColumn
        Private columnTaxPaid11 As Global.System.Data.DataColumn
        Private columnTaxPaid12 As Global.System.Data.DataColumn
        Private columnTaxPaidTotal As Global.System.Data.DataColumn
        Private columnTaxWith01 As Global.System.Data.DataColumn
        Private columnTaxWith02 As Global.System.Data.DataColumn
        Private columnTaxWith03 As Global.System.Data.DataColumn
        Private columnTaxWith04 As Global.System.Data.DataColumn
        Private columnTaxWith05 As Global.System.Data.DataColumn
        Private columnTaxWith06 As Global.System.Data.DataColumn
        Private columnTaxWith07 As Global.System.Data.DataColumn
        Private columnTaxWith08 As Global.System.Data.DataColumn
        Private columnTaxWith09 As Global.System.Data.DataColumn
        Private columnTaxWith10 As Global.System.Data.DataColumn
        Private columnTaxWith11 As Global.System.Data.DataColumn
        Private columnTaxWith12 As Global.System.Data.DataColumn
        Private columnTaxWithTotal As Global.System.Data.DataColumn
        Private columnTaxDep01 As Global.System.Data.DataColumn
        Private columnTaxDep02 As Global.System.Data.DataColumn
        Private columnTaxDep03 As Global.System.Data.DataColumn
        Private columnTaxDep04 As Global.System.Data.DataColumn
        Private columnTaxDep05 As Global.System.Data.DataColumn
        Private columnTaxDep06 As Global.System.Data.DataColumn
        Private columnTaxDep07 As Global.System.Data.DataColumn
        Private columnTaxDep08 As Global.System.Data.DataColumn
        Private columnTaxDep09 As Global.System.Data.DataColumn
        Private columnTaxDep10 As Global.System.Data.DataColumn
        Private columnTaxDep11 As Global.System.Data.DataColumn
        Private columnTaxDep12 As Global.System.Data.DataColumn
        Private columnTaxDepTotal As Global.System.Data.DataColumn
        Private columnDiff01 As Global.System.Data.DataColumn
        Private columnDiff02 As Global.System.Data.DataColumn
        Private columnDiff03 As Global.System.Data.DataColumn
        Private columnDiff04 As Global.System.Data.DataColumn
        Private columnDiff05 As Global.System.Data.DataColumn
        Private columnDiff06 As Global.System.Data.DataColumn
        Private columnDiff07 As Global.System.Data.DataColumn
        Private columnDiff08 As Global.System.Data.DataColumn
        Private columnDiff09 As Global.System.Data.DataColumn
        Private columnDiff10 As Global.System.Data.DataColumn
        Private columnDiff11 As Global.System.Data.DataColumn
        Private columnDiff12 As Global.System.Data.DataColumn
        Private columnDiffTotal As Global.System.Data.DataColumn
        Private columnAmountToPaid As Global.System.Data.DataColumn
        Private columnCreditForward As Global.System.Data.DataColumn
        Private columnAmended As Global.System.Data.DataColumn
        Private columnF48030TypeOfIndustry As Global.System.Data.DataColumn
        Private columnEFiled As Global.System.Data.DataColumn
        Private columnEfiledDate As Global.System.Data.DataColumn
        Private columnAmendedDate As Global.System.Data.DataColumn
        Private columnF48030_C1_L11 As Global.System.Data.DataColumn
        Private columnF48030_C2_L11 As Global.System.Data.DataColumn
        Private columnF48030_C3_L11 As Global.System.Data.DataColumn
        Private columnF48030_C4_L11 As Global.System.Data.DataColumn
        Private columnF48030_C5_L11 As Global.System.Data.DataColumn
        Private columnF48030_C6_L11 As Global.System.Data.DataColumn
        Private columnF48030_C7_L11 As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblRptF48030"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property
        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property
        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property
        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress1
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress2
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalCity
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalState
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalZip
            End Get
        End Property
        Public ReadOnly Property CompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhone
            End Get
        End Property
        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property
        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property
        Public ReadOnly Property CompanyBankAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBankAcct
            End Get
        End Property
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        Public ReadOnly Property CreatedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedDateTime
            End Get
        End Property
        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property
        Public ReadOnly Property CompanyPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPIN
            End Get
        End Property
        Public ReadOnly Property CompanyMuninIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyMuninID
            End Get
        End Property
        Public ReadOnly Property CompanyIndustrialCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIndustrialCode
            End Get
        End Property
        Public ReadOnly Property F48030IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030ID
            End Get
        End Property
        Public ReadOnly Property ChangeOfAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeOfAddress
            End Get
        End Property
        Public ReadOnly Property SameAsPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSameAsPostal
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C1_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C2_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C5_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L10
            End Get
        End Property
        Public ReadOnly Property TaxPaid01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid01
            End Get
        End Property
        Public ReadOnly Property TaxPaid02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid02
            End Get
        End Property
        Public ReadOnly Property TaxPaid03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid03
            End Get
        End Property
        Public ReadOnly Property TaxPaid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid04
            End Get
        End Property
        Public ReadOnly Property TaxPaid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid05
            End Get
        End Property
        Public ReadOnly Property TaxPaid06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid06
            End Get
        End Property
        Public ReadOnly Property TaxPaid07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid07
            End Get
        End Property
        Public ReadOnly Property TaxPaid08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid08
            End Get
        End Property
        Public ReadOnly Property TaxPaid09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid09
            End Get
        End Property
        Public ReadOnly Property TaxPaid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid10
            End Get
        End Property
        Public ReadOnly Property TaxPaid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid11
            End Get
        End Property
        Public ReadOnly Property TaxPaid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid12
            End Get
        End Property
        Public ReadOnly Property TaxPaidTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaidTotal
            End Get
        End Property
        Public ReadOnly Property TaxWith01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith01
            End Get
        End Property
        Public ReadOnly Property TaxWith02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith02
            End Get
        End Property
        Public ReadOnly Property TaxWith03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith03
            End Get
        End Property
        Public ReadOnly Property TaxWith04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith04
            End Get
        End Property
        Public ReadOnly Property TaxWith05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith05
            End Get
        End Property
        Public ReadOnly Property TaxWith06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith06
            End Get
        End Property
        Public ReadOnly Property TaxWith07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith07
            End Get
        End Property
        Public ReadOnly Property TaxWith08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith08
            End Get
        End Property
        Public ReadOnly Property TaxWith09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith09
            End Get
        End Property
        Public ReadOnly Property TaxWith10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith10
            End Get
        End Property
        Public ReadOnly Property TaxWith11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith11
            End Get
        End Property
        Public ReadOnly Property TaxWith12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith12
            End Get
        End Property
        Public ReadOnly Property TaxWithTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithTotal
            End Get
        End Property
        Public ReadOnly Property TaxDep01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep01
            End Get
        End Property
        Public ReadOnly Property TaxDep02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep02
            End Get
        End Property
        Public ReadOnly Property TaxDep03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep03
            End Get
        End Property
        Public ReadOnly Property TaxDep04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep04
            End Get
        End Property
        Public ReadOnly Property TaxDep05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep05
            End Get
        End Property
        Public ReadOnly Property TaxDep06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep06
            End Get
        End Property
        Public ReadOnly Property TaxDep07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep07
            End Get
        End Property
        Public ReadOnly Property TaxDep08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep08
            End Get
        End Property
        Public ReadOnly Property TaxDep09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep09
            End Get
        End Property
        Public ReadOnly Property TaxDep10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep10
            End Get
        End Property
        Public ReadOnly Property TaxDep11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep11
            End Get
        End Property
        Public ReadOnly Property TaxDep12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep12
            End Get
        End Property
        Public ReadOnly Property TaxDepTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDepTotal
            End Get
        End Property
        Public ReadOnly Property Diff01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff01
            End Get
        End Property
        Public ReadOnly Property Diff02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff02
            End Get
        End Property
        Public ReadOnly Property Diff03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff03
            End Get
        End Property
        Public ReadOnly Property Diff04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff04
            End Get
        End Property
        Public ReadOnly Property Diff05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff05
            End Get
        End Property
        Public ReadOnly Property Diff06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff06
            End Get
        End Property
        Public ReadOnly Property Diff07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff07
            End Get
        End Property
        Public ReadOnly Property Diff08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff08
            End Get
        End Property
        Public ReadOnly Property Diff09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff09
            End Get
        End Property
        Public ReadOnly Property Diff10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff10
            End Get
        End Property
        Public ReadOnly Property Diff11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff11
            End Get
        End Property
        Public ReadOnly Property Diff12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff12
            End Get
        End Property
        Public ReadOnly Property DiffTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiffTotal
            End Get
        End Property
        Public ReadOnly Property AmountToPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountToPaid
            End Get
        End Property
        Public ReadOnly Property CreditForwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditForward
            End Get
        End Property
        Public ReadOnly Property AmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmended
            End Get
        End Property
        Public ReadOnly Property F48030TypeOfIndustryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030TypeOfIndustry
            End Get
        End Property
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L11
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L11
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L11
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L11
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L11
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L11
            End Get
        End Property
        Public Function NewtblRptF48030Row() As tblRptF48030Row
            Return CType(Me.NewRow,tblRptF48030Row)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblRptF48030Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRptF48030Row)
        End Function
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblRptF48030RowChanging(Me, New tblRptF48030RowChangeEvent(CType(e.Row,tblRptF48030Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblRptF48030RowChanged(Me, New tblRptF48030RowChangeEvent(CType(e.Row,tblRptF48030Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblRptF48030RowDeleting(Me, New tblRptF48030RowChangeEvent(CType(e.Row,tblRptF48030Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblRptF48030RowDeleted(Me, New tblRptF48030RowChangeEvent(CType(e.Row,tblRptF48030Row), e.Action))
        End Sub
    End Class

    Partial Public Class tblRptF48030Row
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRptF48030 = CType(Me.Table,tblRptF48030DataTable)
        End Sub
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblRptF48030.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.EntityIDColumn) = value
            End Set
        End Property
        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyNameColumn) = value
            End Set
        End Property
        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyIDNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyIDNumberColumn) = value
            End Set
        End Property
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyIDNumberColumn)
        End Function
        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPostalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPostalAddress1Column) = value
            End Set
        End Property
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPostalAddress1Column)
        End Function
        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPostalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPostalAddress2Column) = value
            End Set
        End Property
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPostalAddress2Column)
        End Function
        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPostalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPostalCityColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPostalCityColumn)
        End Function
        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPostalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPostalStateColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPostalStateColumn)
        End Function
        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPostalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPostalZipColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPostalZipColumn)
        End Function
        Public Property CompanyPhysicalAddress1() As String
            Get
                If Me.IsCompanyPhysicalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPhysicalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPhysicalAddress1Column) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPhysicalAddress1Column)
        End Function
        Public Property CompanyPhysicalAddress2() As String
            Get
                If Me.IsCompanyPhysicalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPhysicalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPhysicalAddress2Column) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPhysicalAddress2Column)
        End Function
        Public Property CompanyPhysicalCity() As String
            Get
                If Me.IsCompanyPhysicalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPhysicalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPhysicalCityColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPhysicalCityColumn)
        End Function
        Public Property CompanyPhysicalState() As String
            Get
                If Me.IsCompanyPhysicalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPhysicalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPhysicalStateColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPhysicalStateColumn)
        End Function
        Public Property CompanyPhysicalZip() As String
            Get
                If Me.IsCompanyPhysicalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPhysicalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPhysicalZipColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPhysicalZipColumn)
        End Function
        Public Property CompanyPhone() As String
            Get
                If Me.IsCompanyPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPhoneColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPhoneColumn)
        End Function
        Public Property CompanyTypeofBusiness() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblRptF48030.CompanyTypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTypeofBusiness' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyTypeofBusinessColumn) = value
            End Set
        End Property
        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyTaxYearColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyTaxYearColumn) = value
            End Set
        End Property
        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyTaxYearColumn)
        End Function
        Public Property CompanyBankAcct() As String
            Get
                If Me.IsCompanyBankAcctNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyBankAcctColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyBankAcctColumn) = value
            End Set
        End Property
        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyBankAcctColumn)
        End Function
        Public Property ContactPerson() As String
            Get
                If Me.IsContactPersonNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.ContactPersonColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.ContactPersonColumn) = value
            End Set
        End Property
        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.ContactPersonColumn)
        End Function
        Public Property ContactPhone() As String
            Get
                If Me.IsContactPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.ContactPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.ContactPhoneColumn) = value
            End Set
        End Property
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.ContactPhoneColumn)
        End Function
        Public Property CreatedBy() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblRptF48030.CreatedByColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedBy' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.CreatedByColumn) = value
            End Set
        End Property
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.ContactEmailColumn)
        End Function
        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyPINColumn)
        End Function
        Public Function IsCompanyIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyIndustrialCodeColumn)
        End Function
        Public Function IsF48030TypeOfIndustryNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.F48030TypeOfIndustryColumn)
        End Function
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.AmendedDateColumn)
        End Function
    End Class

    Public Class tblRptF48030RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblRptF48030Row
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblRptF48030Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblRptF48030Row
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblRptF48030RowChangeEventHandler(ByVal sender As Object, ByVal e As tblRptF48030RowChangeEvent)

    Partial Public Class tblBasicInfoDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBasicInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBasicInfoRow
            Get
                Return CType(Me.Rows(index),tblBasicInfoRow)
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property
        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property
        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property
        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress1
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress2
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalCity
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalState
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalZip
            End Get
        End Property
        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property
        Public ReadOnly Property CompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhone
            End Get
        End Property
        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property
        Public ReadOnly Property CompanyBankAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBankAcct
            End Get
        End Property
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        Public ReadOnly Property CreatedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedDateTime
            End Get
        End Property
        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property
        Public ReadOnly Property CompanyPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPIN
            End Get
        End Property
        Public ReadOnly Property CompanyMuninIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyMuninID
            End Get
        End Property
        Public ReadOnly Property CompanyIndustrialCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIndustrialCode
            End Get
        End Property
        Public Event tblBasicInfoRowChanging As tblBasicInfoRowChangeEventHandler
        Public Event tblBasicInfoRowChanged As tblBasicInfoRowChangeEventHandler
        Public Event tblBasicInfoRowDeleting As tblBasicInfoRowChangeEventHandler
        Public Event tblBasicInfoRowDeleted As tblBasicInfoRowChangeEventHandler
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBasicInfoDataTable = CType(MyBase.Clone,tblBasicInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBasicInfoDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnCompanyPostalAddress1 = MyBase.Columns("CompanyPostalAddress1")
            Me.columnCompanyPostalAddress2 = MyBase.Columns("CompanyPostalAddress2")
            Me.columnCompanyPostalCity = MyBase.Columns("CompanyPostalCity")
            Me.columnCompanyPostalState = MyBase.Columns("CompanyPostalState")
            Me.columnCompanyPostalZip = MyBase.Columns("CompanyPostalZip")
            Me.columnCompanyPhysicalAddress1 = MyBase.Columns("CompanyPhysicalAddress1")
            Me.columnCompanyPhysicalAddress2 = MyBase.Columns("CompanyPhysicalAddress2")
            Me.columnCompanyPhysicalCity = MyBase.Columns("CompanyPhysicalCity")
            Me.columnCompanyPhysicalState = MyBase.Columns("CompanyPhysicalState")
            Me.columnCompanyPhysicalZip = MyBase.Columns("CompanyPhysicalZip")
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnCompanyPhone = MyBase.Columns("CompanyPhone")
            Me.columnCompanyTaxYear = MyBase.Columns("CompanyTaxYear")
            Me.columnCompanyBankAcct = MyBase.Columns("CompanyBankAcct")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedDateTime = MyBase.Columns("CreatedDateTime")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnCompanyPIN = MyBase.Columns("CompanyPIN")
            Me.columnCompanyMuninID = MyBase.Columns("CompanyMuninID")
            Me.columnCompanyIndustrialCode = MyBase.Columns("CompanyIndustrialCode")
        End Sub
    End Class

    Partial Public Class tblBasicInfoRow
        Inherits Global.System.Data.DataRow
        Private tabletblBasicInfo As tblBasicInfoDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBasicInfo = CType(Me.Table,tblBasicInfoDataTable)
        End Sub
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.EntityIDColumn) = value
            End Set
        End Property
        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyNameColumn) = value
            End Set
        End Property
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyNameColumn)
        End Function
        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyIDNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyIDNumberColumn) = value
            End Set
        End Property
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyIDNumberColumn)
        End Function
        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column) = value
            End Set
        End Property
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalAddress1Column)
        End Function
        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column) = value
            End Set
        End Property
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalAddress2Column)
        End Function
        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalCityColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalCityColumn)
        End Function
        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalStateColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalStateColumn)
        End Function
        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalZipColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalZipColumn)
        End Function
        Public Property CompanyPhysicalAddress1() As String
            Get
                If Me.IsCompanyPhysicalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column)
        End Function
        Public Property CompanyPhysicalAddress2() As String
            Get
                If Me.IsCompanyPhysicalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column)
        End Function
        Public Property CompanyPhysicalCity() As String
            Get
                If Me.IsCompanyPhysicalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalCityColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalCityColumn)
        End Function
        Public Property CompanyPhysicalState() As String
            Get
                If Me.IsCompanyPhysicalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalStateColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalStateColumn)
        End Function
        Public Property CompanyPhysicalZip() As String
            Get
                If Me.IsCompanyPhysicalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalZipColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalZipColumn)
        End Function
        Public Property CompanyTypeofBusiness() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTypeofBusiness' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn) = value
            End Set
        End Property
        Public Property CompanyPhone() As String
            Get
                If Me.IsCompanyPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhoneColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhoneColumn)
        End Function
        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyTaxYearColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyTaxYearColumn) = value
            End Set
        End Property
        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyTaxYearColumn)
        End Function
        Public Property CompanyBankAcct() As String
            Get
                If Me.IsCompanyBankAcctNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyBankAcctColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyBankAcctColumn) = value
            End Set
        End Property
        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyBankAcctColumn)
        End Function
        Public Property ContactPerson() As String
            Get
                If Me.IsContactPersonNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.ContactPersonColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactPersonColumn) = value
            End Set
        End Property
        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactPersonColumn)
        End Function
        Public Property ContactPhone() As String
            Get
                If Me.IsContactPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.ContactPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactPhoneColumn) = value
            End Set
        End Property
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactPhoneColumn)
        End Function
        Public Property CreatedBy() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo.CreatedByColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedBy' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CreatedByColumn) = value
            End Set
        End Property
        Public Property CreatedDateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo.CreatedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedDateTime' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CreatedDateTimeColumn) = value
            End Set
        End Property
        Public Property ContactEmail() As String
            Get
                If Me.IsContactEmailNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.ContactEmailColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactEmailColumn) = value
            End Set
        End Property
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactEmailColumn)
        End Function
        Public Property CompanyPIN() As String
            Get
                If Me.IsCompanyPINNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPINColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPINColumn) = value
            End Set
        End Property
        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPINColumn)
        End Function
        Public Property CompanyMuninID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo.CompanyMuninIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyMuninID' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyMuninIDColumn) = value
            End Set
        End Property
        Public Property CompanyIndustrialCode() As String
            Get
                If Me.IsCompanyIndustrialCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn) = value
            End Set
        End Property
        Public Function IsCompanyIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn)
        End Function
    End Class

    Public Class tblBasicInfoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBasicInfoRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblBasicInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBasicInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblBasicInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBasicInfoRowChangeEvent)

    Partial Public Class tblEfileLogFillerDataTable
    End Class

    Partial Public Class tblEfileLogFillerRow
        Inherits Global.System.Data.DataRow
        Private tabletblEfileLogFiller As tblEfileLogFillerDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEfileLogFiller = CType(Me.Table,tblEfileLogFillerDataTable)
        End Sub
        Public Property F4806XType() As String
            Get
                If Me.IsF4806XTypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblEfileLogFiller.F4806XTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblEfileLogFiller.F4806XTypeColumn) = value
            End Set
        End Property
        Public Function IsF4806XTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblEfileLogFiller.F4806XTypeColumn)
        End Function
        Public Property EfiledDate() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblEfileLogFiller.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblEfileLogFiller' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEfileLogFiller.EfiledDateColumn) = value
            End Set
        End Property
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblEfileLogFiller.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblEfileLogFiller' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEfileLogFiller.EntityIDColumn) = value
            End Set
        End Property
    End Class

    Public Class tblEfileLogFillerRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEfileLogFillerRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblEfileLogFillerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEfileLogFillerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblEfileLogFillerRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEfileLogFillerRowChangeEvent)

    Partial Public Class tblElectronicFilingLogDataTable
    End Class

    Partial Public Class tblElectronicFilingLogRow
        Inherits Global.System.Data.DataRow
        Private tabletblElectronicFilingLog As tblElectronicFilingLogDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblElectronicFilingLog = CType(Me.Table,tblElectronicFilingLogDataTable)
        End Sub
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblElectronicFilingLog.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblElectronicFilingLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFilingLog.EntityIDColumn) = value
            End Set
        End Property
    End Class

    Public Class tblElectronicFilingLogRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblElectronicFilingLogRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblElectronicFilingLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblElectronicFilingLogRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblElectronicFilingLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblElectronicFilingLogRowChangeEvent)

    Partial Public Class tblSelectedSpecialistDataTable
    End Class

    Partial Public Class tblSelectedSpecialistRow
        Inherits Global.System.Data.DataRow
        Private tabletblSelectedSpecialist As tblSelectedSpecialistDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSelectedSpecialist = CType(Me.Table,tblSelectedSpecialistDataTable)
        End Sub
        Public Property SpecialistSocialSecurity() As String
            Get
                If Me.IsSpecialistSocialSecurityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSelectedSpecialist.SpecialistSocialSecurityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSelectedSpecialist.SpecialistSocialSecurityColumn) = value
            End Set
        End Property
        Public Function IsSpecialistSocialSecurityNull() As Boolean
            Return Me.IsNull(Me.tabletblSelectedSpecialist.SpecialistSocialSecurityColumn)
        End Function
        Public Property SpecialistFullName() As String
            Get
                If Me.IsSpecialistFullNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSelectedSpecialist.SpecialistFullNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSelectedSpecialist.SpecialistFullNameColumn) = value
            End Set
        End Property
        Public Function IsSpecialistFullNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSelectedSpecialist.SpecialistFullNameColumn)
        End Function
    End Class

    Public Class tblSelectedSpecialistRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSelectedSpecialistRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblSelectedSpecialistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSelectedSpecialistRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblSelectedSpecialistRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSelectedSpecialistRowChangeEvent)

    Partial Public Class tblF4806XEFDataTable
    End Class

    Partial Public Class tblF4806XEFRow
        Inherits Global.System.Data.DataRow
        Private tabletblF4806XEF As tblF4806XEFDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806XEF = CType(Me.Table,tblF4806XEFDataTable)
        End Sub
    End Class

    Public Class tblF4806XEFRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XEFRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XEFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XEFRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblF4806XEFRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XEFRowChangeEvent)

    Partial Public Class tblF4806XcEFDataTable
    End Class

    Partial Public Class tblF4806XcEFRow
        Inherits Global.System.Data.DataRow
        Private tabletblF4806XcEF As tblF4806XcEFDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806XcEF = CType(Me.Table,tblF4806XcEFDataTable)
        End Sub
    End Class

    Public Class tblF4806XcEFRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XcEFRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XcEFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XcEFRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblF4806XcEFRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XcEFRowChangeEvent)

    Partial Public Class tblF4806XAllDataTable
    End Class

    Partial Public Class tblF4806XAllRow
        Inherits Global.System.Data.DataRow
        Private tabletblF4806XAll As tblF4806XAllDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806XAll = CType(Me.Table,tblF4806XAllDataTable)
        End Sub
        Public Property FormsCount() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XAll.FormsCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormsCount' in table 'tblF4806XAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XAll.FormsCountColumn) = value
            End Set
        End Property
    End Class

    Public Class tblF4806XAllRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XAllRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XAllRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XAllRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblF4806XAllRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XAllRowChangeEvent)

    Partial Public Class tblF4806XcAllDataTable
        Private columnFormsCount As Global.System.Data.DataColumn
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806XcAllRow
            Get
                Return CType(Me.Rows(index),tblF4806XcAllRow)
            End Get
        End Property
        Public ReadOnly Property FormsCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormsCount
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806XcAllDataTable = CType(MyBase.Clone,tblF4806XcAllDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806XcAllDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnFormsCount = MyBase.Columns("FormsCount")
        End Sub
        Private Sub InitClass()
            Me.columnFormsCount = MyBase.Columns.Add("FormsCount", GetType(System.Int32))
        End Sub
        Public Function NewtblF4806XcAllRow() As tblF4806XcAllRow
            Return CType(Me.NewRow,tblF4806XcAllRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806XcAllRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806XcAllRow)
        End Function
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4806XcAllRowChanging(Me, New tblF4806XcAllRowChangeEvent(CType(e.Row,tblF4806XcAllRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4806XcAllRowChanged(Me, New tblF4806XcAllRowChangeEvent(CType(e.Row,tblF4806XcAllRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4806XcAllRowDeleting(Me, New tblF4806XcAllRowChangeEvent(CType(e.Row,tblF4806XcAllRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4806XcAllRowDeleted(Me, New tblF4806XcAllRowChangeEvent(CType(e.Row,tblF4806XcAllRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblF4806XcAllRow
        Inherits Global.System.Data.DataRow
        Private tabletblF4806XcAll As tblF4806XcAllDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806XcAll = CType(Me.Table,tblF4806XcAllDataTable)
        End Sub
        Public Property FormsCount() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XcAll.FormsCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormsCount' in table 'tblF4806XcAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XcAll.FormsCountColumn) = value
            End Set
        End Property
    End Class

    Public Class tblF4806XcAllRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XcAllRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XcAllRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XcAllRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblF4806XcAllRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XcAllRowChangeEvent)

    Partial Public Class tblF4806CEFDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806CEFDateRow)
        Private columnEFDate As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806CEFDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806CEFDateRow
            Get
                Return CType(Me.Rows(index),tblF4806CEFDateRow)
            End Get
        End Property
        Public ReadOnly Property EFDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFDate
            End Get
        End Property
        Public Event tblF4806CEFDateRowChanging As tblF4806CEFDateRowChangeEventHandler
        Public Event tblF4806CEFDateRowChanged As tblF4806CEFDateRowChangeEventHandler
        Public Event tblF4806CEFDateRowDeleting As tblF4806CEFDateRowChangeEventHandler
        Public Event tblF4806CEFDateRowDeleted As tblF4806CEFDateRowChangeEventHandler
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806CEFDateDataTable = CType(MyBase.Clone,tblF4806CEFDateDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806CEFDateDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnEFDate = MyBase.Columns("EFDate")
        End Sub
        Private Sub InitClass()
            Me.columnEFDate = MyBase.Columns.Add("EFDate", GetType(System.DateTime))
        End Sub
        Public Function NewtblF4806CEFDateRow() As tblF4806CEFDateRow
            Return CType(Me.NewRow,tblF4806CEFDateRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806CEFDateRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806CEFDateRow)
        End Function
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4806CEFDateRowChanging(Me, New tblF4806CEFDateRowChangeEvent(CType(e.Row,tblF4806CEFDateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4806CEFDateRowChanged(Me, New tblF4806CEFDateRowChangeEvent(CType(e.Row,tblF4806CEFDateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4806CEFDateRowDeleting(Me, New tblF4806CEFDateRowChangeEvent(CType(e.Row,tblF4806CEFDateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4806CEFDateRowDeleted(Me, New tblF4806CEFDateRowChangeEvent(CType(e.Row,tblF4806CEFDateRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblF4806CEFDateRow
        Inherits Global.System.Data.DataRow
        Private tabletblF4806CEFDate As tblF4806CEFDateDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806CEFDate = CType(Me.Table,tblF4806CEFDateDataTable)
        End Sub
    End Class

    Public Class tblF4806CEFDateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806CEFDateRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806CEFDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806CEFDateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblF4806CEFDateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806CEFDateRowChangeEvent)

    Partial Public Class tblF4806CCEFDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806CCEFDateRow)
        Private columnEFDate As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806CCEFDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806CCEFDateRow
            Get
                Return CType(Me.Rows(index),tblF4806CCEFDateRow)
            End Get
        End Property
        Public ReadOnly Property EFDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFDate
            End Get
        End Property
        Public Event tblF4806CCEFDateRowChanging As tblF4806CCEFDateRowChangeEventHandler
        Public Event tblF4806CCEFDateRowChanged As tblF4806CCEFDateRowChangeEventHandler
        Public Event tblF4806CCEFDateRowDeleting As tblF4806CCEFDateRowChangeEventHandler
        Public Event tblF4806CCEFDateRowDeleted As tblF4806CCEFDateRowChangeEventHandler
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806CCEFDateDataTable = CType(MyBase.Clone,tblF4806CCEFDateDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806CCEFDateDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnEFDate = MyBase.Columns("EFDate")
        End Sub
        Private Sub InitClass()
            Me.columnEFDate = MyBase.Columns.Add("EFDate", GetType(System.DateTime))
        End Sub
        Public Function NewtblF4806CCEFDateRow() As tblF4806CCEFDateRow
            Return CType(Me.NewRow,tblF4806CCEFDateRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806CCEFDateRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806CCEFDateRow)
        End Function
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4806CCEFDateRowChanging(Me, New tblF4806CCEFDateRowChangeEvent(CType(e.Row,tblF4806CCEFDateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4806CCEFDateRowChanged(Me, New tblF4806CCEFDateRowChangeEvent(CType(e.Row,tblF4806CCEFDateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4806CCEFDateRowDeleting(Me, New tblF4806CCEFDateRowChangeEvent(CType(e.Row,tblF4806CCEFDateRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4806CCEFDateRowDeleted(Me, New tblF4806CCEFDateRowChangeEvent(CType(e.Row,tblF4806CCEFDateRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblF4806CCEFDateRow
        Inherits Global.System.Data.DataRow
        Private tabletblF4806CCEFDate As tblF4806CCEFDateDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806CCEFDate = CType(Me.Table,tblF4806CCEFDateDataTable)
        End Sub
    End Class

    Public Class tblF4806CCEFDateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806CCEFDateRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806CCEFDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806CCEFDateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblF4806CCEFDateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806CCEFDateRowChangeEvent)

    Partial Public Class tblMunicipalCodesDataTable
        Private columnMunID As Global.System.Data.DataColumn
        Private columnMunCode As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMunicipalCodes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMunicipalCodesRow
            Get
                Return CType(Me.Rows(index),tblMunicipalCodesRow)
            End Get
        End Property
        Public ReadOnly Property MunIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunID
            End Get
        End Property
        Public ReadOnly Property MunCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunCode
            End Get
        End Property
        Public Event tblMunicipalCodesRowChanging As tblMunicipalCodesRowChangeEventHandler
        Public Event tblMunicipalCodesRowChanged As tblMunicipalCodesRowChangeEventHandler
        Public Event tblMunicipalCodesRowDeleting As tblMunicipalCodesRowChangeEventHandler
        Public Event tblMunicipalCodesRowDeleted As tblMunicipalCodesRowChangeEventHandler
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMunicipalCodesDataTable = CType(MyBase.Clone,tblMunicipalCodesDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMunicipalCodesDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnMunID = MyBase.Columns("MunID")
            Me.columnMunCode = MyBase.Columns("MunCode")
        End Sub
        Private Sub InitClass()
            Me.columnMunID = MyBase.Columns.Add("MunID", GetType(System.Int32))
            Me.columnMunCode = MyBase.Columns.Add("MunCode", GetType(System.String))
            MyBase.Columns.Add("MunName", GetType(System.String))
        End Sub
        Public Function NewtblMunicipalCodesRow() As tblMunicipalCodesRow
            Return CType(Me.NewRow,tblMunicipalCodesRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMunicipalCodesRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMunicipalCodesRow)
        End Function
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblMunicipalCodesRowChanging(Me, New tblMunicipalCodesRowChangeEvent(CType(e.Row,tblMunicipalCodesRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblMunicipalCodesRowChanged(Me, New tblMunicipalCodesRowChangeEvent(CType(e.Row,tblMunicipalCodesRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblMunicipalCodesRowDeleting(Me, New tblMunicipalCodesRowChangeEvent(CType(e.Row,tblMunicipalCodesRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblMunicipalCodesRowDeleted(Me, New tblMunicipalCodesRowChangeEvent(CType(e.Row,tblMunicipalCodesRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblMunicipalCodesRow
        Inherits Global.System.Data.DataRow
        Private tabletblMunicipalCodes As tblMunicipalCodesDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMunicipalCodes = CType(Me.Table,tblMunicipalCodesDataTable)
        End Sub
        Public Property MunID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblMunicipalCodes.MunIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MunID' in table 'tblMunicipalCodes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMunicipalCodes.MunIDColumn) = value
            End Set
        End Property
        Public Property MunCode() As String
            Get
                If Me.IsMunCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblMunicipalCodes.MunCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMunicipalCodes.MunCodeColumn) = value
            End Set
        End Property
        Public Function IsMunCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblMunicipalCodes.MunCodeColumn)
        End Function
    End Class

    Public Class tblMunicipalCodesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblMunicipalCodesRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblMunicipalCodesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblMunicipalCodesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub tblMunicipalCodesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMunicipalCodesRowChangeEvent)

    Partial Public Class CNtoAssignDTDataTable
    End Class

    Partial Public Class CNtoAssignDTRow
        Inherits Global.System.Data.DataRow
        Private tableCNtoAssignDT As CNtoAssignDTDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCNtoAssignDT = CType(Me.Table,CNtoAssignDTDataTable)
        End Sub
    End Class

    Public Class CNtoAssignDTRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CNtoAssignDTRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As CNtoAssignDTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As CNtoAssignDTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub CNtoAssignDTRowChangeEventHandler(ByVal sender As Object, ByVal e As CNtoAssignDTRowChangeEvent)
End Class
