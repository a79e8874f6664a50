''' <summary>
''' Shows a picture and the wizard section list. It passes the list to its ctrlWizardItems child and
''' raises that child's item clicks again as its own OnWizardItemClicked event.
''' </summary>
Public Class ctrlWizardSidePanel

#Region "Delegate / Events"
    Public Event OnWizardItemClicked(ByVal Item As WizardBaseItem)
#End Region

#Region "Variables"
    Private theWizardItemList As WizardItemList
#End Region

#Region "Properties"
    Public Property WizardImage() As Image
        Get
            Return Me.PictureBox1.Image
        End Get
        Set(ByVal value As Image)
            Me.PictureBox1.Image = value
        End Set
    End Property
#End Region

#Region "Constructor"
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "Methods"
    ''' <summary>
    ''' Calling this again rebuilds all of the child's section controls from the new list.
    ''' </summary>
    Public Sub LoadItems(ByVal WizardItemList As WizardItemList)
        theWizardItemList = WizardItemList

        CtrlWizardItems1.LoadData(theWizardItemList)
    End Sub
#End Region

#Region "Event Handlers"
    Private Sub CtrlWizardItems1_OnWizardItemClicked(ByVal item As WizardBaseItem) Handles CtrlWizardItems1.OnWizardItemClicked
        RaiseEvent OnWizardItemClicked(item)
    End Sub
#End Region
End Class
