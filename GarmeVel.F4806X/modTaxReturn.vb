''' <summary>
''' The file connection and entity of the return a dialog was opened for, read the way
''' NavigationControl reads them for each host.
''' </summary>
Module modTaxReturn
    Friend Sub GetReturnFile(ByVal TaxReturn As Object, ByRef Connection As OleDb.OleDbConnection, ByRef EntityID As Integer)
        If MyHostType = ReturnType.ANNUAL Then
            Connection = CType(TaxReturn, AnnualTaxReturn).FileConnection
            EntityID = CType(TaxReturn, AnnualTaxReturn).EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Connection = CType(TaxReturn, InformativeTaxReturn).FileConnection
            EntityID = CType(TaxReturn, InformativeTaxReturn).EntityID
        Else
            Connection = CType(TaxReturn, IELTaxReturn).FileConnection
            EntityID = CType(TaxReturn, IELTaxReturn).EntityID
        End If
    End Sub

    ''' <summary>
    ''' A grid with the given columns of a table, filling the dialog above its buttons.
    ''' </summary>
    Friend Function NewGrid(ByVal Source As Object, ByVal ParamArray Columns() As String) As DataGridView
        Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False}
        For Each c As String In Columns
            Dim parts() As String = c.Split("|"c)
            grid.Columns.Add(New DataGridViewTextBoxColumn With {.Name = parts(0), .DataPropertyName = parts(0), .HeaderText = parts(1), .Width = 150})
        Next
        grid.DataSource = Source
        Return grid
    End Function

    ''' <summary>
    ''' The bottom row of buttons; each is added to the form and returned in order.
    ''' </summary>
    Friend Function AddButtons(ByVal frm As Form, ByVal ParamArray Texts() As String) As Button()
        Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
        Dim result As New List(Of Button)
        For Each t As String In Texts
            Dim b As New Button With {.Text = t, .Width = 100, .Name = "btn" & t.Replace(" ", "")}
            panel.Controls.Add(b)
            result.Add(b)
        Next
        frm.Controls.Add(panel)
        Return result.ToArray
    End Function
End Module
