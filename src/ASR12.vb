' Binds the report layout embedded as ASR12.rpt to a typed class, so callers reach its sections
' and parameter fields through named properties instead of bare positions. ReportClass loads the
' layout through the ResourceName override. Each section property then reads
' ReportDefinition.Sections at a fixed index, and each parameter property reads
' DataDefinition.ParameterFields at a fixed index. The properties keep no state of their own, so
' what each one returns depends entirely on the order stored in the report file.
' CachedASR12.CreateReport builds instances of this class.
Imports System.ComponentModel

'''<summary>
'''The report class for the ASR12 report.
'''</summary>
Public Class ASR12
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The base ReportClass uses this name to find the layout among the assembly's embedded
    ''' resources. The setter body is empty, so any assignment leaves the name unchanged.
    ''' </summary>
    Public Overrides Property ResourceName() As string
        Get
            Return "ASR12.rpt"
        End Get
        Set
        End Set
    End Property

    '''<summary>
    '''The TSection5 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are resolved by position, not by name, and the digit in a property name
            ' does not match its index: TSection5 is index 0 and TSection1 is index 1. If a
            ' section is added or removed ahead of a position in the report file, the property
            ' returns whatever section now sits there. No compile-time error warns of this.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    '''<summary>
    '''The TSection1 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    '''<summary>
    '''The PageHeaderSection2 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Browsable(False) keeps these properties out of the designer's property grid.
            ' DesignerSerializationVisibility.Hidden stops the designer from writing them into
            ' generated code, so they are reached only through code at run time.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    '''<summary>
    '''The TSection2 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    '''<summary>
    '''The GroupHeaderSection1 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    '''<summary>
    '''The TSection4 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    '''<summary>
    '''The GroupFooterSection1 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    '''<summary>
    '''The TSection6 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    '''<summary>
    '''The TSection3 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 8 is the highest section position this class reads.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    '''<summary>
    '''The P_AC_CODE_FROM parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_P_AC_CODE_FROM() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter fields are also read by position in DataDefinition.ParameterFields, at 0
            ' through 3 here. Renaming a parameter in the report leaves this lookup working.
            ' Reordering the parameters changes which field the property returns.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    '''<summary>
    '''The P_AC_CODE_TO parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_P_AC_CODE_TO() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    '''<summary>
    '''The P_DEPRE_YEAR parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_P_DEPRE_YEAR() As CrystalDecisions.Shared.IParameterField
        Get
            ' P_DEPRE_YEAR sits at position 2, between the P_AC_CODE_FROM and P_AC_CODE_TO pair at
            ' 0 and 1 and P_STATUS at 3.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    '''<summary>
    '''The P_STATUS parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_P_STATUS() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

End Class
