''' <summary>
''' The Copyright tab of the start screen: the program's name, year and notice.
''' </summary>
Public Class ctrlCopyright
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds the whole tab in code: one label that fills the control, with GetTextLanguage
    ''' choosing the English or Spanish notice.
    ''' </summary>
    Public Sub New()
        Dim lblNotice As New Label
        lblNotice.Dock = DockStyle.Fill
        lblNotice.Padding = New Padding(12)
        lblNotice.Font = New Font("Microsoft Sans Serif", 9.75!)
        lblNotice.Text = GetTextLanguage("Informative Returns " & PayYear & vbCrLf & vbCrLf & "Copyright © " & PayYear & ". All rights reserved." & vbCrLf & vbCrLf & "This program is protected by copyright law and international treaties.",
                                         "Planillas Informativas " & PayYear & vbCrLf & vbCrLf & "Derechos de autor © " & PayYear & ". Todos los derechos reservados." & vbCrLf & vbCrLf & "Este programa está protegido por las leyes de derechos de autor y tratados internacionales.")
        Me.Controls.Add(lblNotice)
        ' Filling the parent sizes the control to its tab page, and the label in turn fills the
        ' control.
        Me.Dock = DockStyle.Fill
        Me.BackColor = Color.White
    End Sub

End Class
