''' <summary>
''' Lets staff pick one of ten RTF report templates, insert {field} placeholders into it, save it
''' back over its file, or open it in WordPad and reload it. On load, the form fills the SelOptions
''' table and filters it for the field grid. It then sets the combo to its first entry, which raises
''' SelectedIndexChanged and so calls LoadReport. vp_AllowSaveAll is the unsaved-changes flag that
''' the save, refresh, combo and closing handlers all check. The Open button starts WordPad and a
''' timer, and after a few ticks the form offers to reload the file.
''' </summary>
Public Class RptSetUp
    ' Application Specific   - 06/11/10
    ' Form Module Variables - 
    Private vp_LoadPath1 As String = ""
    ''' <summary>
    ''' Set by LoadReport to the same path as vp_LoadPath1; save, refresh and WordPad all use this
    ''' one.
    ''' </summary>
    Private vp_SavePath1 As String = ""
    Private vp_ReportType As String = ""
    ''' <summary>
    ''' Only SetInsert sets this to True; loading, a successful save and a refresh clear it.
    ''' </summary>
    Private vp_AllowSaveAll As Boolean = False
    Private vp_RptName As String = ""
    ''' <summary>
    ''' Timer state for the WordPad reload: tick count, which follow-up to run, and whether the
    ''' timer is armed.
    ''' </summary>
    Private vp_TimerCounter As Integer = 0
    Private vp_TimerCall As String = "1"
    Private vp_TimerOnOff As Boolean = False
    Private vp_AppStartUpPath As String = Application.StartupPath

    ''' <summary>
    ''' The value is replaced during Load, because setting the combo index there maps index 0 to
    ''' "01".
    ''' </summary>
    Public Sub ReceiveVars(ByVal cReport As String)
        vp_ReportType = cReport
    End Sub

    Private Sub Base_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.SelOptionsTableAdapter.FillByTypeID(Me.GalsaBexDataSet.SelOptions, "06")


        Try
            ' The form stays open even if this filter expression fails; the error is only shown in
            ' a message box.
            Const cFilterOption = "(c_level LIKE '2' AND c_active = TRUE)"
            Me.SelOptionsBindingSource.Filter = cFilterOption
        Catch Ex As Exception
            MessageBox.Show(Ex.Message)
        End Try

        ' The flag is still False here, so the combo handler loads report 01 with no prompt.
        Me.m_ReportCombo.SelectedIndex = 0
    End Sub

    Private Sub LoadReport()
        ' For example, type "07" gives JALRATOReport_07.rtf under the startup folder's GalsaBex
        ' subfolder, the template that Print Reports fills.
        vp_RptName = "JALRATOReport_" & Trim(vp_ReportType) & ".rtf"
        FormHeader.Text = "Report Form " & Trim(vp_ReportType) & " - " & vp_RptName
        vp_LoadPath1 = Trim(vp_AppStartUpPath) & "\GalsaBex\" & vp_RptName
        vp_SavePath1 = Trim(vp_AppStartUpPath) & "\GalsaBex\" & vp_RptName

        Try
            Main.p_ProGressBar(True, "Loading Report Form - " & vp_RptName, 1)
            ' If the load fails, the box is emptied, so that no other report's text can be saved
            ' over this template; the flags below are still reset.
            Me.RichTextBox1.LoadFile(vp_LoadPath1, RichTextBoxStreamType.RichText)
            Main.p_ProGressBar(False, "Loading Report Form - " & vp_RptName, 0)
        Catch EX As Exception
            Me.RichTextBox1.Clear()
            MsgBox(EX.Message, MsgBoxStyle.OkOnly, MsgBoxStyle.Critical)
        End Try
        ' This sits outside the Try so the bar is hidden on failure too.
        v_WorkProGressBar.Hide()

        CmdOpenWord.Enabled = True
        vp_AllowSaveAll = False
        CmdSaveAll.Enabled = False
    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then e.Cancel = True : Exit Sub
        End If
    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        v_Msg = "You have selected to Save this Report Form - " & vp_RptName & "... This will overwrite the existing template of this form..." & vbCr & "Are you sure? Save this report form"
        v_MsgIcon = 3
        Main.p_GetYesNo()
        If v_ans = "No" Then Exit Sub
        Try
            Main.p_ProGressBar(True, "Updating Report Form - " & vp_RptName, 1)
            Me.RichTextBox1.SaveFile(vp_SavePath1, RichTextBoxStreamType.RichText)
            Main.p_ProGressBar(False, "Updating Report Form - " & vp_RptName, 0)
            ' The flags are cleared only after SaveFile succeeds, so a failed save leaves Save
            ' enabled.
            CmdSaveAll.Enabled = False
            vp_AllowSaveAll = False
            CmdOpenWord.Enabled = True
        Catch EX As Exception
            MsgBox(EX.Message, MsgBoxStyle.OkOnly, MsgBoxStyle.Critical)
        End Try
        v_WorkProGressBar.Hide()
    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        Try
            Main.p_ProGressBar(True, "Loading Report Form - " & vp_RptName, 1)
            ' After confirmation, any edits are discarded and replaced with the file on disk.
            Me.RichTextBox1.LoadFile(vp_SavePath1, RichTextBoxStreamType.RichText)
            Main.p_ProGressBar(False, "Loading Report Form - " & vp_RptName, 0)

            CmdSaveAll.Enabled = False
            vp_AllowSaveAll = False
            CmdOpenWord.Enabled = True
        Catch EX As Exception
            MsgBox(EX.Message, MsgBoxStyle.OkOnly, MsgBoxStyle.Critical)
        End Try
        v_WorkProGressBar.Hide()
    End Sub

    Private Sub CmdInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInsert.Click
        Call SetInsert()
    End Sub

    Private Sub CmdOpenWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOpenWord.Click
        Dim oInfo As New System.Diagnostics.ProcessStartInfo("wordpad.exe")
        ' Quoted, so that a path with spaces reaches WordPad as one argument.
        oInfo.Arguments = """" & vp_SavePath1 & """"
        oInfo.Verb = "open"
        System.Diagnostics.Process.Start(oInfo)
        ' A 500 ms interval and a threshold of four ticks put the reload prompt about two seconds
        ' after launch; it does not wait for WordPad to close.
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True
    End Sub

    Private Sub SelOptionsDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles SelOptionsDataGridView.RowHeaderMouseDoubleClick
        Call SetInsert()
    End Sub

    Private Sub SetInsert()
        Dim cTempString As String = ""
        ' Takes the first grid column (c_option) of the current row.
        cTempString = Trim(CStr(SelOptionsDataGridView.CurrentRow.Cells.Item(0).Value))
        If ValidationUtilities.f_IsStringEmpty(cTempString) Then Exit Sub
        ' For example, "Name" becomes "{Name}" and replaces the current selection in the box.
        cTempString = "{" & cTempString & "}"
        Me.RichTextBox1.SelectedText = cTempString
        vp_AllowSaveAll = True
        CmdSaveAll.Enabled = True
    End Sub

    Private Sub AfterCall_Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Not vp_TimerOnOff Then Timer1.Enabled = False : Exit Sub
        vp_TimerCounter += 1
        ' Ticks one to three return here; the fourth runs the follow-up.
        If vp_TimerCounter < 4 Then Exit Sub

        Select Case vp_TimerCall
            Case "1" : Call AfterExtApp(vp_SavePath1)
        End Select

    End Sub

    Private Sub AfterExtApp(ByRef cFileName As String)
        ' The timer is stopped before the modal prompt so later ticks cannot call this again while
        ' the prompt is open.
        vp_TimerOnOff = False
        Timer1.Enabled = False

        v_Msg = v_AfterOpenMessage
        v_MsgIcon = 3
        Main.p_GetYesNo()
        ' A reload here leaves vp_AllowSaveAll and the Save button as they were.
        If v_ans = "Yes" Then
            Try
                Main.p_ProGressBar(True, "Loading Report Form - " & vp_RptName, 1)
                RichTextBox1.LoadFile(cFileName, RichTextBoxStreamType.RichText)
                Main.p_ProGressBar(False, "Loading Report Form - " & vp_RptName, 0)
            Catch EX As Exception
                MsgBox(EX.Message, MsgBoxStyle.OkOnly, MsgBoxStyle.Critical)
            End Try
            v_WorkProGressBar.Hide()
        End If
    End Sub

    Private Sub m_ReportCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_ReportCombo.SelectedIndexChanged

        ' On "No", the combo keeps its new index while the old template and its edits stay loaded.
        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        ' Indexes 0 to 9 map to the zero-padded types "01" to "10".
        Select Case m_ReportCombo.SelectedIndex
            Case 0 : vp_ReportType = "01"
            Case 1 : vp_ReportType = "02"
            Case 2 : vp_ReportType = "03"
            Case 3 : vp_ReportType = "04"
            Case 4 : vp_ReportType = "05"
            Case 5 : vp_ReportType = "06"
            Case 6 : vp_ReportType = "07"
            Case 7 : vp_ReportType = "08"
            Case 8 : vp_ReportType = "09"
            Case 9 : vp_ReportType = "10"
        End Select

        Call LoadReport()

    End Sub
End Class
