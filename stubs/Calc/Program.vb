' Stand-in for the Windows calculator (calc.exe), which can't be had here: the main menu's
' Tools > Calculator runs Shell("calc.exe"). It starts xcalc (Debian package x11-apps) and ends.
' Usage: calc
Imports System.ComponentModel

Public Module Program
    Function Main() As Integer
        Try
            Process.Start(New ProcessStartInfo("xcalc") With {.UseShellExecute = False})
            Return 0
        Catch ex As Win32Exception
            Console.Error.WriteLine("calc: xcalc (package x11-apps) could not be started: " & ex.Message)
            Return 1
        End Try
    End Function
End Module
