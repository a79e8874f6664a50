Namespace MainControl
''' <summary>
''' A tab of the main control; an opened file (ctrlFileOpened) keeps the tab it sits in.
''' </summary>
Public Class TabPage
    Inherits System.Windows.Forms.TabPage

End Class
End Namespace
