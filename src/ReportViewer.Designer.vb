<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewer
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportViewer))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.PicTip = New DevExpress.XtraEditors.PictureEdit
        Me.GridParameter = New DevExpress.XtraGrid.GridControl
        Me.GridViewParameter = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colparam_name = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldefault = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colparam_desc = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnViewReport = New DevExpress.XtraEditors.SimpleButton
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PicTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.MinSize = 140
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.CrystalReportViewer1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(903, 674)
        Me.SplitContainerControl1.SplitterPosition = 140
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.PicTip)
        Me.GroupControl1.Controls.Add(Me.GridParameter)
        Me.GroupControl1.Controls.Add(Me.BtnClear)
        Me.GroupControl1.Controls.Add(Me.BtnViewReport)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(899, 136)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Assign Parameter Value"
        '
        'PicTip
        '
        Me.PicTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicTip.EditValue = CType(resources.GetObject("PicTip.EditValue"), Object)
        Me.PicTip.Location = New System.Drawing.Point(850, 25)
        Me.PicTip.Name = "PicTip"
        Me.PicTip.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicTip.Properties.Appearance.Options.UseBackColor = True
        Me.PicTip.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicTip.Size = New System.Drawing.Size(41, 37)
        SuperToolTip1.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SuperToolTip1.Appearance.Options.UseFont = True
        ToolTipItem1.Appearance.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipItem1.Appearance.Options.UseImage = True
        ToolTipItem1.Image = CType(resources.GetObject("ToolTipItem1.Image"), System.Drawing.Image)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.PicTip.SuperTip = SuperToolTip1
        Me.PicTip.TabIndex = 6
        '
        'GridParameter
        '
        Me.GridParameter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'GridParameter.EmbeddedNavigator
        '
        Me.GridParameter.EmbeddedNavigator.Name = ""
        Me.GridParameter.Location = New System.Drawing.Point(5, 23)
        Me.GridParameter.MainView = Me.GridViewParameter
        Me.GridParameter.Name = "GridParameter"
        Me.GridParameter.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.GridParameter.Size = New System.Drawing.Size(763, 108)
        Me.GridParameter.TabIndex = 5
        Me.GridParameter.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewParameter})
        '
        'GridViewParameter
        '
        Me.GridViewParameter.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colparam_name, Me.coldefault, Me.colparam_desc})
        Me.GridViewParameter.GridControl = Me.GridParameter
        Me.GridViewParameter.Name = "GridViewParameter"
        Me.GridViewParameter.OptionsCustomization.AllowColumnMoving = False
        Me.GridViewParameter.OptionsCustomization.AllowFilter = False
        Me.GridViewParameter.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridViewParameter.OptionsView.ShowDetailButtons = False
        Me.GridViewParameter.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridViewParameter.OptionsView.ShowGroupPanel = False
        Me.GridViewParameter.OptionsView.ShowIndicator = False
        '
        'colparam_name
        '
        Me.colparam_name.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.colparam_name.AppearanceCell.Options.UseFont = True
        Me.colparam_name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparam_name.AppearanceHeader.Options.UseFont = True
        Me.colparam_name.AppearanceHeader.Options.UseTextOptions = True
        Me.colparam_name.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparam_name.Caption = "Parameter"
        Me.colparam_name.FieldName = "Param_Name"
        Me.colparam_name.Name = "colparam_name"
        Me.colparam_name.OptionsColumn.AllowEdit = False
        Me.colparam_name.OptionsColumn.AllowFocus = False
        Me.colparam_name.OptionsColumn.FixedWidth = True
        Me.colparam_name.Visible = True
        Me.colparam_name.VisibleIndex = 0
        Me.colparam_name.Width = 175
        '
        'coldefault
        '
        Me.coldefault.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.coldefault.AppearanceCell.Options.UseFont = True
        Me.coldefault.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldefault.AppearanceHeader.Options.UseFont = True
        Me.coldefault.AppearanceHeader.Options.UseTextOptions = True
        Me.coldefault.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldefault.Caption = "Value"
        Me.coldefault.FieldName = "Default"
        Me.coldefault.Name = "coldefault"
        Me.coldefault.OptionsColumn.FixedWidth = True
        Me.coldefault.Visible = True
        Me.coldefault.VisibleIndex = 1
        Me.coldefault.Width = 126
        '
        'colparam_desc
        '
        Me.colparam_desc.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.colparam_desc.AppearanceCell.Options.UseFont = True
        Me.colparam_desc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparam_desc.AppearanceHeader.Options.UseFont = True
        Me.colparam_desc.AppearanceHeader.Options.UseTextOptions = True
        Me.colparam_desc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparam_desc.Caption = "Description"
        Me.colparam_desc.FieldName = "Param_desc"
        Me.colparam_desc.Name = "colparam_desc"
        Me.colparam_desc.OptionsColumn.AllowEdit = False
        Me.colparam_desc.OptionsColumn.AllowFocus = False
        Me.colparam_desc.Visible = True
        Me.colparam_desc.VisibleIndex = 2
        Me.colparam_desc.Width = 458
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(774, 23)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(73, 41)
        Me.BtnClear.TabIndex = 1
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnViewReport
        '
        Me.BtnViewReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnViewReport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReport.Appearance.Options.UseFont = True
        Me.BtnViewReport.Location = New System.Drawing.Point(774, 66)
        Me.BtnViewReport.Name = "BtnViewReport"
        Me.BtnViewReport.Size = New System.Drawing.Size(120, 65)
        Me.BtnViewReport.TabIndex = 1
        Me.BtnViewReport.Text = "VIEW REPORT"
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.ShowRefreshButton = False
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(899, 524)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'ReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "ReportViewer"
        Me.Size = New System.Drawing.Size(903, 674)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PicTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridParameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewParameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PicTip As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GridParameter As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewParameter As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colparam_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colparam_desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnViewReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

End Class
