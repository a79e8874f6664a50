Imports GarmeVel
Imports Xunit

''' <summary>
''' The 480.6A-D jobs as the main menu's buttons run them: the plugin's side panel on the company
''' file, the editors, the e-filing texts.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub RegistersAndListsReturnsOfTheChosenForm()
        Using f As New F4806XFile
            Assert.Equal(GarmeVel.PluginInterface3.IELReturnTypeEnum.F4806X, f.Plugin.ReturnType)
            f.Add4806("2", 100, 0)
            f.Add4806("2", 200, 0)
            f.Add4806("3", 300, 30)
            f.Sql("INSERT INTO tblF4806XC (F4806XID, F4806XType, PayeeID, Name, SocialSecurityNo) VALUES (1, '2', 1, 'JUAN DEL PUEBLO', '581234567');")
            Dim nav = f.Nav()
            Dim grid = CType(F4806XFile.Field(nav, "TblF4806XGridViewBindingSource"), BindingSource)
            Assert.Equal(2, grid.Count)
            Assert.Equal("JUAN DEL PUEBLO", CType(grid(0), DataRowView)("Name"))
            Assert.Equal(4, CType(F4806XFile.Field(nav, "DsClientData"), dsClientData).tblF4806XGridView.Count)
            ' The search box shows whole in the search strip this host shortens.
            Dim search = CType(F4806XFile.Field(nav, "EmployeeSearchTextBox"), Control)
            Assert.True(search.Bottom <= search.Parent.Height AndAlso search.Right <= nav.Width, search.Bounds.ToString() & " in " & search.Parent.Size.ToString())
            Assert.Empty(f.Messages)
        End Using
    End Sub

    ''' <summary>Add from the panel opens the blank form's editor; the entered payee and amounts are saved and read back.</summary>
    <Theory>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806A, "2")>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806B, "3")>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806C, "5")>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806D, "X")>
    Public Sub AddsSavesAndReopensAReturn(ByVal form As IELTaxReturn.SelectedFormTypeEnum, ByVal type As String)
        Using f As New F4806XFile(form)
            f.Sql("DELETE FROM tblPayees; DELETE FROM tblPayeesAccts;")
            Dim nav = f.Nav()
            F4806XFile.Run(nav, "AddBlankPayee")
            Dim frm = f.Container.Controls(0)
            ' 480.6C withholds 20% or 29% of a payment.
            For Each pair In {"SocialSecurityNo=581234567", "Name=MARIA LOPEZ", "PayeeAddress1=CALLE 2", "PayeeCity=CAGUAS", "PayeeState=PR", "PayeeZip=00725", "F4806Paid01Numeric=1500.50"}.Concat(If(type = "5", {"F4806With01Numeric=300.10"}, {}))
                Dim c = CType(F4806XFile.Field(frm, pair.Split("="c)(0) & "TextBox"), Control)
                c.Text = pair.Split("="c)(1)
                c.DataBindings(0).WriteValue()
            Next
            Assert.True(CBool(F4806XFile.Run(frm, "SaveData")), String.Join("|", f.Messages))
            ' Once saved, leaving the editor asks nothing.
            Assert.True(CBool(F4806XFile.Run(frm, "CloseForm")))
            Assert.DoesNotContain(f.Messages, Function(m) m.Contains("save changes") OrElse m.Contains("guardar los cambios"))
            Dim id = CInt(f.Scalar("SELECT F4806XID FROM tblF4806X"))
            Assert.Equal(type & "|1500.5|MARIA LOPEZ", f.Scalar("SELECT x.F4806XType || '|' || x.F4806Paid01 || '|' || p.Name FROM tblPayees p INNER JOIN tblF4806X x ON x.PayeeID = p.PayeeID"))
            Dim again = CType(Activator.CreateInstance(frm.GetType(), f.TaxReturn, id), Control)
            f.Container.Controls.Add(again)
            Assert.Equal("MARIA LOPEZ", CType(F4806XFile.Field(again, "NameTextBox"), Control).Text)
        End Using
    End Sub

    ''' <summary>A new 480.6A, C or D given a known payee's number offers that payee; Yes brings in the name and the form saves on the same payee.</summary>
    <Theory>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806A)>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806C)>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806D)>
    Public Sub NewFormTakesAKnownPayee(ByVal form As IELTaxReturn.SelectedFormTypeEnum)
        Using f As New F4806XFile(form)
            F4806XFile.Run(f.Nav(), "AddBlankPayee")
            Dim frm = f.Container.Controls(0)
            Dim ssn = CType(F4806XFile.Field(frm, "SocialSecurityNoTextBox"), Control)
            ssn.Text = "581234567"
            F4806XFile.Run(frm, "SocialSecurityNoTextBox_Validating", ssn, New System.ComponentModel.CancelEventArgs)
            Assert.Equal("JUAN DEL PUEBLO", CType(F4806XFile.Field(frm, "NameTextBox"), Control).Text)
            ' 480.6C withholds 20% of a payment.
            For Each pair In {"F4806Paid01=100"}.Concat(If(form = IELTaxReturn.SelectedFormTypeEnum.F4806C, {"F4806With01=20"}, {}))
                Dim c = CType(F4806XFile.Field(frm, pair.Split("="c)(0) & "NumericTextBox"), Control)
                c.Text = pair.Split("="c)(1)
                c.DataBindings(0).WriteValue()
            Next
            Assert.True(CBool(F4806XFile.Run(frm, "SaveData")), String.Join("|", f.Messages))
            Assert.Equal("1|1", f.Scalar("SELECT (SELECT COUNT(*) FROM tblPayees) || '|' || PayeeID FROM tblF4806X"))
        End Using
    End Sub

    ''' <summary>A saved form reopens with its social security number shown and saves a changed amount without it being typed again.</summary>
    <Theory>
    <InlineData(GetType(frmF4806A_v11), "2", "tblF4806X")>
    <InlineData(GetType(frmF4806B_v11), "3", "tblF4806X")>
    <InlineData(GetType(frmF4806D_v10), "X", "tblF4806X")>
    <InlineData(GetType(frmF4806Bc_v11), "3", "tblF4806XC")>
    <InlineData(GetType(frmF4806Dc_v10), "X", "tblF4806XC")>
    Public Sub ReopenedFormKeepsItsNumber(ByVal editor As Type, ByVal type As String, ByVal table As String)
        Using f As New F4806XFile
            f.Add4806(type, 0, 0)
            f.Sql("UPDATE tblF4806X SET BanckAccountID = 0; INSERT INTO tblF4806XC (F4806XID, F4806XType, PayeeID, Name, SocialSecurityNo, PayeeAddress1, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness) VALUES (1, '" & type & "', 1, 'JUAN DEL PUEBLO', '581234567', 'CALLE 1', 'PONCE', 'PR', '00716', 1);")
            Dim frm = CType(Activator.CreateInstance(editor, f.TaxReturn, 1), Control)
            f.Container.Controls.Add(frm)
            ' As the list does when the form is picked with its editor open.
            F4806XFile.Run(frm, "ReloadData", 1)
            Assert.Equal("581234567", CType(F4806XFile.Field(frm, "SocialSecurityNoTextBox"), MaskedTextBox).Text)
            Dim paid = CType(F4806XFile.Field(frm, "F4806Paid01NumericTextBox"), Control)
            paid.Text = "250"
            paid.DataBindings(0).WriteValue()
            Assert.True(CBool(F4806XFile.Run(frm, "SaveData")), String.Join("|", f.Messages))
            Assert.Equal(250D, CDec(f.Scalar("SELECT F4806Paid01 FROM " & table)))
        End Using
    End Sub

    ''' <summary>A new return with interest and no bank account, where the user answers Yes to going without one, saves with the success message and no account error.</summary>
    <Theory>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806A, "F4806Paid05=100")>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806B, "F4806Paid05=100|F4806With05=20")>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806C, "F4806Paid04=1000|F4806With04=100")>
    Public Sub NewReturnWithInterestSavesWhenGoingWithoutAnAccount(ByVal form As IELTaxReturn.SelectedFormTypeEnum, ByVal amounts As String)
        Using f As New F4806XFile(form)
            f.Sql("DELETE FROM tblPayees; DELETE FROM tblPayeesAccts;")
            F4806XFile.Run(f.Nav(), "AddBlankPayee")
            Dim frm = f.Container.Controls(0)
            For Each pair In {"SocialSecurityNo=581234567", "Name=MARIA LOPEZ", "PayeeAddress1=CALLE 2", "PayeeCity=CAGUAS", "PayeeState=PR", "PayeeZip=00725"}.Concat(amounts.Split("|"c).Select(Function(a) a.Replace("=", "Numeric=")))
                Dim c = CType(F4806XFile.Field(frm, pair.Split("="c)(0) & "TextBox"), Control)
                c.Text = pair.Split("="c)(1)
                c.DataBindings(0).WriteValue()
            Next
            F4806XFile.Run(frm, "btnSave_Click", frm, EventArgs.Empty)
            Assert.Contains(f.Messages, Function(m) m.Contains("Changes saved succesfully!") OrElse m.Contains("Guardado exitosamente"))
            Assert.Equal("", CType(F4806XFile.Field(frm, "CEGerror"), ErrorProvider).GetError(CType(F4806XFile.Field(frm, "btnBanckAcc"), Control)))
        End Using
    End Sub

    ''' <summary>A saved return that keeps a bank account while its interest and dividends are zero is not saved.</summary>
    <Theory>
    <InlineData(GetType(frmF4806A_v11), "2", "F4806Paid01=250")>
    <InlineData(GetType(frmF4806B_v11), "3", "F4806Paid01=250")>
    <InlineData(GetType(frmF4806C_v11), "5", "F4806Paid01=250|F4806With01=50")>
    Public Sub SavedReturnRefusesAnAccountWithoutInterestOrDividends(ByVal editor As Type, ByVal type As String, ByVal amounts As String)
        Using f As New F4806XFile
            f.Add4806(type, 0, 0)
            Dim frm = CType(Activator.CreateInstance(editor, f.TaxReturn, 1), Control)
            f.Container.Controls.Add(frm)
            F4806XFile.Run(frm, "ReloadData", 1)
            For Each pair In amounts.Split("|"c)
                Dim c = CType(F4806XFile.Field(frm, pair.Split("="c)(0) & "NumericTextBox"), Control)
                c.Text = pair.Split("="c)(1)
                c.DataBindings(0).WriteValue()
            Next
            Assert.False(CBool(F4806XFile.Run(frm, "SaveData")))
            Assert.Matches("Interest or Dividends you can't|Intereses o Dividendos, no puede", CType(F4806XFile.Field(frm, "CEGerror"), ErrorProvider).GetError(CType(F4806XFile.Field(frm, "btnBanckAcc"), Control)))
            Assert.Equal(0D, CDec(f.Scalar("SELECT F4806Paid01 FROM tblF4806X")))
        End Using
    End Sub

    ''' <summary>A saved 480.6B or 480.6C, or a 480.6B correction, whose interest has an account number of two characters is not saved, and the account shows why.</summary>
    <Theory>
    <InlineData(GetType(frmF4806B_v11), "3", "F4806Paid05=100|F4806With05=20", "btnBanckAcc")>
    <InlineData(GetType(frmF4806C_v11), "5", "F4806Paid04=1000|F4806With04=100", "btnBanckAcc")>
    <InlineData(GetType(frmF4806Bc_v11), "3", "F4806Paid05=100|F4806With05=20", "BankAcctNumberTextBox")>
    Public Sub SavedReturnShowsWhyItsAccountNumberIsRefused(ByVal editor As Type, ByVal type As String, ByVal amounts As String, ByVal errorAt As String)
        Using f As New F4806XFile
            f.Add4806(type, 0, 0)
            f.Sql("UPDATE tblPayeesAccts SET AcctNumber = '12'; INSERT INTO tblF4806XC (F4806XID, F4806XType, PayeeID, Name, SocialSecurityNo, PayeeAddress1, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness, BankAcctNumber) VALUES (1, '3', 1, 'JUAN DEL PUEBLO', '581234567', 'CALLE 1', 'PONCE', 'PR', '00716', 1, '12');")
            Dim frm = CType(Activator.CreateInstance(editor, f.TaxReturn, 1), Control)
            f.Container.Controls.Add(frm)
            F4806XFile.Run(frm, "ReloadData", 1)
            For Each pair In amounts.Split("|"c)
                Dim c = CType(F4806XFile.Field(frm, pair.Split("="c)(0) & "NumericTextBox"), Control)
                c.Text = pair.Split("="c)(1)
                c.DataBindings(0).WriteValue()
            Next
            Assert.False(CBool(F4806XFile.Run(frm, "SaveData")))
            Assert.Matches("valid Account Number|cuenta bancaria válido", CType(F4806XFile.Field(frm, "CEGerror"), ErrorProvider).GetError(CType(F4806XFile.Field(frm, errorAt), Control)))
        End Using
    End Sub

    ''' <summary>In the 480.6D editors a payee name of three letters and a full address save.</summary>
    <Theory>
    <InlineData(GetType(frmF4806D_v10), "tblF4806X")>
    <InlineData(GetType(frmF4806Dc_v10), "tblF4806XC")>
    Public Sub F4806DTakesAThreeLetterName(ByVal editor As Type, ByVal table As String)
        Using f As New F4806XFile
            f.Add4806("X", 0, 0)
            f.Sql("UPDATE tblF4806X SET BanckAccountID = 0; UPDATE tblPayees SET Name = 'ANA'; INSERT INTO tblF4806XC (F4806XID, F4806XType, PayeeID, Name, SocialSecurityNo, PayeeAddress1, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness) VALUES (1, 'X', 1, 'ANA', '581234567', 'CALLE 1', 'PONCE', 'PR', '00716', 1);")
            Dim frm = CType(Activator.CreateInstance(editor, f.TaxReturn, 1), Control)
            f.Container.Controls.Add(frm)
            Dim paid = CType(F4806XFile.Field(frm, "F4806Paid01NumericTextBox"), Control)
            paid.Text = "250"
            paid.DataBindings(0).WriteValue()
            Assert.True(CBool(F4806XFile.Run(frm, "SaveData")), String.Join("|", f.Messages))
            Assert.Equal(250D, CDec(f.Scalar("SELECT F4806Paid01 FROM " & table)))
        End Using
    End Sub

    ''' <summary>In the 480.6B, C and D editors the social security box stands right of its label and the zip box inside the payee table.</summary>
    <Theory>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806B)>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806C)>
    <InlineData(IELTaxReturn.SelectedFormTypeEnum.F4806D)>
    Public Sub PayeeBoxesShowWhole(ByVal form As IELTaxReturn.SelectedFormTypeEnum)
        Using f As New F4806XFile(form)
            F4806XFile.Run(f.Nav(), "AddBlankPayee")
            Dim frm = f.Container.Controls(0)
            Dim ssn = CType(F4806XFile.Field(frm, "SocialSecurityNoTextBox"), Control)
            Dim zip = CType(F4806XFile.Field(frm, "PayeeZipTextBox"), Control)
            Assert.True(ssn.Left >= CType(F4806XFile.Field(frm, "Label9"), Control).Right AndAlso ssn.Top > 0, ssn.Bounds.ToString())
            Assert.True(zip.Right <= zip.Parent.Width, zip.Bounds.ToString() & " in " & zip.Parent.Width)
        End Using
    End Sub

    ''' <summary>In the 480.6D editor the line 9C box and the line 10 amount are within reach; ticked and typed, they are saved and come back when the form is reopened. Line 9 with no bank account asks once: the Yes is saved with the form, so the reopened form saves without asking.</summary>
    <Fact>
    Public Sub F4806DKeepsLine9CLine10AndTheBankAnswer()
        Using f As New F4806XFile(IELTaxReturn.SelectedFormTypeEnum.F4806D)
            f.Sql("DELETE FROM tblPayees; DELETE FROM tblPayeesAccts;")
            F4806XFile.Run(f.Nav(), "AddBlankPayee")
            Dim frm = f.Container.Controls(0)
            For Each pair In {"SocialSecurityNo=581234567", "Name=MARIA LOPEZ", "PayeeAddress1=CALLE 2", "PayeeCity=CAGUAS", "PayeeState=PR", "PayeeZip=00725", "F4806Paid09Numeric=500", "F4806Paid10Numeric=1250"}
                Dim c = CType(F4806XFile.Field(frm, pair.Split("="c)(0) & "TextBox"), Control)
                c.Text = pair.Split("="c)(1)
                c.DataBindings(0).WriteValue()
            Next
            Dim line9C = CType(F4806XFile.Field(frm, "F4806DLine9CCheckBox"), CheckBox)
            For Each c In {line9C, CType(F4806XFile.Field(frm, "F4806Paid10NumericTextBox"), Control)}
                ' Shown whole in every panel up to the one that scrolls.
                Dim r = c.Bounds, p = c.Parent
                Do Until TypeOf p Is ScrollableControl AndAlso CType(p, ScrollableControl).AutoScroll
                    Assert.True(p.DisplayRectangle.Contains(r), c.Name & " " & r.ToString() & " outside " & p.Name & " " & p.DisplayRectangle.ToString())
                    r.Offset(p.Location)
                    p = p.Parent
                Loop
            Next
            line9C.Checked = True
            line9C.DataBindings(0).WriteValue()
            Assert.True(CBool(F4806XFile.Run(frm, "SaveData")), String.Join("|", f.Messages))
            Assert.Equal(1250D, CDec(f.Scalar("SELECT F4806Paid10 FROM tblF4806X WHERE F4806DLine9C <> 0 AND BankAnswer <> 0")))
            Dim again = CType(Activator.CreateInstance(frm.GetType(), f.TaxReturn, CInt(f.Scalar("SELECT F4806XID FROM tblF4806X"))), Control)
            f.Container.Controls.Add(again)
            Assert.True(CType(F4806XFile.Field(again, "F4806DLine9CCheckBox"), CheckBox).Checked)
            Assert.Equal(1250D, CDec(CType(F4806XFile.Field(again, "F4806Paid10NumericTextBox"), Control).Text))
            Assert.True(CBool(F4806XFile.Run(again, "SaveData")), String.Join("|", f.Messages))
            Assert.Single(f.Messages, Function(m) m.Contains("Bank Account number for Interest") OrElse m.Contains("Cuenta Bancaria para Intereses"))
        End Using
    End Sub

    ''' <summary>Leaving an edited 480.6B without saving asks once; No drops the edit.</summary>
    <Fact>
    Public Sub AsksOnceWhenLeavingWithoutSaving()
        Using f As New F4806XFile(IELTaxReturn.SelectedFormTypeEnum.F4806B)
            F4806XFile.Run(f.Nav(), "AddBlankPayee")
            Dim frm = CType(f.Container.Controls(0), Control)
            Dim c = CType(F4806XFile.Field(frm, "NameTextBox"), Control)
            c.Focus()
            c.Text = "ANA RIOS"
            c.DataBindings(0).WriteValue()
            f.Answer = "No"
            F4806XFile.Run(frm, "btnCancel_Click", frm, EventArgs.Empty)
            For i = 1 To 20
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Next
            Assert.Single(f.Messages, Function(m) m.Contains("guardar los cambios") OrElse m.Contains("save changes"))
            Assert.Empty(f.Container.Controls)
        End Using
    End Sub

    ''' <summary>The host's e-filing call: control numbers assigned from the range, a 2500-character 480.6A record and the 480.5 summary.</summary>
    <Fact>
    Public Sub GivesTheElectronicFileTextsOfTheReturns()
        Using f As New F4806XFile
            f.Add4806("2", 100, 0)
            f.Sql("INSERT INTO tblControlNumbers (EntityID, ControlForm, ControlFrom, ControlTo, ControlMax) VALUES (1, '480.6A', '1000', '1999', '1000');")
            Dim a, b, c, d As Boolean
            Dim ta, tb, tc, td, t5 As String
            a = True
            Assert.True(f.Plugin.GetElectronicFileData4806X(f.TaxReturn, a, b, c, d, ta, tb, tc, td, t5), String.Join("|", f.Messages))
            Assert.Equal("000001000", f.Scalar("SELECT ControlNumber FROM tblF4806X"))
            ' Filed as Jet's True, which the menu's counts and the corrections lists look for.
            Assert.Equal(-1L, CLng(f.Scalar("SELECT EFiled FROM tblF4806X")))
            Dim rec = ta.TrimEnd(ChrW(13), ChrW(10)).Split(ChrW(10))
            Assert.Equal(2500, rec(0).TrimEnd(ChrW(13)).Length)
            Assert.Contains("581234567", ta)
            Assert.False(String.IsNullOrEmpty(t5))
        End Using
    End Sub

    ''' <summary>Blank returns go; of the selected ones, a filed return stays and the user is told why.</summary>
    <Fact>
    Public Sub DeletesBlankAndSelectedReturnsButNotFiledOnes()
        Using f As New F4806XFile
            f.Add4806("2", 0, 0)
            f.Add4806("2", 100, 0)
            f.Add4806("2", 200, 0)
            f.Sql("UPDATE tblF4806X SET EFiled = -1 WHERE F4806XID = 3;")
            Dim nav = f.Nav()
            F4806XFile.Run(nav, "DeleteBlankToolStripMenuItem_Click", nav, EventArgs.Empty)
            Assert.Equal(2L, CLng(f.Scalar("SELECT COUNT(*) FROM tblF4806X")))
            F4806XFile.Run(nav, "btnSelectAll_Click", nav, EventArgs.Empty)
            F4806XFile.Run(nav, "DeleteSelectedToolStripMenuItem_Click", nav, EventArgs.Empty)
            Assert.Equal(3L, CLng(f.Scalar("SELECT F4806XID FROM tblF4806X")))
            Assert.Contains(f.Messages, Function(m) m.Contains("already submited electronically") OrElse m.Contains("radicadas"))
        End Using
    End Sub

    ''' <summary>Validate: a clean 480.6A passes; a payee with a short social security number gives the error report instead.</summary>
    <Fact>
    Public Sub ValidatesReturnsIntoAnErrorReport()
        Using f As New F4806XFile
            f.Add4806("2", 100, 0)
            Dim nav = f.Nav()
            F4806XFile.Run(nav, "ValidateToolStripMenuItem_Click", nav, EventArgs.Empty)
            Assert.Contains(f.Messages, Function(m) m.Contains("no error founds on your 480.6A"))
            f.Messages.Clear()
            f.Sql("UPDATE tblPayees SET SocialSecurityNo = '58123';")
            F4806XFile.Run(nav, "ValidateToolStripMenuItem_Click", nav, EventArgs.Empty)
            Assert.Contains(f.Messages, Function(m) m.StartsWith("Report:"))
            Assert.DoesNotContain(f.Messages, Function(m) m.Contains("no error founds"))
        End Using
    End Sub

    ''' <summary>A range entered in the control-number dialog numbers the returns; reset clears them and rewinds the range.</summary>
    <Fact>
    Public Sub EntersAssignsAndResetsControlNumbers()
        Using f As New F4806XFile
            f.Add4806("2", 100, 0)
            Dim frm As New frmControlNumbers(f.TaxReturn, "2")
            Dim cn = CType(F4806XFile.Field(frm, "DsClientData"), dsClientData).tblControlNumbers
            Dim r = cn.NewtblControlNumbersRow()
            r.ControlFrom = "900" : r.ControlTo = "100"
            cn.AddtblControlNumbersRow(r)
            F4806XFile.Run(frm, "btnSave_Click", frm, EventArgs.Empty)
            Assert.Equal(0L, CLng(f.Scalar("SELECT COUNT(*) FROM tblControlNumbers")))
            r.ControlFrom = "500" : r.ControlTo = "599"
            F4806XFile.Run(frm, "btnSave_Click", frm, EventArgs.Empty)
            Assert.Equal("480.6A|500", f.Scalar("SELECT ControlForm || '|' || ControlMax FROM tblControlNumbers WHERE EntityID = 1"))
            Dim nav = f.Nav()
            F4806XFile.Run(nav, "SetControlNumbersToolStripMenuItem_Click", nav, EventArgs.Empty)
            Assert.Equal("000000500", f.Scalar("SELECT ControlNumber FROM tblF4806X"))
            F4806XFile.Run(nav, "ResetControlNumbersToolStripMenuItem_Click", nav, EventArgs.Empty)
            Assert.Equal("|500", f.Scalar("SELECT x.ControlNumber || '|' || c.ControlMax FROM tblF4806X x, tblControlNumbers c"))
        End Using
    End Sub

    ''' <summary>A filed return is picked for correction; the correction copies it, opens in the 480.6A correction editor and prints on the 480.6A report.</summary>
    <Fact>
    Public Sub AddsAndOpensACorrectionOfAFiledReturn()
        Using f As New F4806XFile(IELTaxReturn.SelectedFormTypeEnum.F4806Ac)
            f.Add4806("2", 100, 0, "000000500")
            f.Add4806("2", 200, 0)
            f.Sql("UPDATE tblF4806X SET EFiled = -1 WHERE F4806XID = 1;")
            Dim sel As New frmPayeeSelectCorr(f.TaxReturn, "2")
            Dim rows = CType(F4806XFile.Field(sel, "DsClientData"), dsClientData).tblF4806X_NoCorr
            Assert.Equal(1, rows.Count)
            rows(0).Selected = True
            F4806XFile.Run(sel, "btnAdd_Click", sel, EventArgs.Empty)
            Assert.Equal("JUAN DEL PUEBLO|000000500|100", f.Scalar("SELECT Name || '|' || ControlNumber || '|' || CAST(F4806Paid01 AS INTEGER) FROM tblF4806XC WHERE F4806XID = 1"))
            Dim nav = f.Nav()
            Dim grid = CType(F4806XFile.Field(nav, "TblF4806XGridViewBindingSource"), BindingSource)
            Assert.Equal(1, grid.Count)
            Dim ed As New frmF4806AC_v11(f.TaxReturn, CInt(CType(grid(0), DataRowView)("F4806XID")))
            f.Container.Controls.Add(ed)
            Assert.Equal("JUAN DEL PUEBLO", CType(F4806XFile.Field(ed, "NameTextBox"), Control).Text)
            F4806XFile.Run(ed, "btnPrint_Click", ed, EventArgs.Empty)
            Assert.Equal(1, f.WaitReport().Tables("tblF4806X_rpt").Rows.Count)
            Assert.StartsWith("rpt4806A", f.Messages.Last().Split(" "c).Last())
        End Using
    End Sub

    ''' <summary>A correction of a filed 480.6C is edited in its editor and saved.</summary>
    <Fact>
    Public Sub SavesAnEditedCorrectionOfA480_6C()
        Using f As New F4806XFile(IELTaxReturn.SelectedFormTypeEnum.F4806Cc)
            f.Add4806("5", 0, 0, "000000500")
            f.Sql("UPDATE tblF4806X SET EFiled = -1;")
            Dim sel As New frmPayeeSelectCorr(f.TaxReturn, "5")
            CType(F4806XFile.Field(sel, "DsClientData"), dsClientData).tblF4806X_NoCorr(0).Selected = True
            F4806XFile.Run(sel, "btnAdd_Click", sel, EventArgs.Empty)
            Dim ed As New frmF4806Cc_v11(f.TaxReturn, CInt(f.Scalar("SELECT F4806XID FROM tblF4806XC")))
            f.Container.Controls.Add(ed)
            For Each pair In {"F4806Paid01=1200", "F4806With01=240"}
                Dim c = CType(F4806XFile.Field(ed, pair.Split("="c)(0) & "NumericTextBox"), Control)
                c.Text = pair.Split("="c)(1)
                c.DataBindings(0).WriteValue()
            Next
            Assert.True(CBool(F4806XFile.Run(ed, "SaveData")), String.Join("|", f.Messages))
            Assert.Equal(1200D, CDec(f.Scalar("SELECT F4806Paid01 FROM tblF4806XC")))
        End Using
    End Sub

    ''' <summary>Import: a good 480.6A line becomes a payee, an account and a return of the batch; a line with a short social security number, an amount that is no number and no type of business goes to the error report.</summary>
    <Fact>
    Public Sub ImportsGoodLinesAndReportsBadOnes()
        Using f As New F4806XFile
            f.Sql("DELETE FROM tblPayees; DELETE FROM tblPayeesAccts;")
            Dim data As New dsImport.F4806XImportLayoutDataTable
            For Each ssn In {"582345678", "123"}
                Dim r = data.NewF4806XImportLayoutRow()
                For Each c As DataColumn In data.Columns
                    r(c) = If(c.ColumnName.StartsWith("F4806"), "0", "")
                Next
                r.TypeOfWithholding = "A" : r.SocialSecurityNo = ssn : r.Name = "PEDRO PAN"
                r.PayeeAddress1 = "CALLE 3" : r.PayeeCity = "MAYAGUEZ" : r.PayeeState = "PR" : r.PayeeZipCode = "00680"
                r.BankAccountNumber = "777" : r.F4806Paid05 = "250.505" : r.F4806With01 = If(ssn = "123", "x", "0") : r.TypeOfBusiness = If(ssn = "123", "", "1")
                data.AddF4806XImportLayoutRow(r)
            Next
            Dim nav = f.Nav()
            F4806XFile.Run(nav, "ProcessPayeeImportData", data, 1)
            Assert.Equal("582345678|777|2", f.Scalar("SELECT p.SocialSecurityNo || '|' || a.AcctNumber || '|' || x.F4806XType FROM (tblF4806X x INNER JOIN tblPayees p ON x.PayeeID = p.PayeeID) INNER JOIN tblPayeesAccts a ON x.BanckAccountID = a.AcctID"))
            Assert.Equal(250.51D, CDec(f.Scalar("SELECT F4806Paid05 FROM tblF4806X")))
            Assert.Equal("480.6A|1", f.Scalar("SELECT l.ImportType || '|' || l.ImportCount FROM tblImportLog l INNER JOIN tblF4806X x ON x.ImportID = l.ImportID"))
            Dim bad = f.Reports.Single().Tables(0).Select("SocialSecurityNo = '123'").Single()
            Assert.True(CBool(bad("SocialSecurityNoFlag")) And CBool(bad("F4806With01Flag")) And CBool(bad("TypeOfBusinessFlag")))
        End Using
    End Sub

    ''' <summary>Import: a 480.6A line with an account whose box 05 is no number goes to the error report, and the file's good line is still imported and counted.</summary>
    <Fact>
    Public Sub ImportReportsAnAccountLineWhoseInterestIsNoNumber()
        Using f As New F4806XFile
            f.Sql("DELETE FROM tblPayees; DELETE FROM tblPayeesAccts;")
            Dim data As New dsImport.F4806XImportLayoutDataTable
            For Each paid In {"250.50", "abc"}
                Dim r = data.NewF4806XImportLayoutRow()
                For Each c As DataColumn In data.Columns
                    r(c) = If(c.ColumnName.StartsWith("F4806"), "0", "")
                Next
                r.TypeOfWithholding = "A" : r.TypeOfBusiness = "1" : r.SocialSecurityNo = If(paid = "abc", "583456789", "582345678") : r.Name = "PEDRO PAN"
                r.PayeeAddress1 = "CALLE 3" : r.PayeeCity = "MAYAGUEZ" : r.PayeeState = "PR" : r.PayeeZipCode = "00680"
                r.BankAccountNumber = "7771" : r.F4806Paid05 = paid
                data.AddF4806XImportLayoutRow(r)
            Next
            F4806XFile.Run(f.Nav(), "ProcessPayeeImportData", data, 1)
            Assert.Equal("480.6A|1", f.Scalar("SELECT ImportType || '|' || ImportCount FROM tblImportLog"))
            Assert.True(CBool(f.Reports.Single().Tables(0).Select("SocialSecurityNo = '583456789'").Single()("F4806Paid05Flag")))
        End Using
    End Sub

    ''' <summary>The schema of the 424-character text layout numbers its columns Col1 to Col34 without a gap.</summary>
    <Fact>
    Public Sub TextSchemaWithoutPayeeCodeNumbersItsColumnsWithoutAGap()
        Using f As New F4806XFile
            Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
            IO.Directory.CreateDirectory(dir)
            Assert.True(CBool(f.Nav().CreateSchemaFileIEL(False, dir, "f4806x.txt")))
            Dim numbers = Text.RegularExpressions.Regex.Matches(IO.File.ReadAllText(IO.Path.Combine(dir, "schema.ini")), "Col(\d+)=").Cast(Of Text.RegularExpressions.Match).Select(Function(m) CInt(m.Groups(1).Value))
            Assert.Equal(Enumerable.Range(1, 34), numbers)
            IO.Directory.Delete(dir, True)
        End Using
    End Sub

    ''' <summary>Payee and payer copies of the selected returns go to the report preview with the company's details.</summary>
    <Fact>
    Public Sub PrintsPayeeAndPayerCopiesOfTheSelectedReturns()
        Using f As New F4806XFile
            f.Add4806("2", 100, 0)
            f.Add4806("2", 200, 0)
            Dim nav = f.Nav()
            F4806XFile.Run(nav, "btnPrint_Click", nav, EventArgs.Empty)
            Assert.Contains(f.Messages, Function(m) m.Contains("select at least one form") OrElse m.Contains("al menos una forma"))
            F4806XFile.Run(nav, "btnSelectAll_Click", nav, EventArgs.Empty)
            F4806XFile.Run(nav, "btnPrint_Click", nav, EventArgs.Empty)
            Dim rows = f.WaitReport().Tables("tblF4806X_rpt").Rows
            Assert.StartsWith("rpt4806A", f.Messages.Last().Split(" "c).Last())
            Assert.Equal(2, rows.Count)
            Assert.Equal("ACME INC|JUAN DEL PUEBLO", rows(0)("CompanyName") & "|" & rows(0)("Name"))
            F4806XFile.Run(nav, "PrintPayerCopyToolStripMenuItem_Click", nav, EventArgs.Empty)
            Assert.Equal(2, f.WaitReport(2).Tables("tblF4806X_rpt").Rows.Count)
            Assert.Equal("rpt4806ADup", f.Messages.Last().Split(" "c).Last())
        End Using
    End Sub

    ''' <summary>Add from existing payees: a blank return for each ticked payee on its first account, none twice.</summary>
    <Fact>
    Public Sub AddsBlankReturnsForChosenPayees()
        Using f As New F4806XFile
            Dim frm As New frmPayeeSelect(f.TaxReturn, "3")
            frm.Show()
            Dim grid = CType(F4806XFile.Field(frm, "TblPayeesDataGridView"), DataGridView)
            grid.Rows(0).Cells("optSelect").Value = True
            F4806XFile.Run(frm, "btnAdd_Click", frm, EventArgs.Empty)
            F4806XFile.Run(frm, "btnAdd_Click", frm, EventArgs.Empty)
            Assert.Equal("3|1|1", f.Scalar("SELECT F4806XType || '|' || PayeeID || '|' || BanckAccountID FROM tblF4806X"))
            Assert.Equal(1L, CLng(f.Scalar("SELECT COUNT(*) FROM tblF4806X")))
        End Using
    End Sub

    ''' <summary>Bank accounts of a payee are added in their dialog; deleting an import batch removes its returns and log row.</summary>
    <Fact>
    Public Sub KeepsBankAccountsAndImportBatches()
        Using f As New F4806XFile
            Dim ba As New frmBankAccounts(f.TaxReturn, 1)
            ba.Show()
            ' Typed into the grid's new row, still being edited when Save is pressed.
            Dim g = CType(F4806XFile.Field(ba, "TblPayeesAcctsDataGridView"), DataGridView)
            g.CurrentCell = g.Rows(g.NewRowIndex).Cells(0)
            g.BeginEdit(False)
            g.EditingControl.Text = "999"
            F4806XFile.Run(ba, "btnSave_Click", ba, EventArgs.Empty)
            Assert.Equal(1L, CLng(f.Scalar("SELECT PayeeID FROM tblPayeesAccts WHERE AcctNumber = '999'")))
            f.Sql("INSERT INTO tblImportLog (ImportID, ImportType, ImportCount) VALUES (7, '480.6A', 1);")
            f.Add4806("2", 100, 0)
            f.Sql("UPDATE tblF4806X SET ImportID = 7;")
            Dim batches As New frmImportBatch(f.TaxReturn, "480.6A")
            batches.Show()
            CType(F4806XFile.Field(batches, "TblImportLogDataGridView"), DataGridView).Rows(0).Selected = True
            F4806XFile.Run(batches, "btnDelete_Click", batches, EventArgs.Empty)
            Assert.Equal(0L, CLng(f.Scalar("SELECT COUNT(*) FROM tblF4806X")) + CLng(f.Scalar("SELECT COUNT(*) FROM tblImportLog")))
        End Using
    End Sub

    ''' <summary>Export to Excel under this host: the 480.6A return lands on the F4806A sheet of a copy of the template.</summary>
    <Fact>
    Public Sub ExportsTheReturnsToAWorkbook()
        Using f As New F4806XFile
            f.Add4806("2", 100, 0)
            Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xls")
            Assert.True(CBool(F4806XFile.Run(New frmExport(f.TaxReturn), "ExportToExcel", file)), String.Join("|", f.Messages))
            Dim excel As New VALRENO.Utilities.ImportFromExcel(Nothing, VALRENO.Utilities.HDR.Yes)
            excel.ImportData(file)
            Assert.Equal("581234567", excel.theData.Rows(0)("SocialSecurityNo"))
            IO.File.Delete(file)
        End Using
    End Sub

    ''' <summary>The import template the panel saves is a workbook whose columns the Excel import accepts.</summary>
    <Fact>
    Public Sub ImportTemplatePassesTheExcelImportLayoutCheck()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xls")
        IO.File.WriteAllBytes(file, GarmeVel.My.Resources.Import_4806X_rev_20080124)
        Dim excel As New VALRENO.Utilities.ImportFromExcel(Nothing, VALRENO.Utilities.HDR.Yes)
        excel.ImportData(file)
        Assert.True(excel.Imported)
        Assert.True(excel.IsValidLayout(New dsImport.F4806XImportLayoutDataTable), excel.MissingColumns)
        IO.File.Delete(file)
    End Sub

End Class
