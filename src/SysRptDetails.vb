Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SysRptDetails
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the controls, data components and shared working state of an inspection report form
    ''' whose pages sit on a five-page tab control. A typed DataSet holds the tables in memory;
    ''' table adapters fill and save its Details, Master, SysData and SelOptions tables, and binding
    ''' sources stand between those tables and the text boxes, check boxes, grids and navigator.
    ''' Every component is declared WithEvents, so methods in any part of this partial class can
    ''' attach to its events with Handles clauses. The plain Dim fields at the end hold per-instance
    ''' flags, paths, keys and counters that the form's methods share between calls.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' In-memory store for all the tables the form works on; edits made through the bound controls
    ''' change rows here first and reach the database only when a table adapter or the manager
    ''' writes them back.
    ''' </summary>
    Friend WithEvents GalsaBexDataSet As GalsaBex.GalsaBexDataSet
    ''' <summary>
    ''' In the typed DataSet pattern, the manager's UpdateAll writes pending inserts, updates and
    ''' deletes for every adapter it holds, ordering them so that parent and child rows respect the
    ''' DataSet's relations.
    ''' </summary>
    Friend WithEvents TableAdapterManager As GalsaBex.GalsaBexDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' A BindingSource tracks one current row (its Position) plus its own Filter and Sort, so
    ''' controls bound through it all show the same record and move together.
    ''' </summary>
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fill loads rows of the Details table into the DataSet and Update sends that table's changed
    ''' rows back; neither happens unless called.
    ''' </summary>
    Friend WithEvents DetailsTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.DetailsTableAdapter
    ''' <summary>
    ''' The numbers in these column names do not follow their order here; what a grid shows, and in
    ''' which order, depends on the columns it contains and their DisplayIndex, not on these names.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A single ToolTip component serves every control on the form; each control's tip text is set
    ''' on this one object.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LoadDataThread1 As GalsaBex.LoadDataThread
    ''' <summary>
    ''' Has its own current row and filter, independent of DetailsBindingSource, so moving through
    ''' Master rows does not by itself move the Details position.
    ''' </summary>
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Loads and saves the Master table of the DataSet in the same Fill and Update manner as the
    ''' other adapters.
    ''' </summary>
    Friend WithEvents MasterTableAdapter As GalsaBex.GalsaBexDataSetTableAdapters.MasterTableAdapter
    ''' <summary>
    ''' Holds the five pages declared below; controls on a page that has not yet been shown may not
    ''' have their handles created, which matters for anything that reads them before that page is
    ''' opened.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabMaster As System.Windows.Forms.TabPage
    Friend WithEvents TabDiagram As System.Windows.Forms.TabPage
    Friend WithEvents TabFindings As System.Windows.Forms.TabPage
    Friend WithEvents TabEstimate As System.Windows.Forms.TabPage
    Friend WithEvents TabComplete As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Declared Friend, so any code in the same assembly can read or set these controls directly,
    ''' not only this form.
    ''' </summary>
    Friend WithEvents C_statcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_acctnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_caseno1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_fhacasenoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_vacasenoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_escrownoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_srvaddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_srvzipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_srvstateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_srvcityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_srvaddr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_srvaddr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_buildnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_cntycodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_technameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Item_C_sectionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Same exclusivity as GroupBox1: StruRadio1 through StruRadio8 share this container, so
    ''' checking one clears the other seven, and the two groups do not affect each other.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents StruRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents StruRadio8 As System.Windows.Forms.RadioButton
    Friend WithEvents StruRadio7 As System.Windows.Forms.RadioButton
    Friend WithEvents StruRadio6 As System.Windows.Forms.RadioButton
    Friend WithEvents StruRadio5 As System.Windows.Forms.RadioButton
    Friend WithEvents StruRadio4 As System.Windows.Forms.RadioButton
    Friend WithEvents StruRadio3 As System.Windows.Forms.RadioButton
    Friend WithEvents StruRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents Item_C_typestruTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_semailadrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_oemailadrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_bemailadrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Labels whose Text can be set at run time; names beginning with m_Head are headings, separate
    ''' from the numbered static labels.
    ''' </summary>
    Friend WithEvents m_HeadTag3 As System.Windows.Forms.Label
    Friend WithEvents m_HeadOrderBy As System.Windows.Forms.Label
    Friend WithEvents m_HeadOwner As System.Windows.Forms.Label
    Friend WithEvents m_HeadRepType As System.Windows.Forms.Label
    Friend WithEvents m_HeadDescripOfProperty As System.Windows.Forms.Label
    Friend WithEvents m_HeadTags As System.Windows.Forms.Label
    Friend WithEvents m_HeadFindings As System.Windows.Forms.Label
    Friend WithEvents m_HeadTag1 As System.Windows.Forms.Label
    Friend WithEvents m_HeadTag2 As System.Windows.Forms.Label
    Friend WithEvents m_HeadCompleteOne As System.Windows.Forms.Label
    Friend WithEvents m_HeadCompleteTwo As System.Windows.Forms.Label
    Friend WithEvents m_HeadRemarks As System.Windows.Forms.Label
    Friend WithEvents m_HeadPartBa As System.Windows.Forms.Label
    Friend WithEvents m_HeadPartBb As System.Windows.Forms.Label
    Friend WithEvents m_HeadCompletedDate As System.Windows.Forms.Label
    Friend WithEvents m_HeadEscrow As System.Windows.Forms.Label
    Friend WithEvents m_HeadVA As System.Windows.Forms.Label
    Friend WithEvents m_HeadFHA As System.Windows.Forms.Label
    Friend WithEvents m_HeadMiscCase1 As System.Windows.Forms.Label
    Friend WithEvents m_HeadMiscCase2 As System.Windows.Forms.Label
    Friend WithEvents m_HeadCntyCode As System.Windows.Forms.Label
    Friend WithEvents m_HeadContType As System.Windows.Forms.Label
    Friend WithEvents m_HeadPrvTreated As System.Windows.Forms.Label

    ''' <summary>
    ''' DataSet fields start as Nothing; any member access on them before they are assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet

End Class
