' Dialog where picking a SettingsList node replaces ContainerPanel's content with that setting's
' control; the constructor keeps the tax return and form type so SortSettings can later be built
' from them.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports Microsoft.Win32


Public Class frmSettings

    Dim TaxReturn

    Dim Connection As OleDbConnection
    Dim EntityID As Integer

    Dim theFormType As String = ""

    Sub New(ByVal theTaxReturn As Object, ByVal FormType As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.theFormType = FormType

        Me.TaxReturn = theTaxReturn

        ' MyHostType decides which return class the object is cast to; an object of the other
        ' class makes the cast throw.
        If MyHostType = ReturnType.ANNUAL Then
            Dim FederalReturn As AnnualTaxReturn = theTaxReturn
            Connection = FederalReturn.FileConnection
            EntityID = FederalReturn.EntityID
        Else
            Dim InformativeReturn As InformativeTaxReturn = theTaxReturn
            Connection = InformativeReturn.FileConnection
            EntityID = InformativeReturn.EntityID
        End If

    End Sub
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles SettingsList.AfterSelect

        Dim currentSelection As TreeNode = SettingsList.SelectedNode
        If Not currentSelection Is Nothing Then
            ' Disposing a control also removes it from its parent, so the loop walks backward to
            ' keep the remaining indexes valid.
            For i As Integer = ContainerPanel.Controls.Count - 1 To 0 Step -1
                ContainerPanel.Controls(i).Dispose()
            Next
            ContainerPanel.Controls.Clear()
            ' A node with any other name leaves the panel empty.
            Select Case currentSelection.Name

                Case "SortSettings"
                    ContainerPanel.Controls.Add(New SortSettings(Me.TaxReturn, Me.theFormType))
                Case "DuplexSetting"
                    ContainerPanel.Controls.Add(New PrintSettings())
            End Select
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
