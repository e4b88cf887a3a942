<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.MainInfo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.LinkEULA = New System.Windows.Forms.LinkLabel()
        Me.MainAddressBtn = New System.Windows.Forms.Button()
        Me.MainHistoryBtn = New System.Windows.Forms.Button()
        Me.MainMasterBtn = New System.Windows.Forms.Button()
        Me.RefreshLink = New System.Windows.Forms.LinkLabel()
        Me.MenuStripMain = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripFileAddrSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripFileDiaSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripFileRptSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripFileSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripFileFindingsSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripFileNotesSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuSystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSystemUserSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSystemOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSystemUtility = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSysUtilityBackup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSysUtilityRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSysUtilityEmpty = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripExitExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainInfo
        '
        Me.MainInfo.AcceptsReturn = True
        Me.MainInfo.BackColor = System.Drawing.Color.GhostWhite
        Me.MainInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainInfo.ForeColor = System.Drawing.Color.Navy
        Me.MainInfo.Location = New System.Drawing.Point(523, 169)
        Me.MainInfo.MaxLength = 5000
        Me.MainInfo.Multiline = True
        Me.MainInfo.Name = "MainInfo"
        Me.MainInfo.ReadOnly = True
        Me.MainInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MainInfo.Size = New System.Drawing.Size(361, 45)
        Me.MainInfo.TabIndex = 29
        Me.MainInfo.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(603, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 34)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Custom Structural Pest Control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       WDO Report Solutions"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.CausesValidation = False
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 214)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(884, 400)
        Me.WebBrowser1.TabIndex = 32
        Me.WebBrowser1.TabStop = False
        Me.WebBrowser1.Url = New System.Uri("http://www.wdo-support.example/prowdo_support_home.htm", System.UriKind.Absolute)
        '
        'LinkEULA
        '
        Me.LinkEULA.AutoSize = True
        Me.LinkEULA.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.LinkEULA.Location = New System.Drawing.Point(817, 153)
        Me.LinkEULA.Name = "LinkEULA"
        Me.LinkEULA.Size = New System.Drawing.Size(64, 13)
        Me.LinkEULA.TabIndex = 33
        Me.LinkEULA.TabStop = True
        Me.LinkEULA.Text = "Read EULA"
        '
        'MainAddressBtn
        '
        Me.MainAddressBtn.Image = My.Resources.Resources.Coupons1
        Me.MainAddressBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MainAddressBtn.Location = New System.Drawing.Point(26, 107)
        Me.MainAddressBtn.Name = "MainAddressBtn"
        Me.MainAddressBtn.Size = New System.Drawing.Size(120, 25)
        Me.MainAddressBtn.TabIndex = 35
        Me.MainAddressBtn.TabStop = False
        Me.MainAddressBtn.Text = "Address Setup"
        Me.MainAddressBtn.UseVisualStyleBackColor = True
        '
        'MainHistoryBtn
        '
        Me.MainHistoryBtn.Image = My.Resources.Resources.Folders
        Me.MainHistoryBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MainHistoryBtn.Location = New System.Drawing.Point(26, 145)
        Me.MainHistoryBtn.Name = "MainHistoryBtn"
        Me.MainHistoryBtn.Size = New System.Drawing.Size(120, 25)
        Me.MainHistoryBtn.TabIndex = 36
        Me.MainHistoryBtn.TabStop = False
        Me.MainHistoryBtn.Text = "WDO History"
        Me.MainHistoryBtn.UseVisualStyleBackColor = True
        '
        'MainMasterBtn
        '
        Me.MainMasterBtn.Image = My.Resources.Resources.ShoppingList1
        Me.MainMasterBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MainMasterBtn.Location = New System.Drawing.Point(26, 69)
        Me.MainMasterBtn.Name = "MainMasterBtn"
        Me.MainMasterBtn.Size = New System.Drawing.Size(120, 25)
        Me.MainMasterBtn.TabIndex = 37
        Me.MainMasterBtn.TabStop = False
        Me.MainMasterBtn.Text = "WDO Reports"
        Me.MainMasterBtn.UseVisualStyleBackColor = True
        '
        'RefreshLink
        '
        Me.RefreshLink.AutoSize = True
        Me.RefreshLink.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.RefreshLink.Location = New System.Drawing.Point(206, 194)
        Me.RefreshLink.Name = "RefreshLink"
        Me.RefreshLink.Size = New System.Drawing.Size(103, 13)
        Me.RefreshLink.TabIndex = 38
        Me.RefreshLink.TabStop = True
        Me.RefreshLink.Text = "Refresh Webpage..."
        '
        'MenuStripMain
        '
        Me.MenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuFile, Me.ToolStripMenuSystem, Me.ToolStripMenuExit})
        Me.MenuStripMain.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripMain.Name = "MenuStripMain"
        Me.MenuStripMain.Size = New System.Drawing.Size(884, 24)
        Me.MenuStripMain.TabIndex = 39
        Me.MenuStripMain.Text = "MenuStrip1"
        '
        'ToolStripMenuFile
        '
        Me.ToolStripMenuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripFileAddrSetup, Me.ToolStripFileDiaSetup, Me.ToolStripFileRptSetup, Me.ToolStripFileSeparator, Me.ToolStripFileFindingsSetup, Me.ToolStripFileNotesSetup})
        Me.ToolStripMenuFile.Name = "ToolStripMenuFile"
        Me.ToolStripMenuFile.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ToolStripMenuFile.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuFile.Text = "&File"
        '
        'ToolStripFileAddrSetup
        '
        Me.ToolStripFileAddrSetup.Image = My.Resources.Resources.Coupons1
        Me.ToolStripFileAddrSetup.Name = "ToolStripFileAddrSetup"
        Me.ToolStripFileAddrSetup.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripFileAddrSetup.Text = "&Address Setup"
        '
        'ToolStripFileDiaSetup
        '
        Me.ToolStripFileDiaSetup.Image = My.Resources.Resources.Compact
        Me.ToolStripFileDiaSetup.Name = "ToolStripFileDiaSetup"
        Me.ToolStripFileDiaSetup.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripFileDiaSetup.Text = "&Diagram Templates Setup"
        '
        'ToolStripFileRptSetup
        '
        Me.ToolStripFileRptSetup.Image = My.Resources.Resources.CopyHS
        Me.ToolStripFileRptSetup.Name = "ToolStripFileRptSetup"
        Me.ToolStripFileRptSetup.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripFileRptSetup.Text = "&Report Templates Setup"
        '
        'ToolStripFileSeparator
        '
        Me.ToolStripFileSeparator.Name = "ToolStripFileSeparator"
        Me.ToolStripFileSeparator.Size = New System.Drawing.Size(246, 6)
        '
        'ToolStripFileFindingsSetup
        '
        Me.ToolStripFileFindingsSetup.Image = My.Resources.Resources.TableHS
        Me.ToolStripFileFindingsSetup.Name = "ToolStripFileFindingsSetup"
        Me.ToolStripFileFindingsSetup.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripFileFindingsSetup.Text = "&Findings Setup"
        '
        'ToolStripFileNotesSetup
        '
        Me.ToolStripFileNotesSetup.Image = My.Resources.Resources.TableHS
        Me.ToolStripFileNotesSetup.Name = "ToolStripFileNotesSetup"
        Me.ToolStripFileNotesSetup.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripFileNotesSetup.Text = "Recommendations / &Notes Setup"
        '
        'ToolStripMenuSystem
        '
        Me.ToolStripMenuSystem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSystemUserSetup, Me.ToolStripSystemOptions, Me.ToolStripSystemUtility})
        Me.ToolStripMenuSystem.Name = "ToolStripMenuSystem"
        Me.ToolStripMenuSystem.Size = New System.Drawing.Size(57, 20)
        Me.ToolStripMenuSystem.Text = "&System"
        '
        'ToolStripSystemUserSetup
        '
        Me.ToolStripSystemUserSetup.Image = My.Resources.Resources.PrimaryKeyHS
        Me.ToolStripSystemUserSetup.Name = "ToolStripSystemUserSetup"
        Me.ToolStripSystemUserSetup.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripSystemUserSetup.Text = "&User Setup"
        '
        'ToolStripSystemOptions
        '
        Me.ToolStripSystemOptions.Image = My.Resources.Resources.PropertiesHS
        Me.ToolStripSystemOptions.Name = "ToolStripSystemOptions"
        Me.ToolStripSystemOptions.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripSystemOptions.Text = "&Options"
        '
        'ToolStripSystemUtility
        '
        Me.ToolStripSystemUtility.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSysUtilityBackup, Me.ToolStripSysUtilityRestore, Me.ToolStripSysUtilityEmpty})
        Me.ToolStripSystemUtility.Image = My.Resources.Resources.Products1
        Me.ToolStripSystemUtility.Name = "ToolStripSystemUtility"
        Me.ToolStripSystemUtility.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripSystemUtility.Text = "&Utility"
        '
        'ToolStripSysUtilityBackup
        '
        Me.ToolStripSysUtilityBackup.Image = My.Resources.Resources.FillRightHS
        Me.ToolStripSysUtilityBackup.Name = "ToolStripSysUtilityBackup"
        Me.ToolStripSysUtilityBackup.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripSysUtilityBackup.Text = "&Backup Database"
        '
        'ToolStripSysUtilityRestore
        '
        Me.ToolStripSysUtilityRestore.Image = My.Resources.Resources.FillLeftHS
        Me.ToolStripSysUtilityRestore.Name = "ToolStripSysUtilityRestore"
        Me.ToolStripSysUtilityRestore.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripSysUtilityRestore.Text = "&Restore Database"
        '
        'ToolStripSysUtilityEmpty
        '
        Me.ToolStripSysUtilityEmpty.Image = My.Resources.Resources.EmptyTables
        Me.ToolStripSysUtilityEmpty.Name = "ToolStripSysUtilityEmpty"
        Me.ToolStripSysUtilityEmpty.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripSysUtilityEmpty.Text = "&Empty Tables"
        '
        'ToolStripMenuExit
        '
        Me.ToolStripMenuExit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripExitExit})
        Me.ToolStripMenuExit.Name = "ToolStripMenuExit"
        Me.ToolStripMenuExit.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuExit.Text = "&Exit"
        '
        'ToolStripExitExit
        '
        Me.ToolStripExitExit.Name = "ToolStripExitExit"
        Me.ToolStripExitExit.Size = New System.Drawing.Size(141, 22)
        Me.ToolStripExitExit.Text = "&Exit ProWDO"
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(884, 614)
        Me.Controls.Add(Me.MenuStripMain)
        Me.Controls.Add(Me.RefreshLink)
        Me.Controls.Add(Me.MainMasterBtn)
        Me.Controls.Add(Me.MainHistoryBtn)
        Me.Controls.Add(Me.MainAddressBtn)
        Me.Controls.Add(Me.LinkEULA)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MainInfo)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProWDO Main Menu"
        Me.MenuStripMain.ResumeLayout(False)
        Me.MenuStripMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents LinkEULA As System.Windows.Forms.LinkLabel
    Friend WithEvents MainAddressBtn As System.Windows.Forms.Button
    Friend WithEvents MainHistoryBtn As System.Windows.Forms.Button
    Friend WithEvents MainMasterBtn As System.Windows.Forms.Button
    Friend WithEvents RefreshLink As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuStripMain As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripFileAddrSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripFileDiaSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripFileRptSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripFileSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripFileFindingsSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripFileNotesSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuSystem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSystemOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSystemUtility As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSysUtilityBackup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSysUtilityRestore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSysUtilityEmpty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripExitExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSystemUserSetup As System.Windows.Forms.ToolStripMenuItem
End Class
