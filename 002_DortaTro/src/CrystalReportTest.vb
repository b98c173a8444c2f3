''' <summary>
''' Typed wrapper around the embedded report CrystalReportTest.rpt.
''' </summary>
Public Class CrystalReportTest
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Fixed name. The setter ignores any assigned value.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' You can remove the assigned report name by clearing the value of the property on the designer.
            Return "CrystalReportTest.rpt"
        End Get
        Set(ByVal value As String)
            ' The resource name is fixed and may not be modifyed.
            Return
        End Set
    End Property

    ''' <summary>
    ''' Always True. The setter ignores any assigned value.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' Both strings must match the embedded resource. Renaming the .rpt file or the DortaTro
    ''' namespace means updating them together.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            ' The full resource name is fixed and its value may not be modified.
            ' The full resource name is always the concatenation of the assembly name and the resource name.
            Return "DortaTro.CrystalReportTest.rpt"
        End Get
        Set(ByVal value As String)
            ' The full resource name is fixed and may not be modifyed.
            Return
        End Set
    End Property

    ''' <summary>
    ''' Sections are looked up by position 0 to 4. Adding, removing or reordering report sections
    ''' shifts these accessors, and an index past the last section throws.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

End Class
