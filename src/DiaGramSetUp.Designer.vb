<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaGramSetUp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaGramSetUp))
        Me.CmdOpenWord = New System.Windows.Forms.Button()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelOptionsTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.SelOptionsTableAdapter()
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.m_ReportCombo = New System.Windows.Forms.ComboBox()
        Me.m_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.m_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmdOpenWord
        '
        Me.CmdOpenWord.Location = New System.Drawing.Point(667, 556)
        Me.CmdOpenWord.Name = "CmdOpenWord"
        Me.CmdOpenWord.Size = New System.Drawing.Size(75, 23)
        Me.CmdOpenWord.TabIndex = 26
        Me.CmdOpenWord.Text = "Open"
        Me.CmdOpenWord.UseVisualStyleBackColor = True
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 512
        Me.LineShape2.X2 = 740
        Me.LineShape2.Y1 = 583
        Me.LineShape2.Y2 = 583
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(744, 614)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 1
        Me.LineShape3.X2 = 738
        Me.LineShape3.Y1 = 401
        Me.LineShape3.Y2 = 401
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 1
        Me.LineShape1.X2 = 738
        Me.LineShape1.Y1 = 27
        Me.LineShape1.Y2 = 27
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.GalsaBexDataSet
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
        Me.FormHeader.Location = New System.Drawing.Point(207, 8)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.CountItem = Nothing
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 589)
        Me.BaseBindingNavigator.MoveFirstItem = Nothing
        Me.BaseBindingNavigator.MoveLastItem = Nothing
        Me.BaseBindingNavigator.MoveNextItem = Nothing
        Me.BaseBindingNavigator.MovePreviousItem = Nothing
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Nothing
        Me.BaseBindingNavigator.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(744, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Image = CType(resources.GetObject("CmdSaveAll.Image"), System.Drawing.Image)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(51, 22)
        Me.CmdSaveAll.Text = "Save"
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
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddressTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Me.SelOptionsTableAdapter
        Me.TableAdapterManager.SysDataTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 548)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(647, 26)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 48)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Page" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Margin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left   1-1/2""" & _
            ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(634, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 48)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Page " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Margin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right 1-1/2""" & _
            ""
        '
        'm_ReportCombo
        '
        Me.m_ReportCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.m_ReportCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_ReportCombo.FormattingEnabled = True
        Me.m_ReportCombo.Items.AddRange(New Object() {"Diagram-01 Template", "Diagram-02 Template", "Diagram-03 Template", "Diagram-04 Template", "Diagram-05 Template", "Diagram-06 Template", "Diagram-07 Template", "Diagram-08 Template", "Diagram-09 Template", "Diagram-10 Template", "Diagram-11 Template", "Diagram-12 Template", "Diagram-13 Template", "Diagram-14 Template", "Diagram-15 Template", "Diagram-16 Template", "Diagram-17 Template", "Diagram-18 Template", "Diagram-19 Template", "Diagram-20 Template", "Diagram-21 Template", "Diagram-22 Template", "Diagram-23 Template", "Diagram-24 Template", "Diagram-25 Template", "Diagram-26 Template", "Diagram-27 Template", "Diagram-28 Template", "Diagram-29 Template", "Diagram-30 Template", "Diagram-31 Template", "Diagram-32 Template", "Diagram-33 Template", "Diagram-34 Template", _
                "Diagram-35 Template"})
        Me.m_ReportCombo.Location = New System.Drawing.Point(3, 4)
        Me.m_ReportCombo.MaxDropDownItems = 10
        Me.m_ReportCombo.Name = "m_ReportCombo"
        Me.m_ReportCombo.Size = New System.Drawing.Size(200, 21)
        Me.m_ReportCombo.TabIndex = 43
        Me.m_ReportCombo.TabStop = False
        '
        'm_PictureBox
        '
        Me.m_PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.m_PictureBox.Location = New System.Drawing.Point(101, 40)
        Me.m_PictureBox.Name = "m_PictureBox"
        Me.m_PictureBox.Size = New System.Drawing.Size(525, 355)
        Me.m_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.m_PictureBox.TabIndex = 44
        Me.m_PictureBox.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 495)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(609, 39)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(195, 404)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(323, 16)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = " Image Size - 500 x 350 Pixels - 5-1/4"" x 3-1/2"" "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(194, 424)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(340, 26)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "Any diagram image larger then 500 x 350 may not print on 1st page..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you cannot see t" & _
            "he entire diagram image; it is larger then 500 x 350..." & ""
        '
        'Timer1
        '
        '
        'DiaGramSetUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 614)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.m_PictureBox)
        Me.Controls.Add(Me.m_ReportCombo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdOpenWord)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(760, 650)
        Me.MinimumSize = New System.Drawing.Size(760, 650)
        Me.Name = "DiaGramSetUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Structural Pest Control Diagrams - Setup"
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.m_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdOpenWord As System.Windows.Forms.Button
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelOptionsTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.SelOptionsTableAdapter
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents m_ReportCombo As System.Windows.Forms.ComboBox
    Friend WithEvents m_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
