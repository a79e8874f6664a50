Partial Class frmF499R2C_rev0911
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF499R2C_rev0911))
        Me.StateCorrTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.StateCorrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "StateCorr", True))
        Me.CEGerror.SetError(Me.StateCorrTextBox, resources.GetString("StateCorrTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.StateCorrTextBox, CType(resources.GetObject("StateCorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.StateCorrTextBox, CType(resources.GetObject("StateCorrTextBox.IconPadding"), Integer))
        Me.StateCorrTextBox.Name = "StateCorrTextBox"
        resources.ApplyResources(Me.Label40, "Label40")
        Me.CEGerror.SetError(Me.Label40, resources.GetString("Label40.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label40, CType(resources.GetObject("Label40.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label40, CType(resources.GetObject("Label40.IconPadding"), Integer))
        Me.Label40.Name = "Label40"
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.ZipCodeCorrMaskedTextBox, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label41, 0, 0)
        Me.CEGerror.SetError(Me.TableLayoutPanel6, resources.GetString("TableLayoutPanel6.Error"))
        Me.CEGerror.SetIconAlignment(Me.TableLayoutPanel6, CType(resources.GetObject("TableLayoutPanel6.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.TableLayoutPanel6, CType(resources.GetObject("TableLayoutPanel6.IconPadding"), Integer))
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        '
        'ZipCodeCorrMaskedTextBox
        '
        resources.ApplyResources(Me.ZipCodeCorrMaskedTextBox, "ZipCodeCorrMaskedTextBox")
        Me.ZipCodeCorrMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ZipCodeCorr", True))
        Me.CEGerror.SetError(Me.ZipCodeCorrMaskedTextBox, resources.GetString("ZipCodeCorrMaskedTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.ZipCodeCorrMaskedTextBox, CType(resources.GetObject("ZipCodeCorrMaskedTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.ZipCodeCorrMaskedTextBox, CType(resources.GetObject("ZipCodeCorrMaskedTextBox.IconPadding"), Integer))
        Me.ZipCodeCorrMaskedTextBox.Name = "ZipCodeCorrMaskedTextBox"
        Me.ZipCodeCorrMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.CEGerror.SetError(Me.Label41, resources.GetString("Label41.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label41, CType(resources.GetObject("Label41.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label41, CType(resources.GetObject("Label41.IconPadding"), Integer))
        Me.Label41.Name = "Label41"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 2)
        Me.CEGerror.SetError(Me.Label2, resources.GetString("Label2.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label2, CType(resources.GetObject("Label2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label2, CType(resources.GetObject("Label2.IconPadding"), Integer))
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 2)
        Me.CEGerror.SetError(Me.Label3, resources.GetString("Label3.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label3, CType(resources.GetObject("Label3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label3, CType(resources.GetObject("Label3.IconPadding"), Integer))
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.CEGerror.SetError(Me.Label4, resources.GetString("Label4.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label4, CType(resources.GetObject("Label4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label4, CType(resources.GetObject("Label4.IconPadding"), Integer))
        Me.Label4.Name = "Label4"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label4, 3)
        '
        'TableLayoutPanel7
        '
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.DatePenStartTextBox, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.btnDatePenStart, 1, 0)
        Me.CEGerror.SetError(Me.TableLayoutPanel7, resources.GetString("TableLayoutPanel7.Error"))
        Me.CEGerror.SetIconAlignment(Me.TableLayoutPanel7, CType(resources.GetObject("TableLayoutPanel7.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.TableLayoutPanel7, CType(resources.GetObject("TableLayoutPanel7.IconPadding"), Integer))
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        '
        'DatePenStartTextBox
        '
        resources.ApplyResources(Me.DatePenStartTextBox, "DatePenStartTextBox")
        Me.DatePenStartTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "DatePenStart", True))
        Me.CEGerror.SetError(Me.DatePenStartTextBox, resources.GetString("DatePenStartTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.DatePenStartTextBox, CType(resources.GetObject("DatePenStartTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.DatePenStartTextBox, CType(resources.GetObject("DatePenStartTextBox.IconPadding"), Integer))
        Me.DatePenStartTextBox.Name = "DatePenStartTextBox"
        '
        'btnDatePenStart
        '
        resources.ApplyResources(Me.btnDatePenStart, "btnDatePenStart")
        Me.btnDatePenStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CEGerror.SetError(Me.btnDatePenStart, resources.GetString("btnDatePenStart.Error"))
        Me.CEGerror.SetIconAlignment(Me.btnDatePenStart, CType(resources.GetObject("btnDatePenStart.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.btnDatePenStart, CType(resources.GetObject("btnDatePenStart.IconPadding"), Integer))
        Me.btnDatePenStart.Image = Global.GarmeVel.My.Resources.Resources.ac0047_24
        Me.btnDatePenStart.Name = "btnDatePenStart"
        Me.btnDatePenStart.TabStop = False
        '
        'PayYearCorrTextBox
        '
        resources.ApplyResources(Me.PayYearCorrTextBox, "PayYearCorrTextBox")
        Me.CEGerror.SetError(Me.PayYearCorrTextBox, resources.GetString("PayYearCorrTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.PayYearCorrTextBox, CType(resources.GetObject("PayYearCorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.PayYearCorrTextBox, CType(resources.GetObject("PayYearCorrTextBox.IconPadding"), Integer))
        Me.PayYearCorrTextBox.Name = "PayYearCorrTextBox"
        Me.PayYearCorrTextBox.ReadOnly = True
        Me.PayYearCorrTextBox.TabStop = False
        '
        'OperationCloseDateCorrTextBox
        '
        resources.ApplyResources(Me.OperationCloseDateCorrTextBox, "OperationCloseDateCorrTextBox")
        Me.OperationCloseDateCorrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "OperationCloseDateCorr", True))
        Me.CEGerror.SetError(Me.OperationCloseDateCorrTextBox, resources.GetString("OperationCloseDateCorrTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.OperationCloseDateCorrTextBox, CType(resources.GetObject("OperationCloseDateCorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.OperationCloseDateCorrTextBox, CType(resources.GetObject("OperationCloseDateCorrTextBox.IconPadding"), Integer))
        Me.OperationCloseDateCorrTextBox.Name = "OperationCloseDateCorrTextBox"
        '
        'Address1CorrTextBox
        '
        resources.ApplyResources(Me.Address1CorrTextBox, "Address1CorrTextBox")
        Me.Address1CorrTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.Address1CorrTextBox, 4)
        Me.Address1CorrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "Address1Corr", True))
        Me.CEGerror.SetError(Me.Address1CorrTextBox, resources.GetString("Address1CorrTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.Address1CorrTextBox, CType(resources.GetObject("Address1CorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Address1CorrTextBox, CType(resources.GetObject("Address1CorrTextBox.IconPadding"), Integer))
        Me.Address1CorrTextBox.Name = "Address1CorrTextBox"
        '
        'Address2CorrTextBox
        '
        resources.ApplyResources(Me.Address2CorrTextBox, "Address2CorrTextBox")
        Me.Address2CorrTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.Address2CorrTextBox, 4)
        Me.Address2CorrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "Address2Corr", True))
        Me.CEGerror.SetError(Me.Address2CorrTextBox, resources.GetString("Address2CorrTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.Address2CorrTextBox, CType(resources.GetObject("Address2CorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Address2CorrTextBox, CType(resources.GetObject("Address2CorrTextBox.IconPadding"), Integer))
        Me.Address2CorrTextBox.Name = "Address2CorrTextBox"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.CEGerror.SetError(Me.Label42, resources.GetString("Label42.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label42, CType(resources.GetObject("Label42.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label42, CType(resources.GetObject("Label42.IconPadding"), Integer))
        Me.Label42.Name = "Label42"
        '
        'CEGerror
        '
        Me.CEGerror.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGerror.ContainerControl = Me
        resources.ApplyResources(Me.CEGerror, "CEGerror")
        '
        'CustomPanel3
        '
        resources.ApplyResources(Me.CustomPanel3, "CustomPanel3")
        Me.CustomPanel3.Controls.Add(Me.HeaderTextLabel)
        Me.CEGerror.SetError(Me.CustomPanel3, resources.GetString("CustomPanel3.Error"))
        Me.CEGerror.SetIconAlignment(Me.CustomPanel3, CType(resources.GetObject("CustomPanel3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.CustomPanel3, CType(resources.GetObject("CustomPanel3.IconPadding"), Integer))
        Me.CustomPanel3.Name = "CustomPanel3"
        '
        'HeaderTextLabel
        '
        resources.ApplyResources(Me.HeaderTextLabel, "HeaderTextLabel")
        Me.CEGerror.SetError(Me.HeaderTextLabel, resources.GetString("HeaderTextLabel.Error"))
        Me.CEGerror.SetIconAlignment(Me.HeaderTextLabel, CType(resources.GetObject("HeaderTextLabel.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.HeaderTextLabel, CType(resources.GetObject("HeaderTextLabel.IconPadding"), Integer))
        Me.HeaderTextLabel.Name = "HeaderTextLabel"
        '
        'tblF499R2cW2cTableAdapter
        '
        Me.tblF499R2cW2cTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblBasicInfo2TableAdapter = Nothing
        Me.TableAdapterManager.tblControlNumbersTableAdapter = Nothing
        Me.TableAdapterManager.tblEmployeesTableAdapter = Nothing
        Me.TableAdapterManager.tblF499R2cW2cTableAdapter = Me.tblF499R2cW2cTableAdapter
        Me.TableAdapterManager.tblF499R3TableAdapter = Nothing
        Me.TableAdapterManager.tblSortSettingsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GarmeVel.dsClientDataTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmF499R2C_rev0911
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CustomPanel3)
        Me.CEGerror.SetError(Me, resources.GetString("$this.Error"))
        Me.CEGerror.SetIconAlignment(Me, CType(resources.GetObject("$this.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me, CType(resources.GetObject("$this.IconPadding"), Integer))
        Me.Name = "frmF499R2C_rev0911"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.CollapsablePanel3.ResumeLayout(False)
        Me.CollapsablePanel3.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.tblF499R2cW2cBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSignatureDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsablePanel2.ResumeLayout(False)
        Me.CollapsablePanel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.CollapsablePanel1.ResumeLayout(False)
        Me.CollapsablePanel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.btnDatePenStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel3.ResumeLayout(False)
        Me.CustomPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
