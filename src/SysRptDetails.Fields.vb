Imports System.Data.SqlClient

Partial Public Class SysRptDetails
    Inherits System.Windows.Forms.Form

    ' ==================================================================
    ' GLOBAL VARIABLES
    ' ==================================================================
    Dim vp_CurtCouponCount As Short = 0
    ''' <summary>
    ''' The three save-permission flags all start False, so a new form allows none of these saves
    ''' until other code sets them.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_AllowSaveAllFind As Boolean = False
    Dim vp_AllowSaveAllOther As Boolean = False
    ' ----------------------------------------------------------
    Dim vp_InputHasChg As Boolean = False
    ''' <summary>
    ''' Together with vp_InputHasChg, four separate change flags start False, so a freshly opened
    ''' form counts as unchanged on every one of them.
    ''' </summary>
    Dim vp_InputHasChg2 As Boolean = False
    Dim vp_InputHasChg3 As Boolean = False
    Dim vp_InputHasChg4 As Boolean = False
    ' ----------------------------------------------------------
    Dim vp_LoadPathDef As String = ""
    Dim vp_LoadPathJpg As String = ""
    Dim vp_SavePathDoc As String = ""
    Dim vp_SavePathJpg As String = ""
    Dim vp_RptName As String = ""
    ''' <summary>
    ''' Field initialisers run before the body of New, so this path is read once when each form
    ''' instance is created.
    ''' </summary>
    Dim vp_AppStartUpPath As String = System.Windows.Forms.Application.StartupPath
    ''' <summary>
    ''' A two-character string rather than a number, so it keeps its leading zero.
    ''' </summary>
    Dim vp_ImageNumber As String = "01"

    ''' <summary>
    ''' Add mode starts off, and the report number, type and save key below start empty until other
    ''' code sets them.
    ''' </summary>
    Dim vp_AddMode As Boolean = False
    Dim vp_HasCleared As Boolean = False
    Dim vp_SaveKey As String = ""
    Dim vp_RptNo As String = ""
    Dim vp_RptType As String = ""
    ' ----------------------------------------------------------------------
    Dim vp_IsTabActive As Boolean = True
    Dim vp_IsTabLoading As Boolean = True
    Dim vp_IsTabMaster As Boolean = True
    ' ----------------------------------------------------------------------------------------
    Dim vp_KeyIDCount As Short = -1
    ' -------------------------------------------------------------------
    Dim vp_TimerCounter As Integer = 0
    ''' <summary>
    ''' Stored as the string "1", not a number, so comparisons against it must use strings.
    ''' </summary>
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False
    ' -------------------------------------------------------------------
    Dim cSaveImage As String = ""
    Dim vp_IsThisRptNoImage As Boolean = False
    ' ----------------------------------------------------------------------------------------
    Dim vp_DefState As String = "CL"
    ' ==================================================================
    ' END GLOBAL VARIABLES
    ' ==================================================================
    ' ----------------------------------------------------------------------------------------
    ' PLEASE NOTE THE LAST 2 LETTERS ARE FOR THE FORM TOOLBAR
    ' These 2 letters relates to the table in RepTableList 
    ' that will save its Info when Form is Saved
    Dim m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' InitializeComponent builds the designer controls; the field values above are already set
    ''' when it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component list
        ' throws.
        Try
            ' Disposing is False when called from the finaliser, so the components are released
            ' only on an explicit Dispose; AndAlso skips the call when no component list was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
