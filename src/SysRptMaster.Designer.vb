<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysRptMaster
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim C_rptnoLabel As System.Windows.Forms.Label
        Dim C_escnoLabel As System.Windows.Forms.Label
        Dim C_dteaddedLabel As System.Windows.Forms.Label
        Dim C_srvaddr1Label As System.Windows.Forms.Label
        Dim C_bnameLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SysRptMaster))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdEdit = New System.Windows.Forms.Button()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.C_dteclosedTextBox = New System.Windows.Forms.TextBox()
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.C_bnameTextBox = New System.Windows.Forms.TextBox()
        Me.C_srvaddr1TextBox = New System.Windows.Forms.TextBox()
        Me.C_dteaddedDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.C_escrownoTextBox = New System.Windows.Forms.TextBox()
        Me.C_rptnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_statcodeTextBox = New System.Windows.Forms.TextBox()
        Me.MasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.c_rptno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_escno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_bname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_srvaddr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_dteadded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdAddNewRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdDeleteRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdEditRpt = New System.Windows.Forms.Button()
        Me.CmdPrintList = New System.Windows.Forms.Button()
        Me.CmdClearList = New System.Windows.Forms.Button()
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager()
        Me.DetailsTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.DetailsTableAdapter()
        Me.MasterTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.MasterTableAdapter()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LoadDataThread1 = New GalsaBex.LoadDataThread(Me.components)
        C_rptnoLabel = New System.Windows.Forms.Label()
        C_escnoLabel = New System.Windows.Forms.Label()
        C_dteaddedLabel = New System.Windows.Forms.Label()
        C_srvaddr1Label = New System.Windows.Forms.Label()
        C_bnameLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Me.ShapeContainer1.SuspendLayout()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C_rptnoLabel
        '
        C_rptnoLabel.AutoSize = True
        C_rptnoLabel.Location = New System.Drawing.Point(6, 37)
        C_rptnoLabel.Name = "C_rptnoLabel"
        C_rptnoLabel.Size = New System.Drawing.Size(82, 13)
        C_rptnoLabel.TabIndex = 0
        C_rptnoLabel.Text = "Report Number:"
        '
        'C_escnoLabel
        '
        C_escnoLabel.AutoSize = True
        C_escnoLabel.Location = New System.Drawing.Point(7, 59)
        C_escnoLabel.Name = "C_escnoLabel"
        C_escnoLabel.Size = New System.Drawing.Size(85, 13)
        C_escnoLabel.TabIndex = 4
        C_escnoLabel.Text = "Escrow Number:"
        '
        'C_dteaddedLabel
        '
        C_dteaddedLabel.AutoSize = True
        C_dteaddedLabel.Location = New System.Drawing.Point(216, 41)
        C_dteaddedLabel.Name = "C_dteaddedLabel"
        C_dteaddedLabel.Size = New System.Drawing.Size(67, 13)
        C_dteaddedLabel.TabIndex = 5
        C_dteaddedLabel.Text = "Create Date:"
        '
        'C_srvaddr1Label
        '
        C_srvaddr1Label.AutoSize = True
        C_srvaddr1Label.Location = New System.Drawing.Point(7, 85)
        C_srvaddr1Label.Name = "C_srvaddr1Label"
        C_srvaddr1Label.Size = New System.Drawing.Size(87, 13)
        C_srvaddr1Label.TabIndex = 6
        C_srvaddr1Label.Text = "Service Address:"
        '
        'C_bnameLabel
        '
        C_bnameLabel.AutoSize = True
        C_bnameLabel.Location = New System.Drawing.Point(31, 109)
        C_bnameLabel.Name = "C_bnameLabel"
        C_bnameLabel.Size = New System.Drawing.Size(63, 13)
        C_bnameLabel.TabIndex = 8
        C_bnameLabel.Text = "Ordered By:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(300, 109)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(41, 13)
        Label3.TabIndex = 11
        Label3.Text = "(Name)"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(268, 85)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(65, 13)
        Label4.TabIndex = 10
        Label4.Text = "(Street Only)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(241, 322)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Current Record...."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(543, 316)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 28
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(465, 316)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 26
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(387, 316)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdEdit.TabIndex = 27
        Me.CmdEdit.Text = "Process"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 243
        Me.LineShape2.X2 = 617
        Me.LineShape2.Y1 = 343
        Me.LineShape2.Y2 = 343
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Controls.Add(Me.C_dteclosedTextBox)
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(624, 372)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'C_dteclosedTextBox
        '
        Me.C_dteclosedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteclosed", True))
        Me.C_dteclosedTextBox.Location = New System.Drawing.Point(15, 323)
        Me.C_dteclosedTextBox.Name = "C_dteclosedTextBox"
        Me.C_dteclosedTextBox.ReadOnly = True
        Me.C_dteclosedTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_dteclosedTextBox.TabIndex = 0
        Me.C_dteclosedTextBox.TabStop = False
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
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 7
        Me.LineShape1.X2 = 472
        Me.LineShape1.Y1 = 27
        Me.LineShape1.Y2 = 27
        '
        'C_bnameTextBox
        '
        Me.C_bnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_bname", True))
        Me.C_bnameTextBox.Location = New System.Drawing.Point(97, 106)
        Me.C_bnameTextBox.MaxLength = 50
        Me.C_bnameTextBox.Name = "C_bnameTextBox"
        Me.C_bnameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.C_bnameTextBox.TabIndex = 2
        '
        'C_srvaddr1TextBox
        '
        Me.C_srvaddr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_srvaddr1", True))
        Me.C_srvaddr1TextBox.Location = New System.Drawing.Point(97, 81)
        Me.C_srvaddr1TextBox.MaxLength = 40
        Me.C_srvaddr1TextBox.Name = "C_srvaddr1TextBox"
        Me.C_srvaddr1TextBox.Size = New System.Drawing.Size(170, 20)
        Me.C_srvaddr1TextBox.TabIndex = 1
        '
        'C_dteaddedDateTimePicker
        '
        Me.C_dteaddedDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dteadded", True))
        Me.C_dteaddedDateTimePicker.Location = New System.Drawing.Point(218, 56)
        Me.C_dteaddedDateTimePicker.Name = "C_dteaddedDateTimePicker"
        Me.C_dteaddedDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.C_dteaddedDateTimePicker.TabIndex = 0
        Me.C_dteaddedDateTimePicker.TabStop = False
        '
        'C_escrownoTextBox
        '
        Me.C_escrownoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_escrowno", True))
        Me.C_escrownoTextBox.Location = New System.Drawing.Point(97, 56)
        Me.C_escrownoTextBox.MaxLength = 30
        Me.C_escrownoTextBox.Name = "C_escrownoTextBox"
        Me.C_escrownoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_escrownoTextBox.TabIndex = 0
        '
        'C_rptnoTextBox
        '
        Me.C_rptnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_rptno", True))
        Me.C_rptnoTextBox.Location = New System.Drawing.Point(97, 34)
        Me.C_rptnoTextBox.MaxLength = 8
        Me.C_rptnoTextBox.Name = "C_rptnoTextBox"
        Me.C_rptnoTextBox.ReadOnly = True
        Me.C_rptnoTextBox.Size = New System.Drawing.Size(70, 20)
        Me.C_rptnoTextBox.TabIndex = 0
        Me.C_rptnoTextBox.TabStop = False
        Me.C_rptnoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_statcodeTextBox
        '
        Me.C_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_statcode", True))
        Me.C_statcodeTextBox.Location = New System.Drawing.Point(4, 323)
        Me.C_statcodeTextBox.MaxLength = 1
        Me.C_statcodeTextBox.Name = "C_statcodeTextBox"
        Me.C_statcodeTextBox.ReadOnly = True
        Me.C_statcodeTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_statcodeTextBox.TabIndex = 6
        Me.C_statcodeTextBox.TabStop = False
        '
        'MasterDataGridView
        '
        Me.MasterDataGridView.AllowUserToAddRows = False
        Me.MasterDataGridView.AllowUserToDeleteRows = False
        Me.MasterDataGridView.AllowUserToResizeColumns = False
        Me.MasterDataGridView.AllowUserToResizeRows = False
        Me.MasterDataGridView.AutoGenerateColumns = False
        Me.MasterDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.MasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.c_rptno, Me.c_escno, Me.c_bname, Me.c_srvaddr1, Me.c_dteadded, Me.DataGridViewTextBoxColumn4})
        Me.MasterDataGridView.DataSource = Me.MasterBindingSource
        Me.MasterDataGridView.Location = New System.Drawing.Point(3, 153)
        Me.MasterDataGridView.Name = "MasterDataGridView"
        Me.MasterDataGridView.ReadOnly = True
        Me.MasterDataGridView.RowHeadersWidth = 20
        Me.MasterDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MasterDataGridView.Size = New System.Drawing.Size(615, 159)
        Me.MasterDataGridView.TabIndex = 0
        Me.MasterDataGridView.TabStop = False
        '
        'c_rptno
        '
        Me.c_rptno.DataPropertyName = "c_rptno"
        Me.c_rptno.HeaderText = "Rpt No."
        Me.c_rptno.MaxInputLength = 8
        Me.c_rptno.Name = "c_rptno"
        Me.c_rptno.ReadOnly = True
        Me.c_rptno.Width = 70
        '
        'c_escno
        '
        Me.c_escno.DataPropertyName = "c_escrowno"
        Me.c_escno.HeaderText = "Escrow No."
        Me.c_escno.MaxInputLength = 30
        Me.c_escno.Name = "c_escno"
        Me.c_escno.ReadOnly = True
        '
        'c_bname
        '
        Me.c_bname.DataPropertyName = "c_bname"
        Me.c_bname.HeaderText = "Order By"
        Me.c_bname.MaxInputLength = 45
        Me.c_bname.Name = "c_bname"
        Me.c_bname.ReadOnly = True
        Me.c_bname.Width = 135
        '
        'c_srvaddr1
        '
        Me.c_srvaddr1.DataPropertyName = "c_srvaddr1"
        Me.c_srvaddr1.HeaderText = "Srv Address"
        Me.c_srvaddr1.MaxInputLength = 40
        Me.c_srvaddr1.Name = "c_srvaddr1"
        Me.c_srvaddr1.ReadOnly = True
        Me.c_srvaddr1.Width = 135
        '
        'c_dteadded
        '
        Me.c_dteadded.DataPropertyName = "c_dteadded"
        DataGridViewCellStyle1.Format = "D"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.c_dteadded.DefaultCellStyle = DataGridViewCellStyle1
        Me.c_dteadded.HeaderText = "Create Date"
        Me.c_dteadded.MaxInputLength = 20
        Me.c_dteadded.Name = "c_dteadded"
        Me.c_dteadded.ReadOnly = True
        Me.c_dteadded.Width = 140
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_statcode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "c_statcode"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(537, 9)
        Me.C_keyidTextBox.MaxLength = 15
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(75, 20)
        Me.C_keyidTextBox.TabIndex = 0
        Me.C_keyidTextBox.TabStop = False
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(4, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(214, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Form Header Setup in Load...."
        Me.ToolTip1.SetToolTip(Me.FormHeader, "Shopping List Header, use this maintenance screen to add/edit/delete your shoppi" & _
                "ng list." & ControlChars.CrLf)
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.MasterBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdAddNewRec, Me.ToolStripSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 347)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(624, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'CmdMoveFirstRec
        '
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveFirstRec.Image = CType(resources.GetObject("CmdMoveFirstRec.Image"), System.Drawing.Image)
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveFirstRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveFirstRec.Text = "Move first"
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMovePrvRec.Image = CType(resources.GetObject("CmdMovePrvRec.Image"), System.Drawing.Image)
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.RightToLeftAutoMirrorImage = True
        Me.CmdMovePrvRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMovePrvRec.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveNextRec.Image = CType(resources.GetObject("CmdMoveNextRec.Image"), System.Drawing.Image)
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveNextRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveNextRec.Text = "Move next"
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveLastRec.Image = CType(resources.GetObject("CmdMoveLastRec.Image"), System.Drawing.Image)
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveLastRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveLastRec.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Image = CType(resources.GetObject("CmdAddNewRec.Image"), System.Drawing.Image)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.RightToLeftAutoMirrorImage = True
        Me.CmdAddNewRec.Size = New System.Drawing.Size(49, 22)
        Me.CmdAddNewRec.Text = "Add"
        Me.CmdAddNewRec.ToolTipText = "Add a new record"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdDeleteRec
        '
        Me.CmdDeleteRec.Image = CType(resources.GetObject("CmdDeleteRec.Image"), System.Drawing.Image)
        Me.CmdDeleteRec.Name = "CmdDeleteRec"
        Me.CmdDeleteRec.RightToLeftAutoMirrorImage = True
        Me.CmdDeleteRec.Size = New System.Drawing.Size(60, 22)
        Me.CmdDeleteRec.Text = "Delete"
        Me.CmdDeleteRec.ToolTipText = "Delete this current record"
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
        'CmdEditRpt
        '
        Me.CmdEditRpt.Image = My.Resources.Resources.ShoppingList1
        Me.CmdEditRpt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CmdEditRpt.Location = New System.Drawing.Point(494, 51)
        Me.CmdEditRpt.Name = "CmdEditRpt"
        Me.CmdEditRpt.Size = New System.Drawing.Size(125, 23)
        Me.CmdEditRpt.TabIndex = 3
        Me.CmdEditRpt.Text = "Edit Reports"
        Me.CmdEditRpt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CmdEditRpt.UseVisualStyleBackColor = True
        '
        'CmdPrintList
        '
        Me.CmdPrintList.Image = My.Resources.Resources.Print
        Me.CmdPrintList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CmdPrintList.Location = New System.Drawing.Point(494, 83)
        Me.CmdPrintList.Name = "CmdPrintList"
        Me.CmdPrintList.Size = New System.Drawing.Size(125, 23)
        Me.CmdPrintList.TabIndex = 4
        Me.CmdPrintList.Text = "Print Reports"
        Me.CmdPrintList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CmdPrintList.UseVisualStyleBackColor = True
        '
        'CmdClearList
        '
        Me.CmdClearList.Image = My.Resources.Resources.ClearShopList
        Me.CmdClearList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CmdClearList.Location = New System.Drawing.Point(494, 115)
        Me.CmdClearList.Name = "CmdClearList"
        Me.CmdClearList.Size = New System.Drawing.Size(125, 23)
        Me.CmdClearList.TabIndex = 5
        Me.CmdClearList.Text = "Close To History"
        Me.CmdClearList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CmdClearList.UseVisualStyleBackColor = True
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
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'SysRptMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 372)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label4)
        Me.Controls.Add(C_bnameLabel)
        Me.Controls.Add(Me.C_bnameTextBox)
        Me.Controls.Add(C_srvaddr1Label)
        Me.Controls.Add(Me.C_srvaddr1TextBox)
        Me.Controls.Add(C_dteaddedLabel)
        Me.Controls.Add(Me.C_dteaddedDateTimePicker)
        Me.Controls.Add(C_escnoLabel)
        Me.Controls.Add(Me.C_escrownoTextBox)
        Me.Controls.Add(C_rptnoLabel)
        Me.Controls.Add(Me.C_rptnoTextBox)
        Me.Controls.Add(Me.CmdClearList)
        Me.Controls.Add(Me.CmdPrintList)
        Me.Controls.Add(Me.C_statcodeTextBox)
        Me.Controls.Add(Me.MasterDataGridView)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.CmdEditRpt)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(640, 408)
        Me.MinimumSize = New System.Drawing.Size(640, 408)
        Me.Name = "SysRptMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WDO Reports (Processing)"
        Me.ShapeContainer1.ResumeLayout(False)
        Me.ShapeContainer1.PerformLayout()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents CmdEdit As System.Windows.Forms.Button
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CmdMoveFirstRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMovePrvRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdMoveNextRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMoveLastRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdAddNewRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdDeleteRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents MasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents C_statcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CmdEditRpt As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdPrintList As System.Windows.Forms.Button
    Friend WithEvents CmdClearList As System.Windows.Forms.Button
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LoadDataThread1 As GalsaBex.LoadDataThread
    Friend WithEvents C_escrownoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_rptnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteaddedDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents C_bnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_srvaddr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteclosedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents c_rptno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_escno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_bname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_srvaddr1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_dteadded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
