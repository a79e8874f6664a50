Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF48030PartIDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF48030PartIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnF48030ID = New Global.System.Data.DataColumn("F48030ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030ID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnSameAsPostal = New Global.System.Data.DataColumn("SameAsPostal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSameAsPostal)
            Me.columnF48030_C1_L01 = New Global.System.Data.DataColumn("F48030_C1_L01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L01)
            Me.columnF48030_C1_L02 = New Global.System.Data.DataColumn("F48030_C1_L02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L02)
            Me.columnF48030_C1_L03 = New Global.System.Data.DataColumn("F48030_C1_L03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L03)
            Me.columnF48030_C1_L04 = New Global.System.Data.DataColumn("F48030_C1_L04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L04)
            Me.columnF48030_C1_L05 = New Global.System.Data.DataColumn("F48030_C1_L05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L05)
            Me.columnF48030_C1_L06 = New Global.System.Data.DataColumn("F48030_C1_L06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L06)
            Me.columnF48030_C1_L07 = New Global.System.Data.DataColumn("F48030_C1_L07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L07)
            Me.columnF48030_C1_L08 = New Global.System.Data.DataColumn("F48030_C1_L08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L08)
            Me.columnF48030_C1_L09 = New Global.System.Data.DataColumn("F48030_C1_L09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L09)
            Me.columnF48030_C1_L10 = New Global.System.Data.DataColumn("F48030_C1_L10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L10)
            Me.columnF48030_C1_Total = New Global.System.Data.DataColumn("F48030_C1_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_Total)
            Me.columnF48030_C2_L01 = New Global.System.Data.DataColumn("F48030_C2_L01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L01)
            Me.columnF48030_C2_L03 = New Global.System.Data.DataColumn("F48030_C2_L03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L03)
            Me.columnF48030_C2_L02 = New Global.System.Data.DataColumn("F48030_C2_L02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L02)
            Me.columnF48030_C2_L04 = New Global.System.Data.DataColumn("F48030_C2_L04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L04)
            Me.columnF48030_C2_L05 = New Global.System.Data.DataColumn("F48030_C2_L05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L05)
            Me.columnF48030_C2_L06 = New Global.System.Data.DataColumn("F48030_C2_L06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L06)
            Me.columnF48030_C2_L07 = New Global.System.Data.DataColumn("F48030_C2_L07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L07)
            Me.columnF48030_C2_L08 = New Global.System.Data.DataColumn("F48030_C2_L08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L08)
            Me.columnF48030_C2_L09 = New Global.System.Data.DataColumn("F48030_C2_L09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L09)
            Me.columnF48030_C2_L10 = New Global.System.Data.DataColumn("F48030_C2_L10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L10)
            Me.columnF48030_C2_Total = New Global.System.Data.DataColumn("F48030_C2_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_Total)
            Me.columnF48030_C3_L01 = New Global.System.Data.DataColumn("F48030_C3_L01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L01)
            Me.columnF48030_C3_L02 = New Global.System.Data.DataColumn("F48030_C3_L02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L02)
            Me.columnF48030_C3_L03 = New Global.System.Data.DataColumn("F48030_C3_L03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L03)
            Me.columnF48030_C3_L04 = New Global.System.Data.DataColumn("F48030_C3_L04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L04)
            Me.columnF48030_C3_L05 = New Global.System.Data.DataColumn("F48030_C3_L05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L05)
            Me.columnF48030_C3_L06 = New Global.System.Data.DataColumn("F48030_C3_L06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L06)
            Me.columnF48030_C3_L07 = New Global.System.Data.DataColumn("F48030_C3_L07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L07)
            Me.columnF48030_C3_L08 = New Global.System.Data.DataColumn("F48030_C3_L08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L08)
            Me.columnF48030_C3_L09 = New Global.System.Data.DataColumn("F48030_C3_L09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L09)
            Me.columnF48030_C3_L10 = New Global.System.Data.DataColumn("F48030_C3_L10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L10)
            Me.columnF48030_C4_L01 = New Global.System.Data.DataColumn("F48030_C4_L01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L01)
            Me.columnF48030_C4_L02 = New Global.System.Data.DataColumn("F48030_C4_L02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L02)
            Me.columnF48030_C4_L03 = New Global.System.Data.DataColumn("F48030_C4_L03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L03)
            Me.columnF48030_C4_L04 = New Global.System.Data.DataColumn("F48030_C4_L04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L04)
            Me.columnF48030_C4_L05 = New Global.System.Data.DataColumn("F48030_C4_L05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L05)
            Me.columnF48030_C4_L06 = New Global.System.Data.DataColumn("F48030_C4_L06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L06)
            Me.columnF48030_C4_L07 = New Global.System.Data.DataColumn("F48030_C4_L07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L07)
            Me.columnF48030_C4_L08 = New Global.System.Data.DataColumn("F48030_C4_L08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L08)
            Me.columnF48030_C4_L09 = New Global.System.Data.DataColumn("F48030_C4_L09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L09)
            Me.columnF48030_C4_L10 = New Global.System.Data.DataColumn("F48030_C4_L10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L10)
            Me.columnF48030_C5_L01 = New Global.System.Data.DataColumn("F48030_C5_L01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L01)
            Me.columnF48030_C5_L02 = New Global.System.Data.DataColumn("F48030_C5_L02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L02)
            Me.columnF48030_C5_L03 = New Global.System.Data.DataColumn("F48030_C5_L03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L03)
            Me.columnF48030_C5_L04 = New Global.System.Data.DataColumn("F48030_C5_L04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L04)
            Me.columnF48030_C5_L05 = New Global.System.Data.DataColumn("F48030_C5_L05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L05)
            Me.columnF48030_C5_L06 = New Global.System.Data.DataColumn("F48030_C5_L06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L06)
            Me.columnF48030_C5_L07 = New Global.System.Data.DataColumn("F48030_C5_L07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L07)
            Me.columnF48030_C5_L08 = New Global.System.Data.DataColumn("F48030_C5_L08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L08)
            Me.columnF48030_C5_L09 = New Global.System.Data.DataColumn("F48030_C5_L09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L09)
            Me.columnF48030_C5_L10 = New Global.System.Data.DataColumn("F48030_C5_L10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L10)
            Me.columnF48030_C5_Total = New Global.System.Data.DataColumn("F48030_C5_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_Total)
            Me.columnF48030_C6_L01 = New Global.System.Data.DataColumn("F48030_C6_L01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L01)
            Me.columnF48030_C6_L02 = New Global.System.Data.DataColumn("F48030_C6_L02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L02)
            Me.columnF48030_C6_L04 = New Global.System.Data.DataColumn("F48030_C6_L04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L04)
            Me.columnF48030_C6_L03 = New Global.System.Data.DataColumn("F48030_C6_L03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L03)
            Me.columnF48030_C6_L05 = New Global.System.Data.DataColumn("F48030_C6_L05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L05)
            Me.columnF48030_C6_L06 = New Global.System.Data.DataColumn("F48030_C6_L06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L06)
            Me.columnF48030_C6_L07 = New Global.System.Data.DataColumn("F48030_C6_L07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L07)
            Me.columnF48030_C6_L08 = New Global.System.Data.DataColumn("F48030_C6_L08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L08)
            Me.columnF48030_C6_L09 = New Global.System.Data.DataColumn("F48030_C6_L09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L09)
            Me.columnF48030_C6_L10 = New Global.System.Data.DataColumn("F48030_C6_L10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L10)
            Me.columnF48030_C7_L01 = New Global.System.Data.DataColumn("F48030_C7_L01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L01)
            Me.columnF48030_C7_L02 = New Global.System.Data.DataColumn("F48030_C7_L02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L02)
            Me.columnF48030_C7_L03 = New Global.System.Data.DataColumn("F48030_C7_L03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L03)
            Me.columnF48030_C7_L04 = New Global.System.Data.DataColumn("F48030_C7_L04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L04)
            Me.columnF48030_C7_L05 = New Global.System.Data.DataColumn("F48030_C7_L05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L05)
            Me.columnF48030_C7_L06 = New Global.System.Data.DataColumn("F48030_C7_L06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L06)
            Me.columnF48030_C7_L08 = New Global.System.Data.DataColumn("F48030_C7_L08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L08)
            Me.columnF48030_C7_L07 = New Global.System.Data.DataColumn("F48030_C7_L07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L07)
            Me.columnF48030_C7_L09 = New Global.System.Data.DataColumn("F48030_C7_L09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L09)
            Me.columnF48030_C7_L10 = New Global.System.Data.DataColumn("F48030_C7_L10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L10)
            Me.columnAmendedDate = New Global.System.Data.DataColumn("AmendedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDate)
            Me.columnEntityID1 = New Global.System.Data.DataColumn("EntityID1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID1)
            Me.columnF48030_C1_L11 = New Global.System.Data.DataColumn("F48030_C1_L11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C1_L11)
            Me.columnF48030_C2_L11 = New Global.System.Data.DataColumn("F48030_C2_L11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C2_L11)
            Me.columnF48030_C3_L11 = New Global.System.Data.DataColumn("F48030_C3_L11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C3_L11)
            Me.columnF48030_C4_L11 = New Global.System.Data.DataColumn("F48030_C4_L11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C4_L11)
            Me.columnF48030_C5_L11 = New Global.System.Data.DataColumn("F48030_C5_L11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C5_L11)
            Me.columnF48030_C6_L11 = New Global.System.Data.DataColumn("F48030_C6_L11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C6_L11)
            Me.columnF48030_C7_L11 = New Global.System.Data.DataColumn("F48030_C7_L11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF48030_C7_L11)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnF48030ID}, true))
            Me.columnF48030ID.AutoIncrement = true
            Me.columnF48030ID.AllowDBNull = false
            Me.columnF48030ID.Unique = true
            Me.columnAmendedDate.MaxLength = 10
            Me.columnEntityID1.Caption = "EntityID"
            Me.columnF48030_C1_L11.DefaultValue = CType(0,Decimal)
            Me.columnF48030_C2_L11.DefaultValue = CType(0,Decimal)
            Me.columnF48030_C3_L11.DefaultValue = CType(0,Decimal)
            Me.columnF48030_C4_L11.DefaultValue = CType(0,Decimal)
            Me.columnF48030_C5_L11.DefaultValue = CType(0,Decimal)
            Me.columnF48030_C6_L11.DefaultValue = CType(0,Decimal)
            Me.columnF48030_C7_L11.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblF48030PartIRow() As tblF48030PartIRow
            Return CType(Me.NewRow,tblF48030PartIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF48030PartIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF48030PartIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblF48030PartIRowChangedEvent) Is Nothing) Then
                RaiseEvent tblF48030PartIRowChanged(Me, New tblF48030PartIRowChangeEvent(CType(e.Row,tblF48030PartIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblF48030PartIRowChangingEvent) Is Nothing) Then
                RaiseEvent tblF48030PartIRowChanging(Me, New tblF48030PartIRowChangeEvent(CType(e.Row,tblF48030PartIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblF48030PartIRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblF48030PartIRowDeleted(Me, New tblF48030PartIRowChangeEvent(CType(e.Row,tblF48030PartIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblF48030PartIRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblF48030PartIRowDeleting(Me, New tblF48030PartIRowChangeEvent(CType(e.Row,tblF48030PartIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblF48030PartIRow(ByVal row As tblF48030PartIRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClientData = New dsClientData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblF48030PartIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
