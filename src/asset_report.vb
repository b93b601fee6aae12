' Gives typed, read-only access to the sections and parameter fields of the report layout embedded
' as asset_report.rpt. Loading is left to ReportClass, which uses ResourceName to find the layout.
' Every property then indexes ReportDefinition.Sections (positions 0 to 10) or
' DataDefinition.ParameterFields (positions 0 to 9) of the loaded definition. The property names
' and positions are identical to those in asset, so code written against one class lines up with
' the other as long as both report files keep the same section and parameter order.
' Cachedasset_report.CreateReport builds instances of this class.
Imports System.ComponentModel

'''<summary>
'''The report class for the asset_report report.
'''</summary>
Public Class asset_report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The returned name selects which embedded layout ReportClass loads. The setter is empty, so
    ''' assignments leave the name as asset_report.rpt.
    ''' </summary>
    Public Overrides Property ResourceName() As string
        Get
            Return "asset_report.rpt"
        End Get
        Set
        End Set
    End Property

    '''<summary>
    '''The TSection4 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' A section property returns the entry at its index in the loaded definition, not one
            ' looked up by name. TSection4 is index 0, and the digit in its name is not its
            ' position. Changing the section order in the report file changes what these
            ' properties return, and no error is raised here.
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
            ' Browsable(False) keeps these properties out of the designer's property grid.
            ' DesignerSerializationVisibility.Hidden stops the designer from serializing them into
            ' generated code.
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
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    '''<summary>
    '''The GroupHeaderSection1 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    '''<summary>
    '''The GroupHeaderSection2 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Both group headers (indices 3 and 4) come before TSection3 at 5. The footers follow
            ' as GroupFooterSection2 at 6 and then GroupFooterSection1 at 7, the opposite of the
            ' header order.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    '''<summary>
    '''The TSection3 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    '''<summary>
    '''The GroupFooterSection2 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    '''<summary>
    '''The GroupFooterSection1 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    '''<summary>
    '''The ReportFooterSection2 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Positions 8 to 10 hold ReportFooterSection2, TSection5 and TSection2.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    '''<summary>
    '''The TSection5 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property

    '''<summary>
    '''The TSection2 section.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' TSection2 returns index 10, the final section position. asset reads the same index
            ' under the same name.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property

    '''<summary>
    '''The BeginDate parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_BeginDate() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter properties index DataDefinition.ParameterFields by position, with
            ' BeginDate at 0 and EndDate at 1. The lookup never checks the field's name. If the
            ' report's parameter order changed, this property would return a different parameter
            ' under the same name.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    '''<summary>
    '''The EndDate parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_EndDate() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    '''<summary>
    '''The AcCode parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_AcCode() As CrystalDecisions.Shared.IParameterField
        Get
            ' AcCode at 2 and AcCodeTo at 3 follow the BeginDate and EndDate pair.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    '''<summary>
    '''The AcCodeTo parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_AcCodeTo() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

    '''<summary>
    '''The AssetCode parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_AssetCode() As CrystalDecisions.Shared.IParameterField
        Get
            ' AssetCode, AssetName and AssetType take positions 4, 5 and 6, in that order.
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property

    '''<summary>
    '''The AssetName parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_AssetName() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property

    '''<summary>
    '''The AssetType parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_AssetType() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property

    '''<summary>
    '''The BDate parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_BDate() As CrystalDecisions.Shared.IParameterField
        Get
            ' BDate is at 7 and EDate at 9, with DepartmentCode between them at 8. This second
            ' date pair is therefore not adjacent, unlike BeginDate and EndDate.
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property

    '''<summary>
    '''The DepartmentCode parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_DepartmentCode() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property

    '''<summary>
    '''The EDate parameter field.
    '''</summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_EDate() As CrystalDecisions.Shared.IParameterField
        Get
            ' Position 9 is the last parameter index read. The ten positions and names match asset
            ' exactly.
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property

End Class
