Imports System.Reflection
Imports GarmeVel
Imports Xunit

''' <summary>One test per job of the W-2 plugin, run through its own code on a company file.</summary>
Public Class JobTests

    Private Shared Function Nav(ByVal w As W2File) As NavigationControl
        Dim n = CType(w.Plugin.RelatedControl(w.TaxReturn), NavigationControl)
        w.Container.Controls.Add(n)
        Return n
    End Function

    Private Shared Function Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    <Fact>
    Public Sub RegistersInTheW2Slot()
        Using w As New W2File
            Assert.Equal(PluginInterface3.IELReturnTypeEnum.W2, w.Plugin.ReturnType)
        End Using
    End Sub

    <Fact>
    Public Sub ListShowsTheFileW2sAndSearchSelectsAll()
        Using w As New W2File
            w.AddW2("581234567", "TORRES", 1000)
            w.AddW2("582345678", "ORTIZ", 2000)
            Dim n = Nav(w)
            Assert.Equal(2, n.DsClientData.tblF499R2W2GridView.Count)
            Assert.Contains(n.DsClientData.tblF499R2W2GridView, Function(r) r.CompleteName.StartsWith("ORTIZ RIVERA, JUAN"))
            n.btnSelectAll.PerformClick()
            Assert.All(n.DsClientData.tblF499R2W2GridView, Sub(r) Assert.True(r.IsSelected))
        End Using
    End Sub
End Class
