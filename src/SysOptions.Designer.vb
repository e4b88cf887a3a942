<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysOptions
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
        Dim Label2 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim C_defstateLabel As System.Windows.Forms.Label
        Dim C_licregnoLabel As System.Windows.Forms.Label
        Dim C_statelicnoLabel As System.Windows.Forms.Label
        Dim C_phone2Label As System.Windows.Forms.Label
        Dim C_phone1Label As System.Windows.Forms.Label
        Dim C_addr3Label As System.Windows.Forms.Label
        Dim C_addr2Label As System.Windows.Forms.Label
        Dim C_addr1Label As System.Windows.Forms.Label
        Dim C_companyLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SysOptions))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.FormHeader = New System.Windows.Forms.Label
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SysDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.C_felterdefCheckBox = New System.Windows.Forms.CheckBox
        Me.C_logoCheckBox = New System.Windows.Forms.CheckBox
        Me.C_defstateTextBox = New System.Windows.Forms.TextBox
        Me.C_deftechTextBox = New System.Windows.Forms.TextBox
        Me.C_licregnoTextBox = New System.Windows.Forms.TextBox
        Me.C_statelicnoTextBox = New System.Windows.Forms.TextBox
        Me.C_phone2TextBox = New System.Windows.Forms.TextBox
        Me.C_phone1TextBox = New System.Windows.Forms.TextBox
        Me.C_addr3TextBox = New System.Windows.Forms.TextBox
        Me.C_addr2TextBox = New System.Windows.Forms.TextBox
        Me.C_addr1TextBox = New System.Windows.Forms.TextBox
        Me.C_companyTextBox = New System.Windows.Forms.TextBox
        Me.C_autoexpireCheckBox = New System.Windows.Forms.CheckBox
        Me.C_expiredefTextBox = New System.Windows.Forms.TextBox
        Me.C_selnameplusCheckBox = New System.Windows.Forms.CheckBox
        Me.m_IsSSL = New System.Windows.Forms.CheckBox
        Me.C_emailadrTextBox = New System.Windows.Forms.TextBox
        Me.C_stmpsrvTextBox = New System.Windows.Forms.TextBox
        Me.C_emailportTextBox = New System.Windows.Forms.TextBox
        Me.C_emailpwTextBox = New System.Windows.Forms.TextBox
        Me.C_emailidTextBox = New System.Windows.Forms.TextBox
        Me.C_emailsignTextBox = New System.Windows.Forms.RichTextBox
        Me.SysDataTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
        Label2 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        C_defstateLabel = New System.Windows.Forms.Label
        C_licregnoLabel = New System.Windows.Forms.Label
        C_statelicnoLabel = New System.Windows.Forms.Label
        C_phone2Label = New System.Windows.Forms.Label
        C_phone1Label = New System.Windows.Forms.Label
        C_addr3Label = New System.Windows.Forms.Label
        C_addr2Label = New System.Windows.Forms.Label
        C_addr1Label = New System.Windows.Forms.Label
        C_companyLabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(38, 507)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(63, 15)
        Label2.TabIndex = 85
        Label2.Text = "Signature:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(38, 485)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(82, 15)
        Label6.TabIndex = 83
        Label6.Text = "SMTP Server:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(385, 463)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(32, 15)
        Label10.TabIndex = 84
        Label10.Text = "Port:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(60, 463)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(64, 15)
        Label11.TabIndex = 82
        Label11.Text = "Password:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(60, 442)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(60, 15)
        Label12.TabIndex = 81
        Label12.Text = "Logon ID:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(37, 419)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(88, 15)
        Label13.TabIndex = 80
        Label13.Text = "eMail Address:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(247, 394)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(214, 13)
        Label14.TabIndex = 86
        Label14.Text = "This Section is Required for sending eMail..."
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.Location = New System.Drawing.Point(38, 395)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(138, 15)
        Label15.TabIndex = 79
        Label15.Text = "eMail Account Setup"
        '
        'C_defstateLabel
        '
        C_defstateLabel.AutoSize = True
        C_defstateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_defstateLabel.Location = New System.Drawing.Point(54, 195)
        C_defstateLabel.Name = "C_defstateLabel"
        C_defstateLabel.Size = New System.Drawing.Size(80, 15)
        C_defstateLabel.TabIndex = 64
        C_defstateLabel.Text = "Default State:"
        '
        'C_licregnoLabel
        '
        C_licregnoLabel.AutoSize = True
        C_licregnoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_licregnoLabel.Location = New System.Drawing.Point(124, 242)
        C_licregnoLabel.Name = "C_licregnoLabel"
        C_licregnoLabel.Size = New System.Drawing.Size(170, 15)
        C_licregnoLabel.TabIndex = 63
        C_licregnoLabel.Text = "License Registration Number:"
        '
        'C_statelicnoLabel
        '
        C_statelicnoLabel.AutoSize = True
        C_statelicnoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_statelicnoLabel.Location = New System.Drawing.Point(161, 219)
        C_statelicnoLabel.Name = "C_statelicnoLabel"
        C_statelicnoLabel.Size = New System.Drawing.Size(132, 15)
        C_statelicnoLabel.TabIndex = 62
        C_statelicnoLabel.Text = "State License Number:"
        '
        'C_phone2Label
        '
        C_phone2Label.AutoSize = True
        C_phone2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_phone2Label.Location = New System.Drawing.Point(16, 160)
        C_phone2Label.Name = "C_phone2Label"
        C_phone2Label.Size = New System.Drawing.Size(120, 15)
        C_phone2Label.TabIndex = 60
        C_phone2Label.Text = "Phone Number Two:"
        '
        'C_phone1Label
        '
        C_phone1Label.AutoSize = True
        C_phone1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_phone1Label.Location = New System.Drawing.Point(16, 138)
        C_phone1Label.Name = "C_phone1Label"
        C_phone1Label.Size = New System.Drawing.Size(120, 15)
        C_phone1Label.TabIndex = 57
        C_phone1Label.Text = "Phone Number One:"
        '
        'C_addr3Label
        '
        C_addr3Label.AutoSize = True
        C_addr3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_addr3Label.Location = New System.Drawing.Point(21, 109)
        C_addr3Label.Name = "C_addr3Label"
        C_addr3Label.Size = New System.Drawing.Size(116, 15)
        C_addr3Label.TabIndex = 53
        C_addr3Label.Text = "Address Line Three:"
        '
        'C_addr2Label
        '
        C_addr2Label.AutoSize = True
        C_addr2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_addr2Label.Location = New System.Drawing.Point(30, 89)
        C_addr2Label.Name = "C_addr2Label"
        C_addr2Label.Size = New System.Drawing.Size(107, 15)
        C_addr2Label.TabIndex = 50
        C_addr2Label.Text = "Address Line Two:"
        '
        'C_addr1Label
        '
        C_addr1Label.AutoSize = True
        C_addr1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_addr1Label.Location = New System.Drawing.Point(29, 69)
        C_addr1Label.Name = "C_addr1Label"
        C_addr1Label.Size = New System.Drawing.Size(107, 15)
        C_addr1Label.TabIndex = 47
        C_addr1Label.Text = "Address Line One:"
        '
        'C_companyLabel
        '
        C_companyLabel.AutoSize = True
        C_companyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_companyLabel.Location = New System.Drawing.Point(8, 42)
        C_companyLabel.Name = "C_companyLabel"
        C_companyLabel.Size = New System.Drawing.Size(127, 15)
        C_companyLabel.TabIndex = 45
        C_companyLabel.Text = "Your Company Name:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(117, 350)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(133, 26)
        Label3.TabIndex = 70
        Label3.Text = "...On - (by Findings) default" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...Off - (by Structure)"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(21, 347)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(34, 13)
        Label5.TabIndex = 72
        Label5.Text = "(Two)"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(22, 282)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(33, 13)
        Label4.TabIndex = 71
        Label4.Text = "(One)"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(117, 290)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(250, 26)
        Label1.TabIndex = 68
        Label1.Text = "...On - Sub-Groups by selection below (Two) default" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...Off - Will NOT Sub-Group when printin" & _
            "g report." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(316, 159)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(105, 15)
        Label8.TabIndex = 66
        Label8.Text = "(include Headers)"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(316, 137)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(105, 15)
        Label7.TabIndex = 65
        Label7.Text = "(include Headers)"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(173, 196)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(121, 15)
        Label9.TabIndex = 67
        Label9.Text = "Default Inspected By:"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(584, 614)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 16
        Me.LineShape6.X2 = 569
        Me.LineShape6.Y1 = 579
        Me.LineShape6.Y2 = 579
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 16
        Me.LineShape5.X2 = 569
        Me.LineShape5.Y1 = 262
        Me.LineShape5.Y2 = 262
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 16
        Me.LineShape4.X2 = 569
        Me.LineShape4.Y1 = 585
        Me.LineShape4.Y2 = 585
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 16
        Me.LineShape3.X2 = 569
        Me.LineShape3.Y1 = 383
        Me.LineShape3.Y2 = 383
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 16
        Me.LineShape2.X2 = 569
        Me.LineShape2.Y1 = 323
        Me.LineShape2.Y2 = 323
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 25
        Me.LineShape1.X2 = 490
        Me.LineShape1.Y1 = 27
        Me.LineShape1.Y2 = 27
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
        Me.BaseBindingNavigator.BindingSource = Me.SysDataBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 589)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(584, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'SysDataBindingSource
        '
        Me.SysDataBindingSource.DataMember = "SysData"
        Me.SysDataBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'GalsaBexDataSet
        '
        Me.GalsaBexDataSet.DataSetName = "GalsaBexDataSet"
        Me.GalsaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'C_felterdefCheckBox
        '
        Me.C_felterdefCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SysDataBindingSource, "c_filterdef", True))
        Me.C_felterdefCheckBox.Location = New System.Drawing.Point(94, 329)
        Me.C_felterdefCheckBox.Name = "C_felterdefCheckBox"
        Me.C_felterdefCheckBox.Size = New System.Drawing.Size(412, 20)
        Me.C_felterdefCheckBox.TabIndex = 16
        Me.C_felterdefCheckBox.Text = "Sub-Group by Findings or Structure from (One above)"
        Me.C_felterdefCheckBox.UseVisualStyleBackColor = True
        '
        'C_logoCheckBox
        '
        Me.C_logoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SysDataBindingSource, "c_logo", True))
        Me.C_logoCheckBox.Location = New System.Drawing.Point(383, 106)
        Me.C_logoCheckBox.Name = "C_logoCheckBox"
        Me.C_logoCheckBox.Size = New System.Drawing.Size(188, 24)
        Me.C_logoCheckBox.TabIndex = 55
        Me.C_logoCheckBox.TabStop = False
        Me.C_logoCheckBox.Text = "Use Logo When Printing Reports"
        Me.C_logoCheckBox.UseVisualStyleBackColor = True
        '
        'C_defstateTextBox
        '
        Me.C_defstateTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_defstateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_defstate", True))
        Me.C_defstateTextBox.Location = New System.Drawing.Point(137, 192)
        Me.C_defstateTextBox.MaxLength = 2
        Me.C_defstateTextBox.Name = "C_defstateTextBox"
        Me.C_defstateTextBox.Size = New System.Drawing.Size(25, 20)
        Me.C_defstateTextBox.TabIndex = 6
        '
        'C_deftechTextBox
        '
        Me.C_deftechTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_deftech", True))
        Me.C_deftechTextBox.Location = New System.Drawing.Point(296, 193)
        Me.C_deftechTextBox.MaxLength = 40
        Me.C_deftechTextBox.Name = "C_deftechTextBox"
        Me.C_deftechTextBox.Size = New System.Drawing.Size(200, 20)
        Me.C_deftechTextBox.TabIndex = 7
        '
        'C_licregnoTextBox
        '
        Me.C_licregnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_licregno", True))
        Me.C_licregnoTextBox.Location = New System.Drawing.Point(296, 239)
        Me.C_licregnoTextBox.MaxLength = 35
        Me.C_licregnoTextBox.Name = "C_licregnoTextBox"
        Me.C_licregnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_licregnoTextBox.TabIndex = 9
        '
        'C_statelicnoTextBox
        '
        Me.C_statelicnoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_statelicnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_statelicno", True))
        Me.C_statelicnoTextBox.Location = New System.Drawing.Point(296, 216)
        Me.C_statelicnoTextBox.MaxLength = 35
        Me.C_statelicnoTextBox.Name = "C_statelicnoTextBox"
        Me.C_statelicnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_statelicnoTextBox.TabIndex = 8
        '
        'C_phone2TextBox
        '
        Me.C_phone2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_phone2", True))
        Me.C_phone2TextBox.Location = New System.Drawing.Point(139, 157)
        Me.C_phone2TextBox.MaxLength = 35
        Me.C_phone2TextBox.Name = "C_phone2TextBox"
        Me.C_phone2TextBox.Size = New System.Drawing.Size(175, 20)
        Me.C_phone2TextBox.TabIndex = 5
        '
        'C_phone1TextBox
        '
        Me.C_phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_phone1", True))
        Me.C_phone1TextBox.Location = New System.Drawing.Point(139, 135)
        Me.C_phone1TextBox.MaxLength = 35
        Me.C_phone1TextBox.Name = "C_phone1TextBox"
        Me.C_phone1TextBox.Size = New System.Drawing.Size(175, 20)
        Me.C_phone1TextBox.TabIndex = 4
        '
        'C_addr3TextBox
        '
        Me.C_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_addr3", True))
        Me.C_addr3TextBox.Location = New System.Drawing.Point(139, 107)
        Me.C_addr3TextBox.MaxLength = 50
        Me.C_addr3TextBox.Name = "C_addr3TextBox"
        Me.C_addr3TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_addr3TextBox.TabIndex = 3
        '
        'C_addr2TextBox
        '
        Me.C_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_addr2", True))
        Me.C_addr2TextBox.Location = New System.Drawing.Point(139, 86)
        Me.C_addr2TextBox.MaxLength = 50
        Me.C_addr2TextBox.Name = "C_addr2TextBox"
        Me.C_addr2TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_addr2TextBox.TabIndex = 2
        '
        'C_addr1TextBox
        '
        Me.C_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_addr1", True))
        Me.C_addr1TextBox.Location = New System.Drawing.Point(139, 65)
        Me.C_addr1TextBox.MaxLength = 50
        Me.C_addr1TextBox.Name = "C_addr1TextBox"
        Me.C_addr1TextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_addr1TextBox.TabIndex = 1
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_company", True))
        Me.C_companyTextBox.Location = New System.Drawing.Point(139, 40)
        Me.C_companyTextBox.MaxLength = 50
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.Size = New System.Drawing.Size(225, 20)
        Me.C_companyTextBox.TabIndex = 0
        '
        'C_autoexpireCheckBox
        '
        Me.C_autoexpireCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SysDataBindingSource, "c_autoexpire", True))
        Me.C_autoexpireCheckBox.Location = New System.Drawing.Point(369, 32)
        Me.C_autoexpireCheckBox.Name = "C_autoexpireCheckBox"
        Me.C_autoexpireCheckBox.Size = New System.Drawing.Size(92, 30)
        Me.C_autoexpireCheckBox.TabIndex = 59
        Me.C_autoexpireCheckBox.TabStop = False
        Me.C_autoexpireCheckBox.Text = "Not USED"
        Me.C_autoexpireCheckBox.UseVisualStyleBackColor = True
        '
        'C_expiredefTextBox
        '
        Me.C_expiredefTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_expiredef", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_expiredefTextBox.Location = New System.Drawing.Point(570, 35)
        Me.C_expiredefTextBox.MaxLength = 3
        Me.C_expiredefTextBox.Name = "C_expiredefTextBox"
        Me.C_expiredefTextBox.ReadOnly = True
        Me.C_expiredefTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_expiredefTextBox.TabIndex = 56
        Me.C_expiredefTextBox.TabStop = False
        Me.C_expiredefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_selnameplusCheckBox
        '
        Me.C_selnameplusCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SysDataBindingSource, "c_selnameplus", True))
        Me.C_selnameplusCheckBox.Location = New System.Drawing.Point(94, 267)
        Me.C_selnameplusCheckBox.Name = "C_selnameplusCheckBox"
        Me.C_selnameplusCheckBox.Size = New System.Drawing.Size(456, 22)
        Me.C_selnameplusCheckBox.TabIndex = 15
        Me.C_selnameplusCheckBox.Text = "Sub-Group the Detail Findings and Recommendations when printing report. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.C_selnameplusCheckBox.UseVisualStyleBackColor = True
        '
        'm_IsSSL
        '
        Me.m_IsSSL.AutoSize = True
        Me.m_IsSSL.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SysDataBindingSource, "c_sslon", True))
        Me.m_IsSSL.Location = New System.Drawing.Point(474, 463)
        Me.m_IsSSL.Name = "m_IsSSL"
        Me.m_IsSSL.Size = New System.Drawing.Size(46, 17)
        Me.m_IsSSL.TabIndex = 87
        Me.m_IsSSL.TabStop = False
        Me.m_IsSSL.Text = "SSL"
        Me.m_IsSSL.UseVisualStyleBackColor = True
        '
        'C_emailadrTextBox
        '
        Me.C_emailadrTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.C_emailadrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_emailadr", True))
        Me.C_emailadrTextBox.Location = New System.Drawing.Point(128, 416)
        Me.C_emailadrTextBox.MaxLength = 75
        Me.C_emailadrTextBox.Name = "C_emailadrTextBox"
        Me.C_emailadrTextBox.Size = New System.Drawing.Size(420, 20)
        Me.C_emailadrTextBox.TabIndex = 20
        '
        'C_stmpsrvTextBox
        '
        Me.C_stmpsrvTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.C_stmpsrvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_stmpsrv", True))
        Me.C_stmpsrvTextBox.Location = New System.Drawing.Point(128, 483)
        Me.C_stmpsrvTextBox.MaxLength = 75
        Me.C_stmpsrvTextBox.Name = "C_stmpsrvTextBox"
        Me.C_stmpsrvTextBox.Size = New System.Drawing.Size(420, 20)
        Me.C_stmpsrvTextBox.TabIndex = 24
        '
        'C_emailportTextBox
        '
        Me.C_emailportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_emailport", True))
        Me.C_emailportTextBox.Location = New System.Drawing.Point(420, 460)
        Me.C_emailportTextBox.MaxLength = 4
        Me.C_emailportTextBox.Name = "C_emailportTextBox"
        Me.C_emailportTextBox.Size = New System.Drawing.Size(45, 20)
        Me.C_emailportTextBox.TabIndex = 23
        '
        'C_emailpwTextBox
        '
        Me.C_emailpwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_emailpw", True))
        Me.C_emailpwTextBox.Location = New System.Drawing.Point(128, 460)
        Me.C_emailpwTextBox.MaxLength = 50
        Me.C_emailpwTextBox.Name = "C_emailpwTextBox"
        Me.C_emailpwTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.C_emailpwTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_emailpwTextBox.TabIndex = 22
        '
        'C_emailidTextBox
        '
        Me.C_emailidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_emailid", True))
        Me.C_emailidTextBox.Location = New System.Drawing.Point(128, 439)
        Me.C_emailidTextBox.MaxLength = 75
        Me.C_emailidTextBox.Name = "C_emailidTextBox"
        Me.C_emailidTextBox.Size = New System.Drawing.Size(420, 20)
        Me.C_emailidTextBox.TabIndex = 21
        '
        'C_emailsignTextBox
        '
        Me.C_emailsignTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_emailsign", True))
        Me.C_emailsignTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_emailsignTextBox.Location = New System.Drawing.Point(128, 507)
        Me.C_emailsignTextBox.MaxLength = 1000
        Me.C_emailsignTextBox.Name = "C_emailsignTextBox"
        Me.C_emailsignTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.C_emailsignTextBox.Size = New System.Drawing.Size(372, 65)
        Me.C_emailsignTextBox.TabIndex = 25
        Me.C_emailsignTextBox.Text = ""
        '
        'SysDataTableAdapter
        '
        Me.SysDataTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddressTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysDataTableAdapter = Me.SysDataTableAdapter
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SysOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 614)
        Me.Controls.Add(Me.m_IsSSL)
        Me.Controls.Add(Me.C_emailadrTextBox)
        Me.Controls.Add(Me.C_stmpsrvTextBox)
        Me.Controls.Add(Me.C_emailportTextBox)
        Me.Controls.Add(Me.C_emailpwTextBox)
        Me.Controls.Add(Me.C_emailidTextBox)
        Me.Controls.Add(Me.C_emailsignTextBox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.C_felterdefCheckBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.C_logoCheckBox)
        Me.Controls.Add(C_defstateLabel)
        Me.Controls.Add(Me.C_defstateTextBox)
        Me.Controls.Add(Me.C_deftechTextBox)
        Me.Controls.Add(C_licregnoLabel)
        Me.Controls.Add(Me.C_licregnoTextBox)
        Me.Controls.Add(C_statelicnoLabel)
        Me.Controls.Add(Me.C_statelicnoTextBox)
        Me.Controls.Add(C_phone2Label)
        Me.Controls.Add(Me.C_phone2TextBox)
        Me.Controls.Add(C_phone1Label)
        Me.Controls.Add(Me.C_phone1TextBox)
        Me.Controls.Add(C_addr3Label)
        Me.Controls.Add(Me.C_addr3TextBox)
        Me.Controls.Add(C_addr2Label)
        Me.Controls.Add(Me.C_addr2TextBox)
        Me.Controls.Add(C_addr1Label)
        Me.Controls.Add(Me.C_addr1TextBox)
        Me.Controls.Add(C_companyLabel)
        Me.Controls.Add(Me.C_companyTextBox)
        Me.Controls.Add(Me.C_autoexpireCheckBox)
        Me.Controls.Add(Me.C_expiredefTextBox)
        Me.Controls.Add(Me.C_selnameplusCheckBox)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 650)
        Me.MinimumSize = New System.Drawing.Size(600, 650)
        Me.Name = "SysOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Setup"
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents SysDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysDataTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_felterdefCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_logoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_defstateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_deftechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_licregnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_statelicnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_phone2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_autoexpireCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_expiredefTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_selnameplusCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents m_IsSSL As System.Windows.Forms.CheckBox
    Friend WithEvents C_emailadrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_stmpsrvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_emailportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_emailpwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_emailidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_emailsignTextBox As System.Windows.Forms.RichTextBox
End Class
