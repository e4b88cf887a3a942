<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysStartUp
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
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SysStartUp))
        Me.CmdContinue = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_DaysLeft = New System.Windows.Forms.TextBox()
        Me.m_ActivationKey = New System.Windows.Forms.TextBox()
        Me.PurchaseLink = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LaSystemDataSet = New GalsaBex.laSystemDataSet()
        Me.SysIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysIDTableAdapter = New GalsaBex.laSystemDataSetTableAdapters.SysIDTableAdapter()
        Me.TableAdapterManagerSysID = New GalsaBex.laSystemDataSetTableAdapters.TableAdapterManager()
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet()
        Me.SysDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysDataTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter()
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager()
        Me.m_PhoneNumber = New System.Windows.Forms.Label()
        cLab1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaSystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cLab1
        '
        cLab1.AutoSize = True
        cLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab1.Location = New System.Drawing.Point(21, 98)
        cLab1.Name = "cLab1"
        cLab1.Size = New System.Drawing.Size(397, 17)
        cLab1.TabIndex = 33
        cLab1.Text = "Thank You for your interest in this software product, you have" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(448, 97)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(171, 17)
        Label2.TabIndex = 40
        Label2.Text = "days left on this trial offer."
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(22, 123)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(522, 17)
        Label3.TabIndex = 41
        Label3.Text = "You can purchase this program at any time, simply click link below to learn more." & _
    ".."
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(40, 177)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(356, 34)
        Label4.TabIndex = 42
        Label4.Text = "Do you already have your Activation Key? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then enter it e" & _
    "xactly as shown including the dashes (-)."
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(63, 222)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(97, 17)
        Label5.TabIndex = 43
        Label5.Text = "Activation Key"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(101, 244)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(195, 15)
        Label1.TabIndex = 46
        Label1.Text = "Example: G5D7-3H62-R5A5-4K37"
        '
        'CmdContinue
        '
        Me.CmdContinue.Location = New System.Drawing.Point(451, 248)
        Me.CmdContinue.Name = "CmdContinue"
        Me.CmdContinue.Size = New System.Drawing.Size(125, 23)
        Me.CmdContinue.TabIndex = 28
        Me.CmdContinue.Text = "Continue with trial offer"
        Me.CmdContinue.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(373, 248)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 26
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 151
        Me.LineShape2.X2 = 575
        Me.LineShape2.Y1 = 272
        Me.LineShape2.Y2 = 272
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(644, 284)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 25
        Me.LineShape3.X2 = 625
        Me.LineShape3.Y1 = 170
        Me.LineShape3.Y2 = 170
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 25
        Me.LineShape1.X2 = 625
        Me.LineShape1.Y1 = 86
        Me.LineShape1.Y2 = 86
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
        'm_DaysLeft
        '
        Me.m_DaysLeft.CausesValidation = False
        Me.m_DaysLeft.Location = New System.Drawing.Point(420, 96)
        Me.m_DaysLeft.MaxLength = 2
        Me.m_DaysLeft.Name = "m_DaysLeft"
        Me.m_DaysLeft.ReadOnly = True
        Me.m_DaysLeft.Size = New System.Drawing.Size(25, 20)
        Me.m_DaysLeft.TabIndex = 0
        Me.m_DaysLeft.TabStop = False
        Me.m_DaysLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm_ActivationKey
        '
        Me.m_ActivationKey.Location = New System.Drawing.Point(163, 221)
        Me.m_ActivationKey.MaxLength = 19
        Me.m_ActivationKey.Name = "m_ActivationKey"
        Me.m_ActivationKey.Size = New System.Drawing.Size(130, 20)
        Me.m_ActivationKey.TabIndex = 0
        '
        'PurchaseLink
        '
        Me.PurchaseLink.AutoSize = True
        Me.PurchaseLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchaseLink.LinkArea = New System.Windows.Forms.LinkArea(0, 45)
        Me.PurchaseLink.Location = New System.Drawing.Point(286, 147)
        Me.PurchaseLink.Name = "PurchaseLink"
        Me.PurchaseLink.Size = New System.Drawing.Size(256, 15)
        Me.PurchaseLink.TabIndex = 44
        Me.PurchaseLink.TabStop = True
        Me.PurchaseLink.Text = "Learn more on how to purchase this product..."
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = My.Resources.Resources.MainLogo2
        Me.PictureBox1.Image = My.Resources.Resources.MainLogo2
        Me.PictureBox1.InitialImage = My.Resources.Resources.MainLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(368, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(275, 55)
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
        '
        'LaSystemDataSet
        '
        Me.LaSystemDataSet.DataSetName = "laSystemDataSet"
        Me.LaSystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SysIDBindingSource
        '
        Me.SysIDBindingSource.DataMember = "SysID"
        Me.SysIDBindingSource.DataSource = Me.LaSystemDataSet
        '
        'SysIDTableAdapter
        '
        Me.SysIDTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerSysID
        '
        Me.TableAdapterManagerSysID.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSysID.SysIDTableAdapter = Me.SysIDTableAdapter
        Me.TableAdapterManagerSysID.UpdateOrder = GalsaBex.laSystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        Me.TableAdapterManager.AddressTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysDataTableAdapter = Me.SysDataTableAdapter
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'm_PhoneNumber
        '
        Me.m_PhoneNumber.AutoSize = True
        Me.m_PhoneNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PhoneNumber.Location = New System.Drawing.Point(3, 265)
        Me.m_PhoneNumber.Name = "m_PhoneNumber"
        Me.m_PhoneNumber.Size = New System.Drawing.Size(99, 15)
        Me.m_PhoneNumber.TabIndex = 47
        Me.m_PhoneNumber.Text = "PhoneNumber"
        '
        'SysStartUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 284)
        Me.Controls.Add(Me.m_PhoneNumber)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PurchaseLink)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.m_DaysLeft)
        Me.Controls.Add(Me.m_ActivationKey)
        Me.Controls.Add(cLab1)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdContinue)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(660, 320)
        Me.MinimumSize = New System.Drawing.Size(660, 320)
        Me.Name = "SysStartUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System StartUp"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaSystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdContinue As System.Windows.Forms.Button
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents m_DaysLeft As System.Windows.Forms.TextBox
    Friend WithEvents m_ActivationKey As System.Windows.Forms.TextBox
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents SysDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysDataTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LaSystemDataSet As GalsaBex.laSystemDataSet
    Friend WithEvents SysIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysIDTableAdapter As GalsaBex.laSystemDataSetTableAdapters.SysIDTableAdapter
    Friend WithEvents TableAdapterManagerSysID As GalsaBex.laSystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PurchaseLink As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents m_PhoneNumber As System.Windows.Forms.Label
End Class
