<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MiscUpdate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MiscUpdate))
        Me.UpdTitle = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet
        Me.SysDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysDataTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.SelOptionsTableAdapter
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UpdTitle
        '
        Me.UpdTitle.AutoSize = True
        Me.UpdTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdTitle.Location = New System.Drawing.Point(23, 21)
        Me.UpdTitle.Name = "UpdTitle"
        Me.UpdTitle.Size = New System.Drawing.Size(95, 16)
        Me.UpdTitle.TabIndex = 3
        Me.UpdTitle.Text = "Process Label"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(23, 50)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(480, 27)
        Me.ProgressBar1.TabIndex = 2
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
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
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysDataTableAdapter = Me.SysDataTableAdapter
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'MiscUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 99)
        Me.Controls.Add(Me.UpdTitle)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MiscUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Processing..."
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UpdTitle As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents SysDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysDataTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelOptionsTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.SelOptionsTableAdapter
End Class
