<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class iAgreeEULA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iAgreeEULA))
        Me.MainInfo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.FormHeader = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CmdApply = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.iAgreeCheck = New System.Windows.Forms.CheckBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Location = New System.Drawing.Point(10, 149)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(261, 16)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "EULA - End User License Agreement"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 173)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(630, 301)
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
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(562, 482)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 42
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 487)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(358, 15)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Please read the EULA - End User License Agreement..."
        '
        'iAgreeCheck
        '
        Me.iAgreeCheck.AutoSize = True
        Me.iAgreeCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iAgreeCheck.Location = New System.Drawing.Point(437, 485)
        Me.iAgreeCheck.Name = "iAgreeCheck"
        Me.iAgreeCheck.Size = New System.Drawing.Size(71, 19)
        Me.iAgreeCheck.TabIndex = 44
        Me.iAgreeCheck.TabStop = False
        Me.iAgreeCheck.Text = "I Agree"
        Me.iAgreeCheck.UseVisualStyleBackColor = True
        '
        'iAgreeEULA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 514)
        Me.Controls.Add(Me.iAgreeCheck)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MainInfo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.FormHeader)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(670, 550)
        Me.MinimumSize = New System.Drawing.Size(670, 550)
        Me.Name = "iAgreeEULA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "License Agreement"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents iAgreeCheck As System.Windows.Forms.CheckBox
End Class
