' Header control for a wizard page that shows a title and a description label. Description text
' may contain "<n>" markers, which become line breaks when it is set through Description. A size
' value picks the title font through a private routine.
Imports System.ComponentModel

Public Class ctrlWizardHeader

#Region "Enums"

    Public Enum HeaderSize
        Small = 0
        Medium = 1
        High = 2
    End Enum

#End Region 'Enums
    Private theHeaderSize As HeaderSize

#Region "Properties"

    Public Property Title() As String
        Get
            Return HeaderLabel.Text
        End Get
        Set(ByVal value As String)
            HeaderLabel.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The setter copies only Text from the given Label and converts markers, so
    ''' "Step&lt;n&gt;Choose" shows on two lines; the getter returns the inner label itself, and
    ''' setting its Text directly skips the conversion.
    ''' </summary>
    Public Property Description() As Label
        Get
            Return DescriptionLabel
        End Get
        Set(ByVal value As Label)
            DescriptionLabel.Text = value.Text
            DescriptionLabel.Text = FormatText(DescriptionLabel.Text)
        End Set
    End Property

#End Region 'Properties

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        HeaderLabel.Text = "Title"
        ' The description starts empty until a caller sets it.
        DescriptionLabel.Text = ""
    End Sub

#Region "Private Routines"

    Private Sub SetHeaderSize(ByVal HeaderSize As ctrlWizardHeader.HeaderSize)
        ' Small gives 12 pt, Medium 14 pt, and any other value, including High, 16 pt.
        Select Case HeaderSize
            Case ctrlWizardHeader.HeaderSize.Small
                HeaderLabel.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case ctrlWizardHeader.HeaderSize.Medium
                HeaderLabel.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case Else
                HeaderLabel.Font = New Font("Microsoft Sans Serif", 16, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        End Select

    End Sub

    Private Function FormatText(ByVal Text As String) As String
        ' Every "<n>" is replaced, and text without markers comes back unchanged.
        Return Text.Replace("<n>", vbNewLine)
    End Function

#End Region 'Private Routines

End Class
