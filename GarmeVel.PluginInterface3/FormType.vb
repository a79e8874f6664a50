Namespace Global.PluginInterfaceIEL
    ''' <summary>
    ''' The form families a company file holds (tblBasicInfo.FormType); 3 is both.
    ''' </summary>
    Public Class FormType
        Public Enum FormTypeEnum
            W2 = 1
            F480 = 2
        End Enum
    End Class
End Namespace
