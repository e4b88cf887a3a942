<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EULA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EULA))
        Me.MainInfo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.FormHeader = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MainMemoryPanel = New System.Windows.Forms.Panel
        Me.MainMemoryGCusage = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.MainMemoryLimit = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.MainMemoryUsage = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.MainTotalMemory = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.MainMemoryAvail = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.m_InstallHead = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet
        Me.SysDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysDataTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
        Me.CmdRegister = New System.Windows.Forms.Button
        Me.m_LicenseKey = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMemoryPanel.SuspendLayout()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainInfo
        '
        Me.MainInfo.AcceptsReturn = True
        Me.MainInfo.BackColor = System.Drawing.Color.GhostWhite
        Me.MainInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainInfo.ForeColor = System.Drawing.Color.Navy
        Me.MainInfo.Location = New System.Drawing.Point(10, 34)
        Me.MainInfo.MaxLength = 5000
        Me.MainInfo.Multiline = True
        Me.MainInfo.Name = "MainInfo"
        Me.MainInfo.ReadOnly = True
        Me.MainInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MainInfo.Size = New System.Drawing.Size(350, 90)
        Me.MainInfo.TabIndex = 38
        Me.MainInfo.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 197)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(261, 16)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "EULA - End User License Agreement"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 216)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(630, 294)
        Me.RichTextBox1.TabIndex = 35
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(10, 13)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(219, 16)
        Me.FormHeader.TabIndex = 36
        Me.FormHeader.Text = "Developed and Distributed by:"
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = My.Resources.Resources.MainLogo2
        Me.PictureBox1.Image = My.Resources.Resources.MainLogo2
        Me.PictureBox1.InitialImage = My.Resources.Resources.MainLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(377, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(275, 52)
        Me.PictureBox1.TabIndex = 40
        Me.PictureBox1.TabStop = False
        '
        'MainMemoryPanel
        '
        Me.MainMemoryPanel.BackColor = System.Drawing.SystemColors.Control
        Me.MainMemoryPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainMemoryPanel.Controls.Add(Me.MainMemoryGCusage)
        Me.MainMemoryPanel.Controls.Add(Me.Label8)
        Me.MainMemoryPanel.Controls.Add(Me.MainMemoryLimit)
        Me.MainMemoryPanel.Controls.Add(Me.Label7)
        Me.MainMemoryPanel.Controls.Add(Me.Label3)
        Me.MainMemoryPanel.Controls.Add(Me.MainMemoryUsage)
        Me.MainMemoryPanel.Controls.Add(Me.Label6)
        Me.MainMemoryPanel.Controls.Add(Me.MainTotalMemory)
        Me.MainMemoryPanel.Controls.Add(Me.Label4)
        Me.MainMemoryPanel.Controls.Add(Me.MainMemoryAvail)
        Me.MainMemoryPanel.Controls.Add(Me.Label5)
        Me.MainMemoryPanel.Location = New System.Drawing.Point(393, 86)
        Me.MainMemoryPanel.Name = "MainMemoryPanel"
        Me.MainMemoryPanel.Size = New System.Drawing.Size(244, 120)
        Me.MainMemoryPanel.TabIndex = 41
        '
        'MainMemoryGCusage
        '
        Me.MainMemoryGCusage.Location = New System.Drawing.Point(120, 70)
        Me.MainMemoryGCusage.MaxLength = 35
        Me.MainMemoryGCusage.Name = "MainMemoryGCusage"
        Me.MainMemoryGCusage.ReadOnly = True
        Me.MainMemoryGCusage.Size = New System.Drawing.Size(110, 20)
        Me.MainMemoryGCusage.TabIndex = 31
        Me.MainMemoryGCusage.TabStop = False
        Me.MainMemoryGCusage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "GC.Memory Usage:"
        '
        'MainMemoryLimit
        '
        Me.MainMemoryLimit.Location = New System.Drawing.Point(195, 92)
        Me.MainMemoryLimit.MaxLength = 35
        Me.MainMemoryLimit.Name = "MainMemoryLimit"
        Me.MainMemoryLimit.ReadOnly = True
        Me.MainMemoryLimit.Size = New System.Drawing.Size(35, 20)
        Me.MainMemoryLimit.TabIndex = 29
        Me.MainMemoryLimit.TabStop = False
        Me.MainMemoryLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(162, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Limit:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 15)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Memory Monitor"
        '
        'MainMemoryUsage
        '
        Me.MainMemoryUsage.Location = New System.Drawing.Point(120, 92)
        Me.MainMemoryUsage.MaxLength = 35
        Me.MainMemoryUsage.Name = "MainMemoryUsage"
        Me.MainMemoryUsage.ReadOnly = True
        Me.MainMemoryUsage.Size = New System.Drawing.Size(35, 20)
        Me.MainMemoryUsage.TabIndex = 26
        Me.MainMemoryUsage.TabStop = False
        Me.MainMemoryUsage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Memory Usage:"
        '
        'MainTotalMemory
        '
        Me.MainTotalMemory.Location = New System.Drawing.Point(120, 27)
        Me.MainTotalMemory.MaxLength = 35
        Me.MainTotalMemory.Name = "MainTotalMemory"
        Me.MainTotalMemory.ReadOnly = True
        Me.MainTotalMemory.Size = New System.Drawing.Size(110, 20)
        Me.MainTotalMemory.TabIndex = 22
        Me.MainTotalMemory.TabStop = False
        Me.MainTotalMemory.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Total System Memory:"
        '
        'MainMemoryAvail
        '
        Me.MainMemoryAvail.Location = New System.Drawing.Point(120, 49)
        Me.MainMemoryAvail.MaxLength = 35
        Me.MainMemoryAvail.Name = "MainMemoryAvail"
        Me.MainMemoryAvail.ReadOnly = True
        Me.MainMemoryAvail.Size = New System.Drawing.Size(110, 20)
        Me.MainMemoryAvail.TabIndex = 24
        Me.MainMemoryAvail.TabStop = False
        Me.MainMemoryAvail.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Memory Available:"
        '
        'm_InstallHead
        '
        Me.m_InstallHead.AutoSize = True
        Me.m_InstallHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_InstallHead.Location = New System.Drawing.Point(10, 151)
        Me.m_InstallHead.Name = "m_InstallHead"
        Me.m_InstallHead.Size = New System.Drawing.Size(100, 15)
        Me.m_InstallHead.TabIndex = 42
        Me.m_InstallHead.Text = "Installation folder"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Installation Folder:"
        '
        'GalsaBexDataSet
        '
        Me.GalsaBexDataSet.DataSetName = "GalsaBexDataSet"
        Me.GalsaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysDataTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CmdRegister
        '
        Me.CmdRegister.Location = New System.Drawing.Point(312, 169)
        Me.CmdRegister.Name = "CmdRegister"
        Me.CmdRegister.Size = New System.Drawing.Size(75, 23)
        Me.CmdRegister.TabIndex = 44
        Me.CmdRegister.TabStop = False
        Me.CmdRegister.Text = "Register"
        Me.CmdRegister.UseVisualStyleBackColor = True
        '
        'm_LicenseKey
        '
        Me.m_LicenseKey.AutoSize = True
        Me.m_LicenseKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_LicenseKey.Location = New System.Drawing.Point(122, 174)
        Me.m_LicenseKey.Name = "m_LicenseKey"
        Me.m_LicenseKey.Size = New System.Drawing.Size(158, 15)
        Me.m_LicenseKey.TabIndex = 45
        Me.m_LicenseKey.Text = "License Key (Activation Key)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 174)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 16)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Activation Key:"
        '
        'EULA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 514)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.m_LicenseKey)
        Me.Controls.Add(Me.CmdRegister)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.m_InstallHead)
        Me.Controls.Add(Me.MainMemoryPanel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MainInfo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(670, 550)
        Me.MinimumSize = New System.Drawing.Size(670, 550)
        Me.Name = "EULA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "License Agreement"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMemoryPanel.ResumeLayout(False)
        Me.MainMemoryPanel.PerformLayout()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MainMemoryGCusage As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MainMemoryLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MainMemoryUsage As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MainTotalMemory As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MainMemoryAvail As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MainMemoryPanel As System.Windows.Forms.Panel
    Friend WithEvents m_InstallHead As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents SysDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysDataTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CmdRegister As System.Windows.Forms.Button
    Friend WithEvents m_LicenseKey As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
