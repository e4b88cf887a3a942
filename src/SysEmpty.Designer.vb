<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysEmpty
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
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SysEmpty))
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet()
        Me.CatalogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CatalogTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.CatalogTableAdapter()
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager()
        Me.AddressTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.AddressTableAdapter()
        Me.DetailsTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.DetailsTableAdapter()
        Me.MasterTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.MasterTableAdapter()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_Category = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.m_ReportsWDO = New System.Windows.Forms.CheckBox()
        Me.m_Address = New System.Windows.Forms.CheckBox()
        Me.m_DetailsWDO = New System.Windows.Forms.CheckBox()
        Me.m_Coupons = New System.Windows.Forms.CheckBox()
        Me.m_Shopping = New System.Windows.Forms.CheckBox()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdDeleteRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_InstallHead = New System.Windows.Forms.Label()
        Me.AddressBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LoadDataThread1 = New GalsaBex.LoadDataThread(Me.components)
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatalogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.AddressBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(3, 41)
        Label4.Name = "cLab1"
        Label4.Size = New System.Drawing.Size(628, 45)
        Label4.TabIndex = 33
        Label4.Text = resources.GetString("cLab1.Text")
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(6, 352)
        Label5.Name = "Label1"
        Label5.Size = New System.Drawing.Size(615, 60)
        Label5.TabIndex = 40
        Label5.Text = resources.GetString("Label1.Text")
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(82, 271)
        Label6.Name = "Label3"
        Label6.Size = New System.Drawing.Size(250, 45)
        Label6.TabIndex = 42
        Label6.Text = "Usually both WDO Master and Detail Tables" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "should be emptied together since " & _
            "the Details" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are the Item Findings per Master record."
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 5
        Me.LineShape2.X2 = 379
        Me.LineShape2.Y1 = 337
        Me.LineShape2.Y2 = 337
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(644, 487)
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
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(200, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Empty Data Tables Utility...."
        '
        'GalsaBexDataSet
        '
        Me.GalsaBexDataSet.DataSetName = "GalsaBexDataSet"
        Me.GalsaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CatalogBindingSource
        '
        Me.CatalogBindingSource.DataMember = "Catalog"
        Me.CatalogBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'CatalogTableAdapter
        '
        Me.CatalogTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddressTableAdapter = Me.AddressTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Me.CatalogTableAdapter
        Me.TableAdapterManager.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManager.MasterTableAdapter = Me.MasterTableAdapter
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysDataTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AddressTableAdapter
        '
        Me.AddressTableAdapter.ClearBeforeFill = True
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
        'MasterBindingSource
        '
        Me.MasterBindingSource.DataMember = "Master"
        Me.MasterBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'm_Category
        '
        Me.m_Category.AutoSize = True
        Me.m_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Category.Location = New System.Drawing.Point(66, 197)
        Me.m_Category.Name = "m_Category"
        Me.m_Category.Size = New System.Drawing.Size(318, 21)
        Me.m_Category.TabIndex = 0
        Me.m_Category.Text = "Findings and Recommendations / Notes Table"
        Me.m_Category.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(266, 17)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Check ON the tables you wish to empty..."
        '
        'm_ReportsWDO
        '
        Me.m_ReportsWDO.AutoSize = True
        Me.m_ReportsWDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ReportsWDO.Location = New System.Drawing.Point(66, 223)
        Me.m_ReportsWDO.Name = "m_ReportsWDO"
        Me.m_ReportsWDO.Size = New System.Drawing.Size(202, 21)
        Me.m_ReportsWDO.TabIndex = 35
        Me.m_ReportsWDO.Text = "WDO Reports Master Table"
        Me.m_ReportsWDO.UseVisualStyleBackColor = True
        '
        'm_Address
        '
        Me.m_Address.AutoSize = True
        Me.m_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Address.Location = New System.Drawing.Point(66, 172)
        Me.m_Address.Name = "m_Address"
        Me.m_Address.Size = New System.Drawing.Size(166, 21)
        Me.m_Address.TabIndex = 36
        Me.m_Address.Text = "Master Address Table"
        Me.m_Address.UseVisualStyleBackColor = True
        '
        'm_DetailsWDO
        '
        Me.m_DetailsWDO.AutoSize = True
        Me.m_DetailsWDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_DetailsWDO.Location = New System.Drawing.Point(66, 250)
        Me.m_DetailsWDO.Name = "m_DetailsWDO"
        Me.m_DetailsWDO.Size = New System.Drawing.Size(232, 21)
        Me.m_DetailsWDO.TabIndex = 37
        Me.m_DetailsWDO.Text = "WDO Reports Detail Items Table"
        Me.m_DetailsWDO.UseVisualStyleBackColor = True
        '
        'm_Coupons
        '
        Me.m_Coupons.AutoSize = True
        Me.m_Coupons.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Coupons.Location = New System.Drawing.Point(404, 217)
        Me.m_Coupons.Name = "m_Coupons"
        Me.m_Coupons.Size = New System.Drawing.Size(192, 21)
        Me.m_Coupons.TabIndex = 38
        Me.m_Coupons.TabStop = False
        Me.m_Coupons.Text = "Coupons Table (not used)"
        Me.m_Coupons.UseVisualStyleBackColor = True
        '
        'm_Shopping
        '
        Me.m_Shopping.AutoSize = True
        Me.m_Shopping.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Shopping.Location = New System.Drawing.Point(404, 243)
        Me.m_Shopping.Name = "m_Shopping"
        Me.m_Shopping.Size = New System.Drawing.Size(229, 21)
        Me.m_Shopping.TabIndex = 39
        Me.m_Shopping.TabStop = False
        Me.m_Shopping.Text = "Shopping List Tables (not used)"
        Me.m_Shopping.UseVisualStyleBackColor = True
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdDeleteRec
        '
        Me.CmdDeleteRec.Image = CType(resources.GetObject("CmdDeleteRec.Image"), System.Drawing.Image)
        Me.CmdDeleteRec.Name = "CmdDeleteRec"
        Me.CmdDeleteRec.RightToLeftAutoMirrorImage = True
        Me.CmdDeleteRec.Size = New System.Drawing.Size(145, 22)
        Me.CmdDeleteRec.Text = "Empty Selected Tables"
        Me.CmdDeleteRec.ToolTipText = "Empty (delete) all records from selected tables..."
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
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.CountItem = Nothing
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 462)
        Me.BaseBindingNavigator.MoveFirstItem = Nothing
        Me.BaseBindingNavigator.MoveLastItem = Nothing
        Me.BaseBindingNavigator.MoveNextItem = Nothing
        Me.BaseBindingNavigator.MovePreviousItem = Nothing
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Nothing
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(644, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'm_InstallHead
        '
        Me.m_InstallHead.AutoSize = True
        Me.m_InstallHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_InstallHead.Location = New System.Drawing.Point(14, 422)
        Me.m_InstallHead.Name = "m_InstallHead"
        Me.m_InstallHead.Size = New System.Drawing.Size(100, 15)
        Me.m_InstallHead.TabIndex = 41
        Me.m_InstallHead.Text = "Installation folder"
        '
        'AddressBindingSource
        '
        Me.AddressBindingSource.DataMember = "Address"
        Me.AddressBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'LoadDataThread1
        '
        '
        'SysEmpty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 487)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.m_InstallHead)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.m_Shopping)
        Me.Controls.Add(Me.m_Coupons)
        Me.Controls.Add(Me.m_DetailsWDO)
        Me.Controls.Add(Me.m_Address)
        Me.Controls.Add(Me.m_ReportsWDO)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.m_Category)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(660, 523)
        Me.MinimumSize = New System.Drawing.Size(660, 523)
        Me.Name = "SysEmpty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Empty Tables Utility"
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatalogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.AddressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents CatalogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CatalogTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.CatalogTableAdapter
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DetailsTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents m_Category As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents m_ReportsWDO As System.Windows.Forms.CheckBox
    Friend WithEvents m_Address As System.Windows.Forms.CheckBox
    Friend WithEvents m_DetailsWDO As System.Windows.Forms.CheckBox
    Friend WithEvents m_Coupons As System.Windows.Forms.CheckBox
    Friend WithEvents m_Shopping As System.Windows.Forms.CheckBox
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdDeleteRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_InstallHead As System.Windows.Forms.Label
    Friend WithEvents LoadDataThread1 As GalsaBex.LoadDataThread
    Friend WithEvents AddressBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AddressTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.AddressTableAdapter
End Class
