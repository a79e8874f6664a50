''' <summary>What PrintOrSave does with the filled form.</summary>
Public Enum PDFAction
    Print
    Preview
    Save
End Enum
