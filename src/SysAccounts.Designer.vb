<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysAccounts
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
        Me.components = New System.ComponentModel.Container
        Dim cLab1 As System.Windows.Forms.Label
        Dim cLab2 As System.Windows.Forms.Label
        Dim cLab3 As System.Windows.Forms.Label
        Dim cLab4 As System.Windows.Forms.Label
        Dim cLab5 As System.Windows.Forms.Label
        Dim cLab6 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim C_emailadrLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SysAccounts))
        Me.Label1 = New System.Windows.Forms.Label
        Me.CmdCancelEdit = New System.Windows.Forms.Button
        Me.CmdApply = New System.Windows.Forms.Button
        Me.CmdEdit = New System.Windows.Forms.Button
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.C_emailadrTextBox = New System.Windows.Forms.TextBox
        Me.AddressBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet
        Me.FormHeader = New System.Windows.Forms.Label
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdAddNewRec = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdDeleteRec = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.AddressTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.AddressTableAdapter
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
        Me.AddressDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.C_acctnoTextBox = New System.Windows.Forms.TextBox
        Me.C_acctnameTextBox = New System.Windows.Forms.TextBox
        Me.C_addr1TextBox = New System.Windows.Forms.TextBox
        Me.C_addr2TextBox = New System.Windows.Forms.TextBox
        Me.C_addr3TextBox = New System.Windows.Forms.TextBox
        Me.C_phone1TextBox = New System.Windows.Forms.TextBox
        Me.C_phone2TextBox = New System.Windows.Forms.TextBox
        Me.C_typecodeTextBox = New System.Windows.Forms.TextBox
        Me.C_spare1TextBox = New System.Windows.Forms.TextBox
        Me.C_spare2TextBox = New System.Windows.Forms.TextBox
        Me.C_spare3TextBox = New System.Windows.Forms.TextBox
        Me.C_spare4CheckBox = New System.Windows.Forms.CheckBox
        Me.C_spare5TextBox = New System.Windows.Forms.TextBox
        Me.C_spare6TextBox = New System.Windows.Forms.TextBox
        Me.C_spare7CheckBox = New System.Windows.Forms.CheckBox
        Me.m_AddrFilter = New System.Windows.Forms.TextBox
        Me.LoadDataThread1 = New GalsaBex.LoadDataThread(Me.components)
        Me.m_RadioName = New System.Windows.Forms.RadioButton
        Me.m_RadioAddress = New System.Windows.Forms.RadioButton
        cLab1 = New System.Windows.Forms.Label
        cLab2 = New System.Windows.Forms.Label
        cLab3 = New System.Windows.Forms.Label
        cLab4 = New System.Windows.Forms.Label
        cLab5 = New System.Windows.Forms.Label
        cLab6 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        C_emailadrLabel = New System.Windows.Forms.Label
        CType(Me.AddressBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.AddressDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cLab1
        '
        cLab1.AutoSize = True
        cLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab1.Location = New System.Drawing.Point(90, 33)
        cLab1.Name = "cLab1"
        cLab1.Size = New System.Drawing.Size(47, 15)
        cLab1.TabIndex = 33
        cLab1.Text = "Acct ID:"
        '
        'cLab2
        '
        cLab2.AutoSize = True
        cLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab2.Location = New System.Drawing.Point(70, 58)
        cLab2.Name = "cLab2"
        cLab2.Size = New System.Drawing.Size(69, 15)
        cLab2.TabIndex = 34
        cLab2.Text = "Acct Name:"
        '
        'cLab3
        '
        cLab3.AutoSize = True
        cLab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab3.Location = New System.Drawing.Point(31, 79)
        cLab3.Name = "cLab3"
        cLab3.Size = New System.Drawing.Size(107, 15)
        cLab3.TabIndex = 35
        cLab3.Text = "Address Line One:"
        '
        'cLab4
        '
        cLab4.AutoSize = True
        cLab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab4.Location = New System.Drawing.Point(31, 101)
        cLab4.Name = "cLab4"
        cLab4.Size = New System.Drawing.Size(107, 15)
        cLab4.TabIndex = 36
        cLab4.Text = "Address Line Two:"
        '
        'cLab5
        '
        cLab5.AutoSize = True
        cLab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab5.Location = New System.Drawing.Point(65, 166)
        cLab5.Name = "cLab5"
        cLab5.Size = New System.Drawing.Size(72, 15)
        cLab5.TabIndex = 37
        cLab5.Text = "Phone One:"
        '
        'cLab6
        '
        cLab6.AutoSize = True
        cLab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab6.Location = New System.Drawing.Point(65, 187)
        cLab6.Name = "cLab6"
        cLab6.Size = New System.Drawing.Size(72, 15)
        cLab6.TabIndex = 38
        cLab6.Text = "Phone Two:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(22, 122)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(116, 15)
        Label2.TabIndex = 39
        Label2.Text = "Address Line Three:"
        '
        'C_emailadrLabel
        '
        C_emailadrLabel.AutoSize = True
        C_emailadrLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_emailadrLabel.Location = New System.Drawing.Point(50, 143)
        C_emailadrLabel.Name = "C_emailadrLabel"
        C_emailadrLabel.Size = New System.Drawing.Size(88, 15)
        C_emailadrLabel.TabIndex = 0
        C_emailadrLabel.Text = "eMail Address:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(234, 436)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Current Record...."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(515, 430)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 28
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(437, 430)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 26
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(359, 430)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdEdit.TabIndex = 27
        Me.CmdEdit.Text = "Edit"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 236
        Me.LineShape2.X2 = 590
        Me.LineShape2.Y1 = 455
        Me.LineShape2.Y2 = 455
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(599, 487)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 25
        Me.LineShape1.X2 = 490
        Me.LineShape1.Y1 = 27
        Me.LineShape1.Y2 = 27
        '
        'C_emailadrTextBox
        '
        Me.C_emailadrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_emailadr", True))
        Me.C_emailadrTextBox.Location = New System.Drawing.Point(140, 141)
        Me.C_emailadrTextBox.MaxLength = 75
        Me.C_emailadrTextBox.Name = "C_emailadrTextBox"
        Me.C_emailadrTextBox.Size = New System.Drawing.Size(350, 20)
        Me.C_emailadrTextBox.TabIndex = 4
        '
        'AddressBindingSource
        '
        Me.AddressBindingSource.DataMember = "Address"
        Me.AddressBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'GalsaBexDataSet
        '
        Me.GalsaBexDataSet.DataSetName = "GalsaBexDataSet"
        Me.GalsaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.AddressBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdAddNewRec, Me.ToolStripSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 462)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(599, 25)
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
        'AddressTableAdapter
        '
        Me.AddressTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddressTableAdapter = Me.AddressTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysDataTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AddressDataGridView
        '
        Me.AddressDataGridView.AllowUserToAddRows = False
        Me.AddressDataGridView.AllowUserToDeleteRows = False
        Me.AddressDataGridView.AllowUserToResizeColumns = False
        Me.AddressDataGridView.AllowUserToResizeRows = False
        Me.AddressDataGridView.AutoGenerateColumns = False
        Me.AddressDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.AddressDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AddressDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewCheckBoxColumn2})
        Me.AddressDataGridView.DataSource = Me.AddressBindingSource
        Me.AddressDataGridView.Location = New System.Drawing.Point(8, 217)
        Me.AddressDataGridView.Name = "AddressDataGridView"
        Me.AddressDataGridView.ReadOnly = True
        Me.AddressDataGridView.RowHeadersWidth = 20
        Me.AddressDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AddressDataGridView.Size = New System.Drawing.Size(585, 198)
        Me.AddressDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_acctno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "AcctNo"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_acctname"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Acct Name"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 125
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_addr1"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Address One"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_addr2"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Address Two"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 125
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_addr3"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Address Three"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_phone1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "c_phone1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_phone2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "c_phone2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_typecode"
        Me.DataGridViewTextBoxColumn8.HeaderText = "c_typecode"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_spare1"
        Me.DataGridViewTextBoxColumn9.HeaderText = "c_spare1"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_spare2"
        Me.DataGridViewTextBoxColumn10.HeaderText = "c_spare2"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_spare3"
        Me.DataGridViewTextBoxColumn11.HeaderText = "c_spare3"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_spare4"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "c_spare4"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_spare5"
        Me.DataGridViewTextBoxColumn12.HeaderText = "c_spare5"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_spare6"
        Me.DataGridViewTextBoxColumn13.HeaderText = "c_spare6"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_spare7"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "c_spare7"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Visible = False
        '
        'C_acctnoTextBox
        '
        Me.C_acctnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_acctno", True))
        Me.C_acctnoTextBox.Location = New System.Drawing.Point(140, 31)
        Me.C_acctnoTextBox.MaxLength = 6
        Me.C_acctnoTextBox.Name = "C_acctnoTextBox"
        Me.C_acctnoTextBox.ReadOnly = True
        Me.C_acctnoTextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_acctnoTextBox.TabIndex = 0
        Me.C_acctnoTextBox.TabStop = False
        '
        'C_acctnameTextBox
        '
        Me.C_acctnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_acctname", True))
        Me.C_acctnameTextBox.Location = New System.Drawing.Point(140, 55)
        Me.C_acctnameTextBox.MaxLength = 50
        Me.C_acctnameTextBox.Name = "C_acctnameTextBox"
        Me.C_acctnameTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_acctnameTextBox.TabIndex = 0
        '
        'C_addr1TextBox
        '
        Me.C_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_addr1", True))
        Me.C_addr1TextBox.Location = New System.Drawing.Point(140, 76)
        Me.C_addr1TextBox.MaxLength = 50
        Me.C_addr1TextBox.Name = "C_addr1TextBox"
        Me.C_addr1TextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr1TextBox.TabIndex = 1
        '
        'C_addr2TextBox
        '
        Me.C_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_addr2", True))
        Me.C_addr2TextBox.Location = New System.Drawing.Point(140, 98)
        Me.C_addr2TextBox.MaxLength = 50
        Me.C_addr2TextBox.Name = "C_addr2TextBox"
        Me.C_addr2TextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr2TextBox.TabIndex = 2
        '
        'C_addr3TextBox
        '
        Me.C_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_addr3", True))
        Me.C_addr3TextBox.Location = New System.Drawing.Point(140, 119)
        Me.C_addr3TextBox.MaxLength = 50
        Me.C_addr3TextBox.Name = "C_addr3TextBox"
        Me.C_addr3TextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr3TextBox.TabIndex = 3
        '
        'C_phone1TextBox
        '
        Me.C_phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_phone1", True))
        Me.C_phone1TextBox.Location = New System.Drawing.Point(140, 164)
        Me.C_phone1TextBox.MaxLength = 30
        Me.C_phone1TextBox.Name = "C_phone1TextBox"
        Me.C_phone1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_phone1TextBox.TabIndex = 5
        '
        'C_phone2TextBox
        '
        Me.C_phone2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_phone2", True))
        Me.C_phone2TextBox.Location = New System.Drawing.Point(140, 185)
        Me.C_phone2TextBox.MaxLength = 30
        Me.C_phone2TextBox.Name = "C_phone2TextBox"
        Me.C_phone2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_phone2TextBox.TabIndex = 6
        '
        'C_typecodeTextBox
        '
        Me.C_typecodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_typecode", True))
        Me.C_typecodeTextBox.Location = New System.Drawing.Point(516, 101)
        Me.C_typecodeTextBox.MaxLength = 1
        Me.C_typecodeTextBox.Name = "C_typecodeTextBox"
        Me.C_typecodeTextBox.ReadOnly = True
        Me.C_typecodeTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_typecodeTextBox.TabIndex = 0
        Me.C_typecodeTextBox.TabStop = False
        '
        'C_spare1TextBox
        '
        Me.C_spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_spare1", True))
        Me.C_spare1TextBox.Location = New System.Drawing.Point(516, 126)
        Me.C_spare1TextBox.MaxLength = 5
        Me.C_spare1TextBox.Name = "C_spare1TextBox"
        Me.C_spare1TextBox.ReadOnly = True
        Me.C_spare1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare1TextBox.TabIndex = 0
        Me.C_spare1TextBox.TabStop = False
        '
        'C_spare2TextBox
        '
        Me.C_spare2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_spare2", True))
        Me.C_spare2TextBox.Location = New System.Drawing.Point(528, 126)
        Me.C_spare2TextBox.MaxLength = 5
        Me.C_spare2TextBox.Name = "C_spare2TextBox"
        Me.C_spare2TextBox.ReadOnly = True
        Me.C_spare2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare2TextBox.TabIndex = 20
        Me.C_spare2TextBox.TabStop = False
        '
        'C_spare3TextBox
        '
        Me.C_spare3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_spare3", True))
        Me.C_spare3TextBox.Location = New System.Drawing.Point(516, 71)
        Me.C_spare3TextBox.MaxLength = 5
        Me.C_spare3TextBox.Name = "C_spare3TextBox"
        Me.C_spare3TextBox.ReadOnly = True
        Me.C_spare3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare3TextBox.TabIndex = 0
        '
        'C_spare4CheckBox
        '
        Me.C_spare4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AddressBindingSource, "c_spare4", True))
        Me.C_spare4CheckBox.Location = New System.Drawing.Point(508, 48)
        Me.C_spare4CheckBox.Name = "C_spare4CheckBox"
        Me.C_spare4CheckBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare4CheckBox.TabIndex = 24
        Me.C_spare4CheckBox.TabStop = False
        Me.C_spare4CheckBox.UseVisualStyleBackColor = True
        '
        'C_spare5TextBox
        '
        Me.C_spare5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_spare5", True))
        Me.C_spare5TextBox.Location = New System.Drawing.Point(528, 70)
        Me.C_spare5TextBox.MaxLength = 5
        Me.C_spare5TextBox.Name = "C_spare5TextBox"
        Me.C_spare5TextBox.ReadOnly = True
        Me.C_spare5TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare5TextBox.TabIndex = 0
        Me.C_spare5TextBox.TabStop = False
        '
        'C_spare6TextBox
        '
        Me.C_spare6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddressBindingSource, "c_spare6", True))
        Me.C_spare6TextBox.Location = New System.Drawing.Point(530, 101)
        Me.C_spare6TextBox.MaxLength = 5
        Me.C_spare6TextBox.Name = "C_spare6TextBox"
        Me.C_spare6TextBox.ReadOnly = True
        Me.C_spare6TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare6TextBox.TabIndex = 0
        Me.C_spare6TextBox.TabStop = False
        '
        'C_spare7CheckBox
        '
        Me.C_spare7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AddressBindingSource, "c_spare7", True))
        Me.C_spare7CheckBox.Location = New System.Drawing.Point(528, 50)
        Me.C_spare7CheckBox.Name = "C_spare7CheckBox"
        Me.C_spare7CheckBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare7CheckBox.TabIndex = 30
        Me.C_spare7CheckBox.TabStop = False
        Me.C_spare7CheckBox.UseVisualStyleBackColor = True
        '
        'm_AddrFilter
        '
        Me.m_AddrFilter.Location = New System.Drawing.Point(13, 440)
        Me.m_AddrFilter.MaxLength = 50
        Me.m_AddrFilter.Name = "m_AddrFilter"
        Me.m_AddrFilter.Size = New System.Drawing.Size(200, 20)
        Me.m_AddrFilter.TabIndex = 0
        '
        'LoadDataThread1
        '
        '
        'm_RadioName
        '
        Me.m_RadioName.AutoSize = True
        Me.m_RadioName.Location = New System.Drawing.Point(17, 420)
        Me.m_RadioName.Name = "m_RadioName"
        Me.m_RadioName.Size = New System.Drawing.Size(78, 17)
        Me.m_RadioName.TabIndex = 40
        Me.m_RadioName.Text = "Acct Name"
        Me.m_RadioName.UseVisualStyleBackColor = True
        '
        'm_RadioAddress
        '
        Me.m_RadioAddress.AutoSize = True
        Me.m_RadioAddress.Location = New System.Drawing.Point(105, 419)
        Me.m_RadioAddress.Name = "m_RadioAddress"
        Me.m_RadioAddress.Size = New System.Drawing.Size(86, 17)
        Me.m_RadioAddress.TabIndex = 41
        Me.m_RadioAddress.Text = "Address One"
        Me.m_RadioAddress.UseVisualStyleBackColor = True
        '
        'SysAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(599, 487)
        Me.Controls.Add(Me.m_RadioAddress)
        Me.Controls.Add(Me.m_RadioName)
        Me.Controls.Add(C_emailadrLabel)
        Me.Controls.Add(Me.C_emailadrTextBox)
        Me.Controls.Add(Me.m_AddrFilter)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.C_spare7CheckBox)
        Me.Controls.Add(Me.C_spare6TextBox)
        Me.Controls.Add(Me.C_spare5TextBox)
        Me.Controls.Add(Me.C_spare4CheckBox)
        Me.Controls.Add(Me.C_spare3TextBox)
        Me.Controls.Add(Me.C_spare2TextBox)
        Me.Controls.Add(Me.C_spare1TextBox)
        Me.Controls.Add(Me.C_typecodeTextBox)
        Me.Controls.Add(Me.C_phone2TextBox)
        Me.Controls.Add(Me.C_phone1TextBox)
        Me.Controls.Add(Me.C_addr3TextBox)
        Me.Controls.Add(Me.C_addr2TextBox)
        Me.Controls.Add(Me.C_addr1TextBox)
        Me.Controls.Add(Me.C_acctnameTextBox)
        Me.Controls.Add(Me.C_acctnoTextBox)
        Me.Controls.Add(Me.AddressDataGridView)
        Me.Controls.Add(cLab1)
        Me.Controls.Add(cLab2)
        Me.Controls.Add(cLab3)
        Me.Controls.Add(cLab4)
        Me.Controls.Add(cLab5)
        Me.Controls.Add(cLab6)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(615, 523)
        Me.MinimumSize = New System.Drawing.Size(615, 523)
        Me.Name = "SysAccounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Address File"
        CType(Me.AddressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.AddressDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents LoadDataThread1 As GalsaBex.LoadDataThread
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents AddressBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AddressTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.AddressTableAdapter
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_acctnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents C_spare7CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_spare6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_spare5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_spare4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_spare3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_spare2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_spare1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_typecodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_phone2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_acctnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_AddrFilter As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents C_emailadrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_RadioName As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioAddress As System.Windows.Forms.RadioButton

End Class
