''' <summary>
''' Typed list of wizard sections, handed whole to the wizard item controls.
''' </summary>
Public Class WizardItemList
    Inherits List(Of WizardItem)

#Region "Constructor"
    Public Sub New()
        MyBase.New()
    End Sub
#End Region

End Class
