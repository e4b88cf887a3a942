<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptMaster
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
        Dim m_ManuFactLabel As System.Windows.Forms.Label
        Dim m_CatalogLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptMaster))
        Me.CmdEdit = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.FormHeader = New System.Windows.Forms.Label
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet
        Me.CatalogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CatalogTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.CatalogTableAdapter
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
        Me.m_ManuFactComboBox = New System.Windows.Forms.ComboBox
        Me.CatalogBindingSourceMan = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_CatalogComboBox = New System.Windows.Forms.ComboBox
        Me.m_CatalogCheckBox = New System.Windows.Forms.CheckBox
        Me.m_NameBrandCheckBox = New System.Windows.Forms.CheckBox
        Me.m_ExpCheckBox = New System.Windows.Forms.CheckBox
        Me.m_DefSortHead = New System.Windows.Forms.Label
        m_ManuFactLabel = New System.Windows.Forms.Label
        m_CatalogLabel = New System.Windows.Forms.Label
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatalogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatalogBindingSourceMan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'm_ManuFactLabel
        '
        m_ManuFactLabel.AutoSize = True
        m_ManuFactLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        m_ManuFactLabel.Location = New System.Drawing.Point(24, 124)
        m_ManuFactLabel.Name = "Label3"
        m_ManuFactLabel.Size = New System.Drawing.Size(80, 15)
        m_ManuFactLabel.TabIndex = 71
        m_ManuFactLabel.Text = "Name Brand:"
        '
        'm_CatalogLabel
        '
        m_CatalogLabel.AutoSize = True
        m_CatalogLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        m_CatalogLabel.Location = New System.Drawing.Point(25, 62)
        m_CatalogLabel.Name = "Label8"
        m_CatalogLabel.Size = New System.Drawing.Size(58, 15)
        m_CatalogLabel.TabIndex = 70
        m_CatalogLabel.Text = "Category:"
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(295, 216)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdEdit.TabIndex = 10
        Me.CmdEdit.Text = "Run"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(534, 264)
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
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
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
        Me.CatalogBindingSource.Filter = "c_typecode = 'C'"
        Me.CatalogBindingSource.Sort = "c_selname"
        '
        'CatalogTableAdapter
        '
        Me.CatalogTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Me.CatalogTableAdapter
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysDataTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'm_ManuFactComboBox
        '
        Me.m_ManuFactComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.m_ManuFactComboBox.DataSource = Me.CatalogBindingSourceMan
        Me.m_ManuFactComboBox.DisplayMember = "c_selname"
        Me.m_ManuFactComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_ManuFactComboBox.FormattingEnabled = True
        Me.m_ManuFactComboBox.Location = New System.Drawing.Point(106, 121)
        Me.m_ManuFactComboBox.Name = "m_ManuFactComboBox"
        Me.m_ManuFactComboBox.Size = New System.Drawing.Size(200, 21)
        Me.m_ManuFactComboBox.TabIndex = 1
        Me.m_ManuFactComboBox.ValueMember = "c_selname"
        '
        'CatalogBindingSourceMan
        '
        Me.CatalogBindingSourceMan.DataMember = "Catalog"
        Me.CatalogBindingSourceMan.DataSource = Me.GalsaBexDataSet
        Me.CatalogBindingSourceMan.Filter = "c_typecode = 'M'"
        Me.CatalogBindingSourceMan.Sort = "c_selname"
        '
        'm_CatalogComboBox
        '
        Me.m_CatalogComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.m_CatalogComboBox.DataSource = Me.CatalogBindingSource
        Me.m_CatalogComboBox.DisplayMember = "c_selname"
        Me.m_CatalogComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_CatalogComboBox.FormattingEnabled = True
        Me.m_CatalogComboBox.Location = New System.Drawing.Point(106, 58)
        Me.m_CatalogComboBox.Name = "m_CatalogComboBox"
        Me.m_CatalogComboBox.Size = New System.Drawing.Size(200, 21)
        Me.m_CatalogComboBox.TabIndex = 0
        Me.m_CatalogComboBox.ValueMember = "c_selname"
        '
        'm_CatalogCheckBox
        '
        Me.m_CatalogCheckBox.AutoSize = True
        Me.m_CatalogCheckBox.Location = New System.Drawing.Point(191, 37)
        Me.m_CatalogCheckBox.Name = "m_CatalogCheckBox"
        Me.m_CatalogCheckBox.Size = New System.Drawing.Size(99, 17)
        Me.m_CatalogCheckBox.TabIndex = 72
        Me.m_CatalogCheckBox.TabStop = False
        Me.m_CatalogCheckBox.Text = "All Categories..."
        Me.m_CatalogCheckBox.UseVisualStyleBackColor = True
        '
        'm_NameBrandCheckBox
        '
        Me.m_NameBrandCheckBox.AutoSize = True
        Me.m_NameBrandCheckBox.Location = New System.Drawing.Point(190, 100)
        Me.m_NameBrandCheckBox.Name = "m_NameBrandCheckBox"
        Me.m_NameBrandCheckBox.Size = New System.Drawing.Size(113, 17)
        Me.m_NameBrandCheckBox.TabIndex = 73
        Me.m_NameBrandCheckBox.TabStop = False
        Me.m_NameBrandCheckBox.Text = "All Name Brands..."
        Me.m_NameBrandCheckBox.UseVisualStyleBackColor = True
        '
        'm_ExpCheckBox
        '
        Me.m_ExpCheckBox.AutoSize = True
        Me.m_ExpCheckBox.Location = New System.Drawing.Point(190, 151)
        Me.m_ExpCheckBox.Name = "m_ExpCheckBox"
        Me.m_ExpCheckBox.Size = New System.Drawing.Size(158, 17)
        Me.m_ExpCheckBox.TabIndex = 74
        Me.m_ExpCheckBox.TabStop = False
        Me.m_ExpCheckBox.Text = "All / Not Expired / Expired..."
        Me.m_ExpCheckBox.ThreeState = True
        Me.m_ExpCheckBox.UseVisualStyleBackColor = True
        '
        'm_DefSortHead
        '
        Me.m_DefSortHead.AutoSize = True
        Me.m_DefSortHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_DefSortHead.Location = New System.Drawing.Point(76, 183)
        Me.m_DefSortHead.Name = "m_DefSortHead"
        Me.m_DefSortHead.Size = New System.Drawing.Size(117, 16)
        Me.m_DefSortHead.TabIndex = 75
        Me.m_DefSortHead.Text = "Default Sort is..."
        '
        'RptMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 264)
        Me.Controls.Add(Me.m_DefSortHead)
        Me.Controls.Add(Me.m_ExpCheckBox)
        Me.Controls.Add(Me.m_NameBrandCheckBox)
        Me.Controls.Add(Me.m_CatalogCheckBox)
        Me.Controls.Add(Me.m_ManuFactComboBox)
        Me.Controls.Add(m_ManuFactLabel)
        Me.Controls.Add(Me.m_CatalogComboBox)
        Me.Controls.Add(m_CatalogLabel)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(550, 300)
        Me.MinimumSize = New System.Drawing.Size(550, 300)
        Me.Name = "RptMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports..."
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatalogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatalogBindingSourceMan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdEdit As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents CatalogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CatalogTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.CatalogTableAdapter
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_ManuFactComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CatalogBindingSourceMan As System.Windows.Forms.BindingSource
    Friend WithEvents m_CatalogComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents m_CatalogCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_NameBrandCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_ExpCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_DefSortHead As System.Windows.Forms.Label
End Class
