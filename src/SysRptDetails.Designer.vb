Partial Class SysRptDetails
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim C_areacodeLabel As System.Windows.Forms.Label
        Dim C_baddr1Label As System.Windows.Forms.Label
        Dim C_baddr2Label As System.Windows.Forms.Label
        Dim C_baddr3Label As System.Windows.Forms.Label
        Dim C_bemailadrLabel As System.Windows.Forms.Label
        Dim C_bnameLabel As System.Windows.Forms.Label
        Dim C_costamt1Label As System.Windows.Forms.Label
        Dim C_costamt2Label As System.Windows.Forms.Label
        Dim C_costamt3Label As System.Windows.Forms.Label
        Dim C_costamt4Label As System.Windows.Forms.Label
        Dim C_costamt5Label As System.Windows.Forms.Label
        Dim C_dteaddedLabel As System.Windows.Forms.Label
        Dim C_dteupdatedLabel As System.Windows.Forms.Label
        Dim C_dteworkedLabel As System.Windows.Forms.Label
        Dim C_estamt1Label As System.Windows.Forms.Label
        Dim C_findings1Label As System.Windows.Forms.Label
        Dim C_findings2Label As System.Windows.Forms.Label
        Dim C_findings3Label As System.Windows.Forms.Label
        Dim C_keyidLabel As System.Windows.Forms.Label
        Dim C_notesLabel As System.Windows.Forms.Label
        Dim C_priceLabel As System.Windows.Forms.Label
        Dim C_rmdationLabel As System.Windows.Forms.Label
        Dim C_rptnoLabel As System.Windows.Forms.Label
        Dim C_sectionLabel As System.Windows.Forms.Label
        Dim C_srvaddressLabel As System.Windows.Forms.Label
        Dim C_technicianLabel As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SysRptDetails))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.m_HeadEscrow = New System.Windows.Forms.Label
        Me.m_HeadVA = New System.Windows.Forms.Label
        Me.m_HeadFHA = New System.Windows.Forms.Label
        Me.m_HeadMiscCase1 = New System.Windows.Forms.Label
        Me.m_HeadMiscCase2 = New System.Windows.Forms.Label
        Me.m_HeadTag1 = New System.Windows.Forms.Label
        Me.m_HeadTag2 = New System.Windows.Forms.Label
        Me.m_HeadTag3 = New System.Windows.Forms.Label
        Me.m_HeadCntyCode = New System.Windows.Forms.Label
        Me.m_HeadOrderBy = New System.Windows.Forms.Label
        Me.m_HeadOwner = New System.Windows.Forms.Label
        Me.m_HeadRepType = New System.Windows.Forms.Label
        Me.m_HeadDescripOfProperty = New System.Windows.Forms.Label
        Me.m_HeadTags = New System.Windows.Forms.Label
        Me.m_HeadFindings = New System.Windows.Forms.Label
        Me.m_HeadCompletedDate = New System.Windows.Forms.Label
        Me.m_HeadCompleteOne = New System.Windows.Forms.Label
        Me.m_HeadCompleteTwo = New System.Windows.Forms.Label
        Me.m_HeadRemarks = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.C_rptnoTextBox = New System.Windows.Forms.TextBox
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox
        Me.FormHeader = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabMaster = New System.Windows.Forms.TabPage
        Me.m_HeadPrvTreated = New System.Windows.Forms.Label
        Me.m_HeadContType = New System.Windows.Forms.Label
        Me.C_semailadrTextBox = New System.Windows.Forms.TextBox
        Me.C_oemailadrTextBox = New System.Windows.Forms.TextBox
        Me.C_bemailadrTextBox = New System.Windows.Forms.TextBox
        Me.C_findings8CheckBox = New System.Windows.Forms.CheckBox
        Me.C_findings7CheckBox = New System.Windows.Forms.CheckBox
        Me.C_findings6CheckBox = New System.Windows.Forms.CheckBox
        Me.C_findings5CheckBox = New System.Windows.Forms.CheckBox
        Me.C_findings4CheckBox = New System.Windows.Forms.CheckBox
        Me.C_findings3CheckBox = New System.Windows.Forms.CheckBox
        Me.C_findings2CheckBox = New System.Windows.Forms.CheckBox
        Me.C_findings1CheckBox = New System.Windows.Forms.CheckBox
        Me.C_typerpt5CheckBox = New System.Windows.Forms.CheckBox
        Me.C_typerpt4CheckBox = New System.Windows.Forms.CheckBox
        Me.C_typerpt3CheckBox = New System.Windows.Forms.CheckBox
        Me.C_typerpt2CheckBox = New System.Windows.Forms.CheckBox
        Me.C_typerpt1CheckBox = New System.Windows.Forms.CheckBox
        Me.C_pdescrip3TextBox = New System.Windows.Forms.TextBox
        Me.C_pdescrip2TextBox = New System.Windows.Forms.TextBox
        Me.C_pdescrip1TextBox = New System.Windows.Forms.TextBox
        Me.CmdAddr3Fill = New System.Windows.Forms.Button
        Me.CmdAddr3Sch = New System.Windows.Forms.Button
        Me.CmdAddr2Fill = New System.Windows.Forms.Button
        Me.CmdAddr2Sch = New System.Windows.Forms.Button
        Me.CmdAddr1Sch = New System.Windows.Forms.Button
        Me.m_LicRegNo = New System.Windows.Forms.TextBox
        Me.m_StateLicNo = New System.Windows.Forms.TextBox
        Me.C_saddr3TextBox = New System.Windows.Forms.TextBox
        Me.C_saddr2TextBox = New System.Windows.Forms.TextBox
        Me.C_saddr1TextBox = New System.Windows.Forms.TextBox
        Me.C_snameTextBox = New System.Windows.Forms.TextBox
        Me.C_oaddr3TextBox = New System.Windows.Forms.TextBox
        Me.C_oaddr2TextBox = New System.Windows.Forms.TextBox
        Me.C_oaddr1TextBox = New System.Windows.Forms.TextBox
        Me.C_onameTextBox = New System.Windows.Forms.TextBox
        Me.C_baddr3TextBox = New System.Windows.Forms.TextBox
        Me.C_baddr2TextBox = New System.Windows.Forms.TextBox
        Me.C_baddr1TextBox = New System.Windows.Forms.TextBox
        Me.C_bnameTextBox = New System.Windows.Forms.TextBox
        Me.C_srvaddressTextBox = New System.Windows.Forms.TextBox
        Me.C_srvzipTextBox = New System.Windows.Forms.TextBox
        Me.C_srvstateTextBox = New System.Windows.Forms.TextBox
        Me.C_srvcityTextBox = New System.Windows.Forms.TextBox
        Me.C_srvaddr2TextBox = New System.Windows.Forms.TextBox
        Me.C_srvaddr1TextBox = New System.Windows.Forms.TextBox
        Me.C_buildnoTextBox = New System.Windows.Forms.TextBox
        Me.C_cntycodeTextBox = New System.Windows.Forms.TextBox
        Me.C_technameTextBox = New System.Windows.Forms.TextBox
        Me.C_dteworkedDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.C_tag3TextBox = New System.Windows.Forms.TextBox
        Me.C_tag2TextBox = New System.Windows.Forms.TextBox
        Me.C_tag1TextBox = New System.Windows.Forms.TextBox
        Me.C_caseno2TextBox = New System.Windows.Forms.TextBox
        Me.C_caseno1TextBox = New System.Windows.Forms.TextBox
        Me.C_fhacasenoTextBox = New System.Windows.Forms.TextBox
        Me.C_vacasenoTextBox = New System.Windows.Forms.TextBox
        Me.C_escrownoTextBox = New System.Windows.Forms.TextBox
        Me.C_statcodeTextBox = New System.Windows.Forms.TextBox
        Me.C_acctnoTextBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabDiagram = New System.Windows.Forms.TabPage
        Me.CmdRefreshDia = New System.Windows.Forms.Button
        Me.CmdOpenWord = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.m_DiagramHeader = New System.Windows.Forms.Label
        Me.m_PictureBox = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.m_ReportCombo = New System.Windows.Forms.ComboBox
        Me.m_ImageHeader = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.C_imglockedCheckBox = New System.Windows.Forms.CheckBox
        Me.TabFindings = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.StruRadio8 = New System.Windows.Forms.RadioButton
        Me.StruRadio7 = New System.Windows.Forms.RadioButton
        Me.StruRadio6 = New System.Windows.Forms.RadioButton
        Me.StruRadio5 = New System.Windows.Forms.RadioButton
        Me.StruRadio4 = New System.Windows.Forms.RadioButton
        Me.StruRadio3 = New System.Windows.Forms.RadioButton
        Me.StruRadio2 = New System.Windows.Forms.RadioButton
        Me.StruRadio1 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ItemRadio6 = New System.Windows.Forms.RadioButton
        Me.ItemRadio5 = New System.Windows.Forms.RadioButton
        Me.ItemRadio4 = New System.Windows.Forms.RadioButton
        Me.ItemRadio3 = New System.Windows.Forms.RadioButton
        Me.ItemRadio2 = New System.Windows.Forms.RadioButton
        Me.ItemRadio1 = New System.Windows.Forms.RadioButton
        Me.CmdListNotes = New System.Windows.Forms.Button
        Me.CmdListRecomm = New System.Windows.Forms.Button
        Me.CmdListFindings = New System.Windows.Forms.Button
        Me.Item_C_areacodeTextBox = New System.Windows.Forms.TextBox
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.M_SectionComBoBox = New System.Windows.Forms.ComboBox
        Me.Item_C_selnameTextBox = New System.Windows.Forms.TextBox
        Me.Item_C_typefindingsTextBox = New System.Windows.Forms.TextBox
        Me.Item_C_estimatedCheckBox = New System.Windows.Forms.CheckBox
        Me.Item_C_inspectedCheckBox = New System.Windows.Forms.CheckBox
        Me.Item_C_notesTextBox = New System.Windows.Forms.TextBox
        Me.Item_C_rmdationTextBox = New System.Windows.Forms.TextBox
        Me.Item_C_findings3TextBox = New System.Windows.Forms.TextBox
        Me.Item_C_findings2TextBox = New System.Windows.Forms.TextBox
        Me.Item_C_findings1TextBox = New System.Windows.Forms.TextBox
        Me.Item_C_priceTextBox = New System.Windows.Forms.TextBox
        Me.Item_C_spare4CheckBox = New System.Windows.Forms.CheckBox
        Me.Item_C_spare3TextBox = New System.Windows.Forms.TextBox
        Me.Item_C_spare2TextBox = New System.Windows.Forms.TextBox
        Me.Item_C_spare1TextBox = New System.Windows.Forms.TextBox
        Me.Item_C_statcodeTextBox = New System.Windows.Forms.TextBox
        Me.Item_C_rptnoTextBox = New System.Windows.Forms.TextBox
        Me.Item_C_keyidTextBox = New System.Windows.Forms.TextBox
        Me.Item_C_sectionTextBox = New System.Windows.Forms.TextBox
        Me.DetailsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CmdDelete = New System.Windows.Forms.Button
        Me.CmdApply = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.CmdCancelEdit = New System.Windows.Forms.Button
        Me.CmdAddNewRec = New System.Windows.Forms.Button
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Item_C_typestruTextBox = New System.Windows.Forms.TextBox
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabEstimate = New System.Windows.Forms.TabPage
        Me.C_notnote4TextBox = New System.Windows.Forms.TextBox
        Me.C_notnote3TextBox = New System.Windows.Forms.TextBox
        Me.C_notnote2TextBox = New System.Windows.Forms.TextBox
        Me.C_notnote1TextBox = New System.Windows.Forms.TextBox
        Me.C_estamt1TextBox = New System.Windows.Forms.TextBox
        Me.DetailsDataGridViewEst = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DetailsBindingSourceEst = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.C_escphonesTextBox = New System.Windows.Forms.TextBox
        Me.C_escaddressTextBox = New System.Windows.Forms.TextBox
        Me.C_escofficeTextBox = New System.Windows.Forms.TextBox
        Me.C_esccompanyTextBox = New System.Windows.Forms.TextBox
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabComplete = New System.Windows.Forms.TabPage
        Me.m_HeadPartBb = New System.Windows.Forms.Label
        Me.m_HeadPartBa = New System.Windows.Forms.Label
        Me.C_costamt5TextBox = New System.Windows.Forms.TextBox
        Me.C_costamt4TextBox = New System.Windows.Forms.TextBox
        Me.C_costamt3TextBox = New System.Windows.Forms.TextBox
        Me.C_costamt2TextBox = New System.Windows.Forms.TextBox
        Me.C_costamt1TextBox = New System.Windows.Forms.TextBox
        Me.C_remarks3TextBox = New System.Windows.Forms.TextBox
        Me.C_remarks2TextBox = New System.Windows.Forms.TextBox
        Me.C_remarks1TextBox = New System.Windows.Forms.TextBox
        Me.C_ncompnote3TextBox = New System.Windows.Forms.TextBox
        Me.C_ncompnote2TextBox = New System.Windows.Forms.TextBox
        Me.C_ncompnote1TextBox = New System.Windows.Forms.TextBox
        Me.C_scompnote3TextBox = New System.Windows.Forms.TextBox
        Me.C_scompnote2TextBox = New System.Windows.Forms.TextBox
        Me.C_scompnote1TextBox = New System.Windows.Forms.TextBox
        Me.C_compnote3TextBox = New System.Windows.Forms.TextBox
        Me.C_compnote2TextBox = New System.Windows.Forms.TextBox
        Me.C_compnote1TextBox = New System.Windows.Forms.TextBox
        Me.C_dtedoneDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox
        Me.C_dteupdatedTextBox = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
        Me.DetailsTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.DetailsTableAdapter
        Me.MasterTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.MasterTableAdapter
        Me.SysDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysDataTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.SelOptionsTableAdapter
        Me.LoadDataThread1 = New GalsaBex.LoadDataThread(Me.components)
        Label19 = New System.Windows.Forms.Label
        C_keyidLabel = New System.Windows.Forms.Label
        C_rptnoLabel = New System.Windows.Forms.Label
        C_dteworkedLabel = New System.Windows.Forms.Label
        C_technicianLabel = New System.Windows.Forms.Label
        C_srvaddressLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        C_bnameLabel = New System.Windows.Forms.Label
        C_baddr1Label = New System.Windows.Forms.Label
        C_baddr2Label = New System.Windows.Forms.Label
        C_baddr3Label = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        C_dteaddedLabel = New System.Windows.Forms.Label
        C_dteupdatedLabel = New System.Windows.Forms.Label
        C_priceLabel = New System.Windows.Forms.Label
        C_findings1Label = New System.Windows.Forms.Label
        C_findings2Label = New System.Windows.Forms.Label
        C_findings3Label = New System.Windows.Forms.Label
        C_rmdationLabel = New System.Windows.Forms.Label
        C_notesLabel = New System.Windows.Forms.Label
        C_sectionLabel = New System.Windows.Forms.Label
        C_areacodeLabel = New System.Windows.Forms.Label
        C_estamt1Label = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        C_costamt1Label = New System.Windows.Forms.Label
        C_costamt2Label = New System.Windows.Forms.Label
        C_costamt3Label = New System.Windows.Forms.Label
        C_costamt4Label = New System.Windows.Forms.Label
        C_costamt5Label = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        C_bemailadrLabel = New System.Windows.Forms.Label
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabMaster.SuspendLayout()
        Me.TabDiagram.SuspendLayout()
        CType(Me.m_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabFindings.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShapeContainer2.SuspendLayout()
        Me.TabEstimate.SuspendLayout()
        CType(Me.DetailsDataGridViewEst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSourceEst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShapeContainer3.SuspendLayout()
        Me.TabComplete.SuspendLayout()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.Location = New System.Drawing.Point(738, 7)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(62, 15)
        Label19.TabIndex = 92
        Label19.Text = "Report #"
        Me.ToolTip1.SetToolTip(Label19, "Store Options, prints on shopping list...")
        '
        'C_keyidLabel
        '
        C_keyidLabel.AutoSize = True
        C_keyidLabel.Location = New System.Drawing.Point(282, 7)
        C_keyidLabel.Name = "C_keyidLabel"
        C_keyidLabel.Size = New System.Drawing.Size(44, 13)
        C_keyidLabel.TabIndex = 7
        C_keyidLabel.Text = "c keyid:"
        '
        'C_rptnoLabel
        '
        C_rptnoLabel.AutoSize = True
        C_rptnoLabel.Location = New System.Drawing.Point(623, 8)
        C_rptnoLabel.Name = "C_rptnoLabel"
        C_rptnoLabel.Size = New System.Drawing.Size(43, 13)
        C_rptnoLabel.TabIndex = 1
        C_rptnoLabel.Text = "c rptno:"
        '
        'C_dteworkedLabel
        '
        C_dteworkedLabel.AutoSize = True
        C_dteworkedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_dteworkedLabel.Location = New System.Drawing.Point(666, 11)
        C_dteworkedLabel.Name = "C_dteworkedLabel"
        C_dteworkedLabel.Size = New System.Drawing.Size(92, 15)
        C_dteworkedLabel.TabIndex = 18
        C_dteworkedLabel.Text = "Inspected Date:"
        '
        'C_technicianLabel
        '
        C_technicianLabel.AutoSize = True
        C_technicianLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_technicianLabel.Location = New System.Drawing.Point(341, 104)
        C_technicianLabel.Name = "C_technicianLabel"
        C_technicianLabel.Size = New System.Drawing.Size(79, 15)
        C_technicianLabel.TabIndex = 20
        C_technicianLabel.Text = "Inspected By:"
        '
        'C_srvaddressLabel
        '
        C_srvaddressLabel.AutoSize = True
        C_srvaddressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_srvaddressLabel.Location = New System.Drawing.Point(164, 11)
        C_srvaddressLabel.Name = "C_srvaddressLabel"
        C_srvaddressLabel.Size = New System.Drawing.Size(126, 15)
        C_srvaddressLabel.TabIndex = 36
        C_srvaddressLabel.Text = "Full Service Address..."
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(4, 11)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(113, 15)
        Label2.TabIndex = 38
        Label2.Text = "Service Address:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(10, 32)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(74, 15)
        Label3.TabIndex = 39
        Label3.Text = "Building No:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(31, 55)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(54, 15)
        Label4.TabIndex = 40
        Label4.Text = "Address:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(56, 96)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(29, 15)
        Label5.TabIndex = 41
        Label5.Text = "City:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(84, 119)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(38, 15)
        Label6.TabIndex = 42
        Label6.Text = "State:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(173, 119)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(27, 15)
        Label7.TabIndex = 43
        Label7.Text = "Zip:"
        '
        'C_bnameLabel
        '
        C_bnameLabel.AutoSize = True
        C_bnameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_bnameLabel.Location = New System.Drawing.Point(51, 187)
        C_bnameLabel.Name = "C_bnameLabel"
        C_bnameLabel.Size = New System.Drawing.Size(44, 15)
        C_bnameLabel.TabIndex = 43
        C_bnameLabel.Text = "Name:"
        '
        'C_baddr1Label
        '
        C_baddr1Label.AutoSize = True
        C_baddr1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_baddr1Label.Location = New System.Drawing.Point(15, 211)
        C_baddr1Label.Name = "C_baddr1Label"
        C_baddr1Label.Size = New System.Drawing.Size(80, 15)
        C_baddr1Label.TabIndex = 44
        C_baddr1Label.Text = "Address One:"
        '
        'C_baddr2Label
        '
        C_baddr2Label.AutoSize = True
        C_baddr2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_baddr2Label.Location = New System.Drawing.Point(15, 232)
        C_baddr2Label.Name = "C_baddr2Label"
        C_baddr2Label.Size = New System.Drawing.Size(80, 15)
        C_baddr2Label.TabIndex = 45
        C_baddr2Label.Text = "Address Two:"
        '
        'C_baddr3Label
        '
        C_baddr3Label.AutoSize = True
        C_baddr3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_baddr3Label.Location = New System.Drawing.Point(6, 254)
        C_baddr3Label.Name = "C_baddr3Label"
        C_baddr3Label.Size = New System.Drawing.Size(89, 15)
        C_baddr3Label.TabIndex = 46
        C_baddr3Label.Text = "Address Three:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(635, 166)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(60, 15)
        Label9.TabIndex = 59
        Label9.Text = "Sent To:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(352, 57)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(67, 15)
        Label11.TabIndex = 62
        Label11.Text = "State Lic #:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(314, 81)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(105, 15)
        Label12.TabIndex = 64
        Label12.Text = "Lic Registration #:"
        '
        'C_dteaddedLabel
        '
        C_dteaddedLabel.AutoSize = True
        C_dteaddedLabel.Location = New System.Drawing.Point(364, 7)
        C_dteaddedLabel.Name = "C_dteaddedLabel"
        C_dteaddedLabel.Size = New System.Drawing.Size(47, 13)
        C_dteaddedLabel.TabIndex = 0
        C_dteaddedLabel.Text = "Created:"
        '
        'C_dteupdatedLabel
        '
        C_dteupdatedLabel.AutoSize = True
        C_dteupdatedLabel.Location = New System.Drawing.Point(551, 8)
        C_dteupdatedLabel.Name = "C_dteupdatedLabel"
        C_dteupdatedLabel.Size = New System.Drawing.Size(51, 13)
        C_dteupdatedLabel.TabIndex = 2
        C_dteupdatedLabel.Text = "Updated:"
        '
        'C_priceLabel
        '
        C_priceLabel.AutoSize = True
        C_priceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_priceLabel.Location = New System.Drawing.Point(126, 6)
        C_priceLabel.Name = "C_priceLabel"
        C_priceLabel.Size = New System.Drawing.Size(40, 15)
        C_priceLabel.TabIndex = 8
        C_priceLabel.Text = "Price"
        '
        'C_findings1Label
        '
        C_findings1Label.AutoSize = True
        C_findings1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_findings1Label.Location = New System.Drawing.Point(41, 56)
        C_findings1Label.Name = "C_findings1Label"
        C_findings1Label.Size = New System.Drawing.Size(127, 15)
        C_findings1Label.TabIndex = 10
        C_findings1Label.Text = "Findings 1st Part..."
        '
        'C_findings2Label
        '
        C_findings2Label.AutoSize = True
        C_findings2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_findings2Label.Location = New System.Drawing.Point(15, 105)
        C_findings2Label.Name = "C_findings2Label"
        C_findings2Label.Size = New System.Drawing.Size(106, 15)
        C_findings2Label.TabIndex = 12
        C_findings2Label.Text = "Area Inspected:"
        '
        'C_findings3Label
        '
        C_findings3Label.AutoSize = True
        C_findings3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_findings3Label.Location = New System.Drawing.Point(306, 105)
        C_findings3Label.Name = "C_findings3Label"
        C_findings3Label.Size = New System.Drawing.Size(124, 15)
        C_findings3Label.TabIndex = 14
        C_findings3Label.Text = "Findings 2nd Part:"
        '
        'C_rmdationLabel
        '
        C_rmdationLabel.AutoSize = True
        C_rmdationLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_rmdationLabel.Location = New System.Drawing.Point(3, 179)
        C_rmdationLabel.Name = "C_rmdationLabel"
        C_rmdationLabel.Size = New System.Drawing.Size(132, 15)
        C_rmdationLabel.TabIndex = 16
        C_rmdationLabel.Text = "Recommendation..."
        '
        'C_notesLabel
        '
        C_notesLabel.AutoSize = True
        C_notesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_notesLabel.Location = New System.Drawing.Point(5, 262)
        C_notesLabel.Name = "C_notesLabel"
        C_notesLabel.Size = New System.Drawing.Size(48, 15)
        C_notesLabel.TabIndex = 18
        C_notesLabel.Text = "Notes:"
        '
        'C_sectionLabel
        '
        C_sectionLabel.AutoSize = True
        C_sectionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_sectionLabel.Location = New System.Drawing.Point(239, 6)
        C_sectionLabel.Name = "C_sectionLabel"
        C_sectionLabel.Size = New System.Drawing.Size(55, 15)
        C_sectionLabel.TabIndex = 0
        C_sectionLabel.Text = "Section"
        '
        'C_areacodeLabel
        '
        C_areacodeLabel.AutoSize = True
        C_areacodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_areacodeLabel.Location = New System.Drawing.Point(44, 6)
        C_areacodeLabel.Name = "C_areacodeLabel"
        C_areacodeLabel.Size = New System.Drawing.Size(35, 15)
        C_areacodeLabel.TabIndex = 2
        C_areacodeLabel.Text = "Item"
        '
        'C_estamt1Label
        '
        C_estamt1Label.AutoSize = True
        C_estamt1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_estamt1Label.Location = New System.Drawing.Point(18, 271)
        C_estamt1Label.Name = "C_estamt1Label"
        C_estamt1Label.Size = New System.Drawing.Size(103, 15)
        C_estamt1Label.TabIndex = 1
        C_estamt1Label.Text = "Total Estimate:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.Location = New System.Drawing.Point(50, 304)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(426, 15)
        Label25.TabIndex = 11
        Label25.Text = "Findings and Recommendations NOT Estimated by this Company:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.Location = New System.Drawing.Point(50, 21)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(394, 15)
        Label26.TabIndex = 12
        Label26.Text = "Findings and Recommendations Estimated by this Company:"
        '
        'C_costamt1Label
        '
        C_costamt1Label.AutoSize = True
        C_costamt1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_costamt1Label.Location = New System.Drawing.Point(451, 237)
        C_costamt1Label.Name = "C_costamt1Label"
        C_costamt1Label.Size = New System.Drawing.Size(39, 15)
        C_costamt1Label.TabIndex = 25
        C_costamt1Label.Text = "Cost:"
        '
        'C_costamt2Label
        '
        C_costamt2Label.AutoSize = True
        C_costamt2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_costamt2Label.Location = New System.Drawing.Point(385, 258)
        C_costamt2Label.Name = "C_costamt2Label"
        C_costamt2Label.Size = New System.Drawing.Size(105, 15)
        C_costamt2Label.TabIndex = 26
        C_costamt2Label.Text = "Inspection Fee:"
        '
        'C_costamt3Label
        '
        C_costamt3Label.AutoSize = True
        C_costamt3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_costamt3Label.Location = New System.Drawing.Point(444, 280)
        C_costamt3Label.Name = "C_costamt3Label"
        C_costamt3Label.Size = New System.Drawing.Size(46, 15)
        C_costamt3Label.TabIndex = 27
        C_costamt3Label.Text = "Other:"
        '
        'C_costamt4Label
        '
        C_costamt4Label.AutoSize = True
        C_costamt4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_costamt4Label.Location = New System.Drawing.Point(448, 302)
        C_costamt4Label.Name = "C_costamt4Label"
        C_costamt4Label.Size = New System.Drawing.Size(43, 15)
        C_costamt4Label.TabIndex = 28
        C_costamt4Label.Text = "Total:"
        '
        'C_costamt5Label
        '
        C_costamt5Label.AutoSize = True
        C_costamt5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_costamt5Label.Location = New System.Drawing.Point(382, 414)
        C_costamt5Label.Name = "C_costamt5Label"
        C_costamt5Label.Size = New System.Drawing.Size(107, 15)
        C_costamt5Label.TabIndex = 29
        C_costamt5Label.Text = "Estimated Cost:"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.Location = New System.Drawing.Point(26, 236)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(164, 15)
        Label28.TabIndex = 32
        Label28.Text = "Cost of Work Completed:"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.Location = New System.Drawing.Point(26, 326)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(314, 15)
        Label29.TabIndex = 33
        Label29.Text = "Recommendations NOT Completed by this Firm:"
        '
        'C_bemailadrLabel
        '
        C_bemailadrLabel.AutoSize = True
        C_bemailadrLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_bemailadrLabel.Location = New System.Drawing.Point(15, 277)
        C_bemailadrLabel.Name = "C_bemailadrLabel"
        C_bemailadrLabel.Size = New System.Drawing.Size(41, 15)
        C_bemailadrLabel.TabIndex = 0
        C_bemailadrLabel.Text = "eMail:"
        '
        'm_HeadEscrow
        '
        Me.m_HeadEscrow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadEscrow.Location = New System.Drawing.Point(561, 56)
        Me.m_HeadEscrow.Name = "m_HeadEscrow"
        Me.m_HeadEscrow.Size = New System.Drawing.Size(175, 15)
        Me.m_HeadEscrow.TabIndex = 2
        Me.m_HeadEscrow.Text = "Escrow #:"
        Me.m_HeadEscrow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'm_HeadVA
        '
        Me.m_HeadVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadVA.Location = New System.Drawing.Point(636, 77)
        Me.m_HeadVA.Name = "m_HeadVA"
        Me.m_HeadVA.Size = New System.Drawing.Size(100, 15)
        Me.m_HeadVA.TabIndex = 4
        Me.m_HeadVA.Text = "VA Case #:"
        Me.m_HeadVA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'm_HeadFHA
        '
        Me.m_HeadFHA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadFHA.Location = New System.Drawing.Point(632, 98)
        Me.m_HeadFHA.Name = "m_HeadFHA"
        Me.m_HeadFHA.Size = New System.Drawing.Size(104, 15)
        Me.m_HeadFHA.TabIndex = 6
        Me.m_HeadFHA.Text = "HUD/FHA Case #:"
        Me.m_HeadFHA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'm_HeadMiscCase1
        '
        Me.m_HeadMiscCase1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadMiscCase1.Location = New System.Drawing.Point(637, 119)
        Me.m_HeadMiscCase1.Name = "m_HeadMiscCase1"
        Me.m_HeadMiscCase1.Size = New System.Drawing.Size(100, 15)
        Me.m_HeadMiscCase1.TabIndex = 8
        Me.m_HeadMiscCase1.Text = "Misc Case #:"
        Me.m_HeadMiscCase1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'm_HeadMiscCase2
        '
        Me.m_HeadMiscCase2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadMiscCase2.Location = New System.Drawing.Point(637, 138)
        Me.m_HeadMiscCase2.Name = "m_HeadMiscCase2"
        Me.m_HeadMiscCase2.Size = New System.Drawing.Size(100, 15)
        Me.m_HeadMiscCase2.TabIndex = 10
        Me.m_HeadMiscCase2.Text = "Misc Case #2:"
        Me.m_HeadMiscCase2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'm_HeadTag1
        '
        Me.m_HeadTag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadTag1.Location = New System.Drawing.Point(518, 386)
        Me.m_HeadTag1.Name = "m_HeadTag1"
        Me.m_HeadTag1.Size = New System.Drawing.Size(57, 15)
        Me.m_HeadTag1.TabIndex = 12
        Me.m_HeadTag1.Text = "Tag One:"
        Me.m_HeadTag1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'm_HeadTag2
        '
        Me.m_HeadTag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadTag2.Location = New System.Drawing.Point(519, 407)
        Me.m_HeadTag2.Name = "m_HeadTag2"
        Me.m_HeadTag2.Size = New System.Drawing.Size(57, 15)
        Me.m_HeadTag2.TabIndex = 14
        Me.m_HeadTag2.Text = "Tag Two:"
        Me.m_HeadTag2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'm_HeadTag3
        '
        Me.m_HeadTag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadTag3.Location = New System.Drawing.Point(510, 428)
        Me.m_HeadTag3.Name = "m_HeadTag3"
        Me.m_HeadTag3.Size = New System.Drawing.Size(66, 15)
        Me.m_HeadTag3.TabIndex = 16
        Me.m_HeadTag3.Text = "Tag Three:"
        Me.m_HeadTag3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'm_HeadCntyCode
        '
        Me.m_HeadCntyCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadCntyCode.Location = New System.Drawing.Point(274, 126)
        Me.m_HeadCntyCode.Name = "m_HeadCntyCode"
        Me.m_HeadCntyCode.Size = New System.Drawing.Size(145, 15)
        Me.m_HeadCntyCode.TabIndex = 22
        Me.m_HeadCntyCode.Text = "County Code:"
        Me.m_HeadCntyCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'm_HeadOrderBy
        '
        Me.m_HeadOrderBy.AutoSize = True
        Me.m_HeadOrderBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadOrderBy.Location = New System.Drawing.Point(96, 166)
        Me.m_HeadOrderBy.Name = "m_HeadOrderBy"
        Me.m_HeadOrderBy.Size = New System.Drawing.Size(82, 15)
        Me.m_HeadOrderBy.TabIndex = 54
        Me.m_HeadOrderBy.Text = "Ordered By:"
        '
        'm_HeadOwner
        '
        Me.m_HeadOwner.AutoSize = True
        Me.m_HeadOwner.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadOwner.Location = New System.Drawing.Point(367, 166)
        Me.m_HeadOwner.Name = "m_HeadOwner"
        Me.m_HeadOwner.Size = New System.Drawing.Size(164, 15)
        Me.m_HeadOwner.TabIndex = 60
        Me.m_HeadOwner.Text = "Owner / Party of Interest:"
        '
        'm_HeadRepType
        '
        Me.m_HeadRepType.AutoSize = True
        Me.m_HeadRepType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadRepType.Location = New System.Drawing.Point(27, 308)
        Me.m_HeadRepType.Name = "m_HeadRepType"
        Me.m_HeadRepType.Size = New System.Drawing.Size(88, 15)
        Me.m_HeadRepType.TabIndex = 82
        Me.m_HeadRepType.Text = "Report Type:"
        '
        'm_HeadDescripOfProperty
        '
        Me.m_HeadDescripOfProperty.AutoSize = True
        Me.m_HeadDescripOfProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadDescripOfProperty.Location = New System.Drawing.Point(26, 361)
        Me.m_HeadDescripOfProperty.Name = "m_HeadDescripOfProperty"
        Me.m_HeadDescripOfProperty.Size = New System.Drawing.Size(212, 15)
        Me.m_HeadDescripOfProperty.TabIndex = 83
        Me.m_HeadDescripOfProperty.Text = "General Description of Property:"
        '
        'm_HeadTags
        '
        Me.m_HeadTags.AutoSize = True
        Me.m_HeadTags.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadTags.Location = New System.Drawing.Point(510, 363)
        Me.m_HeadTags.Name = "m_HeadTags"
        Me.m_HeadTags.Size = New System.Drawing.Size(160, 15)
        Me.m_HeadTags.TabIndex = 84
        Me.m_HeadTags.Text = "Inspection Tags Posted:"
        '
        'm_HeadFindings
        '
        Me.m_HeadFindings.AutoSize = True
        Me.m_HeadFindings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadFindings.Location = New System.Drawing.Point(14, 454)
        Me.m_HeadFindings.Name = "m_HeadFindings"
        Me.m_HeadFindings.Size = New System.Drawing.Size(66, 15)
        Me.m_HeadFindings.TabIndex = 85
        Me.m_HeadFindings.Text = "Findings:"
        '
        'm_HeadCompletedDate
        '
        Me.m_HeadCompletedDate.AutoSize = True
        Me.m_HeadCompletedDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadCompletedDate.Location = New System.Drawing.Point(378, 5)
        Me.m_HeadCompletedDate.Name = "m_HeadCompletedDate"
        Me.m_HeadCompletedDate.Size = New System.Drawing.Size(116, 15)
        Me.m_HeadCompletedDate.TabIndex = 0
        Me.m_HeadCompletedDate.Text = "Work Completed:"
        '
        'm_HeadCompleteOne
        '
        Me.m_HeadCompleteOne.AutoSize = True
        Me.m_HeadCompleteOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadCompleteOne.Location = New System.Drawing.Point(26, 54)
        Me.m_HeadCompleteOne.Name = "m_HeadCompleteOne"
        Me.m_HeadCompleteOne.Size = New System.Drawing.Size(282, 15)
        Me.m_HeadCompleteOne.TabIndex = 2
        Me.m_HeadCompleteOne.Text = "Recommendations Completed by this Firm:"
        '
        'm_HeadCompleteTwo
        '
        Me.m_HeadCompleteTwo.AutoSize = True
        Me.m_HeadCompleteTwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadCompleteTwo.Location = New System.Drawing.Point(26, 143)
        Me.m_HeadCompleteTwo.Name = "m_HeadCompleteTwo"
        Me.m_HeadCompleteTwo.Size = New System.Drawing.Size(579, 15)
        Me.m_HeadCompleteTwo.TabIndex = 31
        Me.m_HeadCompleteTwo.Text = "Recommendations Completed by this Firm that are considered Secondary (Section 199" & _
            "2):"
        '
        'm_HeadRemarks
        '
        Me.m_HeadRemarks.AutoSize = True
        Me.m_HeadRemarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadRemarks.Location = New System.Drawing.Point(26, 438)
        Me.m_HeadRemarks.Name = "m_HeadRemarks"
        Me.m_HeadRemarks.Size = New System.Drawing.Size(68, 15)
        Me.m_HeadRemarks.TabIndex = 34
        Me.m_HeadRemarks.Text = "Remarks:"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(884, 614)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 8
        Me.LineShape1.X2 = 876
        Me.LineShape1.Y1 = 27
        Me.LineShape1.Y2 = 27
        '
        'C_rptnoTextBox
        '
        Me.C_rptnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_rptno", True))
        Me.C_rptnoTextBox.Location = New System.Drawing.Point(803, 4)
        Me.C_rptnoTextBox.Name = "C_rptnoTextBox"
        Me.C_rptnoTextBox.ReadOnly = True
        Me.C_rptnoTextBox.Size = New System.Drawing.Size(70, 20)
        Me.C_rptnoTextBox.TabIndex = 3
        Me.C_rptnoTextBox.TabStop = False
        Me.C_rptnoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MasterBindingSource
        '
        Me.MasterBindingSource.DataMember = "Master"
        Me.MasterBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'GalsaBexDataSet
        '
        Me.GalsaBexDataSet.DataSetName = "GalsaBexDataSet"
        Me.GalsaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(873, 2)
        Me.C_keyidTextBox.MaxLength = 10
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_keyidTextBox.TabIndex = 0
        Me.C_keyidTextBox.TabStop = False
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(3, 7)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(200, 15)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Form Header Setup in Load...."
        Me.ToolTip1.SetToolTip(Me.FormHeader, "Use this maintenance screen to add/edit/delete detail line items on this shopping" & _
                " list." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabMaster)
        Me.TabControl1.Controls.Add(Me.TabDiagram)
        Me.TabControl1.Controls.Add(Me.TabFindings)
        Me.TabControl1.Controls.Add(Me.TabEstimate)
        Me.TabControl1.Controls.Add(Me.TabComplete)
        Me.TabControl1.Location = New System.Drawing.Point(3, 32)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(878, 555)
        Me.TabControl1.TabIndex = 94
        '
        'TabMaster
        '
        Me.TabMaster.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabMaster.Controls.Add(Me.m_HeadPrvTreated)
        Me.TabMaster.Controls.Add(Me.m_HeadContType)
        Me.TabMaster.Controls.Add(Me.C_semailadrTextBox)
        Me.TabMaster.Controls.Add(Me.C_oemailadrTextBox)
        Me.TabMaster.Controls.Add(C_bemailadrLabel)
        Me.TabMaster.Controls.Add(Me.C_bemailadrTextBox)
        Me.TabMaster.Controls.Add(Me.C_findings8CheckBox)
        Me.TabMaster.Controls.Add(Me.C_findings7CheckBox)
        Me.TabMaster.Controls.Add(Me.C_findings6CheckBox)
        Me.TabMaster.Controls.Add(Me.C_findings5CheckBox)
        Me.TabMaster.Controls.Add(Me.C_findings4CheckBox)
        Me.TabMaster.Controls.Add(Me.C_findings3CheckBox)
        Me.TabMaster.Controls.Add(Me.C_findings2CheckBox)
        Me.TabMaster.Controls.Add(Me.C_findings1CheckBox)
        Me.TabMaster.Controls.Add(Me.m_HeadFindings)
        Me.TabMaster.Controls.Add(Me.m_HeadTags)
        Me.TabMaster.Controls.Add(Me.m_HeadDescripOfProperty)
        Me.TabMaster.Controls.Add(Me.m_HeadRepType)
        Me.TabMaster.Controls.Add(Me.C_typerpt5CheckBox)
        Me.TabMaster.Controls.Add(Me.C_typerpt4CheckBox)
        Me.TabMaster.Controls.Add(Me.C_typerpt3CheckBox)
        Me.TabMaster.Controls.Add(Me.C_typerpt2CheckBox)
        Me.TabMaster.Controls.Add(Me.C_typerpt1CheckBox)
        Me.TabMaster.Controls.Add(Me.C_pdescrip3TextBox)
        Me.TabMaster.Controls.Add(Me.C_pdescrip2TextBox)
        Me.TabMaster.Controls.Add(Me.C_pdescrip1TextBox)
        Me.TabMaster.Controls.Add(Me.CmdAddr3Fill)
        Me.TabMaster.Controls.Add(Me.CmdAddr3Sch)
        Me.TabMaster.Controls.Add(Me.CmdAddr2Fill)
        Me.TabMaster.Controls.Add(Me.CmdAddr2Sch)
        Me.TabMaster.Controls.Add(Me.CmdAddr1Sch)
        Me.TabMaster.Controls.Add(Label12)
        Me.TabMaster.Controls.Add(Me.m_LicRegNo)
        Me.TabMaster.Controls.Add(Label11)
        Me.TabMaster.Controls.Add(Me.m_StateLicNo)
        Me.TabMaster.Controls.Add(Me.m_HeadOwner)
        Me.TabMaster.Controls.Add(Label9)
        Me.TabMaster.Controls.Add(Me.C_saddr3TextBox)
        Me.TabMaster.Controls.Add(Me.C_saddr2TextBox)
        Me.TabMaster.Controls.Add(Me.C_saddr1TextBox)
        Me.TabMaster.Controls.Add(Me.C_snameTextBox)
        Me.TabMaster.Controls.Add(Me.m_HeadOrderBy)
        Me.TabMaster.Controls.Add(Me.C_oaddr3TextBox)
        Me.TabMaster.Controls.Add(Me.C_oaddr2TextBox)
        Me.TabMaster.Controls.Add(Me.C_oaddr1TextBox)
        Me.TabMaster.Controls.Add(Me.C_onameTextBox)
        Me.TabMaster.Controls.Add(C_baddr3Label)
        Me.TabMaster.Controls.Add(Me.C_baddr3TextBox)
        Me.TabMaster.Controls.Add(C_baddr2Label)
        Me.TabMaster.Controls.Add(Me.C_baddr2TextBox)
        Me.TabMaster.Controls.Add(C_baddr1Label)
        Me.TabMaster.Controls.Add(Me.C_baddr1TextBox)
        Me.TabMaster.Controls.Add(C_bnameLabel)
        Me.TabMaster.Controls.Add(Me.C_bnameTextBox)
        Me.TabMaster.Controls.Add(Label7)
        Me.TabMaster.Controls.Add(Label6)
        Me.TabMaster.Controls.Add(Label5)
        Me.TabMaster.Controls.Add(Label4)
        Me.TabMaster.Controls.Add(Label3)
        Me.TabMaster.Controls.Add(Label2)
        Me.TabMaster.Controls.Add(C_srvaddressLabel)
        Me.TabMaster.Controls.Add(Me.C_srvaddressTextBox)
        Me.TabMaster.Controls.Add(Me.C_srvzipTextBox)
        Me.TabMaster.Controls.Add(Me.C_srvstateTextBox)
        Me.TabMaster.Controls.Add(Me.C_srvcityTextBox)
        Me.TabMaster.Controls.Add(Me.C_srvaddr2TextBox)
        Me.TabMaster.Controls.Add(Me.C_srvaddr1TextBox)
        Me.TabMaster.Controls.Add(Me.C_buildnoTextBox)
        Me.TabMaster.Controls.Add(Me.m_HeadCntyCode)
        Me.TabMaster.Controls.Add(Me.C_cntycodeTextBox)
        Me.TabMaster.Controls.Add(C_technicianLabel)
        Me.TabMaster.Controls.Add(Me.C_technameTextBox)
        Me.TabMaster.Controls.Add(C_dteworkedLabel)
        Me.TabMaster.Controls.Add(Me.C_dteworkedDateTimePicker)
        Me.TabMaster.Controls.Add(Me.m_HeadTag3)
        Me.TabMaster.Controls.Add(Me.C_tag3TextBox)
        Me.TabMaster.Controls.Add(Me.m_HeadTag2)
        Me.TabMaster.Controls.Add(Me.C_tag2TextBox)
        Me.TabMaster.Controls.Add(Me.m_HeadTag1)
        Me.TabMaster.Controls.Add(Me.C_tag1TextBox)
        Me.TabMaster.Controls.Add(Me.m_HeadMiscCase2)
        Me.TabMaster.Controls.Add(Me.C_caseno2TextBox)
        Me.TabMaster.Controls.Add(Me.m_HeadMiscCase1)
        Me.TabMaster.Controls.Add(Me.C_caseno1TextBox)
        Me.TabMaster.Controls.Add(Me.m_HeadFHA)
        Me.TabMaster.Controls.Add(Me.C_fhacasenoTextBox)
        Me.TabMaster.Controls.Add(Me.m_HeadVA)
        Me.TabMaster.Controls.Add(Me.C_vacasenoTextBox)
        Me.TabMaster.Controls.Add(Me.m_HeadEscrow)
        Me.TabMaster.Controls.Add(Me.C_escrownoTextBox)
        Me.TabMaster.Controls.Add(Me.C_statcodeTextBox)
        Me.TabMaster.Controls.Add(Me.C_acctnoTextBox)
        Me.TabMaster.Controls.Add(Me.ShapeContainer5)
        Me.TabMaster.Location = New System.Drawing.Point(4, 22)
        Me.TabMaster.Name = "TabMaster"
        Me.TabMaster.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMaster.Size = New System.Drawing.Size(870, 529)
        Me.TabMaster.TabIndex = 0
        Me.TabMaster.Text = "Master"
        '
        'm_HeadPrvTreated
        '
        Me.m_HeadPrvTreated.AutoSize = True
        Me.m_HeadPrvTreated.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadPrvTreated.Location = New System.Drawing.Point(383, 426)
        Me.m_HeadPrvTreated.Name = "m_HeadPrvTreated"
        Me.m_HeadPrvTreated.Size = New System.Drawing.Size(107, 15)
        Me.m_HeadPrvTreated.TabIndex = 96
        Me.m_HeadPrvTreated.Text = "Previously Treated"
        Me.m_HeadPrvTreated.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'm_HeadContType
        '
        Me.m_HeadContType.AutoSize = True
        Me.m_HeadContType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadContType.Location = New System.Drawing.Point(458, 125)
        Me.m_HeadContType.Name = "m_HeadContType"
        Me.m_HeadContType.Size = New System.Drawing.Size(133, 15)
        Me.m_HeadContType.TabIndex = 95
        Me.m_HeadContType.Text = "(Basement,Slab,Crawl)"
        Me.m_HeadContType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'C_semailadrTextBox
        '
        Me.C_semailadrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_semailadr", True))
        Me.C_semailadrTextBox.Location = New System.Drawing.Point(599, 275)
        Me.C_semailadrTextBox.MaxLength = 75
        Me.C_semailadrTextBox.Name = "C_semailadrTextBox"
        Me.C_semailadrTextBox.Size = New System.Drawing.Size(265, 20)
        Me.C_semailadrTextBox.TabIndex = 34
        '
        'C_oemailadrTextBox
        '
        Me.C_oemailadrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_oemailadr", True))
        Me.C_oemailadrTextBox.Location = New System.Drawing.Point(329, 275)
        Me.C_oemailadrTextBox.MaxLength = 75
        Me.C_oemailadrTextBox.Name = "C_oemailadrTextBox"
        Me.C_oemailadrTextBox.Size = New System.Drawing.Size(265, 20)
        Me.C_oemailadrTextBox.TabIndex = 29
        '
        'C_bemailadrTextBox
        '
        Me.C_bemailadrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_bemailadr", True))
        Me.C_bemailadrTextBox.Location = New System.Drawing.Point(58, 275)
        Me.C_bemailadrTextBox.MaxLength = 75
        Me.C_bemailadrTextBox.Name = "C_bemailadrTextBox"
        Me.C_bemailadrTextBox.Size = New System.Drawing.Size(265, 20)
        Me.C_bemailadrTextBox.TabIndex = 24
        '
        'C_findings8CheckBox
        '
        Me.C_findings8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_findings8", True))
        Me.C_findings8CheckBox.Location = New System.Drawing.Point(705, 500)
        Me.C_findings8CheckBox.Name = "C_findings8CheckBox"
        Me.C_findings8CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_findings8CheckBox.TabIndex = 93
        Me.C_findings8CheckBox.TabStop = False
        Me.C_findings8CheckBox.Text = "CheckBox1"
        Me.C_findings8CheckBox.UseVisualStyleBackColor = True
        '
        'C_findings7CheckBox
        '
        Me.C_findings7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_findings7", True))
        Me.C_findings7CheckBox.Location = New System.Drawing.Point(538, 500)
        Me.C_findings7CheckBox.Name = "C_findings7CheckBox"
        Me.C_findings7CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_findings7CheckBox.TabIndex = 92
        Me.C_findings7CheckBox.TabStop = False
        Me.C_findings7CheckBox.Text = "CheckBox1"
        Me.C_findings7CheckBox.UseVisualStyleBackColor = True
        '
        'C_findings6CheckBox
        '
        Me.C_findings6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_findings6", True))
        Me.C_findings6CheckBox.Location = New System.Drawing.Point(372, 500)
        Me.C_findings6CheckBox.Name = "C_findings6CheckBox"
        Me.C_findings6CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_findings6CheckBox.TabIndex = 91
        Me.C_findings6CheckBox.TabStop = False
        Me.C_findings6CheckBox.Text = "CheckBox1"
        Me.C_findings6CheckBox.UseVisualStyleBackColor = True
        '
        'C_findings5CheckBox
        '
        Me.C_findings5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_findings5", True))
        Me.C_findings5CheckBox.Location = New System.Drawing.Point(704, 475)
        Me.C_findings5CheckBox.Name = "C_findings5CheckBox"
        Me.C_findings5CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_findings5CheckBox.TabIndex = 90
        Me.C_findings5CheckBox.TabStop = False
        Me.C_findings5CheckBox.Text = "CheckBox1"
        Me.C_findings5CheckBox.UseVisualStyleBackColor = True
        '
        'C_findings4CheckBox
        '
        Me.C_findings4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_findings4", True))
        Me.C_findings4CheckBox.Location = New System.Drawing.Point(538, 475)
        Me.C_findings4CheckBox.Name = "C_findings4CheckBox"
        Me.C_findings4CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_findings4CheckBox.TabIndex = 89
        Me.C_findings4CheckBox.TabStop = False
        Me.C_findings4CheckBox.Text = "CheckBox1"
        Me.C_findings4CheckBox.UseVisualStyleBackColor = True
        '
        'C_findings3CheckBox
        '
        Me.C_findings3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_findings3", True))
        Me.C_findings3CheckBox.Location = New System.Drawing.Point(372, 475)
        Me.C_findings3CheckBox.Name = "C_findings3CheckBox"
        Me.C_findings3CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_findings3CheckBox.TabIndex = 88
        Me.C_findings3CheckBox.TabStop = False
        Me.C_findings3CheckBox.Text = "CheckBox1"
        Me.C_findings3CheckBox.UseVisualStyleBackColor = True
        '
        'C_findings2CheckBox
        '
        Me.C_findings2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_findings2", True))
        Me.C_findings2CheckBox.Location = New System.Drawing.Point(200, 475)
        Me.C_findings2CheckBox.Name = "C_findings2CheckBox"
        Me.C_findings2CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_findings2CheckBox.TabIndex = 87
        Me.C_findings2CheckBox.TabStop = False
        Me.C_findings2CheckBox.Text = "CheckBox1"
        Me.C_findings2CheckBox.UseVisualStyleBackColor = True
        '
        'C_findings1CheckBox
        '
        Me.C_findings1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_findings1", True))
        Me.C_findings1CheckBox.Location = New System.Drawing.Point(29, 475)
        Me.C_findings1CheckBox.Name = "C_findings1CheckBox"
        Me.C_findings1CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_findings1CheckBox.TabIndex = 86
        Me.C_findings1CheckBox.TabStop = False
        Me.C_findings1CheckBox.Text = "CheckBox1"
        Me.C_findings1CheckBox.UseVisualStyleBackColor = True
        '
        'C_typerpt5CheckBox
        '
        Me.C_typerpt5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_typerpt5", True))
        Me.C_typerpt5CheckBox.Location = New System.Drawing.Point(704, 327)
        Me.C_typerpt5CheckBox.Name = "C_typerpt5CheckBox"
        Me.C_typerpt5CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_typerpt5CheckBox.TabIndex = 81
        Me.C_typerpt5CheckBox.Text = "Checkbox1"
        Me.C_typerpt5CheckBox.UseVisualStyleBackColor = True
        '
        'C_typerpt4CheckBox
        '
        Me.C_typerpt4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_typerpt4", True))
        Me.C_typerpt4CheckBox.Location = New System.Drawing.Point(538, 327)
        Me.C_typerpt4CheckBox.Name = "C_typerpt4CheckBox"
        Me.C_typerpt4CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_typerpt4CheckBox.TabIndex = 79
        Me.C_typerpt4CheckBox.TabStop = False
        Me.C_typerpt4CheckBox.Text = "CheckBox1"
        Me.C_typerpt4CheckBox.UseVisualStyleBackColor = True
        '
        'C_typerpt3CheckBox
        '
        Me.C_typerpt3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_typerpt3", True))
        Me.C_typerpt3CheckBox.Location = New System.Drawing.Point(372, 327)
        Me.C_typerpt3CheckBox.Name = "C_typerpt3CheckBox"
        Me.C_typerpt3CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_typerpt3CheckBox.TabIndex = 77
        Me.C_typerpt3CheckBox.TabStop = False
        Me.C_typerpt3CheckBox.Text = "CheckBox1"
        Me.C_typerpt3CheckBox.UseVisualStyleBackColor = True
        '
        'C_typerpt2CheckBox
        '
        Me.C_typerpt2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_typerpt2", True))
        Me.C_typerpt2CheckBox.Location = New System.Drawing.Point(200, 327)
        Me.C_typerpt2CheckBox.Name = "C_typerpt2CheckBox"
        Me.C_typerpt2CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_typerpt2CheckBox.TabIndex = 75
        Me.C_typerpt2CheckBox.TabStop = False
        Me.C_typerpt2CheckBox.Text = "CheckBox1"
        Me.C_typerpt2CheckBox.UseVisualStyleBackColor = True
        '
        'C_typerpt1CheckBox
        '
        Me.C_typerpt1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_typerpt1", True))
        Me.C_typerpt1CheckBox.Location = New System.Drawing.Point(29, 327)
        Me.C_typerpt1CheckBox.Name = "C_typerpt1CheckBox"
        Me.C_typerpt1CheckBox.Size = New System.Drawing.Size(160, 20)
        Me.C_typerpt1CheckBox.TabIndex = 73
        Me.C_typerpt1CheckBox.TabStop = False
        Me.C_typerpt1CheckBox.Text = "CheckBox1"
        Me.C_typerpt1CheckBox.UseVisualStyleBackColor = True
        '
        'C_pdescrip3TextBox
        '
        Me.C_pdescrip3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_pdescrip3", True))
        Me.C_pdescrip3TextBox.Location = New System.Drawing.Point(32, 423)
        Me.C_pdescrip3TextBox.MaxLength = 65
        Me.C_pdescrip3TextBox.Name = "C_pdescrip3TextBox"
        Me.C_pdescrip3TextBox.Size = New System.Drawing.Size(350, 20)
        Me.C_pdescrip3TextBox.TabIndex = 37
        '
        'C_pdescrip2TextBox
        '
        Me.C_pdescrip2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_pdescrip2", True))
        Me.C_pdescrip2TextBox.Location = New System.Drawing.Point(32, 402)
        Me.C_pdescrip2TextBox.MaxLength = 65
        Me.C_pdescrip2TextBox.Name = "C_pdescrip2TextBox"
        Me.C_pdescrip2TextBox.Size = New System.Drawing.Size(350, 20)
        Me.C_pdescrip2TextBox.TabIndex = 36
        '
        'C_pdescrip1TextBox
        '
        Me.C_pdescrip1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_pdescrip1", True))
        Me.C_pdescrip1TextBox.Location = New System.Drawing.Point(32, 381)
        Me.C_pdescrip1TextBox.MaxLength = 65
        Me.C_pdescrip1TextBox.Name = "C_pdescrip1TextBox"
        Me.C_pdescrip1TextBox.Size = New System.Drawing.Size(350, 20)
        Me.C_pdescrip1TextBox.TabIndex = 35
        '
        'CmdAddr3Fill
        '
        Me.CmdAddr3Fill.Location = New System.Drawing.Point(812, 164)
        Me.CmdAddr3Fill.Name = "CmdAddr3Fill"
        Me.CmdAddr3Fill.Size = New System.Drawing.Size(25, 20)
        Me.CmdAddr3Fill.TabIndex = 69
        Me.CmdAddr3Fill.TabStop = False
        Me.CmdAddr3Fill.Text = "+"
        Me.CmdAddr3Fill.UseVisualStyleBackColor = True
        '
        'CmdAddr3Sch
        '
        Me.CmdAddr3Sch.Location = New System.Drawing.Point(839, 164)
        Me.CmdAddr3Sch.Name = "CmdAddr3Sch"
        Me.CmdAddr3Sch.Size = New System.Drawing.Size(25, 20)
        Me.CmdAddr3Sch.TabIndex = 68
        Me.CmdAddr3Sch.TabStop = False
        Me.CmdAddr3Sch.Text = "..."
        Me.CmdAddr3Sch.UseVisualStyleBackColor = True
        '
        'CmdAddr2Fill
        '
        Me.CmdAddr2Fill.Location = New System.Drawing.Point(543, 164)
        Me.CmdAddr2Fill.Name = "CmdAddr2Fill"
        Me.CmdAddr2Fill.Size = New System.Drawing.Size(25, 20)
        Me.CmdAddr2Fill.TabIndex = 67
        Me.CmdAddr2Fill.TabStop = False
        Me.CmdAddr2Fill.Text = "+"
        Me.CmdAddr2Fill.UseVisualStyleBackColor = True
        '
        'CmdAddr2Sch
        '
        Me.CmdAddr2Sch.Location = New System.Drawing.Point(570, 164)
        Me.CmdAddr2Sch.Name = "CmdAddr2Sch"
        Me.CmdAddr2Sch.Size = New System.Drawing.Size(25, 20)
        Me.CmdAddr2Sch.TabIndex = 66
        Me.CmdAddr2Sch.TabStop = False
        Me.CmdAddr2Sch.Text = "..."
        Me.CmdAddr2Sch.UseVisualStyleBackColor = True
        '
        'CmdAddr1Sch
        '
        Me.CmdAddr1Sch.Location = New System.Drawing.Point(299, 164)
        Me.CmdAddr1Sch.Name = "CmdAddr1Sch"
        Me.CmdAddr1Sch.Size = New System.Drawing.Size(25, 20)
        Me.CmdAddr1Sch.TabIndex = 65
        Me.CmdAddr1Sch.TabStop = False
        Me.CmdAddr1Sch.Text = "..."
        Me.CmdAddr1Sch.UseVisualStyleBackColor = True
        '
        'm_LicRegNo
        '
        Me.m_LicRegNo.Location = New System.Drawing.Point(422, 79)
        Me.m_LicRegNo.MaxLength = 35
        Me.m_LicRegNo.Name = "m_LicRegNo"
        Me.m_LicRegNo.ReadOnly = True
        Me.m_LicRegNo.Size = New System.Drawing.Size(125, 20)
        Me.m_LicRegNo.TabIndex = 63
        Me.m_LicRegNo.TabStop = False
        Me.m_LicRegNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm_StateLicNo
        '
        Me.m_StateLicNo.Location = New System.Drawing.Point(422, 55)
        Me.m_StateLicNo.MaxLength = 35
        Me.m_StateLicNo.Name = "m_StateLicNo"
        Me.m_StateLicNo.ReadOnly = True
        Me.m_StateLicNo.Size = New System.Drawing.Size(125, 20)
        Me.m_StateLicNo.TabIndex = 61
        Me.m_StateLicNo.TabStop = False
        Me.m_StateLicNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_saddr3TextBox
        '
        Me.C_saddr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_saddr3", True))
        Me.C_saddr3TextBox.Location = New System.Drawing.Point(639, 252)
        Me.C_saddr3TextBox.MaxLength = 50
        Me.C_saddr3TextBox.Name = "C_saddr3TextBox"
        Me.C_saddr3TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_saddr3TextBox.TabIndex = 33
        '
        'C_saddr2TextBox
        '
        Me.C_saddr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_saddr2", True))
        Me.C_saddr2TextBox.Location = New System.Drawing.Point(639, 230)
        Me.C_saddr2TextBox.MaxLength = 50
        Me.C_saddr2TextBox.Name = "C_saddr2TextBox"
        Me.C_saddr2TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_saddr2TextBox.TabIndex = 32
        '
        'C_saddr1TextBox
        '
        Me.C_saddr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_saddr1", True))
        Me.C_saddr1TextBox.Location = New System.Drawing.Point(639, 208)
        Me.C_saddr1TextBox.MaxLength = 50
        Me.C_saddr1TextBox.Name = "C_saddr1TextBox"
        Me.C_saddr1TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_saddr1TextBox.TabIndex = 31
        '
        'C_snameTextBox
        '
        Me.C_snameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_sname", True))
        Me.C_snameTextBox.Location = New System.Drawing.Point(639, 185)
        Me.C_snameTextBox.MaxLength = 50
        Me.C_snameTextBox.Name = "C_snameTextBox"
        Me.C_snameTextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_snameTextBox.TabIndex = 30
        '
        'C_oaddr3TextBox
        '
        Me.C_oaddr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_oaddr3", True))
        Me.C_oaddr3TextBox.Location = New System.Drawing.Point(369, 252)
        Me.C_oaddr3TextBox.MaxLength = 50
        Me.C_oaddr3TextBox.Name = "C_oaddr3TextBox"
        Me.C_oaddr3TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_oaddr3TextBox.TabIndex = 28
        '
        'C_oaddr2TextBox
        '
        Me.C_oaddr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_oaddr2", True))
        Me.C_oaddr2TextBox.Location = New System.Drawing.Point(369, 230)
        Me.C_oaddr2TextBox.MaxLength = 50
        Me.C_oaddr2TextBox.Name = "C_oaddr2TextBox"
        Me.C_oaddr2TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_oaddr2TextBox.TabIndex = 27
        '
        'C_oaddr1TextBox
        '
        Me.C_oaddr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_oaddr1", True))
        Me.C_oaddr1TextBox.Location = New System.Drawing.Point(369, 208)
        Me.C_oaddr1TextBox.MaxLength = 50
        Me.C_oaddr1TextBox.Name = "C_oaddr1TextBox"
        Me.C_oaddr1TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_oaddr1TextBox.TabIndex = 26
        '
        'C_onameTextBox
        '
        Me.C_onameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_oname", True))
        Me.C_onameTextBox.Location = New System.Drawing.Point(369, 185)
        Me.C_onameTextBox.MaxLength = 50
        Me.C_onameTextBox.Name = "C_onameTextBox"
        Me.C_onameTextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_onameTextBox.TabIndex = 25
        '
        'C_baddr3TextBox
        '
        Me.C_baddr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_baddr3", True))
        Me.C_baddr3TextBox.Location = New System.Drawing.Point(98, 252)
        Me.C_baddr3TextBox.MaxLength = 50
        Me.C_baddr3TextBox.Name = "C_baddr3TextBox"
        Me.C_baddr3TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_baddr3TextBox.TabIndex = 23
        '
        'C_baddr2TextBox
        '
        Me.C_baddr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_baddr2", True))
        Me.C_baddr2TextBox.Location = New System.Drawing.Point(98, 230)
        Me.C_baddr2TextBox.MaxLength = 50
        Me.C_baddr2TextBox.Name = "C_baddr2TextBox"
        Me.C_baddr2TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_baddr2TextBox.TabIndex = 22
        '
        'C_baddr1TextBox
        '
        Me.C_baddr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_baddr1", True))
        Me.C_baddr1TextBox.Location = New System.Drawing.Point(98, 208)
        Me.C_baddr1TextBox.MaxLength = 50
        Me.C_baddr1TextBox.Name = "C_baddr1TextBox"
        Me.C_baddr1TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_baddr1TextBox.TabIndex = 21
        '
        'C_bnameTextBox
        '
        Me.C_bnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_bname", True))
        Me.C_bnameTextBox.Location = New System.Drawing.Point(98, 185)
        Me.C_bnameTextBox.MaxLength = 50
        Me.C_bnameTextBox.Name = "C_bnameTextBox"
        Me.C_bnameTextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_bnameTextBox.TabIndex = 20
        '
        'C_srvaddressTextBox
        '
        Me.C_srvaddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_srvaddress", True))
        Me.C_srvaddressTextBox.Location = New System.Drawing.Point(165, 29)
        Me.C_srvaddressTextBox.MaxLength = 150
        Me.C_srvaddressTextBox.Name = "C_srvaddressTextBox"
        Me.C_srvaddressTextBox.ReadOnly = True
        Me.C_srvaddressTextBox.Size = New System.Drawing.Size(500, 20)
        Me.C_srvaddressTextBox.TabIndex = 37
        Me.C_srvaddressTextBox.TabStop = False
        '
        'C_srvzipTextBox
        '
        Me.C_srvzipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_srvzip", True))
        Me.C_srvzipTextBox.Location = New System.Drawing.Point(202, 116)
        Me.C_srvzipTextBox.MaxLength = 10
        Me.C_srvzipTextBox.Name = "C_srvzipTextBox"
        Me.C_srvzipTextBox.Size = New System.Drawing.Size(70, 20)
        Me.C_srvzipTextBox.TabIndex = 5
        '
        'C_srvstateTextBox
        '
        Me.C_srvstateTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_srvstateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_srvstate", True))
        Me.C_srvstateTextBox.Location = New System.Drawing.Point(124, 116)
        Me.C_srvstateTextBox.MaxLength = 2
        Me.C_srvstateTextBox.Name = "C_srvstateTextBox"
        Me.C_srvstateTextBox.Size = New System.Drawing.Size(25, 20)
        Me.C_srvstateTextBox.TabIndex = 4
        '
        'C_srvcityTextBox
        '
        Me.C_srvcityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_srvcity", True))
        Me.C_srvcityTextBox.Location = New System.Drawing.Point(87, 94)
        Me.C_srvcityTextBox.MaxLength = 40
        Me.C_srvcityTextBox.Name = "C_srvcityTextBox"
        Me.C_srvcityTextBox.Size = New System.Drawing.Size(185, 20)
        Me.C_srvcityTextBox.TabIndex = 3
        '
        'C_srvaddr2TextBox
        '
        Me.C_srvaddr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_srvaddr2", True))
        Me.C_srvaddr2TextBox.Location = New System.Drawing.Point(87, 73)
        Me.C_srvaddr2TextBox.MaxLength = 40
        Me.C_srvaddr2TextBox.Name = "C_srvaddr2TextBox"
        Me.C_srvaddr2TextBox.Size = New System.Drawing.Size(185, 20)
        Me.C_srvaddr2TextBox.TabIndex = 2
        '
        'C_srvaddr1TextBox
        '
        Me.C_srvaddr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_srvaddr1", True))
        Me.C_srvaddr1TextBox.Location = New System.Drawing.Point(87, 51)
        Me.C_srvaddr1TextBox.MaxLength = 40
        Me.C_srvaddr1TextBox.Name = "C_srvaddr1TextBox"
        Me.C_srvaddr1TextBox.Size = New System.Drawing.Size(185, 20)
        Me.C_srvaddr1TextBox.TabIndex = 1
        '
        'C_buildnoTextBox
        '
        Me.C_buildnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_buildno", True))
        Me.C_buildnoTextBox.Location = New System.Drawing.Point(87, 29)
        Me.C_buildnoTextBox.MaxLength = 10
        Me.C_buildnoTextBox.Name = "C_buildnoTextBox"
        Me.C_buildnoTextBox.Size = New System.Drawing.Size(75, 20)
        Me.C_buildnoTextBox.TabIndex = 0
        '
        'C_cntycodeTextBox
        '
        Me.C_cntycodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cntycode", True))
        Me.C_cntycodeTextBox.Location = New System.Drawing.Point(422, 123)
        Me.C_cntycodeTextBox.MaxLength = 3
        Me.C_cntycodeTextBox.Name = "C_cntycodeTextBox"
        Me.C_cntycodeTextBox.Size = New System.Drawing.Size(35, 20)
        Me.C_cntycodeTextBox.TabIndex = 7
        '
        'C_technameTextBox
        '
        Me.C_technameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_techname", True))
        Me.C_technameTextBox.Location = New System.Drawing.Point(422, 101)
        Me.C_technameTextBox.MaxLength = 35
        Me.C_technameTextBox.Name = "C_technameTextBox"
        Me.C_technameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.C_technameTextBox.TabIndex = 6
        '
        'C_dteworkedDateTimePicker
        '
        Me.C_dteworkedDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dteworked", True))
        Me.C_dteworkedDateTimePicker.Location = New System.Drawing.Point(667, 29)
        Me.C_dteworkedDateTimePicker.Name = "C_dteworkedDateTimePicker"
        Me.C_dteworkedDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.C_dteworkedDateTimePicker.TabIndex = 8
        '
        'C_tag3TextBox
        '
        Me.C_tag3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_tag3", True))
        Me.C_tag3TextBox.Location = New System.Drawing.Point(578, 425)
        Me.C_tag3TextBox.MaxLength = 30
        Me.C_tag3TextBox.Name = "C_tag3TextBox"
        Me.C_tag3TextBox.Size = New System.Drawing.Size(135, 20)
        Me.C_tag3TextBox.TabIndex = 40
        '
        'C_tag2TextBox
        '
        Me.C_tag2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_tag2", True))
        Me.C_tag2TextBox.Location = New System.Drawing.Point(578, 404)
        Me.C_tag2TextBox.MaxLength = 30
        Me.C_tag2TextBox.Name = "C_tag2TextBox"
        Me.C_tag2TextBox.Size = New System.Drawing.Size(135, 20)
        Me.C_tag2TextBox.TabIndex = 39
        '
        'C_tag1TextBox
        '
        Me.C_tag1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_tag1", True))
        Me.C_tag1TextBox.Location = New System.Drawing.Point(578, 383)
        Me.C_tag1TextBox.MaxLength = 30
        Me.C_tag1TextBox.Name = "C_tag1TextBox"
        Me.C_tag1TextBox.Size = New System.Drawing.Size(135, 20)
        Me.C_tag1TextBox.TabIndex = 38
        '
        'C_caseno2TextBox
        '
        Me.C_caseno2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_caseno2", True))
        Me.C_caseno2TextBox.Location = New System.Drawing.Point(738, 136)
        Me.C_caseno2TextBox.MaxLength = 30
        Me.C_caseno2TextBox.Name = "C_caseno2TextBox"
        Me.C_caseno2TextBox.Size = New System.Drawing.Size(125, 20)
        Me.C_caseno2TextBox.TabIndex = 13
        '
        'C_caseno1TextBox
        '
        Me.C_caseno1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_caseno1", True))
        Me.C_caseno1TextBox.Location = New System.Drawing.Point(738, 116)
        Me.C_caseno1TextBox.MaxLength = 30
        Me.C_caseno1TextBox.Name = "C_caseno1TextBox"
        Me.C_caseno1TextBox.Size = New System.Drawing.Size(125, 20)
        Me.C_caseno1TextBox.TabIndex = 12
        '
        'C_fhacasenoTextBox
        '
        Me.C_fhacasenoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_fhacaseno", True))
        Me.C_fhacasenoTextBox.Location = New System.Drawing.Point(738, 95)
        Me.C_fhacasenoTextBox.MaxLength = 30
        Me.C_fhacasenoTextBox.Name = "C_fhacasenoTextBox"
        Me.C_fhacasenoTextBox.Size = New System.Drawing.Size(125, 20)
        Me.C_fhacasenoTextBox.TabIndex = 11
        '
        'C_vacasenoTextBox
        '
        Me.C_vacasenoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_vacaseno", True))
        Me.C_vacasenoTextBox.Location = New System.Drawing.Point(738, 74)
        Me.C_vacasenoTextBox.MaxLength = 30
        Me.C_vacasenoTextBox.Name = "C_vacasenoTextBox"
        Me.C_vacasenoTextBox.Size = New System.Drawing.Size(125, 20)
        Me.C_vacasenoTextBox.TabIndex = 10
        '
        'C_escrownoTextBox
        '
        Me.C_escrownoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_escrowno", True))
        Me.C_escrownoTextBox.Location = New System.Drawing.Point(738, 53)
        Me.C_escrownoTextBox.MaxLength = 30
        Me.C_escrownoTextBox.Name = "C_escrownoTextBox"
        Me.C_escrownoTextBox.Size = New System.Drawing.Size(125, 20)
        Me.C_escrownoTextBox.TabIndex = 9
        '
        'C_statcodeTextBox
        '
        Me.C_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_statcode", True))
        Me.C_statcodeTextBox.Location = New System.Drawing.Point(842, 5)
        Me.C_statcodeTextBox.MaxLength = 1
        Me.C_statcodeTextBox.Name = "C_statcodeTextBox"
        Me.C_statcodeTextBox.ReadOnly = True
        Me.C_statcodeTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_statcodeTextBox.TabIndex = 0
        Me.C_statcodeTextBox.TabStop = False
        '
        'C_acctnoTextBox
        '
        Me.C_acctnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_acctno", True))
        Me.C_acctnoTextBox.Location = New System.Drawing.Point(853, 5)
        Me.C_acctnoTextBox.MaxLength = 6
        Me.C_acctnoTextBox.Name = "C_acctnoTextBox"
        Me.C_acctnoTextBox.ReadOnly = True
        Me.C_acctnoTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_acctnoTextBox.TabIndex = 0
        Me.C_acctnoTextBox.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.LineShape14, Me.LineShape13})
        Me.ShapeContainer5.Size = New System.Drawing.Size(864, 523)
        Me.ShapeContainer5.TabIndex = 94
        Me.ShapeContainer5.TabStop = False
        '
        'LineShape18
        '
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 593
        Me.LineShape18.X2 = 593
        Me.LineShape18.Y1 = 156
        Me.LineShape18.Y2 = 300
        '
        'LineShape17
        '
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 323
        Me.LineShape17.X2 = 323
        Me.LineShape17.Y1 = 156
        Me.LineShape17.Y2 = 300
        '
        'LineShape16
        '
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 0
        Me.LineShape16.X2 = 864
        Me.LineShape16.Y1 = 448
        Me.LineShape16.Y2 = 448
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 0
        Me.LineShape15.X2 = 864
        Me.LineShape15.Y1 = 351
        Me.LineShape15.Y2 = 351
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 0
        Me.LineShape14.X2 = 864
        Me.LineShape14.Y1 = 300
        Me.LineShape14.Y2 = 300
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 1
        Me.LineShape13.X2 = 865
        Me.LineShape13.Y1 = 156
        Me.LineShape13.Y2 = 156
        '
        'TabDiagram
        '
        Me.TabDiagram.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabDiagram.Controls.Add(Me.CmdRefreshDia)
        Me.TabDiagram.Controls.Add(Me.CmdOpenWord)
        Me.TabDiagram.Controls.Add(Me.Label24)
        Me.TabDiagram.Controls.Add(Me.m_DiagramHeader)
        Me.TabDiagram.Controls.Add(Me.m_PictureBox)
        Me.TabDiagram.Controls.Add(Me.Label21)
        Me.TabDiagram.Controls.Add(Me.Label23)
        Me.TabDiagram.Controls.Add(Me.Label22)
        Me.TabDiagram.Controls.Add(Me.m_ReportCombo)
        Me.TabDiagram.Controls.Add(Me.m_ImageHeader)
        Me.TabDiagram.Controls.Add(Me.Label20)
        Me.TabDiagram.Controls.Add(Me.Label18)
        Me.TabDiagram.Controls.Add(Me.C_imglockedCheckBox)
        Me.TabDiagram.Location = New System.Drawing.Point(4, 22)
        Me.TabDiagram.Name = "TabDiagram"
        Me.TabDiagram.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDiagram.Size = New System.Drawing.Size(870, 529)
        Me.TabDiagram.TabIndex = 1
        Me.TabDiagram.Text = "Diagram"
        '
        'CmdRefreshDia
        '
        Me.CmdRefreshDia.Location = New System.Drawing.Point(762, 414)
        Me.CmdRefreshDia.Name = "CmdRefreshDia"
        Me.CmdRefreshDia.Size = New System.Drawing.Size(75, 23)
        Me.CmdRefreshDia.TabIndex = 54
        Me.CmdRefreshDia.TabStop = False
        Me.CmdRefreshDia.Text = "Refresh"
        Me.CmdRefreshDia.UseVisualStyleBackColor = True
        '
        'CmdOpenWord
        '
        Me.CmdOpenWord.Location = New System.Drawing.Point(672, 414)
        Me.CmdOpenWord.Name = "CmdOpenWord"
        Me.CmdOpenWord.Size = New System.Drawing.Size(75, 23)
        Me.CmdOpenWord.TabIndex = 53
        Me.CmdOpenWord.TabStop = False
        Me.CmdOpenWord.Text = "Open"
        Me.CmdOpenWord.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(7, 468)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(578, 52)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = resources.GetString("Label24.Text")
        '
        'm_DiagramHeader
        '
        Me.m_DiagramHeader.AutoSize = True
        Me.m_DiagramHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_DiagramHeader.Location = New System.Drawing.Point(6, 7)
        Me.m_DiagramHeader.Name = "m_DiagramHeader"
        Me.m_DiagramHeader.Size = New System.Drawing.Size(339, 16)
        Me.m_DiagramHeader.TabIndex = 51
        Me.m_DiagramHeader.Text = "Select Template Diagram as the Starting Point..."
        '
        'm_PictureBox
        '
        Me.m_PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.m_PictureBox.Location = New System.Drawing.Point(124, 55)
        Me.m_PictureBox.Name = "m_PictureBox"
        Me.m_PictureBox.Size = New System.Drawing.Size(525, 355)
        Me.m_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m_PictureBox.TabIndex = 50
        Me.m_PictureBox.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(233, 433)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(340, 26)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "Any diagram image larger then 500 x 350 may not print on 1st page..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you cannot see" & _
            " the entire diagram image; it is larger then 500 x 350..."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(234, 413)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(323, 16)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = " Image Size - 500 x 350 Pixels - 5-1/4"" x 3-1/2"" "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(683, 240)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 48)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "Page " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Margin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right 1-1/2"""
        '
        'm_ReportCombo
        '
        Me.m_ReportCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.m_ReportCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_ReportCombo.FormattingEnabled = True
        Me.m_ReportCombo.Items.AddRange(New Object() {"Diagram-01 Template", "Diagram-02 Template", "Diagram-03 Template", "Diagram-04 Template", "Diagram-05 Template", "Diagram-06 Template", "Diagram-07 Template", "Diagram-08 Template", "Diagram-09 Template", "Diagram-10 Template", "Diagram-11 Template", "Diagram-12 Template", "Diagram-13 Template", "Diagram-14 Template", "Diagram-15 Template", "Diagram-16 Template", "Diagram-17 Template", "Diagram-18 Template", "Diagram-19 Template", "Diagram-20 Template", "Diagram-21 Template", "Diagram-22 Template", "Diagram-23 Template", "Diagram-24 Template", "Diagram-25 Template", "Diagram-26 Template", "Diagram-27 Template", "Diagram-28 Template", "Diagram-29 Template", "Diagram-30 Template", "Diagram-31 Template", "Diagram-32 Template", "Diagram-33 Template", "Diagram-34 Template", "Diagram-35 Template"})
        Me.m_ReportCombo.Location = New System.Drawing.Point(8, 26)
        Me.m_ReportCombo.MaxDropDownItems = 10
        Me.m_ReportCombo.Name = "m_ReportCombo"
        Me.m_ReportCombo.Size = New System.Drawing.Size(200, 21)
        Me.m_ReportCombo.TabIndex = 45
        Me.m_ReportCombo.TabStop = False
        '
        'm_ImageHeader
        '
        Me.m_ImageHeader.AutoSize = True
        Me.m_ImageHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ImageHeader.Location = New System.Drawing.Point(212, 30)
        Me.m_ImageHeader.Name = "m_ImageHeader"
        Me.m_ImageHeader.Size = New System.Drawing.Size(118, 16)
        Me.m_ImageHeader.TabIndex = 44
        Me.m_ImageHeader.Text = "Template Setup"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(7, 240)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 48)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Page" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Margin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left   1-1/2"""
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(667, 478)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(195, 39)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Lock In Diagram to SAVE current image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for this report... Otherwise the Diagram" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for this report will re" & _
            "set to the default..."
        '
        'C_imglockedCheckBox
        '
        Me.C_imglockedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_imglocked", True))
        Me.C_imglockedCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_imglockedCheckBox.Location = New System.Drawing.Point(671, 453)
        Me.C_imglockedCheckBox.Name = "C_imglockedCheckBox"
        Me.C_imglockedCheckBox.Size = New System.Drawing.Size(143, 20)
        Me.C_imglockedCheckBox.TabIndex = 1
        Me.C_imglockedCheckBox.TabStop = False
        Me.C_imglockedCheckBox.Text = "Lock In Diagram"
        Me.C_imglockedCheckBox.UseVisualStyleBackColor = True
        '
        'TabFindings
        '
        Me.TabFindings.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabFindings.Controls.Add(Me.GroupBox2)
        Me.TabFindings.Controls.Add(Me.GroupBox1)
        Me.TabFindings.Controls.Add(Me.CmdListNotes)
        Me.TabFindings.Controls.Add(Me.CmdListRecomm)
        Me.TabFindings.Controls.Add(Me.CmdListFindings)
        Me.TabFindings.Controls.Add(C_areacodeLabel)
        Me.TabFindings.Controls.Add(Me.Item_C_areacodeTextBox)
        Me.TabFindings.Controls.Add(C_sectionLabel)
        Me.TabFindings.Controls.Add(Me.M_SectionComBoBox)
        Me.TabFindings.Controls.Add(Me.Item_C_selnameTextBox)
        Me.TabFindings.Controls.Add(Me.Item_C_typefindingsTextBox)
        Me.TabFindings.Controls.Add(Me.Item_C_estimatedCheckBox)
        Me.TabFindings.Controls.Add(Me.Item_C_inspectedCheckBox)
        Me.TabFindings.Controls.Add(C_notesLabel)
        Me.TabFindings.Controls.Add(Me.Item_C_notesTextBox)
        Me.TabFindings.Controls.Add(C_rmdationLabel)
        Me.TabFindings.Controls.Add(Me.Item_C_rmdationTextBox)
        Me.TabFindings.Controls.Add(C_findings3Label)
        Me.TabFindings.Controls.Add(Me.Item_C_findings3TextBox)
        Me.TabFindings.Controls.Add(C_findings2Label)
        Me.TabFindings.Controls.Add(Me.Item_C_findings2TextBox)
        Me.TabFindings.Controls.Add(C_findings1Label)
        Me.TabFindings.Controls.Add(Me.Item_C_findings1TextBox)
        Me.TabFindings.Controls.Add(C_priceLabel)
        Me.TabFindings.Controls.Add(Me.Item_C_priceTextBox)
        Me.TabFindings.Controls.Add(Me.Item_C_spare4CheckBox)
        Me.TabFindings.Controls.Add(Me.Item_C_spare3TextBox)
        Me.TabFindings.Controls.Add(Me.Item_C_spare2TextBox)
        Me.TabFindings.Controls.Add(Me.Item_C_spare1TextBox)
        Me.TabFindings.Controls.Add(Me.Item_C_statcodeTextBox)
        Me.TabFindings.Controls.Add(Me.Item_C_rptnoTextBox)
        Me.TabFindings.Controls.Add(Me.Item_C_keyidTextBox)
        Me.TabFindings.Controls.Add(Me.Item_C_sectionTextBox)
        Me.TabFindings.Controls.Add(Me.DetailsDataGridView)
        Me.TabFindings.Controls.Add(Me.CmdDelete)
        Me.TabFindings.Controls.Add(Me.CmdApply)
        Me.TabFindings.Controls.Add(Me.Label13)
        Me.TabFindings.Controls.Add(Me.CmdCancelEdit)
        Me.TabFindings.Controls.Add(Me.CmdAddNewRec)
        Me.TabFindings.Controls.Add(Me.ShapeContainer2)
        Me.TabFindings.Location = New System.Drawing.Point(4, 22)
        Me.TabFindings.Name = "TabFindings"
        Me.TabFindings.Size = New System.Drawing.Size(870, 529)
        Me.TabFindings.TabIndex = 2
        Me.TabFindings.Text = "Findings"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.StruRadio8)
        Me.GroupBox2.Controls.Add(Me.StruRadio7)
        Me.GroupBox2.Controls.Add(Me.StruRadio6)
        Me.GroupBox2.Controls.Add(Me.StruRadio5)
        Me.GroupBox2.Controls.Add(Me.StruRadio4)
        Me.GroupBox2.Controls.Add(Me.StruRadio3)
        Me.GroupBox2.Controls.Add(Me.StruRadio2)
        Me.GroupBox2.Controls.Add(Me.StruRadio1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 136)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(857, 38)
        Me.GroupBox2.TabIndex = 70
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Structure Type Group"
        '
        'StruRadio8
        '
        Me.StruRadio8.AutoSize = True
        Me.StruRadio8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StruRadio8.Location = New System.Drawing.Point(766, 17)
        Me.StruRadio8.Name = "StruRadio8"
        Me.StruRadio8.Size = New System.Drawing.Size(87, 17)
        Me.StruRadio8.TabIndex = 7
        Me.StruRadio8.Text = "SubStructure"
        Me.StruRadio8.UseVisualStyleBackColor = True
        '
        'StruRadio7
        '
        Me.StruRadio7.AutoSize = True
        Me.StruRadio7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StruRadio7.Location = New System.Drawing.Point(672, 17)
        Me.StruRadio7.Name = "StruRadio7"
        Me.StruRadio7.Size = New System.Drawing.Size(87, 17)
        Me.StruRadio7.TabIndex = 6
        Me.StruRadio7.Text = "SubStructure"
        Me.StruRadio7.UseVisualStyleBackColor = True
        '
        'StruRadio6
        '
        Me.StruRadio6.AutoSize = True
        Me.StruRadio6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StruRadio6.Location = New System.Drawing.Point(566, 17)
        Me.StruRadio6.Name = "StruRadio6"
        Me.StruRadio6.Size = New System.Drawing.Size(99, 17)
        Me.StruRadio6.TabIndex = 5
        Me.StruRadio6.Text = "SubStructure12"
        Me.StruRadio6.UseVisualStyleBackColor = True
        '
        'StruRadio5
        '
        Me.StruRadio5.AutoSize = True
        Me.StruRadio5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StruRadio5.Location = New System.Drawing.Point(460, 16)
        Me.StruRadio5.Name = "StruRadio5"
        Me.StruRadio5.Size = New System.Drawing.Size(99, 17)
        Me.StruRadio5.TabIndex = 4
        Me.StruRadio5.Text = "SubStructure12"
        Me.StruRadio5.UseVisualStyleBackColor = True
        '
        'StruRadio4
        '
        Me.StruRadio4.AutoSize = True
        Me.StruRadio4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StruRadio4.Location = New System.Drawing.Point(355, 16)
        Me.StruRadio4.Name = "StruRadio4"
        Me.StruRadio4.Size = New System.Drawing.Size(99, 17)
        Me.StruRadio4.TabIndex = 3
        Me.StruRadio4.Text = "SubStructure12"
        Me.StruRadio4.UseVisualStyleBackColor = True
        '
        'StruRadio3
        '
        Me.StruRadio3.AutoSize = True
        Me.StruRadio3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StruRadio3.Location = New System.Drawing.Point(237, 16)
        Me.StruRadio3.Name = "StruRadio3"
        Me.StruRadio3.Size = New System.Drawing.Size(111, 17)
        Me.StruRadio3.TabIndex = 2
        Me.StruRadio3.Text = "SubStructure1234"
        Me.StruRadio3.UseVisualStyleBackColor = True
        '
        'StruRadio2
        '
        Me.StruRadio2.AutoSize = True
        Me.StruRadio2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StruRadio2.Location = New System.Drawing.Point(124, 16)
        Me.StruRadio2.Name = "StruRadio2"
        Me.StruRadio2.Size = New System.Drawing.Size(111, 17)
        Me.StruRadio2.TabIndex = 1
        Me.StruRadio2.Text = "SubStructure1234"
        Me.StruRadio2.UseVisualStyleBackColor = True
        '
        'StruRadio1
        '
        Me.StruRadio1.AutoSize = True
        Me.StruRadio1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StruRadio1.Location = New System.Drawing.Point(7, 16)
        Me.StruRadio1.Name = "StruRadio1"
        Me.StruRadio1.Size = New System.Drawing.Size(111, 17)
        Me.StruRadio1.TabIndex = 0
        Me.StruRadio1.Text = "SubStructure1234"
        Me.StruRadio1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ItemRadio6)
        Me.GroupBox1.Controls.Add(Me.ItemRadio5)
        Me.GroupBox1.Controls.Add(Me.ItemRadio4)
        Me.GroupBox1.Controls.Add(Me.ItemRadio3)
        Me.GroupBox1.Controls.Add(Me.ItemRadio2)
        Me.GroupBox1.Controls.Add(Me.ItemRadio1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(697, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(170, 133)
        Me.GroupBox1.TabIndex = 69
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Findings Type Group"
        '
        'ItemRadio6
        '
        Me.ItemRadio6.AutoSize = True
        Me.ItemRadio6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemRadio6.Location = New System.Drawing.Point(13, 111)
        Me.ItemRadio6.Name = "ItemRadio6"
        Me.ItemRadio6.Size = New System.Drawing.Size(132, 17)
        Me.ItemRadio6.TabIndex = 5
        Me.ItemRadio6.Text = "Subterranean Termites"
        Me.ItemRadio6.UseVisualStyleBackColor = True
        '
        'ItemRadio5
        '
        Me.ItemRadio5.AutoSize = True
        Me.ItemRadio5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemRadio5.Location = New System.Drawing.Point(13, 92)
        Me.ItemRadio5.Name = "ItemRadio5"
        Me.ItemRadio5.Size = New System.Drawing.Size(110, 17)
        Me.ItemRadio5.TabIndex = 4
        Me.ItemRadio5.Text = "Further Inspection"
        Me.ItemRadio5.UseVisualStyleBackColor = True
        '
        'ItemRadio4
        '
        Me.ItemRadio4.AutoSize = True
        Me.ItemRadio4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemRadio4.Location = New System.Drawing.Point(13, 73)
        Me.ItemRadio4.Name = "ItemRadio4"
        Me.ItemRadio4.Size = New System.Drawing.Size(62, 17)
        Me.ItemRadio4.TabIndex = 3
        Me.ItemRadio4.Text = "Radio 4"
        Me.ItemRadio4.UseVisualStyleBackColor = True
        '
        'ItemRadio3
        '
        Me.ItemRadio3.AutoSize = True
        Me.ItemRadio3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemRadio3.Location = New System.Drawing.Point(13, 55)
        Me.ItemRadio3.Name = "ItemRadio3"
        Me.ItemRadio3.Size = New System.Drawing.Size(62, 17)
        Me.ItemRadio3.TabIndex = 2
        Me.ItemRadio3.Text = "Radio 3"
        Me.ItemRadio3.UseVisualStyleBackColor = True
        '
        'ItemRadio2
        '
        Me.ItemRadio2.AutoSize = True
        Me.ItemRadio2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemRadio2.Location = New System.Drawing.Point(13, 36)
        Me.ItemRadio2.Name = "ItemRadio2"
        Me.ItemRadio2.Size = New System.Drawing.Size(62, 17)
        Me.ItemRadio2.TabIndex = 1
        Me.ItemRadio2.Text = "Radio 2"
        Me.ItemRadio2.UseVisualStyleBackColor = True
        '
        'ItemRadio1
        '
        Me.ItemRadio1.AutoSize = True
        Me.ItemRadio1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemRadio1.Location = New System.Drawing.Point(13, 17)
        Me.ItemRadio1.Name = "ItemRadio1"
        Me.ItemRadio1.Size = New System.Drawing.Size(62, 17)
        Me.ItemRadio1.TabIndex = 0
        Me.ItemRadio1.Text = "Radio 1"
        Me.ItemRadio1.UseVisualStyleBackColor = True
        '
        'CmdListNotes
        '
        Me.CmdListNotes.Location = New System.Drawing.Point(33, 280)
        Me.CmdListNotes.Name = "CmdListNotes"
        Me.CmdListNotes.Size = New System.Drawing.Size(25, 20)
        Me.CmdListNotes.TabIndex = 68
        Me.CmdListNotes.TabStop = False
        Me.CmdListNotes.Text = "..."
        Me.CmdListNotes.UseVisualStyleBackColor = True
        '
        'CmdListRecomm
        '
        Me.CmdListRecomm.Location = New System.Drawing.Point(33, 197)
        Me.CmdListRecomm.Name = "CmdListRecomm"
        Me.CmdListRecomm.Size = New System.Drawing.Size(25, 20)
        Me.CmdListRecomm.TabIndex = 67
        Me.CmdListRecomm.TabStop = False
        Me.CmdListRecomm.Text = "..."
        Me.CmdListRecomm.UseVisualStyleBackColor = True
        '
        'CmdListFindings
        '
        Me.CmdListFindings.Location = New System.Drawing.Point(16, 75)
        Me.CmdListFindings.Name = "CmdListFindings"
        Me.CmdListFindings.Size = New System.Drawing.Size(25, 20)
        Me.CmdListFindings.TabIndex = 66
        Me.CmdListFindings.TabStop = False
        Me.CmdListFindings.Text = "..."
        Me.CmdListFindings.UseVisualStyleBackColor = True
        '
        'Item_C_areacodeTextBox
        '
        Me.Item_C_areacodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Item_C_areacodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_areacode", True))
        Me.Item_C_areacodeTextBox.Location = New System.Drawing.Point(43, 25)
        Me.Item_C_areacodeTextBox.MaxLength = 3
        Me.Item_C_areacodeTextBox.Name = "Item_C_areacodeTextBox"
        Me.Item_C_areacodeTextBox.Size = New System.Drawing.Size(35, 20)
        Me.Item_C_areacodeTextBox.TabIndex = 0
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'M_SectionComBoBox
        '
        Me.M_SectionComBoBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_SectionComBoBox.Items.AddRange(New Object() {"Section I", "Section II", "Section III", "Section IV", "Section V", "Section VI", "Section VII", "Section VIII"})
        Me.M_SectionComBoBox.Location = New System.Drawing.Point(200, 25)
        Me.M_SectionComBoBox.MaxLength = 15
        Me.M_SectionComBoBox.Name = "M_SectionComBoBox"
        Me.M_SectionComBoBox.Size = New System.Drawing.Size(130, 21)
        Me.M_SectionComBoBox.TabIndex = 2
        '
        'Item_C_selnameTextBox
        '
        Me.Item_C_selnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_selname", True))
        Me.Item_C_selnameTextBox.Location = New System.Drawing.Point(236, 503)
        Me.Item_C_selnameTextBox.MaxLength = 45
        Me.Item_C_selnameTextBox.Name = "Item_C_selnameTextBox"
        Me.Item_C_selnameTextBox.ReadOnly = True
        Me.Item_C_selnameTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Item_C_selnameTextBox.TabIndex = 0
        Me.Item_C_selnameTextBox.TabStop = False
        '
        'Item_C_typefindingsTextBox
        '
        Me.Item_C_typefindingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_typefindings", True))
        Me.Item_C_typefindingsTextBox.Location = New System.Drawing.Point(853, 195)
        Me.Item_C_typefindingsTextBox.MaxLength = 1
        Me.Item_C_typefindingsTextBox.Name = "Item_C_typefindingsTextBox"
        Me.Item_C_typefindingsTextBox.ReadOnly = True
        Me.Item_C_typefindingsTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Item_C_typefindingsTextBox.TabIndex = 0
        Me.Item_C_typefindingsTextBox.TabStop = False
        '
        'Item_C_estimatedCheckBox
        '
        Me.Item_C_estimatedCheckBox.AutoSize = True
        Me.Item_C_estimatedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_estimated", True))
        Me.Item_C_estimatedCheckBox.Location = New System.Drawing.Point(484, 23)
        Me.Item_C_estimatedCheckBox.Name = "Item_C_estimatedCheckBox"
        Me.Item_C_estimatedCheckBox.Size = New System.Drawing.Size(95, 17)
        Me.Item_C_estimatedCheckBox.TabIndex = 4
        Me.Item_C_estimatedCheckBox.Text = "Item Estimated"
        Me.Item_C_estimatedCheckBox.UseVisualStyleBackColor = True
        '
        'Item_C_inspectedCheckBox
        '
        Me.Item_C_inspectedCheckBox.AutoSize = True
        Me.Item_C_inspectedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_inspected", True))
        Me.Item_C_inspectedCheckBox.Location = New System.Drawing.Point(363, 23)
        Me.Item_C_inspectedCheckBox.Name = "Item_C_inspectedCheckBox"
        Me.Item_C_inspectedCheckBox.Size = New System.Drawing.Size(96, 17)
        Me.Item_C_inspectedCheckBox.TabIndex = 3
        Me.Item_C_inspectedCheckBox.Text = "Item Inspected"
        Me.Item_C_inspectedCheckBox.UseVisualStyleBackColor = True
        '
        'Item_C_notesTextBox
        '
        Me.Item_C_notesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_notes", True))
        Me.Item_C_notesTextBox.Location = New System.Drawing.Point(60, 264)
        Me.Item_C_notesTextBox.MaxLength = 500
        Me.Item_C_notesTextBox.Multiline = True
        Me.Item_C_notesTextBox.Name = "Item_C_notesTextBox"
        Me.Item_C_notesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Item_C_notesTextBox.Size = New System.Drawing.Size(760, 60)
        Me.Item_C_notesTextBox.TabIndex = 14
        '
        'Item_C_rmdationTextBox
        '
        Me.Item_C_rmdationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_rmdation", True))
        Me.Item_C_rmdationTextBox.Location = New System.Drawing.Point(60, 197)
        Me.Item_C_rmdationTextBox.MaxLength = 500
        Me.Item_C_rmdationTextBox.Multiline = True
        Me.Item_C_rmdationTextBox.Name = "Item_C_rmdationTextBox"
        Me.Item_C_rmdationTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Item_C_rmdationTextBox.Size = New System.Drawing.Size(760, 60)
        Me.Item_C_rmdationTextBox.TabIndex = 13
        '
        'Item_C_findings3TextBox
        '
        Me.Item_C_findings3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_findings3", True))
        Me.Item_C_findings3TextBox.Location = New System.Drawing.Point(433, 102)
        Me.Item_C_findings3TextBox.MaxLength = 75
        Me.Item_C_findings3TextBox.Name = "Item_C_findings3TextBox"
        Me.Item_C_findings3TextBox.Size = New System.Drawing.Size(260, 20)
        Me.Item_C_findings3TextBox.TabIndex = 12
        '
        'Item_C_findings2TextBox
        '
        Me.Item_C_findings2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_findings2", True))
        Me.Item_C_findings2TextBox.Location = New System.Drawing.Point(124, 102)
        Me.Item_C_findings2TextBox.MaxLength = 50
        Me.Item_C_findings2TextBox.Name = "Item_C_findings2TextBox"
        Me.Item_C_findings2TextBox.Size = New System.Drawing.Size(175, 20)
        Me.Item_C_findings2TextBox.TabIndex = 11
        '
        'Item_C_findings1TextBox
        '
        Me.Item_C_findings1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_findings1", True))
        Me.Item_C_findings1TextBox.Location = New System.Drawing.Point(43, 76)
        Me.Item_C_findings1TextBox.MaxLength = 150
        Me.Item_C_findings1TextBox.Name = "Item_C_findings1TextBox"
        Me.Item_C_findings1TextBox.Size = New System.Drawing.Size(650, 20)
        Me.Item_C_findings1TextBox.TabIndex = 10
        '
        'Item_C_priceTextBox
        '
        Me.Item_C_priceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_price", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Item_C_priceTextBox.Location = New System.Drawing.Point(107, 25)
        Me.Item_C_priceTextBox.MaxLength = 14
        Me.Item_C_priceTextBox.Name = "Item_C_priceTextBox"
        Me.Item_C_priceTextBox.Size = New System.Drawing.Size(75, 20)
        Me.Item_C_priceTextBox.TabIndex = 1
        Me.Item_C_priceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Item_C_spare4CheckBox
        '
        Me.Item_C_spare4CheckBox.AutoSize = True
        Me.Item_C_spare4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_spare4", True))
        Me.Item_C_spare4CheckBox.Location = New System.Drawing.Point(593, 23)
        Me.Item_C_spare4CheckBox.Name = "Item_C_spare4CheckBox"
        Me.Item_C_spare4CheckBox.Size = New System.Drawing.Size(90, 17)
        Me.Item_C_spare4CheckBox.TabIndex = 5
        Me.Item_C_spare4CheckBox.Text = "Print Estimate"
        Me.Item_C_spare4CheckBox.UseVisualStyleBackColor = True
        '
        'Item_C_spare3TextBox
        '
        Me.Item_C_spare3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare3", True))
        Me.Item_C_spare3TextBox.Location = New System.Drawing.Point(205, 499)
        Me.Item_C_spare3TextBox.MaxLength = 10
        Me.Item_C_spare3TextBox.Name = "Item_C_spare3TextBox"
        Me.Item_C_spare3TextBox.ReadOnly = True
        Me.Item_C_spare3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.Item_C_spare3TextBox.TabIndex = 0
        Me.Item_C_spare3TextBox.TabStop = False
        '
        'Item_C_spare2TextBox
        '
        Me.Item_C_spare2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare2", True))
        Me.Item_C_spare2TextBox.Location = New System.Drawing.Point(194, 499)
        Me.Item_C_spare2TextBox.MaxLength = 5
        Me.Item_C_spare2TextBox.Name = "Item_C_spare2TextBox"
        Me.Item_C_spare2TextBox.ReadOnly = True
        Me.Item_C_spare2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.Item_C_spare2TextBox.TabIndex = 0
        Me.Item_C_spare2TextBox.TabStop = False
        '
        'Item_C_spare1TextBox
        '
        Me.Item_C_spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare1", True))
        Me.Item_C_spare1TextBox.Location = New System.Drawing.Point(184, 498)
        Me.Item_C_spare1TextBox.MaxLength = 50
        Me.Item_C_spare1TextBox.Name = "Item_C_spare1TextBox"
        Me.Item_C_spare1TextBox.ReadOnly = True
        Me.Item_C_spare1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.Item_C_spare1TextBox.TabIndex = 0
        Me.Item_C_spare1TextBox.TabStop = False
        '
        'Item_C_statcodeTextBox
        '
        Me.Item_C_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_statcode", True))
        Me.Item_C_statcodeTextBox.Location = New System.Drawing.Point(172, 498)
        Me.Item_C_statcodeTextBox.MaxLength = 1
        Me.Item_C_statcodeTextBox.Name = "Item_C_statcodeTextBox"
        Me.Item_C_statcodeTextBox.ReadOnly = True
        Me.Item_C_statcodeTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Item_C_statcodeTextBox.TabIndex = 0
        Me.Item_C_statcodeTextBox.TabStop = False
        '
        'Item_C_rptnoTextBox
        '
        Me.Item_C_rptnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_rptno", True))
        Me.Item_C_rptnoTextBox.Location = New System.Drawing.Point(162, 499)
        Me.Item_C_rptnoTextBox.MaxLength = 8
        Me.Item_C_rptnoTextBox.Name = "Item_C_rptnoTextBox"
        Me.Item_C_rptnoTextBox.ReadOnly = True
        Me.Item_C_rptnoTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Item_C_rptnoTextBox.TabIndex = 0
        Me.Item_C_rptnoTextBox.TabStop = False
        '
        'Item_C_keyidTextBox
        '
        Me.Item_C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_keyid", True))
        Me.Item_C_keyidTextBox.Location = New System.Drawing.Point(8, 498)
        Me.Item_C_keyidTextBox.MaxLength = 12
        Me.Item_C_keyidTextBox.Name = "Item_C_keyidTextBox"
        Me.Item_C_keyidTextBox.ReadOnly = True
        Me.Item_C_keyidTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_C_keyidTextBox.TabIndex = 0
        Me.Item_C_keyidTextBox.TabStop = False
        '
        'Item_C_sectionTextBox
        '
        Me.Item_C_sectionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_section", True))
        Me.Item_C_sectionTextBox.Location = New System.Drawing.Point(250, 500)
        Me.Item_C_sectionTextBox.MaxLength = 15
        Me.Item_C_sectionTextBox.Name = "Item_C_sectionTextBox"
        Me.Item_C_sectionTextBox.ReadOnly = True
        Me.Item_C_sectionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_C_sectionTextBox.TabIndex = 0
        Me.Item_C_sectionTextBox.TabStop = False
        '
        'DetailsDataGridView
        '
        Me.DetailsDataGridView.AllowUserToAddRows = False
        Me.DetailsDataGridView.AllowUserToDeleteRows = False
        Me.DetailsDataGridView.AllowUserToResizeColumns = False
        Me.DetailsDataGridView.AllowUserToResizeRows = False
        Me.DetailsDataGridView.AutoGenerateColumns = False
        Me.DetailsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2})
        Me.DetailsDataGridView.DataSource = Me.DetailsBindingSource
        Me.DetailsDataGridView.Location = New System.Drawing.Point(6, 328)
        Me.DetailsDataGridView.Name = "DetailsDataGridView"
        Me.DetailsDataGridView.ReadOnly = True
        Me.DetailsDataGridView.RowHeadersWidth = 20
        Me.DetailsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DetailsDataGridView.Size = New System.Drawing.Size(855, 164)
        Me.DetailsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_areacode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Area"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_price"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_section"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Sections"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_findings1"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Findings"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 150
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 350
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_findings2"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Findings (Area)"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 170
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_inspected"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Insp"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 40
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_estimated"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Estm"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Width = 40
        '
        'CmdDelete
        '
        Me.CmdDelete.Location = New System.Drawing.Point(787, 496)
        Me.CmdDelete.Name = "CmdDelete"
        Me.CmdDelete.Size = New System.Drawing.Size(75, 23)
        Me.CmdDelete.TabIndex = 0
        Me.CmdDelete.TabStop = False
        Me.CmdDelete.Text = "Delete"
        Me.CmdDelete.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(631, 496)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 51
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(397, 502)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 17)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Current Record...."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(709, 496)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 52
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Location = New System.Drawing.Point(553, 496)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.Size = New System.Drawing.Size(75, 23)
        Me.CmdAddNewRec.TabIndex = 50
        Me.CmdAddNewRec.Text = "Add"
        Me.CmdAddNewRec.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Controls.Add(Me.Item_C_typestruTextBox)
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4, Me.LineShape3, Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(870, 529)
        Me.ShapeContainer2.TabIndex = 34
        Me.ShapeContainer2.TabStop = False
        '
        'Item_C_typestruTextBox
        '
        Me.Item_C_typestruTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_typestru", True))
        Me.Item_C_typestruTextBox.Location = New System.Drawing.Point(854, 222)
        Me.Item_C_typestruTextBox.MaxLength = 1
        Me.Item_C_typestruTextBox.Name = "Item_C_typestruTextBox"
        Me.Item_C_typestruTextBox.ReadOnly = True
        Me.Item_C_typestruTextBox.Size = New System.Drawing.Size(10, 20)
        Me.Item_C_typestruTextBox.TabIndex = 0
        Me.Item_C_typestruTextBox.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 4
        Me.LineShape4.X2 = 862
        Me.LineShape4.Y1 = 176
        Me.LineShape4.Y2 = 176
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 13
        Me.LineShape3.X2 = 685
        Me.LineShape3.Y1 = 50
        Me.LineShape3.Y2 = 50
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 392
        Me.LineShape2.X2 = 861
        Me.LineShape2.Y1 = 522
        Me.LineShape2.Y2 = 522
        '
        'TabEstimate
        '
        Me.TabEstimate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabEstimate.Controls.Add(Label26)
        Me.TabEstimate.Controls.Add(Label25)
        Me.TabEstimate.Controls.Add(Me.C_notnote4TextBox)
        Me.TabEstimate.Controls.Add(Me.C_notnote3TextBox)
        Me.TabEstimate.Controls.Add(Me.C_notnote2TextBox)
        Me.TabEstimate.Controls.Add(Me.C_notnote1TextBox)
        Me.TabEstimate.Controls.Add(C_estamt1Label)
        Me.TabEstimate.Controls.Add(Me.C_estamt1TextBox)
        Me.TabEstimate.Controls.Add(Me.DetailsDataGridViewEst)
        Me.TabEstimate.Controls.Add(Me.ShapeContainer3)
        Me.TabEstimate.Location = New System.Drawing.Point(4, 22)
        Me.TabEstimate.Name = "TabEstimate"
        Me.TabEstimate.Size = New System.Drawing.Size(870, 529)
        Me.TabEstimate.TabIndex = 3
        Me.TabEstimate.Text = "Estimate"
        '
        'C_notnote4TextBox
        '
        Me.C_notnote4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_notnote4", True))
        Me.C_notnote4TextBox.Location = New System.Drawing.Point(52, 383)
        Me.C_notnote4TextBox.MaxLength = 100
        Me.C_notnote4TextBox.Name = "C_notnote4TextBox"
        Me.C_notnote4TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_notnote4TextBox.TabIndex = 3
        '
        'C_notnote3TextBox
        '
        Me.C_notnote3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_notnote3", True))
        Me.C_notnote3TextBox.Location = New System.Drawing.Point(52, 363)
        Me.C_notnote3TextBox.MaxLength = 100
        Me.C_notnote3TextBox.Name = "C_notnote3TextBox"
        Me.C_notnote3TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_notnote3TextBox.TabIndex = 2
        '
        'C_notnote2TextBox
        '
        Me.C_notnote2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_notnote2", True))
        Me.C_notnote2TextBox.Location = New System.Drawing.Point(52, 343)
        Me.C_notnote2TextBox.MaxLength = 100
        Me.C_notnote2TextBox.Name = "C_notnote2TextBox"
        Me.C_notnote2TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_notnote2TextBox.TabIndex = 1
        '
        'C_notnote1TextBox
        '
        Me.C_notnote1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_notnote1", True))
        Me.C_notnote1TextBox.Location = New System.Drawing.Point(52, 323)
        Me.C_notnote1TextBox.MaxLength = 100
        Me.C_notnote1TextBox.Name = "C_notnote1TextBox"
        Me.C_notnote1TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_notnote1TextBox.TabIndex = 0
        '
        'C_estamt1TextBox
        '
        Me.C_estamt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_estamt1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_estamt1TextBox.Location = New System.Drawing.Point(123, 270)
        Me.C_estamt1TextBox.MaxLength = 14
        Me.C_estamt1TextBox.Name = "C_estamt1TextBox"
        Me.C_estamt1TextBox.ReadOnly = True
        Me.C_estamt1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_estamt1TextBox.TabIndex = 2
        Me.C_estamt1TextBox.TabStop = False
        Me.C_estamt1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailsDataGridViewEst
        '
        Me.DetailsDataGridViewEst.AllowUserToAddRows = False
        Me.DetailsDataGridViewEst.AllowUserToDeleteRows = False
        Me.DetailsDataGridViewEst.AllowUserToResizeColumns = False
        Me.DetailsDataGridViewEst.AllowUserToResizeRows = False
        Me.DetailsDataGridViewEst.AutoGenerateColumns = False
        Me.DetailsDataGridViewEst.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DetailsDataGridViewEst.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DetailsDataGridViewEst.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5})
        Me.DetailsDataGridViewEst.DataSource = Me.DetailsBindingSourceEst
        Me.DetailsDataGridViewEst.Location = New System.Drawing.Point(53, 48)
        Me.DetailsDataGridViewEst.Name = "DetailsDataGridViewEst"
        Me.DetailsDataGridViewEst.ReadOnly = True
        Me.DetailsDataGridViewEst.RowHeadersWidth = 20
        Me.DetailsDataGridViewEst.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DetailsDataGridViewEst.Size = New System.Drawing.Size(485, 220)
        Me.DetailsDataGridViewEst.TabIndex = 0
        Me.DetailsDataGridViewEst.TabStop = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "c_areacode"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Item"
        Me.DataGridViewTextBoxColumn27.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 50
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "c_price"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn43.HeaderText = "Estimate"
        Me.DataGridViewTextBoxColumn43.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "c_section"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Section"
        Me.DataGridViewTextBoxColumn44.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "c_inspected"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Inspected"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "c_estimated"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Estimated"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        '
        'DetailsBindingSourceEst
        '
        Me.DetailsBindingSourceEst.DataMember = "Details"
        Me.DetailsBindingSourceEst.DataSource = Me.GalsaBexDataSet
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Controls.Add(Me.C_escphonesTextBox)
        Me.ShapeContainer3.Controls.Add(Me.C_escaddressTextBox)
        Me.ShapeContainer3.Controls.Add(Me.C_escofficeTextBox)
        Me.ShapeContainer3.Controls.Add(Me.C_esccompanyTextBox)
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape6, Me.LineShape5})
        Me.ShapeContainer3.Size = New System.Drawing.Size(870, 529)
        Me.ShapeContainer3.TabIndex = 13
        Me.ShapeContainer3.TabStop = False
        '
        'C_escphonesTextBox
        '
        Me.C_escphonesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_escphones", True))
        Me.C_escphonesTextBox.Location = New System.Drawing.Point(568, 479)
        Me.C_escphonesTextBox.MaxLength = 60
        Me.C_escphonesTextBox.Name = "C_escphonesTextBox"
        Me.C_escphonesTextBox.ReadOnly = True
        Me.C_escphonesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_escphonesTextBox.TabIndex = 0
        Me.C_escphonesTextBox.TabStop = False
        '
        'C_escaddressTextBox
        '
        Me.C_escaddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_escaddress", True))
        Me.C_escaddressTextBox.Location = New System.Drawing.Point(568, 457)
        Me.C_escaddressTextBox.MaxLength = 75
        Me.C_escaddressTextBox.Name = "C_escaddressTextBox"
        Me.C_escaddressTextBox.ReadOnly = True
        Me.C_escaddressTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_escaddressTextBox.TabIndex = 0
        Me.C_escaddressTextBox.TabStop = False
        '
        'C_escofficeTextBox
        '
        Me.C_escofficeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_escoffice", True))
        Me.C_escofficeTextBox.Location = New System.Drawing.Point(568, 436)
        Me.C_escofficeTextBox.MaxLength = 35
        Me.C_escofficeTextBox.Name = "C_escofficeTextBox"
        Me.C_escofficeTextBox.ReadOnly = True
        Me.C_escofficeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_escofficeTextBox.TabIndex = 0
        Me.C_escofficeTextBox.TabStop = False
        '
        'C_esccompanyTextBox
        '
        Me.C_esccompanyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_esccompany", True))
        Me.C_esccompanyTextBox.Location = New System.Drawing.Point(567, 415)
        Me.C_esccompanyTextBox.MaxLength = 35
        Me.C_esccompanyTextBox.Name = "C_esccompanyTextBox"
        Me.C_esccompanyTextBox.ReadOnly = True
        Me.C_esccompanyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_esccompanyTextBox.TabIndex = 0
        Me.C_esccompanyTextBox.TabStop = False
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 17
        Me.LineShape6.X2 = 854
        Me.LineShape6.Y1 = 14
        Me.LineShape6.Y2 = 14
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 17
        Me.LineShape5.X2 = 854
        Me.LineShape5.Y1 = 297
        Me.LineShape5.Y2 = 297
        '
        'TabComplete
        '
        Me.TabComplete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabComplete.Controls.Add(Me.m_HeadPartBb)
        Me.TabComplete.Controls.Add(Me.m_HeadPartBa)
        Me.TabComplete.Controls.Add(Me.m_HeadRemarks)
        Me.TabComplete.Controls.Add(Label29)
        Me.TabComplete.Controls.Add(Label28)
        Me.TabComplete.Controls.Add(Me.m_HeadCompleteTwo)
        Me.TabComplete.Controls.Add(C_costamt5Label)
        Me.TabComplete.Controls.Add(Me.C_costamt5TextBox)
        Me.TabComplete.Controls.Add(C_costamt4Label)
        Me.TabComplete.Controls.Add(Me.C_costamt4TextBox)
        Me.TabComplete.Controls.Add(C_costamt3Label)
        Me.TabComplete.Controls.Add(Me.C_costamt3TextBox)
        Me.TabComplete.Controls.Add(C_costamt2Label)
        Me.TabComplete.Controls.Add(Me.C_costamt2TextBox)
        Me.TabComplete.Controls.Add(C_costamt1Label)
        Me.TabComplete.Controls.Add(Me.C_costamt1TextBox)
        Me.TabComplete.Controls.Add(Me.C_remarks3TextBox)
        Me.TabComplete.Controls.Add(Me.C_remarks2TextBox)
        Me.TabComplete.Controls.Add(Me.C_remarks1TextBox)
        Me.TabComplete.Controls.Add(Me.C_ncompnote3TextBox)
        Me.TabComplete.Controls.Add(Me.C_ncompnote2TextBox)
        Me.TabComplete.Controls.Add(Me.C_ncompnote1TextBox)
        Me.TabComplete.Controls.Add(Me.C_scompnote3TextBox)
        Me.TabComplete.Controls.Add(Me.C_scompnote2TextBox)
        Me.TabComplete.Controls.Add(Me.C_scompnote1TextBox)
        Me.TabComplete.Controls.Add(Me.C_compnote3TextBox)
        Me.TabComplete.Controls.Add(Me.C_compnote2TextBox)
        Me.TabComplete.Controls.Add(Me.m_HeadCompleteOne)
        Me.TabComplete.Controls.Add(Me.C_compnote1TextBox)
        Me.TabComplete.Controls.Add(Me.m_HeadCompletedDate)
        Me.TabComplete.Controls.Add(Me.C_dtedoneDateTimePicker)
        Me.TabComplete.Controls.Add(Me.ShapeContainer4)
        Me.TabComplete.Location = New System.Drawing.Point(4, 22)
        Me.TabComplete.Name = "TabComplete"
        Me.TabComplete.Size = New System.Drawing.Size(870, 529)
        Me.TabComplete.TabIndex = 4
        Me.TabComplete.Text = "Complete"
        '
        'm_HeadPartBb
        '
        Me.m_HeadPartBb.AutoSize = True
        Me.m_HeadPartBb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadPartBb.Location = New System.Drawing.Point(583, 166)
        Me.m_HeadPartBb.Name = "m_HeadPartBb"
        Me.m_HeadPartBb.Size = New System.Drawing.Size(27, 30)
        Me.m_HeadPartBb.TabIndex = 37
        Me.m_HeadPartBb.Text = "DT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WF"
        '
        'm_HeadPartBa
        '
        Me.m_HeadPartBa.AutoSize = True
        Me.m_HeadPartBa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_HeadPartBa.Location = New System.Drawing.Point(582, 79)
        Me.m_HeadPartBa.Name = "m_HeadPartBa"
        Me.m_HeadPartBa.Size = New System.Drawing.Size(34, 45)
        Me.m_HeadPartBa.TabIndex = 36
        Me.m_HeadPartBa.Text = "ST" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PPB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WB"
        '
        'C_costamt5TextBox
        '
        Me.C_costamt5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_costamt5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_costamt5TextBox.Location = New System.Drawing.Point(492, 411)
        Me.C_costamt5TextBox.MaxLength = 14
        Me.C_costamt5TextBox.Name = "C_costamt5TextBox"
        Me.C_costamt5TextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_costamt5TextBox.TabIndex = 18
        Me.C_costamt5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_costamt4TextBox
        '
        Me.C_costamt4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_costamt4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_costamt4TextBox.Location = New System.Drawing.Point(493, 299)
        Me.C_costamt4TextBox.MaxLength = 14
        Me.C_costamt4TextBox.Name = "C_costamt4TextBox"
        Me.C_costamt4TextBox.ReadOnly = True
        Me.C_costamt4TextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_costamt4TextBox.TabIndex = 13
        Me.C_costamt4TextBox.TabStop = False
        Me.C_costamt4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_costamt3TextBox
        '
        Me.C_costamt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_costamt3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_costamt3TextBox.Location = New System.Drawing.Point(493, 277)
        Me.C_costamt3TextBox.MaxLength = 14
        Me.C_costamt3TextBox.Name = "C_costamt3TextBox"
        Me.C_costamt3TextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_costamt3TextBox.TabIndex = 12
        Me.C_costamt3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_costamt2TextBox
        '
        Me.C_costamt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_costamt2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_costamt2TextBox.Location = New System.Drawing.Point(493, 255)
        Me.C_costamt2TextBox.MaxLength = 14
        Me.C_costamt2TextBox.Name = "C_costamt2TextBox"
        Me.C_costamt2TextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_costamt2TextBox.TabIndex = 11
        Me.C_costamt2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_costamt1TextBox
        '
        Me.C_costamt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_costamt1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_costamt1TextBox.Location = New System.Drawing.Point(493, 234)
        Me.C_costamt1TextBox.MaxLength = 14
        Me.C_costamt1TextBox.Name = "C_costamt1TextBox"
        Me.C_costamt1TextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_costamt1TextBox.TabIndex = 10
        Me.C_costamt1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_remarks3TextBox
        '
        Me.C_remarks3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_remarks3", True))
        Me.C_remarks3TextBox.Location = New System.Drawing.Point(30, 495)
        Me.C_remarks3TextBox.MaxLength = 100
        Me.C_remarks3TextBox.Name = "C_remarks3TextBox"
        Me.C_remarks3TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_remarks3TextBox.TabIndex = 21
        '
        'C_remarks2TextBox
        '
        Me.C_remarks2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_remarks2", True))
        Me.C_remarks2TextBox.Location = New System.Drawing.Point(30, 475)
        Me.C_remarks2TextBox.MaxLength = 100
        Me.C_remarks2TextBox.Name = "C_remarks2TextBox"
        Me.C_remarks2TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_remarks2TextBox.TabIndex = 20
        '
        'C_remarks1TextBox
        '
        Me.C_remarks1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_remarks1", True))
        Me.C_remarks1TextBox.Location = New System.Drawing.Point(30, 455)
        Me.C_remarks1TextBox.MaxLength = 100
        Me.C_remarks1TextBox.Name = "C_remarks1TextBox"
        Me.C_remarks1TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_remarks1TextBox.TabIndex = 19
        '
        'C_ncompnote3TextBox
        '
        Me.C_ncompnote3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ncompnote3", True))
        Me.C_ncompnote3TextBox.Location = New System.Drawing.Point(30, 386)
        Me.C_ncompnote3TextBox.MaxLength = 100
        Me.C_ncompnote3TextBox.Name = "C_ncompnote3TextBox"
        Me.C_ncompnote3TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_ncompnote3TextBox.TabIndex = 17
        '
        'C_ncompnote2TextBox
        '
        Me.C_ncompnote2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ncompnote2", True))
        Me.C_ncompnote2TextBox.Location = New System.Drawing.Point(30, 365)
        Me.C_ncompnote2TextBox.MaxLength = 100
        Me.C_ncompnote2TextBox.Name = "C_ncompnote2TextBox"
        Me.C_ncompnote2TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_ncompnote2TextBox.TabIndex = 16
        '
        'C_ncompnote1TextBox
        '
        Me.C_ncompnote1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ncompnote1", True))
        Me.C_ncompnote1TextBox.Location = New System.Drawing.Point(30, 344)
        Me.C_ncompnote1TextBox.MaxLength = 100
        Me.C_ncompnote1TextBox.Name = "C_ncompnote1TextBox"
        Me.C_ncompnote1TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_ncompnote1TextBox.TabIndex = 15
        '
        'C_scompnote3TextBox
        '
        Me.C_scompnote3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_scompnote3", True))
        Me.C_scompnote3TextBox.Location = New System.Drawing.Point(30, 203)
        Me.C_scompnote3TextBox.MaxLength = 100
        Me.C_scompnote3TextBox.Name = "C_scompnote3TextBox"
        Me.C_scompnote3TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_scompnote3TextBox.TabIndex = 6
        '
        'C_scompnote2TextBox
        '
        Me.C_scompnote2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_scompnote2", True))
        Me.C_scompnote2TextBox.Location = New System.Drawing.Point(30, 182)
        Me.C_scompnote2TextBox.MaxLength = 100
        Me.C_scompnote2TextBox.Name = "C_scompnote2TextBox"
        Me.C_scompnote2TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_scompnote2TextBox.TabIndex = 5
        '
        'C_scompnote1TextBox
        '
        Me.C_scompnote1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_scompnote1", True))
        Me.C_scompnote1TextBox.Location = New System.Drawing.Point(30, 161)
        Me.C_scompnote1TextBox.MaxLength = 100
        Me.C_scompnote1TextBox.Name = "C_scompnote1TextBox"
        Me.C_scompnote1TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_scompnote1TextBox.TabIndex = 4
        '
        'C_compnote3TextBox
        '
        Me.C_compnote3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_compnote3", True))
        Me.C_compnote3TextBox.Location = New System.Drawing.Point(29, 112)
        Me.C_compnote3TextBox.MaxLength = 100
        Me.C_compnote3TextBox.Name = "C_compnote3TextBox"
        Me.C_compnote3TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_compnote3TextBox.TabIndex = 3
        '
        'C_compnote2TextBox
        '
        Me.C_compnote2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_compnote2", True))
        Me.C_compnote2TextBox.Location = New System.Drawing.Point(29, 92)
        Me.C_compnote2TextBox.MaxLength = 100
        Me.C_compnote2TextBox.Name = "C_compnote2TextBox"
        Me.C_compnote2TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_compnote2TextBox.TabIndex = 2
        '
        'C_compnote1TextBox
        '
        Me.C_compnote1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_compnote1", True))
        Me.C_compnote1TextBox.Location = New System.Drawing.Point(29, 72)
        Me.C_compnote1TextBox.MaxLength = 100
        Me.C_compnote1TextBox.Name = "C_compnote1TextBox"
        Me.C_compnote1TextBox.Size = New System.Drawing.Size(550, 20)
        Me.C_compnote1TextBox.TabIndex = 1
        '
        'C_dtedoneDateTimePicker
        '
        Me.C_dtedoneDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dtedone", True))
        Me.C_dtedoneDateTimePicker.Location = New System.Drawing.Point(379, 23)
        Me.C_dtedoneDateTimePicker.Name = "C_dtedoneDateTimePicker"
        Me.C_dtedoneDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.C_dtedoneDateTimePicker.TabIndex = 0
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7})
        Me.ShapeContainer4.Size = New System.Drawing.Size(870, 529)
        Me.ShapeContainer4.TabIndex = 35
        Me.ShapeContainer4.TabStop = False
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 17
        Me.LineShape12.X2 = 854
        Me.LineShape12.Y1 = 50
        Me.LineShape12.Y2 = 50
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 17
        Me.LineShape11.X2 = 854
        Me.LineShape11.Y1 = 139
        Me.LineShape11.Y2 = 139
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 17
        Me.LineShape10.X2 = 854
        Me.LineShape10.Y1 = 228
        Me.LineShape10.Y2 = 228
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 17
        Me.LineShape9.X2 = 854
        Me.LineShape9.Y1 = 324
        Me.LineShape9.Y2 = 324
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 17
        Me.LineShape8.X2 = 854
        Me.LineShape8.Y1 = 436
        Me.LineShape8.Y2 = 436
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 17
        Me.LineShape7.X2 = 854
        Me.LineShape7.Y1 = 520
        Me.LineShape7.Y2 = 520
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.CountItem = Nothing
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 589)
        Me.BaseBindingNavigator.MoveFirstItem = Nothing
        Me.BaseBindingNavigator.MoveLastItem = Nothing
        Me.BaseBindingNavigator.MoveNextItem = Nothing
        Me.BaseBindingNavigator.MovePreviousItem = Nothing
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Nothing
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(884, 25)
        Me.BaseBindingNavigator.TabIndex = 95
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Image = CType(resources.GetObject("CmdSaveAll.Image"), System.Drawing.Image)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(68, 22)
        Me.CmdSaveAll.Text = "Save All"
        Me.CmdSaveAll.ToolTipText = "Save all changes back to Data Store"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdRefresh
        '
        Me.CmdRefresh.Image = My.Resources.Resources.Refresh
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(66, 22)
        Me.CmdRefresh.Text = "Refresh"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'C_dteaddedTextBox
        '
        Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteaddedTextBox.Location = New System.Drawing.Point(413, 4)
        Me.C_dteaddedTextBox.MaxLength = 35
        Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
        Me.C_dteaddedTextBox.ReadOnly = True
        Me.C_dteaddedTextBox.Size = New System.Drawing.Size(130, 20)
        Me.C_dteaddedTextBox.TabIndex = 0
        Me.C_dteaddedTextBox.TabStop = False
        Me.C_dteaddedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_dteupdatedTextBox
        '
        Me.C_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteupdatedTextBox.Location = New System.Drawing.Point(604, 4)
        Me.C_dteupdatedTextBox.MaxLength = 35
        Me.C_dteupdatedTextBox.Name = "C_dteupdatedTextBox"
        Me.C_dteupdatedTextBox.ReadOnly = True
        Me.C_dteupdatedTextBox.Size = New System.Drawing.Size(130, 20)
        Me.C_dteupdatedTextBox.TabIndex = 0
        Me.C_dteupdatedTextBox.TabStop = False
        Me.C_dteupdatedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddressTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManager.MasterTableAdapter = Me.MasterTableAdapter
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysDataTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
        '
        'SysDataBindingSource
        '
        Me.SysDataBindingSource.DataMember = "SysData"
        Me.SysDataBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'SysDataTableAdapter
        '
        Me.SysDataTableAdapter.ClearBeforeFill = True
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'SysRptDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 614)
        Me.Controls.Add(C_dteupdatedLabel)
        Me.Controls.Add(Me.C_dteupdatedTextBox)
        Me.Controls.Add(C_dteaddedLabel)
        Me.Controls.Add(Me.C_dteaddedTextBox)
        Me.Controls.Add(Me.C_rptnoTextBox)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "SysRptDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report Details"
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabMaster.ResumeLayout(False)
        Me.TabMaster.PerformLayout()
        Me.TabDiagram.ResumeLayout(False)
        Me.TabDiagram.PerformLayout()
        CType(Me.m_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabFindings.ResumeLayout(False)
        Me.TabFindings.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShapeContainer2.ResumeLayout(False)
        Me.ShapeContainer2.PerformLayout()
        Me.TabEstimate.ResumeLayout(False)
        Me.TabEstimate.PerformLayout()
        CType(Me.DetailsDataGridViewEst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSourceEst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShapeContainer3.ResumeLayout(False)
        Me.ShapeContainer3.PerformLayout()
        Me.TabComplete.ResumeLayout(False)
        Me.TabComplete.PerformLayout()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
