Imports System.IO
Imports System.Data.SqlClient
Imports VALRENO.Utilities.Functions

Public Class frmIndustrialCodes
    Dim ENGLanguage As Boolean = True

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' Reads the codes from an embedded XML resource with no XmlResolver, so no external
            ' references are fetched. On failure the error is handled and the lists stay empty.
            DsIndustrialCodes1.ReadXml(New Xml.XmlTextReader(New StringReader(My.Resources.IndustrialCodes)) With {.XmlResolver = Nothing})
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

    End Sub

    Function GetIndustrialCode() As String
        GetIndustrialCode = ""

        ' Returns an empty string when no item is selected.
        If Me.cmbChildDesc.SelectedIndex <> -1 Then
            GetIndustrialCode = Me.cmbChildDesc.SelectedValue
        End If
    End Function
    Private Sub cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub cmbParent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParent.SelectedIndexChanged

        Me.ChildBindingSource.Filter = "ParentID=" & CInt(Me.cmbParent.SelectedValue)
    End Sub

    Private Sub frmIndustrialCodes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An English culture, regional ones such as en-US included, keeps the _ENG tables. Any
        ' other language switches to the _SPA tables.
        ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)

        If ENGLanguage = False Then
            Me.ParentBindingSource.DataMember = "tblIndustrialCodesParent_SPA"
            Me.ChildBindingSource.DataMember = "tblIndustrialCodesChild_SPA"
            ' Mono drops the sort when the list is changed, so it is set again.
            Me.ParentBindingSource.Sort = "ParentDesc"
            Me.ChildBindingSource.Sort = "IndDesc"
        End If

    End Sub
End Class
