<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrtStdReports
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrtStdReports))
        Me.SysDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormHeader = New System.Windows.Forms.Label
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
        Me.DetailsTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.DetailsTableAdapter
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.MasterTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.MasterTableAdapter
        Me.m_PrtVersion = New System.Windows.Forms.TextBox
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox
        Me.SysDataTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
        Me.C_companyTextBox = New System.Windows.Forms.TextBox
        Me.C_addr1TextBox = New System.Windows.Forms.TextBox
        Me.C_addr2TextBox = New System.Windows.Forms.TextBox
        Me.C_addr3TextBox = New System.Windows.Forms.TextBox
        Me.C_phone1TextBox = New System.Windows.Forms.TextBox
        Me.C_phone2TextBox = New System.Windows.Forms.TextBox
        Me.C_statelicnoTextBox = New System.Windows.Forms.TextBox
        Me.C_licregnoTextBox = New System.Windows.Forms.TextBox
        Me.C_deftechTextBox = New System.Windows.Forms.TextBox
        Me.C_defstateTextBox = New System.Windows.Forms.TextBox
        Me.C_logoCheckBox = New System.Windows.Forms.CheckBox
        Me.AddressBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AddressTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.AddressTableAdapter
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'MasterBindingSource
        '
        Me.MasterBindingSource.DataMember = "Master"
        Me.MasterBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(4, 10)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(214, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Form Header Setup in Load...."
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddressTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysDataTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Bottom
        ReportDataSource1.Name = "GalsaBexDataSet_SysData"
        ReportDataSource1.Value = Me.SysDataBindingSource
        ReportDataSource2.Name = "GalsaBexDataSet_Master"
        ReportDataSource2.Value = Me.MasterBindingSource
        ReportDataSource3.Name = "GalsaBexDataSet_Details"
        ReportDataSource3.Value = Me.DetailsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DisplayName = "WDO Reports"
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 39)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(884, 575)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
        '
        'm_PrtVersion
        '
        Me.m_PrtVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PrtVersion.Location = New System.Drawing.Point(732, 2)
        Me.m_PrtVersion.MaxLength = 200
        Me.m_PrtVersion.Name = "m_PrtVersion"
        Me.m_PrtVersion.ReadOnly = True
        Me.m_PrtVersion.Size = New System.Drawing.Size(150, 20)
        Me.m_PrtVersion.TabIndex = 94
        Me.m_PrtVersion.TabStop = False
        Me.m_PrtVersion.Text = "Version Number"
        Me.m_PrtVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(708, 9)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_keyidTextBox.TabIndex = 101
        Me.C_keyidTextBox.TabStop = False
        '
        'SysDataTableAdapter
        '
        Me.SysDataTableAdapter.ClearBeforeFill = True
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_company", True))
        Me.C_companyTextBox.Location = New System.Drawing.Point(697, 10)
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.ReadOnly = True
        Me.C_companyTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_companyTextBox.TabIndex = 102
        Me.C_companyTextBox.TabStop = False
        '
        'C_addr1TextBox
        '
        Me.C_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_addr1", True))
        Me.C_addr1TextBox.Location = New System.Drawing.Point(675, 11)
        Me.C_addr1TextBox.Name = "C_addr1TextBox"
        Me.C_addr1TextBox.ReadOnly = True
        Me.C_addr1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_addr1TextBox.TabIndex = 103
        Me.C_addr1TextBox.TabStop = False
        '
        'C_addr2TextBox
        '
        Me.C_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_addr2", True))
        Me.C_addr2TextBox.Location = New System.Drawing.Point(716, 10)
        Me.C_addr2TextBox.Name = "C_addr2TextBox"
        Me.C_addr2TextBox.ReadOnly = True
        Me.C_addr2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_addr2TextBox.TabIndex = 104
        Me.C_addr2TextBox.TabStop = False
        '
        'C_addr3TextBox
        '
        Me.C_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_addr3", True))
        Me.C_addr3TextBox.Location = New System.Drawing.Point(687, 10)
        Me.C_addr3TextBox.Name = "C_addr3TextBox"
        Me.C_addr3TextBox.ReadOnly = True
        Me.C_addr3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_addr3TextBox.TabIndex = 105
        Me.C_addr3TextBox.TabStop = False
        '
        'C_phone1TextBox
        '
        Me.C_phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_phone1", True))
        Me.C_phone1TextBox.Location = New System.Drawing.Point(650, 10)
        Me.C_phone1TextBox.Name = "C_phone1TextBox"
        Me.C_phone1TextBox.ReadOnly = True
        Me.C_phone1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_phone1TextBox.TabIndex = 106
        Me.C_phone1TextBox.TabStop = False
        '
        'C_phone2TextBox
        '
        Me.C_phone2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_phone2", True))
        Me.C_phone2TextBox.Location = New System.Drawing.Point(639, 10)
        Me.C_phone2TextBox.Name = "C_phone2TextBox"
        Me.C_phone2TextBox.ReadOnly = True
        Me.C_phone2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_phone2TextBox.TabIndex = 107
        Me.C_phone2TextBox.TabStop = False
        '
        'C_statelicnoTextBox
        '
        Me.C_statelicnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_statelicno", True))
        Me.C_statelicnoTextBox.Location = New System.Drawing.Point(629, 11)
        Me.C_statelicnoTextBox.Name = "C_statelicnoTextBox"
        Me.C_statelicnoTextBox.ReadOnly = True
        Me.C_statelicnoTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_statelicnoTextBox.TabIndex = 108
        Me.C_statelicnoTextBox.TabStop = False
        '
        'C_licregnoTextBox
        '
        Me.C_licregnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_licregno", True))
        Me.C_licregnoTextBox.Location = New System.Drawing.Point(663, 10)
        Me.C_licregnoTextBox.Name = "C_licregnoTextBox"
        Me.C_licregnoTextBox.ReadOnly = True
        Me.C_licregnoTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_licregnoTextBox.TabIndex = 109
        Me.C_licregnoTextBox.TabStop = False
        '
        'C_deftechTextBox
        '
        Me.C_deftechTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_deftech", True))
        Me.C_deftechTextBox.Location = New System.Drawing.Point(618, 10)
        Me.C_deftechTextBox.Name = "C_deftechTextBox"
        Me.C_deftechTextBox.ReadOnly = True
        Me.C_deftechTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_deftechTextBox.TabIndex = 110
        Me.C_deftechTextBox.TabStop = False
        '
        'C_defstateTextBox
        '
        Me.C_defstateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_defstate", True))
        Me.C_defstateTextBox.Location = New System.Drawing.Point(606, 10)
        Me.C_defstateTextBox.Name = "C_defstateTextBox"
        Me.C_defstateTextBox.ReadOnly = True
        Me.C_defstateTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_defstateTextBox.TabIndex = 111
        Me.C_defstateTextBox.TabStop = False
        '
        'C_logoCheckBox
        '
        Me.C_logoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SysDataBindingSource, "c_logo", True))
        Me.C_logoCheckBox.Location = New System.Drawing.Point(591, 7)
        Me.C_logoCheckBox.Name = "C_logoCheckBox"
        Me.C_logoCheckBox.Size = New System.Drawing.Size(10, 24)
        Me.C_logoCheckBox.TabIndex = 112
        Me.C_logoCheckBox.TabStop = False
        Me.C_logoCheckBox.UseVisualStyleBackColor = True
        '
        'AddressBindingSource
        '
        Me.AddressBindingSource.DataMember = "Address"
        Me.AddressBindingSource.DataSource = Me.GalsaBexDataSet
        '
        'AddressTableAdapter
        '
        Me.AddressTableAdapter.ClearBeforeFill = True
        '
        'PrtStdReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 614)
        Me.Controls.Add(Me.C_logoCheckBox)
        Me.Controls.Add(Me.C_defstateTextBox)
        Me.Controls.Add(Me.C_deftechTextBox)
        Me.Controls.Add(Me.C_licregnoTextBox)
        Me.Controls.Add(Me.C_statelicnoTextBox)
        Me.Controls.Add(Me.C_phone2TextBox)
        Me.Controls.Add(Me.C_phone1TextBox)
        Me.Controls.Add(Me.C_addr3TextBox)
        Me.Controls.Add(Me.C_addr2TextBox)
        Me.Controls.Add(Me.C_addr1TextBox)
        Me.Controls.Add(Me.C_companyTextBox)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.m_PrtVersion)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "PrtStdReports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print WDO Reports"
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents m_PrtVersion As System.Windows.Forms.TextBox
    Friend WithEvents C_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SysDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysDataTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
    Friend WithEvents C_companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_phone2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_statelicnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_licregnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_deftechTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_defstateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_logoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AddressBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AddressTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.AddressTableAdapter
End Class
