' Acts as the host side of the plugin contract: it scans a folder for assemblies, creates each
' public concrete type that implements IIELReturn, and files each instance into one of nine
' return-type slots. Plugins receive this object as their Host, through which they read the data
' and application paths, the shared error handler and the panel to draw a return in. The slots
' start as empty ReturnPlugin wrappers, so callers test IsAvailable instead of checking for
' Nothing, and FindPlugins must run before any slot holds a plugin.
Namespace Host
Public Class PluginServices
    Implements PluginInterface3.IPluginHost

    Public ReadOnly Property ApplicationDataPath As String Implements PluginInterface3.IPluginHost.ApplicationDataPath
        Get
            Return AppInfo.DataPath
        End Get
    End Property

    Public ReadOnly Property ApplicationPath As String Implements PluginInterface3.IPluginHost.ApplicationPath
        Get
            Return My.Application.Info.DirectoryPath
        End Get
    End Property

    Public ReadOnly Property CurrentTaxYear As String Implements PluginInterface3.IPluginHost.CurrentTaxYear
        Get
            Return "2011"
        End Get
    End Property

    Public ReadOnly Property ErrorHandler As VALRENO.Utilities.ErrorHandler Implements PluginInterface3.IPluginHost.ErrorHandler
        Get
            Return MyErrorHandler
        End Get
    End Property

    ''' <summary>
    ''' The TaxReturn argument is not consulted, so every return is given the same second panel of
    ''' the container form's split view.
    ''' </summary>
    Public ReadOnly Property TaxReturnContainer(TaxReturn As IELTaxReturn) As System.Windows.Forms.Panel Implements PluginInterface3.IPluginHost.TaxReturnContainer
        Get
            Return frmReturnContainer.MainSplitContainer.Panel2
        End Get
    End Property


    ''' <summary>
    ''' Each slot starts as an empty wrapper, so IsAvailable reads False until AddPlugin replaces it
    ''' with a loaded plugin.
    ''' </summary>
    Public Property W2 As Host.Types.ReturnPlugin = New Host.Types.ReturnPlugin
    Public Property W2c As Host.Types.ReturnPlugin = New Host.Types.ReturnPlugin
    Public Property F499R3 As Host.Types.ReturnPlugin = New Host.Types.ReturnPlugin
    Public Property F4805 As Host.Types.ReturnPlugin = New Host.Types.ReturnPlugin
    Public Property F4806X As Host.Types.ReturnPlugin = New Host.Types.ReturnPlugin
    Public Property F4806B1 As Host.Types.ReturnPlugin = New Host.Types.ReturnPlugin
    Public Property F48030 As Host.Types.ReturnPlugin = New Host.Types.ReturnPlugin
    Public Property F4807C As Host.Types.ReturnPlugin = New Host.Types.ReturnPlugin
    Public Property F4807D As Host.Types.ReturnPlugin = New Host.Types.ReturnPlugin

    ''' <summary>
    ''' A missing folder is ignored; otherwise each file with the extension .dll goes to AddPlugin,
    ''' and an exception from one file only skips the rest of that file, keeping plugins already
    ''' registered from it and from earlier files.
    ''' </summary>
    Public Sub FindPlugins(ByVal Path As String) Implements PluginInterface3.IPluginHost.FindPlugins
        If System.IO.Directory.Exists(Path) Then
            Dim theFile As System.IO.FileInfo
            For Each fileName As String In System.IO.Directory.GetFiles(Path)
                theFile = New System.IO.FileInfo(fileName)
                ' See if this file is a .dll file
                If theFile.Extension = ".dll" Then
                    Try
                        'Try to add the plugin
                        AddPlugin(theFile.FullName)
                    Catch ex As Exception
                        'if a valid plugin couldn't be added in on this path
                        'do nothing

                    End Try
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Loads the assembly and registers each public, non-abstract type that implements IIELReturn,
    ''' matched by full interface name with case ignored; creation needs a public parameterless
    ''' constructor, and a failure in GetTypes, construction or Initialize goes up to FindPlugins.
    ''' </summary>
    Private Sub AddPlugin(ByVal filePath As String)

        Dim asm As System.Reflection.Assembly = Nothing
        asm = System.Reflection.Assembly.LoadFrom(filePath)
        Dim aType As System.Type
        Dim pluginInterface As System.Type

        For Each aType In asm.GetTypes()
            If aType.IsPublic Then
                If Not aType.IsAbstract Then
                    ' if the current Type implements the interface
                    pluginInterface = aType.GetInterface("GarmeVel.PluginInterface3.IIELReturn", True)
                    If Not pluginInterface Is Nothing Then
                        'Found a plugin create a new instance of that

                        Dim ReturnPlugin As New Host.Types.ReturnPlugin
                        'create an instance of the new IEL function
                        ReturnPlugin.Instance = CType(Activator.CreateInstance(asm.GetType(aType.ToString)), PluginInterface3.IIELReturn)
                        ' Host is assigned before Initialize so the plugin can already reach the
                        ' paths, the error handler and the container panel while it initializes.
                        ReturnPlugin.Instance.Host = Me

                        'Perform any required initialization specific to this function
                        ReturnPlugin.Instance.Initialize()
                        With ReturnPlugin
                            ' A later plugin reporting a return type that is already filled
                            ' replaces the earlier one; for example, two W2 plugins leave only the
                            ' one found last in W2. A ReturnType outside these nine cases is
                            ' initialized and then dropped.
                            Select Case .Instance.ReturnType
                                Case PluginInterface3.IELReturnTypeEnum.F48030
                                    F48030 = ReturnPlugin
                                Case PluginInterface3.IELReturnTypeEnum.F4805
                                    F4805 = ReturnPlugin
                                Case PluginInterface3.IELReturnTypeEnum.F4806B1
                                    F4806B1 = ReturnPlugin
                                Case PluginInterface3.IELReturnTypeEnum.F4806X
                                    F4806X = ReturnPlugin
                                Case PluginInterface3.IELReturnTypeEnum.F4807C
                                    F4807C = ReturnPlugin
                                Case PluginInterface3.IELReturnTypeEnum.F4807D
                                    F4807D = ReturnPlugin
                                Case PluginInterface3.IELReturnTypeEnum.F499R3
                                    F499R3 = ReturnPlugin
                                Case PluginInterface3.IELReturnTypeEnum.W2
                                    W2 = ReturnPlugin
                                Case PluginInterface3.IELReturnTypeEnum.W2c
                                    W2c = ReturnPlugin
                            End Select

                        End With
                    End If
                End If
            End If
        Next

        ' Only the local reference is cleared; the assembly stays loaded in the application
        ' domain.
        asm = Nothing
    End Sub

    Public Event OnEntitySelectedChanged As PluginInterface3.IPluginHost.OnEntitySelectedChangedEventHandler Implements PluginInterface3.IPluginHost.OnEntitySelectedChanged
End Class
End Namespace
