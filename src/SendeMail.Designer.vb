<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendeMail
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
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SendeMail))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.GalsaBexDataSet = New GalsaBex.GalsaBexDataSet
        Me.SysDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysDataTableAdapter = New GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
        Me.TableAdapterManager = New GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
        Me.CmdAttachment = New System.Windows.Forms.Button
        Me.vp_Signature = New System.Windows.Forms.RichTextBox
        Me.vp_Body = New System.Windows.Forms.RichTextBox
        Me.vp_Attachment = New System.Windows.Forms.TextBox
        Me.vp_Subject = New System.Windows.Forms.TextBox
        Me.vp_SendBcc = New System.Windows.Forms.TextBox
        Me.vp_SendFrom = New System.Windows.Forms.TextBox
        Me.vp_Sendcc = New System.Windows.Forms.TextBox
        Me.vp_SendTo = New System.Windows.Forms.TextBox
        Me.SetHeader = New System.Windows.Forms.Label
        Me.FormHeader = New System.Windows.Forms.Label
        Me.CmdCancelEdit = New System.Windows.Forms.Button
        Me.CmdApply = New System.Windows.Forms.Button
        Label6 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label62 = New System.Windows.Forms.Label
        Label41 = New System.Windows.Forms.Label
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(12, 445)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(81, 15)
        Label6.TabIndex = 149
        Label6.Text = "Signature..."
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(32, 157)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(68, 15)
        Label5.TabIndex = 148
        Label5.Text = "Attachment"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(32, 134)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(57, 15)
        Label4.TabIndex = 147
        Label4.Text = "Subject..."
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(18, 104)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(85, 15)
        Label3.TabIndex = 146
        Label3.Text = "Send To Bcc..."
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(18, 33)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(77, 15)
        Label2.TabIndex = 145
        Label2.Text = "Send From..."
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(18, 83)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(81, 15)
        Label1.TabIndex = 144
        Label1.Text = "Send To CC..."
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.Location = New System.Drawing.Point(12, 175)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(54, 15)
        Label62.TabIndex = 143
        Label62.Text = "Body...."
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.Location = New System.Drawing.Point(18, 60)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(62, 15)
        Label41.TabIndex = 142
        Label41.Text = "Send To..."
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(664, 539)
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
        'CmdAttachment
        '
        Me.CmdAttachment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAttachment.Location = New System.Drawing.Point(102, 154)
        Me.CmdAttachment.Name = "CmdAttachment"
        Me.CmdAttachment.Size = New System.Drawing.Size(25, 20)
        Me.CmdAttachment.TabIndex = 150
        Me.CmdAttachment.TabStop = False
        Me.CmdAttachment.Text = "....."
        Me.CmdAttachment.UseVisualStyleBackColor = True
        '
        'vp_Signature
        '
        Me.vp_Signature.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysDataBindingSource, "c_emailsign", True))
        Me.vp_Signature.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vp_Signature.Location = New System.Drawing.Point(15, 465)
        Me.vp_Signature.Name = "vp_Signature"
        Me.vp_Signature.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.vp_Signature.Size = New System.Drawing.Size(372, 65)
        Me.vp_Signature.TabIndex = 137
        Me.vp_Signature.Text = ""
        '
        'vp_Body
        '
        Me.vp_Body.EnableAutoDragDrop = True
        Me.vp_Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vp_Body.Location = New System.Drawing.Point(15, 193)
        Me.vp_Body.Name = "vp_Body"
        Me.vp_Body.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.vp_Body.Size = New System.Drawing.Size(616, 250)
        Me.vp_Body.TabIndex = 136
        Me.vp_Body.Text = ""
        '
        'vp_Attachment
        '
        Me.vp_Attachment.Location = New System.Drawing.Point(129, 154)
        Me.vp_Attachment.MaxLength = 150
        Me.vp_Attachment.Name = "vp_Attachment"
        Me.vp_Attachment.Size = New System.Drawing.Size(503, 20)
        Me.vp_Attachment.TabIndex = 135
        '
        'vp_Subject
        '
        Me.vp_Subject.Location = New System.Drawing.Point(104, 133)
        Me.vp_Subject.MaxLength = 75
        Me.vp_Subject.Name = "vp_Subject"
        Me.vp_Subject.Size = New System.Drawing.Size(528, 20)
        Me.vp_Subject.TabIndex = 134
        '
        'vp_SendBcc
        '
        Me.vp_SendBcc.Location = New System.Drawing.Point(104, 99)
        Me.vp_SendBcc.MaxLength = 500
        Me.vp_SendBcc.Name = "vp_SendBcc"
        Me.vp_SendBcc.Size = New System.Drawing.Size(528, 20)
        Me.vp_SendBcc.TabIndex = 133
        '
        'vp_SendFrom
        '
        Me.vp_SendFrom.Location = New System.Drawing.Point(104, 34)
        Me.vp_SendFrom.MaxLength = 75
        Me.vp_SendFrom.Name = "vp_SendFrom"
        Me.vp_SendFrom.ReadOnly = True
        Me.vp_SendFrom.Size = New System.Drawing.Size(528, 20)
        Me.vp_SendFrom.TabIndex = 131
        Me.vp_SendFrom.TabStop = False
        '
        'vp_Sendcc
        '
        Me.vp_Sendcc.Location = New System.Drawing.Point(104, 78)
        Me.vp_Sendcc.MaxLength = 500
        Me.vp_Sendcc.Name = "vp_Sendcc"
        Me.vp_Sendcc.Size = New System.Drawing.Size(528, 20)
        Me.vp_Sendcc.TabIndex = 132
        '
        'vp_SendTo
        '
        Me.vp_SendTo.Location = New System.Drawing.Point(104, 57)
        Me.vp_SendTo.MaxLength = 75
        Me.vp_SendTo.Name = "vp_SendTo"
        Me.vp_SendTo.Size = New System.Drawing.Size(528, 20)
        Me.vp_SendTo.TabIndex = 130
        '
        'SetHeader
        '
        Me.SetHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetHeader.Location = New System.Drawing.Point(266, 5)
        Me.SetHeader.Name = "SetHeader"
        Me.SetHeader.Size = New System.Drawing.Size(362, 17)
        Me.SetHeader.TabIndex = 141
        Me.SetHeader.Text = "Current Record...."
        Me.SetHeader.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(17, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(98, 16)
        Me.FormHeader.TabIndex = 140
        Me.FormHeader.Text = "Send eMail..."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(578, 511)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 139
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Enabled = False
        Me.CmdApply.Location = New System.Drawing.Point(500, 511)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 138
        Me.CmdApply.Text = "Send"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'SendeMail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 539)
        Me.Controls.Add(Me.CmdAttachment)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.vp_Signature)
        Me.Controls.Add(Me.vp_Body)
        Me.Controls.Add(Me.vp_Attachment)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.vp_Subject)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.vp_SendBcc)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.vp_SendFrom)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.vp_Sendcc)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label62)
        Me.Controls.Add(Me.vp_SendTo)
        Me.Controls.Add(Label41)
        Me.Controls.Add(Me.SetHeader)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(680, 575)
        Me.MinimumSize = New System.Drawing.Size(680, 575)
        Me.Name = "SendeMail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "eMail Composition"
        CType(Me.GalsaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    Friend WithEvents SysDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysDataTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.SysDataTableAdapter
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CmdAttachment As System.Windows.Forms.Button
    Friend WithEvents vp_Signature As System.Windows.Forms.RichTextBox
    Friend WithEvents vp_Body As System.Windows.Forms.RichTextBox
    Friend WithEvents vp_Attachment As System.Windows.Forms.TextBox
    Friend WithEvents vp_Subject As System.Windows.Forms.TextBox
    Friend WithEvents vp_SendBcc As System.Windows.Forms.TextBox
    Friend WithEvents vp_SendFrom As System.Windows.Forms.TextBox
    Friend WithEvents vp_Sendcc As System.Windows.Forms.TextBox
    Friend WithEvents vp_SendTo As System.Windows.Forms.TextBox
    Friend WithEvents SetHeader As System.Windows.Forms.Label
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents CmdApply As System.Windows.Forms.Button
End Class
