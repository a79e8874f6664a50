Option Explicit On

Imports System.Xml

Public Class frmIndustrialCodes

    Private ENGLanguage As Boolean = True

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' Loads the English and Spanish tables from one embedded XML resource. If this fails,
            ' the error is handled and both lists open empty.
            Me.DsIndustrialCodes1.ReadXml(New XmlTextReader(New System.IO.StringReader(My.Resources.IndustrialCodes)))
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

    End Sub

    Public Function GetIndustrialCode() As String

        Dim ret As String = ""

        ' With no industry chosen this returns an empty string.
        If Me.cmbChildDesc.SelectedIndex <> -1 Then
            ret = Me.cmbChildDesc.SelectedValue
        End If

        Return ret

    End Function

    Private Sub cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd.Click

        ' Setting DialogResult closes the modal dialog and returns OK to ShowDialog.
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        Me.DialogResult = DialogResult.Cancel

    End Sub

    Private Sub cmbParent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParent.SelectedIndexChanged

        ' Shows only the industries under the chosen group. If nothing is chosen, CInt of Nothing
        ' gives 0.
        Me.ChildBindingSource.Filter = "ParentID=" & CInt(Me.cmbParent.SelectedValue)

    End Sub

    Private Sub frmIndustrialCodes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The language part of the UI culture is compared, so a culture such as "en-US" keeps
        ' the English tables; any other language switches to the Spanish tables.
        ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)

        If Not ENGLanguage Then

            Me.ParentBindingSource.DataMember = "tblIndustrialCodesParent_SPA"
            Me.ChildBindingSource.DataMember = "tblIndustrialCodesChild_SPA"
            ' Mono drops the sort when the list is changed, so it is set again.
            Me.ParentBindingSource.Sort = "ParentDesc"
            Me.ChildBindingSource.Sort = "IndDesc"

        End If

    End Sub
End Class
