Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Copy A of the 499R-2c/W-2c (Treasury), on the pattern of the other report classes.
''' </summary>
Public Class rpt499R_2cW2cCopyA
  Inherits ReportClass

  ''' <summary>
  ''' The setter is empty, so assignments are ignored and the getter always returns this fixed name;
  ''' the same holds for NewGenerator and FullResourceName below.
  ''' </summary>
  Public Overrides Property ResourceName() As String
    Get
      Return "rpt499R-2cW2cCopyA.rpt"
    End Get
    Set
    End Set
  End Property
  Public Overrides Property NewGenerator() As Boolean
    Get
      Return True
    End Get
    Set
    End Set
  End Property
  ''' <summary>
  ''' The file name here must match the one in ResourceName, so renaming the report file means
  ''' changing both strings.
  ''' </summary>
  Public Overrides Property FullResourceName() As String
    Get
      Return "GarmeVel.rpt499R-2cW2cCopyA.rpt"
    End Get
    Set
    End Set
  End Property

  ''' <summary>
  ''' These attributes keep the property out of the property grid and out of designer-generated
  ''' code.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      ' Sections are looked up by position, not by name: Section1 is index 0 and Section5 is index
      ' 4. Reordering sections in the report changes what each property returns, and a report with
      ' fewer sections than the index throws when the property is read.
      Return Me.ReportDefinition.Sections(0)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(1)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(2)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(3)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(4)
    End Get
  End Property

  ''' <summary>
  ''' Both parameter properties use the same attributes as the section properties.
  ''' </summary>
  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_IEL() As CrystalDecisions.Shared.IParameterField
    Get
      ' Parameter fields are also read by position. The report's parameter order, not the field
      ' name, decides which field each property returns: index 0 here and index 1 for
      ' Parameter_Language.
      Return DataDefinition.ParameterFields(0)
    End Get
  End Property

  <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_Language() As CrystalDecisions.Shared.IParameterField
    Get
      Return DataDefinition.ParameterFields(1)
    End Get
  End Property

End Class
