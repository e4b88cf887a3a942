<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysCatalog2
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
        Dim cLab1 As System.Windows.Forms.Label
        Dim cLab2 As System.Windows.Forms.Label
        Dim cLab3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SysCatalog2))
        Me.mFilterHeader2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdEdit = New System.Windows.Forms.Button()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.C_rmdationTextBox = New System.Windows.Forms.TextBox()
        Me.CatalogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet()
        Me.C_findings2TextBox = New System.Windows.Forms.TextBox()
        Me.C_typecodeTextBox = New System.Windows.Forms.TextBox()
        Me.CatalogDataGridView = New System.Windows.Forms.DataGridView()
        Me.C_findings1TextBox = New System.Windows.Forms.TextBox()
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
        Me.mFilterHeader = New System.Windows.Forms.Label()
        Me.mCatalogRadio = New System.Windows.Forms.RadioButton()
        Me.mManufactureRadio = New System.Windows.Forms.RadioButton()
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager()
        Me.CatalogTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.CatalogTableAdapter()
        Me.C_spare4CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_spare3TextBox = New System.Windows.Forms.TextBox()
        Me.C_spare2TextBox = New System.Windows.Forms.TextBox()
        Me.C_spare1TextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mFindingsRadio = New System.Windows.Forms.RadioButton()
        Me.LoadDataThread1 = New GalsaBex.LoadDataThread(Me.components)
        Me.c_findings1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_rmdation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        cLab1 = New System.Windows.Forms.Label()
        cLab2 = New System.Windows.Forms.Label()
        cLab3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.CatalogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatalogDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'cLab1
        '
        cLab1.AutoSize = True
        cLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab1.Location = New System.Drawing.Point(565, 6)
        cLab1.Name = "cLab1"
        cLab1.Size = New System.Drawing.Size(45, 15)
        cLab1.TabIndex = 33
        cLab1.Text = "Key ID:"
        Me.ToolTip1.SetToolTip(cLab1, "Internal KeyID")
        '
        'cLab2
        '
        cLab2.AutoSize = True
        cLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab2.Location = New System.Drawing.Point(14, 42)
        cLab2.Name = "cLab2"
        cLab2.Size = New System.Drawing.Size(127, 15)
        cLab2.TabIndex = 34
        cLab2.Text = "Findings 1st Part..."
        Me.ToolTip1.SetToolTip(cLab2, "This is Part One of Two within the Findings..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Part One is 100 characters, " & _
        "Part Two is 75...")
        '
        'cLab3
        '
        cLab3.AutoSize = True
        cLab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab3.Location = New System.Drawing.Point(26, 209)
        cLab3.Name = "cLab3"
        cLab3.Size = New System.Drawing.Size(44, 15)
        cLab3.TabIndex = 35
        cLab3.Text = "Filter:"
        Me.ToolTip1.SetToolTip(cLab3, "Select the type of Global Collection to modify." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Recommendations or " & _
        "Notes (Remarks))")
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(554, 264)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(0, 13)
        Label4.TabIndex = 46
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(389, 213)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(355, 13)
        Label5.TabIndex = 47
        Label5.Text = "Use this Filter Option to toggle between Recommendations and Remarks.."
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(14, 86)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(250, 15)
        Label3.TabIndex = 51
        Label3.Text = "(Area(s) Inspected Insert)  -  Part Two:"
        Me.ToolTip1.SetToolTip(Label3, "During Report Findings Section, you will type in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Area(s) inspected, this will p" & _
        "rint between" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Part One and Part Two.")
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(5, 506)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(391, 26)
        Label2.TabIndex = 54
        Label2.Text = "Use this to setup Global Selections of Findings, Recommendations and Remarks…" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "During Reports Entry you will be able " & _
            "to insert from these tables…" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'mFilterHeader2
        '
        Me.mFilterHeader2.AutoSize = True
        Me.mFilterHeader2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mFilterHeader2.Location = New System.Drawing.Point(14, 112)
        Me.mFilterHeader2.Name = "mFilterHeader2"
        Me.mFilterHeader2.Size = New System.Drawing.Size(131, 15)
        Me.mFilterHeader2.TabIndex = 52
        Me.mFilterHeader2.Text = "Recommendations:"
        Me.ToolTip1.SetToolTip(Me.mFilterHeader2, "This is Recommendation or Notes depending" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on which Filter you're working with... 255" & _
        " characters" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(402, 514)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Current Record...."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(704, 508)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 28
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(626, 508)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 26
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(548, 508)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdEdit.TabIndex = 27
        Me.CmdEdit.Text = "Edit"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 408
        Me.LineShape2.X2 = 782
        Me.LineShape2.Y1 = 534
        Me.LineShape2.Y2 = 534
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(784, 564)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 9
        Me.LineShape5.X2 = 750
        Me.LineShape5.Y1 = 38
        Me.LineShape5.Y2 = 38
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 9
        Me.LineShape4.X2 = 750
        Me.LineShape4.Y1 = 108
        Me.LineShape4.Y2 = 108
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 9
        Me.LineShape3.X2 = 750
        Me.LineShape3.Y1 = 199
        Me.LineShape3.Y2 = 199
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 25
        Me.LineShape1.X2 = 490
        Me.LineShape1.Y1 = 27
        Me.LineShape1.Y2 = 27
        '
        'C_rmdationTextBox
        '
        Me.C_rmdationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatalogBindingSource, "c_rmdation", True))
        Me.C_rmdationTextBox.Location = New System.Drawing.Point(15, 131)
        Me.C_rmdationTextBox.MaxLength = 500
        Me.C_rmdationTextBox.Multiline = True
        Me.C_rmdationTextBox.Name = "C_rmdationTextBox"
        Me.C_rmdationTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.C_rmdationTextBox.Size = New System.Drawing.Size(720, 60)
        Me.C_rmdationTextBox.TabIndex = 2
        '
        'CatalogBindingSource
        '
        Me.CatalogBindingSource.DataMember = "Catalog"
        Me.CatalogBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'GalsaBexDataSet
        '
        Me.GalsaBexDataSet.DataSetName = "GalsaBexDataSet"
        Me.GalsaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_findings2TextBox
        '
        Me.C_findings2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatalogBindingSource, "c_findings2", True))
        Me.C_findings2TextBox.Location = New System.Drawing.Point(265, 84)
        Me.C_findings2TextBox.MaxLength = 75
        Me.C_findings2TextBox.Name = "C_findings2TextBox"
        Me.C_findings2TextBox.Size = New System.Drawing.Size(450, 20)
        Me.C_findings2TextBox.TabIndex = 1
        '
        'C_typecodeTextBox
        '
        Me.C_typecodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatalogBindingSource, "c_typecode", True))
        Me.C_typecodeTextBox.Location = New System.Drawing.Point(761, 78)
        Me.C_typecodeTextBox.Name = "C_typecodeTextBox"
        Me.C_typecodeTextBox.ReadOnly = True
        Me.C_typecodeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_typecodeTextBox.TabIndex = 5
        Me.C_typecodeTextBox.TabStop = False
        '
        'CatalogDataGridView
        '
        Me.CatalogDataGridView.AllowUserToAddRows = False
        Me.CatalogDataGridView.AllowUserToDeleteRows = False
        Me.CatalogDataGridView.AllowUserToResizeColumns = False
        Me.CatalogDataGridView.AllowUserToResizeRows = False
        Me.CatalogDataGridView.AutoGenerateColumns = False
        Me.CatalogDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.CatalogDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CatalogDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.c_findings1, Me.c_rmdation, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn8})
        Me.CatalogDataGridView.DataSource = Me.CatalogBindingSource
        Me.CatalogDataGridView.Location = New System.Drawing.Point(26, 255)
        Me.CatalogDataGridView.Name = "CatalogDataGridView"
        Me.CatalogDataGridView.RowHeadersWidth = 20
        Me.CatalogDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CatalogDataGridView.Size = New System.Drawing.Size(735, 245)
        Me.CatalogDataGridView.TabIndex = 0
        Me.CatalogDataGridView.TabStop = False
        '
        'C_findings1TextBox
        '
        Me.C_findings1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatalogBindingSource, "c_findings1", True))
        Me.C_findings1TextBox.Location = New System.Drawing.Point(15, 60)
        Me.C_findings1TextBox.MaxLength = 150
        Me.C_findings1TextBox.Name = "C_findings1TextBox"
        Me.C_findings1TextBox.Size = New System.Drawing.Size(700, 20)
        Me.C_findings1TextBox.TabIndex = 0
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatalogBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(612, 3)
        Me.C_keyidTextBox.MaxLength = 15
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_keyidTextBox.TabIndex = 0
        Me.C_keyidTextBox.TabStop = False
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(214, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Form Header Setup in Load...."
        Me.ToolTip1.SetToolTip(Me.FormHeader, "The system has Two main Pull-Down Menus that’s used when setting up Products, Cou" & _
        "pons and Shopping List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use this maintenance screen to setup your cust" & _
        "om Categories and Name Brands…" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.CatalogBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdAddNewRec, Me.ToolStripSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 539)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(784, 25)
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
        'mFilterHeader
        '
        Me.mFilterHeader.AutoSize = True
        Me.mFilterHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mFilterHeader.Location = New System.Drawing.Point(28, 234)
        Me.mFilterHeader.Name = "mFilterHeader"
        Me.mFilterHeader.Size = New System.Drawing.Size(214, 16)
        Me.mFilterHeader.TabIndex = 38
        Me.mFilterHeader.Text = "Form Header Setup in Load...."
        Me.mFilterHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mCatalogRadio
        '
        Me.mCatalogRadio.AutoSize = True
        Me.mCatalogRadio.Location = New System.Drawing.Point(82, 210)
        Me.mCatalogRadio.Name = "mCatalogRadio"
        Me.mCatalogRadio.Size = New System.Drawing.Size(113, 17)
        Me.mCatalogRadio.TabIndex = 39
        Me.mCatalogRadio.Text = "Recommendations"
        Me.mCatalogRadio.UseVisualStyleBackColor = True
        '
        'mManufactureRadio
        '
        Me.mManufactureRadio.AutoSize = True
        Me.mManufactureRadio.Location = New System.Drawing.Point(202, 210)
        Me.mManufactureRadio.Name = "mManufactureRadio"
        Me.mManufactureRadio.Size = New System.Drawing.Size(104, 17)
        Me.mManufactureRadio.TabIndex = 40
        Me.mManufactureRadio.Text = "Notes (Remarks)"
        Me.mManufactureRadio.UseVisualStyleBackColor = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddressTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Me.CatalogTableAdapter
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysDataTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CatalogTableAdapter
        '
        Me.CatalogTableAdapter.ClearBeforeFill = True
        '
        'C_spare4CheckBox
        '
        Me.C_spare4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatalogBindingSource, "c_spare4", True))
        Me.C_spare4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CatalogBindingSource, "c_spare4", True))
        Me.C_spare4CheckBox.Location = New System.Drawing.Point(738, 48)
        Me.C_spare4CheckBox.Name = "C_spare4CheckBox"
        Me.C_spare4CheckBox.Size = New System.Drawing.Size(15, 15)
        Me.C_spare4CheckBox.TabIndex = 45
        Me.C_spare4CheckBox.TabStop = False
        Me.C_spare4CheckBox.UseVisualStyleBackColor = True
        '
        'C_spare3TextBox
        '
        Me.C_spare3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatalogBindingSource, "c_spare3", True))
        Me.C_spare3TextBox.Location = New System.Drawing.Point(761, 51)
        Me.C_spare3TextBox.MaxLength = 12
        Me.C_spare3TextBox.Name = "C_spare3TextBox"
        Me.C_spare3TextBox.ReadOnly = True
        Me.C_spare3TextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_spare3TextBox.TabIndex = 44
        Me.C_spare3TextBox.TabStop = False
        '
        'C_spare2TextBox
        '
        Me.C_spare2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatalogBindingSource, "c_spare2", True))
        Me.C_spare2TextBox.Location = New System.Drawing.Point(761, 32)
        Me.C_spare2TextBox.MaxLength = 5
        Me.C_spare2TextBox.Name = "C_spare2TextBox"
        Me.C_spare2TextBox.ReadOnly = True
        Me.C_spare2TextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_spare2TextBox.TabIndex = 43
        Me.C_spare2TextBox.TabStop = False
        '
        'C_spare1TextBox
        '
        Me.C_spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CatalogBindingSource, "c_spare1", True))
        Me.C_spare1TextBox.Location = New System.Drawing.Point(761, 5)
        Me.C_spare1TextBox.MaxLength = 50
        Me.C_spare1TextBox.Name = "C_spare1TextBox"
        Me.C_spare1TextBox.ReadOnly = True
        Me.C_spare1TextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_spare1TextBox.TabIndex = 42
        Me.C_spare1TextBox.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'mFindingsRadio
        '
        Me.mFindingsRadio.AutoSize = True
        Me.mFindingsRadio.Location = New System.Drawing.Point(313, 210)
        Me.mFindingsRadio.Name = "mFindingsRadio"
        Me.mFindingsRadio.Size = New System.Drawing.Size(64, 17)
        Me.mFindingsRadio.TabIndex = 53
        Me.mFindingsRadio.Text = "Findings"
        Me.mFindingsRadio.UseVisualStyleBackColor = True
        '
        'c_findings1
        '
        Me.c_findings1.DataPropertyName = "c_findings1"
        Me.c_findings1.HeaderText = "Findings"
        Me.c_findings1.MaxInputLength = 150
        Me.c_findings1.Name = "c_findings1"
        Me.c_findings1.Width = 700
        '
        'c_rmdation
        '
        Me.c_rmdation.DataPropertyName = "c_rmdation"
        Me.c_rmdation.HeaderText = "Description"
        Me.c_rmdation.MaxInputLength = 500
        Me.c_rmdation.Name = "c_rmdation"
        Me.c_rmdation.Visible = False
        Me.c_rmdation.Width = 700
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn4.HeaderText = "c_keyid"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_typecode"
        Me.DataGridViewTextBoxColumn8.HeaderText = "c_typecode"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'SysCatalog2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.mFindingsRadio)
        Me.Controls.Add(Me.C_rmdationTextBox)
        Me.Controls.Add(Me.C_findings2TextBox)
        Me.Controls.Add(Me.mFilterHeader2)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.C_spare4CheckBox)
        Me.Controls.Add(Me.C_spare3TextBox)
        Me.Controls.Add(Me.C_spare2TextBox)
        Me.Controls.Add(Me.C_spare1TextBox)
        Me.Controls.Add(Me.C_typecodeTextBox)
        Me.Controls.Add(Me.CatalogDataGridView)
        Me.Controls.Add(Me.C_findings1TextBox)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.mManufactureRadio)
        Me.Controls.Add(Me.mCatalogRadio)
        Me.Controls.Add(Me.mFilterHeader)
        Me.Controls.Add(cLab1)
        Me.Controls.Add(cLab2)
        Me.Controls.Add(cLab3)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "SysCatalog2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Findings"
        CType(Me.CatalogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatalogDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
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
    Friend WithEvents GalsaBexDataSet As GalsaBexDataSet
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_findings1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CatalogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CatalogTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.CatalogTableAdapter
    Friend WithEvents CatalogDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents mFilterHeader As System.Windows.Forms.Label
    Friend WithEvents mCatalogRadio As System.Windows.Forms.RadioButton
    Friend WithEvents mManufactureRadio As System.Windows.Forms.RadioButton
    Friend WithEvents C_typecodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_spare4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_spare3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_spare2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_spare1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoadDataThread1 As GalsaBex.LoadDataThread
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents C_findings2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_rmdationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents mFilterHeader2 As System.Windows.Forms.Label
    Friend WithEvents mFindingsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents c_findings1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_rmdation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
