' Writes the embedded blank database resource out as a new data file and reports success as a
' Boolean.
Imports System.IO
Friend Module modMainOptions

    Public Function CreateNewFile(ByVal FilePath As String, ByVal SSNFileName As String) As Boolean
        Dim mBackupDBPath As String = FilePath

        Try
            'Create blank database file from resources
            My.Computer.FileSystem.WriteAllBytes(IO.Path.Combine(FilePath, SSNFileName & My.Settings.FileExtensionIEL), My.Resources.BlankData, False)
        Catch ex As Exception
            ' Any write failure, such as a missing folder or denied access, is reported as False.
            Return False
        End Try
        Return True
    End Function
End Module
