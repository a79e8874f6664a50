Imports GarmeVel.PluginInterface
Imports System.Data.OleDb

''' <summary>
''' The plug-in's view of whichever host loaded it: the 480.7D has only the IEL entry
''' (PluginInterface3.Plugin), so MyHost3 is the one set; the other hosts' branches stay as in its
''' sibling plug-ins.
''' </summary>
Module modUtilities
    Public MyHost1 As PluginInterface2.IPluginHost
    Public MyHost2 As PluginInterface.IPluginHost
    Public MyHost3 As PluginInterface3.IPluginHost
    ''' <summary>
    ''' Until it is set, this reads ANNUAL, the enum's zero value, so every member below would route
    ''' through MyHost1.
    ''' </summary>
    Public MyHostType As ReturnType

    Public Enum ReturnType
        ANNUAL
        PARENT
        IEL
    End Enum

    ''' <summary>
    ''' Each member below routes the same way: ANNUAL to MyHost1, PARENT to MyHost2, anything else
    ''' to MyHost3. A TaxReturn of the wrong class makes the CType throw InvalidCastException.
    ''' </summary>
    Public ReadOnly Property MyTaxReturnContainer(ByVal TaxReturn As Object) As System.Windows.Forms.Panel
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.TaxReturnContainer(CType(TaxReturn, AnnualTaxReturn))
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.TaxReturnContainer(CType(TaxReturn, InformativeTaxReturn))
            Else
                Return MyHost3.TaxReturnContainer(CType(TaxReturn, IELTaxReturn))
            End If
        End Get
    End Property

    Public ReadOnly Property MyApplicationDataPath() As String
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.ApplicationDataPath
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.ApplicationDataPath
            Else
                Return MyHost3.ApplicationDataPath
            End If
        End Get
    End Property

    Public ReadOnly Property MyApplicationPath() As String
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.ApplicationPath
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.ApplicationPath
            Else
                Return MyHost3.ApplicationPath
            End If
        End Get
    End Property

    ''' <summary>
    ''' The IEL host is never asked; it always gets False.
    ''' </summary>
    Public ReadOnly Property MyIsDemo() As Boolean
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.IsDemo
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.IsDemo
            End If
            Return False
        End Get
    End Property

    Public ReadOnly Property MyCurrentTaxYear() As String
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.CurrentTaxYear
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.CurrentTaxYear
            Else
                Return MyHost3.CurrentTaxYear
            End If
        End Get
    End Property

    ''' <summary>
    ''' Reads the entity from the return object itself, with no call to a host.
    ''' </summary>
    Public ReadOnly Property MyEntityID(ByVal TaxReturn As Object) As Integer
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return CType(TaxReturn, AnnualTaxReturn).EntityID
            ElseIf MyHostType = ReturnType.PARENT Then
                Return CType(TaxReturn, InformativeTaxReturn).EntityID
            Else
                Return CType(TaxReturn, IELTaxReturn).EntityID
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns the return's own connection. Callers open and close it as needed and restore its
    ''' earlier state.
    ''' </summary>
    Public ReadOnly Property MyConnection(ByVal TaxReturn As Object) As OleDbConnection
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return CType(TaxReturn, AnnualTaxReturn).FileConnection
            ElseIf MyHostType = ReturnType.PARENT Then
                Return CType(TaxReturn, InformativeTaxReturn).FileConnection
            Else
                Return CType(TaxReturn, IELTaxReturn).FileConnection
            End If
        End Get
    End Property

    ''' <summary>
    ''' The error is shown through the active host's handler; callers carry on after it returns.
    ''' </summary>
    Public Sub MyErrorHandler(ByVal ex As Exception)
        If MyHostType = ReturnType.ANNUAL Then
            MyHost1.ErrorHandler.Show(ex)
        ElseIf MyHostType = ReturnType.PARENT Then
            MyHost2.ErrorHandler.Show(ex)
        Else
            MyHost3.ErrorHandler.Show(ex)
        End If
    End Sub

    Public Sub CloseAllOpenedForms(ByVal TaxReturn As Object)
        ' Removes every control in the panel, so only the form opened next is shown.
        MyTaxReturnContainer(TaxReturn).Controls.Clear()
    End Sub

    Public Sub OpenaForm(ByVal TaxReturn As Object, ByVal frm As UserControl)
        ' Fill docking sizes the form to the whole host panel.
        frm.Dock = DockStyle.Fill
        frm.BringToFront()
        MyTaxReturnContainer(TaxReturn).Controls.Add(frm)
    End Sub

    Public ReadOnly Property MyName() As String
        Get
            ' A fixed name, distinct from MyVersion, which is read from this assembly rather than
            ' the host's.
            Return "F480.7D"
        End Get
    End Property

    Public ReadOnly Property MyVersion() As String
        Get
            Return System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        End Get
    End Property

End Module
