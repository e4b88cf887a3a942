''' <summary>
''' Turns one inspection job into a filled report page. Base_Load fills the typed data set for the
''' report number given through ReceiveVars. Choosing an item in m_ReportCombo then copies the
''' matching RTF template to a working file, loads it into RichTextBox1 and replaces every {option}
''' placeholder with the job's value. The working file path in vp_SavePath1 is the shared hand-off
''' point: InsertData saves into it, WordPad opens it, and Refresh and AfterExtApp read it back.
''' Printing and emailing pass the current text and the job's contacts to the PrtStdReports and
''' SendeMail dialogs.
''' </summary>
Public Class SysPrtReports

    ''' <summary>
    ''' Full path of the template under the startup folder, set by LoadReport for the selected
    ''' report.
    ''' </summary>
    Dim vp_LoadPath1 As String = ""
    ''' <summary>
    ''' Working copy in the user's Documents folder, e.g. Temp_JALRATOReport_03.rtf. Every later load,
    ''' save and WordPad launch targets this file, never the template.
    ''' </summary>
    Dim vp_SavePath1 As String = ""
    ''' <summary>
    ''' Report number of the job. ReceiveVars sets it; it filters the Master and Details fills and
    ''' appears in the email note.
    ''' </summary>
    Dim vp_RptNo As String = ""
    ''' <summary>
    ''' Two-digit report code, "01" to "10", taken from the combo's selected index. It becomes part
    ''' of the template file name.
    ''' </summary>
    Dim vp_ReportType As String = "01"
    ''' <summary>
    ''' When True, changing reports or closing asks for confirmation first. LoadReport resets it to
    ''' False after each load.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = False
    ''' <summary>
    ''' File name only, without the folder, e.g. JALRATOReport_07.rtf. It is reused in progress messages
    ''' and passed to the print dialog.
    ''' </summary>
    Dim vp_RptName As String = ""
    ''' <summary>
    ''' Counts timer ticks since CmdOpenWord_Click reset it to 0. AfterCall_Timer1_Tick acts once
    ''' the count reaches 4.
    ''' </summary>
    Dim vp_TimerCounter As Integer = 0

    ''' <summary>
    ''' Chooses what the timer tick does. "1" means reload the working file through AfterExtApp; any
    ''' other value does nothing.
    ''' </summary>
    Dim vp_TimerCall As String = "1"
    ''' <summary>
    ''' Gate for the tick handler: while it is False, the next tick switches Timer1 off and does
    ''' nothing else.
    ''' </summary>
    Dim vp_TimerOnOff As Boolean = False

    ''' <summary>
    ''' Captured when the form is constructed. Templates are looked up in its GalsaBex subfolder.
    ''' </summary>
    Dim vp_AppStartUpPath As String = Application.StartupPath

    ''' <summary>
    ''' Must be called before the form is shown, because Base_Load filters its fills by vp_RptNo.
    ''' Without it the fills run with an empty report number and the placeholders come out blank.
    ''' </summary>
    Public Sub ReceiveVars(ByVal cRptNo As String)
        vp_RptNo = cRptNo

    End Sub


    ''' <summary>
    ''' Fill order matters. SysData, Master, Details and SelOptions are loaded before SelectedIndex
    ''' is set at the end, because that assignment raises SelectedIndexChanged, which builds the
    ''' first report from Master and SelOptions at once.
    ''' </summary>
    Private Sub Base_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' The first progress call passes True and the later ones pass False. The bar is hidden
            ' again on both the success and the error path.
            Call p_ProGressBar(True, "Report - Loading Data...", 6)
            ' SysData is filled for the single key "0001".
            SysDataTableAdapter.FillByKeyID(Me.GalsaBexDataSet.SysData, "0001")
            Call p_ProGressBar(False, "Report - Loading Data...", 1)

            ' Master rows for this job. InsertData only ever reads the first row.
            MasterTableAdapter.FillByRptNo(Me.GalsaBexDataSet.Master, vp_RptNo)
            Call p_ProGressBar(False, "Report - Loading Data...", 1)

            DetailsTableAdapter.FillByRptNo(Me.GalsaBexDataSet.Details, vp_RptNo)
            Call p_ProGressBar(False, "Report - Loading Data...", 1)

            ' SelOptions rows of type "06" supply the placeholder names. InsertData uses only the
            ' active rows at level 2.
            SelOptionsTableAdapter.FillByTypeID(Me.GalsaBexDataSet.SelOptions, "06")

            v_WorkProGressBar.Hide()

        Catch ex As Exception
            ' If any fill fails, the user sees the exception text and then a second notice, and
            ' the form is asked to close.
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "Will return to calling program...."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            Me.Close()
            Exit Sub
        End Try


        ' Defaults for the page boxes. The combo handler overwrites the next page number right
        ' after this, from the selected report.
        m_NextPageTextBox.Text = "1"
        m_TotalPagesTextBox.Text = "5"

        ' Changing SelectedIndex from its initial -1 to 0 raises SelectedIndexChanged, so
        ' Report-01 is loaded and filled here.
        m_ReportCombo.SelectedIndex = 0
    End Sub

    Private Sub NOT_USED_LoadTextBody_05()

        Dim vp_InFileName As String = Trim(vp_AppStartUpPath) & "\GalsaBex\JALRATOReport_05.rtf"

        Try
            Me.RichTextBox2.LoadFile(vp_InFileName, RichTextBoxStreamType.RichText)

        Catch ex As Exception
            MsgBox(ex.Message & " (2)", MsgBoxStyle.Critical)
            Me.Close()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' RichTextBox2 only holds text for the "XX" print path, so it is hidden once the form appears.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.RichTextBox2.Visible = False

    End Sub
    ''' <summary>
    ''' Builds paths from vp_ReportType: "04" gives JALRATOReport_04.rtf under startup\GalsaBex and
    ''' Temp_JALRATOReport_04.rtf in Documents. It then copies the template to the working path, loads
    ''' that copy and fills it.
    ''' </summary>
    Private Sub LoadReport()
        vp_RptName = "JALRATOReport_" & Trim(vp_ReportType) & ".rtf"

        ' The header shows the code and the file name, e.g. "Report Form 04 - JALRATOReport_04.rtf".
        Me.FormHeader.Text = "Report Form " & Trim(vp_ReportType) & " - " & vp_RptName

        vp_LoadPath1 = Trim(vp_AppStartUpPath) & "\GalsaBex\" & vp_RptName
        vp_SavePath1 = Trim(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)) & "\" & "Temp_" & vp_RptName

        ' A missing template stops here with a message. RichTextBox1 is emptied, so that the
        ' previous report is not printed or sent as this one, and this call does not re-enable
        ' CmdOpenWord.
        If My.Computer.FileSystem.FileExists(vp_LoadPath1) Then
            ' Copying first means that edits, WordPad changes and the saved fill all go to the
            ' copy, while the template stays unchanged for the next job.
            FileCopy(vp_LoadPath1, vp_SavePath1)
            Try

                Call p_ProGressBar(True, "Loading Report Form - " & vp_RptName, 1)
                ' Loads from the copy, not the template, so what is shown always matches the file
                ' that WordPad and Refresh will use.
                Me.RichTextBox1.LoadFile(vp_SavePath1, RichTextBoxStreamType.RichText)
                Call p_ProGressBar(False, "Loading Report Form - " & vp_RptName, 0)

            Catch ex As Exception
                MsgBox(ex.Message & " (1)", MsgBoxStyle.Critical)
                v_WorkProGressBar.Hide()
                Me.Close()
                Exit Sub
            End Try

            ' Runs after the load, so the placeholders it searches for are the ones just read from
            ' the template.
            Call InsertData()
        Else
            Me.RichTextBox1.Clear()
            v_Msg = "This Report Document - " & vp_RptName & " ... cannot be found in the default path (1)..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Exit Sub
        End If
        v_WorkProGressBar.Hide()
        ' The working file now exists and holds the filled report, so it can be opened in WordPad.
        CmdOpenWord.Enabled = True
        vp_AllowSaveAll = False
    End Sub
    ''' <summary>
    ''' For each active level 2 option, reads the value from the first Master row. It then finds the
    ''' placeholder "{option}" in RichTextBox1 again and again and overwrites it. The result is
    ''' saved back to the working file.
    ''' </summary>
    Private Sub InsertData()
        Dim l As String = ""
        Dim vp_LineCount As Integer = RichTextBox1.Lines.Count

        l = RichTextBox1.Lines(0)

        '***********************************************
        Dim vp_c As String = ""
        Dim vp_case As String = ""
        Dim vp_value As String = ""

        Dim dtM As DataTable
        Dim dtS As DataTable

        '*** Map Field Values...
        dtM = GalsaBexDataSet.Master
        dtS = GalsaBexDataSet.SelOptions

        For Each xr As DataRow In dtS.Rows
            ' Deleted rows are skipped before any column is read, because reading a column of a
            ' deleted DataRow throws.
            If Not xr.RowState = DataRowState.Deleted AndAlso Trim(xr("c_level")) = "2" And xr("c_active") = True Then
                ' vp_c is the Master column name that picks the case. vp_case is the literal text
                ' searched for: option "c_srvcity" is searched as "{c_srvcity}".
                vp_c = Trim(xr("c_option"))
                vp_case = "{" & Trim(xr("c_option")) & "}"
                ' Reset for each option so that a value from the previous option never carries
                ' over. An option with no Master row, or no matching case, replaces its
                ' placeholder with an empty string.
                vp_value = ""
                ' Every branch ends with Exit For, so only the first Master row is read. With
                ' FillByRptNo, that is the row for vp_RptNo.
                For Each rX As DataRow In dtM.Rows
                    Select Case vp_c
                        Case "c_rptno"
                            vp_value = Trim(rX("c_rptno"))
                            Exit For
                        Case "c_acctno"
                            vp_value = Trim(rX("c_acctno"))
                            Exit For
                        Case "c_statcode"
                            vp_value = Trim(rX("c_statcode"))
                            Exit For
                        Case "c_escrowno"
                            ' A null column leaves vp_value empty, so the placeholder is erased
                            ' rather than left in the text. Non-null values are trimmed of
                            ' surrounding spaces.
                            If IsDBNull(rX("c_escrowno")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_escrowno"))
                            End If
                            Exit For
                        Case "c_esccompany"
                            If IsDBNull(rX("c_esccompany")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_esccompany"))
                            End If
                            Exit For
                        Case "c_escoffice"
                            If IsDBNull(rX("c_escoffice")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_escoffice"))
                            End If
                            Exit For
                        Case "c_escaddress"
                            If IsDBNull(rX("c_escaddress")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_escaddress"))
                            End If
                            Exit For
                        Case "c_escphones"
                            If IsDBNull(rX("c_escphones")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_escphones"))
                            End If
                            Exit For
                        Case "c_vacaseno"
                            If IsDBNull(rX("c_vacaseno")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_vacaseno"))
                            End If
                            Exit For
                        Case "c_fhacaseno"
                            If IsDBNull(rX("c_fhacaseno")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_fhacaseno"))
                            End If
                            Exit For
                        Case "c_caseno1"
                            If IsDBNull(rX("c_caseno1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_caseno1"))
                            End If
                            Exit For
                        Case "c_caseno2"
                            If IsDBNull(rX("c_caseno2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_caseno2"))
                            End If
                            Exit For
                        Case "c_tag1"
                            If IsDBNull(rX("c_tag1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_tag1"))
                            End If
                            Exit For
                        Case "c_tag2"
                            If IsDBNull(rX("c_tag2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_tag2"))
                            End If
                            Exit For
                        Case "c_tag3"
                            If IsDBNull(rX("c_tag3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_tag3"))
                            End If
                            Exit For
                        Case "c_estamt1"
                            If IsDBNull(rX("c_estamt1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_estamt1"))
                            End If
                            Exit For
                        Case "c_estamt2"
                            If IsDBNull(rX("c_estamt2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_estamt2"))
                            End If
                            Exit For
                        Case "c_estamt3"
                            If IsDBNull(rX("c_estamt3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_estamt3"))
                            End If
                            Exit For
                        Case "c_costamt1"
                            If IsDBNull(rX("c_costamt1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_costamt1"))
                            End If
                            Exit For
                        Case "c_costamt2"
                            If IsDBNull(rX("c_costamt2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_costamt2"))
                            End If
                            Exit For
                        Case "c_costamt3"
                            If IsDBNull(rX("c_costamt3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_costamt3"))
                            End If
                            Exit For
                        Case "c_costamt4"
                            If IsDBNull(rX("c_costamt4")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_costamt4"))
                            End If
                            Exit For
                        Case "c_costamt5"
                            If IsDBNull(rX("c_costamt5")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_costamt5"))
                            End If
                            Exit For
                        Case "c_dteadded"
                            If IsDBNull(rX("c_dteadded")) Then
                                Exit For
                            Else
                                ' Dates go through f_ReturnStrDate, and the text is read back from
                                ' the shared v_StrToDayDate right after the call. The two lines
                                ' must stay together.
                                Call f_ReturnStrDate(False, rX("c_dteadded"))
                                vp_value = v_StrToDayDate
                            End If
                            Exit For
                        Case "c_dteupdated"
                            If IsDBNull(rX("c_dteupdated")) Then
                                Exit For
                            Else
                                Call f_ReturnStrDate(False, rX("c_dteupdated"))
                                vp_value = v_StrToDayDate
                            End If
                            Exit For
                        Case "c_dteworked"
                            If IsDBNull(rX("c_dteworked")) Then
                                Exit For
                            Else
                                Call f_ReturnStrDate(False, rX("c_dteworked"))
                                vp_value = v_StrToDayDate
                            End If
                            Exit For
                        Case "c_dtedone"
                            If IsDBNull(rX("c_dtedone")) Then
                                Exit For
                            Else
                                Call f_ReturnStrDate(False, rX("c_dtedone"))
                                vp_value = v_StrToDayDate
                            End If
                            Exit For
                        Case "c_dteclosed"
                            If IsDBNull(rX("c_dteclosed")) Then
                                Exit For
                            Else
                                Call f_ReturnStrDate(False, rX("c_dteclosed"))
                                vp_value = v_StrToDayDate
                            End If
                            Exit For
                        Case "c_compnote1"
                            If IsDBNull(rX("c_compnote1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_compnote1"))
                            End If
                            Exit For
                        Case "c_compnote2"
                            If IsDBNull(rX("c_compnote2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_compnote2"))
                            End If
                            Exit For
                        Case "c_compnote3"
                            If IsDBNull(rX("c_compnote3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_compnote3"))
                            End If
                            Exit For
                        Case "c_scompnote1"
                            If IsDBNull(rX("c_scompnote1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_scompnote1"))
                            End If
                            Exit For
                        Case "c_scompnote2"
                            If IsDBNull(rX("c_scompnote2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_scompnote2"))
                            End If
                            Exit For
                        Case "c_scompnote3"
                            If IsDBNull(rX("c_scompnote3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_scompnote3"))
                            End If
                            Exit For
                        Case "c_ncompnote1"
                            If IsDBNull(rX("c_ncompnote1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_ncompnote1"))
                            End If
                            Exit For
                        Case "c_ncompnote2"
                            If IsDBNull(rX("c_ncompnote2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_ncompnote2"))
                            End If
                            Exit For
                        Case "c_ncompnote3"
                            If IsDBNull(rX("c_ncompnote3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_ncompnote3"))
                            End If
                            Exit For
                        Case "c_remarks1"
                            If IsDBNull(rX("c_remarks1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_remarks1"))
                            End If
                            Exit For
                        Case "c_remarks2"
                            If IsDBNull(rX("c_remarks2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_remarks2"))
                            End If
                            Exit For
                        Case "c_remarks3"
                            If IsDBNull(rX("c_remarks3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_remarks3"))
                            End If
                            Exit For
                        Case "c_cntycode"
                            If IsDBNull(rX("c_cntycode")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_cntycode"))
                            End If
                            Exit For
                        Case "c_buildno"
                            If IsDBNull(rX("c_buildno")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_buildno"))
                            End If
                            Exit For
                        Case "c_srvaddr1"
                            If IsDBNull(rX("c_srvaddr1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_srvaddr1"))
                            End If
                            Exit For
                        Case "c_srvaddr2"
                            If IsDBNull(rX("c_srvaddr2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_srvaddr2"))
                            End If
                            Exit For
                        Case "c_srvcity"
                            If IsDBNull(rX("c_srvcity")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_srvcity"))
                            End If
                            Exit For
                        Case "c_srvstate"
                            If IsDBNull(rX("c_srvstate")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_srvstate"))
                            End If
                            Exit For
                        Case "c_srvzip"
                            If IsDBNull(rX("c_srvzip")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_srvzip"))
                            End If
                            Exit For
                        Case "c_srvaddress"
                            If IsDBNull(rX("c_srvaddress")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_srvaddress"))
                            End If
                            Exit For
                        Case "c_bname"
                            If IsDBNull(rX("c_bname")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_bname"))

                            End If
                            Exit For
                        Case "c_baddr1"
                            If IsDBNull(rX("c_baddr1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_baddr1"))
                            End If
                            Exit For
                        Case "c_baddr2"
                            If IsDBNull(rX("c_baddr2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_baddr2"))
                            End If
                            Exit For
                        Case "c_baddr3"
                            If IsDBNull(rX("c_baddr3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_baddr3"))
                            End If
                            Exit For
                        Case "c_bemailadr"
                            If IsDBNull(rX("c_bemailadr")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_bemailadr"))
                            End If
                            Exit For
                        Case "c_oname"
                            If IsDBNull(rX("c_oname")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_oname"))
                            End If
                            Exit For
                        Case "c_oaddr1"
                            If IsDBNull(rX("c_oaddr1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_oaddr1"))
                            End If
                            Exit For
                        Case "c_oaddr2"
                            If IsDBNull(rX("c_oaddr2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_oaddr2"))
                            End If
                            Exit For
                        Case "c_oaddr3"
                            If IsDBNull(rX("c_oaddr3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_oaddr3"))
                            End If
                            Exit For
                        Case "c_oemailadr"
                            If IsDBNull(rX("c_oemailadr")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_oemailadr"))
                            End If
                            Exit For
                        Case "c_sname"
                            If IsDBNull(rX("c_sname")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_sname"))

                            End If
                            Exit For
                        Case "c_saddr1"
                            If IsDBNull(rX("c_saddr1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_saddr1"))
                            End If
                            Exit For
                        Case "c_saddr2"
                            If IsDBNull(rX("c_saddr2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_saddr2"))
                            End If
                            Exit For
                        Case "c_saddr3"
                            If IsDBNull(rX("c_saddr3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_saddr3"))
                            End If
                            Exit For
                        Case "c_semailadr"
                            If IsDBNull(rX("c_semailadr")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_semailadr"))
                            End If
                            Exit For
                        Case "c_pdescrip1"
                            If IsDBNull(rX("c_pdescrip1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_pdescrip1"))
                            End If
                            Exit For
                        Case "c_pdescrip2"
                            If IsDBNull(rX("c_pdescrip2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_pdescrip2"))
                            End If
                            Exit For
                        Case "c_pdescrip3"
                            If IsDBNull(rX("c_pdescrip3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_pdescrip3"))
                            End If
                            Exit For
                        Case "c_findings1"
                            ' Flag columns become a check mark. True gives "X" and False gives "",
                            ' so c_findings1 = True puts X where {c_findings1} was.
                            vp_value = "X"
                            If rX("c_findings1") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_findings2"
                            vp_value = "X"
                            If rX("c_findings2") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_findings3"
                            vp_value = "X"
                            If rX("c_findings3") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_findings4"
                            vp_value = "X"
                            If rX("c_findings4") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_findings5"
                            vp_value = "X"
                            If rX("c_findings5") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_findings6"
                            vp_value = "X"
                            If rX("c_findings6") = False Then
                                vp_value = ""
                                Exit For
                            End If

                            Exit For
                        Case "c_findings7"
                            vp_value = "X"
                            If rX("c_findings7") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_findings8"
                            vp_value = "X"
                            If rX("c_findings8") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_typerpt1"
                            vp_value = "X"
                            If rX("c_typerpt1") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_typerpt2"
                            vp_value = "X"
                            If rX("c_typerpt2") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_typerpt3"
                            vp_value = "X"
                            If rX("c_typerpt3") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_typerpt4"
                            vp_value = "X"
                            If rX("c_typerpt4") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_typerpt5"
                            vp_value = "X"
                            If rX("c_typerpt5") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_notnote1"
                            If IsDBNull(rX("c_notnote1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_notnote1"))
                            End If
                            Exit For
                        Case "c_notnote2"
                            If IsDBNull(rX("c_notnote2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_notnote2"))
                            End If
                            Exit For
                        Case "c_notnote3"
                            If IsDBNull(rX("c_notnote3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_notnote3"))
                            End If
                            Exit For
                        Case "c_spare1"
                            If IsDBNull(rX("c_spare1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spare1"))
                            End If
                            Exit For
                        Case "c_spare2"
                            If IsDBNull(rX("c_spare2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spare2"))
                            End If
                            Exit For
                        Case "c_spare3"
                            If IsDBNull(rX("c_spare3")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spare3"))
                            End If
                            Exit For
                        Case "c_spare4"
                            If IsDBNull(rX("c_spare4")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spare4"))
                            End If
                            Exit For
                        Case "c_spare5"
                            If IsDBNull(rX("c_spare5")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spare5"))
                            End If
                            Exit For
                        Case "c_spare6"
                            If IsDBNull(rX("c_spare6")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spare6"))
                            End If
                            Exit For
                        Case "c_spare7"
                            If IsDBNull(rX("c_spare7")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spare7"))
                            End If
                            Exit For
                        Case "c_spare8"
                            If IsDBNull(rX("c_spare8")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spare8"))
                            End If
                            Exit For
                        Case "c_spare9"
                            If IsDBNull(rX("c_spare9")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spare9"))
                            End If
                            Exit For
                        Case "c_spare10"
                            If IsDBNull(rX("c_spare10")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spare10"))
                            End If
                            Exit For
                        Case "c_sparenum1"
                            If IsDBNull(rX("c_sparenum1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_sparenum1"))
                            End If
                            Exit For
                        Case "c_sparenum2"
                            If IsDBNull(rX("c_sparenum2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_sparenum2"))
                            End If
                            Exit For
                        Case "c_spareint1"
                            If IsDBNull(rX("c_spareint1")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spareint1"))
                            End If
                            Exit For
                        Case "c_spareint2"
                            If IsDBNull(rX("c_spareint2")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_spareint2"))
                            End If
                            Exit For
                        Case "c_techname"
                            If IsDBNull(rX("c_techname")) Then
                                Exit For
                            Else
                                vp_value = Trim(rX("c_techname"))
                            End If
                            Exit For
                        Case "c_spareyes1"
                            vp_value = "X"
                            If rX("c_spareyes1") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_spareyes2"
                            vp_value = "X"
                            If rX("c_spareyes2") = False Then
                                vp_value = ""
                                Exit For
                            End If
                            Exit For
                        Case "c_imglocked"
                            ' Same X-or-empty rule as the other flags, written without the inner
                            ' Exit For. The outer Exit For after End If gives the same result.
                            vp_value = "X"
                            If rX("c_imglocked") = False Then
                                vp_value = ""
                            End If
                            Exit For
                        ' Option names not listed above still reach the replace loop with an empty
                        ' value, so their placeholders are removed from the page.
                        Case Else
                            Exit For
                    End Select
                Next
                ' ***** All Values have been captured, then find and replace value...
                For i3 As Int16 = 0 To 50
                    ' This Find overload searches the whole text from the start for the first
                    ' case-sensitive match, which is then selected (Mono's Find only returns where
                    ' it starts). Each hit is replaced, so the next pass finds the next remaining
                    ' copy. At most 51 passes are made for each placeholder.
                    Dim vp_at As Integer = RichTextBox1.Find(vp_case, RichTextBoxFinds.MatchCase)
                    If vp_at >= 0 Then RichTextBox1.Select(vp_at, vp_case.Length)
                    ' The selected text is checked instead of Find's return value. After a miss
                    ' the selection no longer holds the placeholder, so the loop ends.
                    If Trim(RichTextBox1.SelectedText) = vp_case Then
                        ' Replacing the selection keeps the template's surrounding formatting.
                        ' Three copies of {c_rptno} take three passes, and the fourth Find misses.
                        RichTextBox1.SelectedText = vp_value
                    Else
                        ' Stopping at the first miss avoids running all 51 passes for placeholders
                        ' that appear once or not at all.
                        Exit For
                    End If
                Next

            End If
        Next xr
        ' Saves the filled text over the working copy, so WordPad and CmdRefresh see the filled
        ' report rather than the raw template.
        RichTextBox1.SaveFile(vp_SavePath1, RichTextBoxStreamType.RichText)

    End Sub
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        vp_AllowSaveAll = False

        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If

    End Sub
    ''' <summary>
    ''' Starts WordPad on the working copy and returns at once without waiting for it, so the form
    ''' stays usable while the user edits.
    ''' </summary>
    Private Sub CmdOpenWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOpenWord.Click

        Dim objProcessStartInfo As New ProcessStartInfo("wordpad.exe")

        ' The path is wrapped in quotes so that a Documents path containing spaces arrives as one
        ' argument.
        objProcessStartInfo.Arguments = """" & vp_SavePath1 & """"
        objProcessStartInfo.Verb = "open"
        Process.Start(objProcessStartInfo)

        ' Sets the tick period, clears the counter and starts the timer for the reload prompt. With
        ' 500 ms and a count of 4, the prompt comes after about two seconds of running timer.
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Each tick first checks vp_TimerOnOff and then counts. Ticks 1 to 3 do nothing; from tick 4
    ''' on, the action chosen by vp_TimerCall runs.
    ''' </summary>
    Private Sub AfterCall_Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter = vp_TimerCounter + 1
        If vp_TimerCounter >= 4 Then

        Else
            Exit Sub
        End If
        Select Case vp_TimerCall
            Case "1"
                Call AfterExtApp(vp_SavePath1)
            Case Else

        End Select


    End Sub

    ''' <summary>
    ''' Stops the timer before the Yes/No prompt, so no further ticks reach this method while the
    ''' modal prompt is open. On Yes, the given file is reloaded into RichTextBox1.
    ''' </summary>
    Private Sub AfterExtApp(ByRef cFileName As String)

        vp_TimerOnOff = False
        Timer1.Enabled = False

        v_Msg = v_AfterOpenMessage
        v_MsgIcon = 3
        Call p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Call p_ProGressBar(True, "Loading Report Form - " & vp_RptName, 1)
                ' Reloading picks up whatever was saved from WordPad. Changes typed only into
                ' RichTextBox1 since the last save are replaced.
                Me.RichTextBox1.LoadFile(cFileName, RichTextBoxStreamType.RichText)
                Call p_ProGressBar(False, "Loading Report Form - " & vp_RptName, 0)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            ' Hidden outside the Try, so the bar also goes away when the load fails.
            v_WorkProGressBar.Hide()
        End If


    End Sub

    ''' <summary>
    ''' Opens PrtStdReports modally with the current report text and page numbering. The Using block
    ''' disposes the dialog once ShowDialog returns.
    ''' </summary>
    Private Sub PrintBuiltIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrint.Click

        Using f As New PrtStdReports

            Dim PageNumber As Int16 = 0
            ' TryParse leaves PageNumber at 0 when the text is not a whole number in the Int16
            ' range: "7" gives 7, but "abc" or "" give 0.
            Int16.TryParse(m_NextPageTextBox.Text, PageNumber)

            ' For the "XX" code, the hidden RichTextBox2 text is sent with the fixed values "6"
            ' and "2" instead of the page boxes.
            If vp_ReportType = "XX" Then
                f.ReceiveVars(vp_ReportType, vp_RptNo, vp_RptName, RichTextBox2.Text, "6", "2")
            Else
                ' The total pages text is passed as typed, while the next page number has gone
                ' through the Int16 parse above.
                f.ReceiveVars(vp_ReportType, vp_RptNo, vp_RptName, RichTextBox1.Text, m_TotalPagesTextBox.Text, PageNumber)
            End If
            f.TopLevel = True
            f.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Maps the combo position to a two-digit code and a starting page, then rebuilds the document
    ''' from the template. Index 5 gives "06", page 6 and template JALRATOReport_06.rtf.
    ''' </summary>
    Private Sub m_ReportCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_ReportCombo.SelectedIndexChanged

        ' Asks only when vp_AllowSaveAll is set. Answering No returns before vp_ReportType or the
        ' page box change.
        If vp_AllowSaveAll = True Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If
        Select Case m_ReportCombo.SelectedIndex
            Case 0
                vp_ReportType = "01"
                Me.m_NextPageTextBox.Text = "1"
            Case 1
                vp_ReportType = "02"
                Me.m_NextPageTextBox.Text = "2"
            Case 2
                vp_ReportType = "03"
                Me.m_NextPageTextBox.Text = "3"
            Case 3
                vp_ReportType = "04"
                Me.m_NextPageTextBox.Text = "4"
            Case 4
                vp_ReportType = "05"
                Me.m_NextPageTextBox.Text = "5"
            Case 5
                vp_ReportType = "06"
                Me.m_NextPageTextBox.Text = "6"
            Case 6
                vp_ReportType = "07"
                Me.m_NextPageTextBox.Text = "7"
            Case 7
                vp_ReportType = "08"
                Me.m_NextPageTextBox.Text = "8"
            Case 8
                vp_ReportType = "09"
                Me.m_NextPageTextBox.Text = "9"
            Case 9
                vp_ReportType = "10"
                Me.m_NextPageTextBox.Text = "10"
        End Select
        ' Each selection reloads from the template, so edits made to the previous report in the
        ' box are not carried over.
        Call LoadReport()
    End Sub

    ''' <summary>
    ''' Re-reads the working copy: edits made only in the box are discarded and changes saved from
    ''' WordPad appear. No new copy of the template is made here, so the filled values remain.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Try
            Call p_ProGressBar(True, "Loading Report Form - " & vp_RptName, 1)
            RichTextBox1.LoadFile(vp_SavePath1, RichTextBoxStreamType.RichText)
            Call p_ProGressBar(False, "Loading Report Form - " & vp_RptName, 0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        v_WorkProGressBar.Hide()


    End Sub

    ''' <summary>
    ''' Shared Leave handler for both page boxes. The prefix of the sender's Name decides which
    ''' box's text is checked.
    ''' </summary>
    Private Sub AnyPageTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TotalPagesTextBox.Leave, m_NextPageTextBox.Leave
        Dim textBox As TextBox = CType(sender, TextBox)
        Dim v_Id As String = textBox.Name

        ' The message is set before the checks and is shown only when one of them fails.
        v_Msg = "Invalid Input - Value must be greater than Zero..."
        If v_Id.StartsWith("m_NextPageText") AndAlso f_IsLessThanZeroInt(Me.m_NextPageTextBox.Text) Then
            v_MsgIcon = 3
            Call p_GetOkOnly()
            ' Focus goes back to the rejected box, so the user has to correct it before moving on.
            Me.m_NextPageTextBox.Focus()
            Exit Sub

        ElseIf v_Id.StartsWith("m_TotalPagesText") AndAlso f_IsLessThanZeroInt(Me.m_TotalPagesTextBox.Text) Then
            v_MsgIcon = 3
            Call p_GetOkOnly()
            Me.m_TotalPagesTextBox.Focus()
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Picks one To address by priority and builds a CC list from the remaining contacts. It hands
    ''' the fields to SendeMail through the numbered pass-value slots and shows that dialog modally.
    ''' </summary>
    Private Sub CmdEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdEmail.Click

        Dim vp_Subject As String = ""
        Dim vp_To As String = ""
        Dim vp_CC As String = ""
        Dim vp_Bcc As String

        vp_Subject = "WDO Inspection Report"
        vp_CC = ""
        vp_Bcc = ""

        ' The priority is Sent To (c_semailadr), then Ordered (c_bemailadr), then Owner
        ' (c_oemailadr). Each later check runs only while vp_To is still empty.
        If f_IsStringEmpty(Me.C_semailadrTextBox.Text) = False Then
            vp_To = Me.C_semailadrTextBox.Text
        End If

        If f_IsStringEmpty(vp_To) AndAlso f_IsStringEmpty(Me.C_bemailadrTextBox.Text) = False Then
            vp_To = Me.C_bemailadrTextBox.Text
        End If

        If f_IsStringEmpty(vp_To) AndAlso f_IsStringEmpty(Me.C_oemailadrTextBox.Text) = False Then
            vp_To = Me.C_oemailadrTextBox.Text
        End If

        ' With all three boxes empty, nothing is sent and the dialog never opens.
        If f_IsStringEmpty(vp_To) Then
            v_Msg = "No email Address - You should enter at least one email address..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            Exit Sub
        End If

        '*** Make sure that we are not using a duplicated email address in CC ....
        If f_IsStringEmpty(Me.C_bemailadrTextBox.Text) = False And vp_To <> Me.C_bemailadrTextBox.Text Then
            ' With Sent To s, Ordered b and Owner o, To is s and CC is "b;o". The comparison with
            ' vp_To is exact and case-sensitive.
            vp_CC = Me.C_bemailadrTextBox.Text
            If f_IsStringEmpty(Me.C_oemailadrTextBox.Text) = False Then
                vp_CC = Trim(vp_CC) & ";" & Trim(Me.C_oemailadrTextBox.Text)
            End If

        End If
        ' With Sent To empty, Ordered b and Owner o, To becomes b. Ordered is then skipped as the
        ' To address, so CC falls back to o here.
        If f_IsStringEmpty(vp_CC) AndAlso vp_To <> Me.C_oemailadrTextBox.Text Then
            vp_CC = Me.C_oemailadrTextBox.Text
        End If


        ' Slots 5 to 10 hold To, the subject, two empty values, CC and BCC. All of them are set
        ' before SendeMail is created.
        Call p_PassValuesC(5, vp_To)
        Call p_PassValuesC(6, vp_Subject)
        Call p_PassValuesC(7, "")
        Call p_PassValuesC(8, "")
        Call p_PassValuesC(9, vp_CC)
        Call p_PassValuesC(10, vp_Bcc)

        ' The report number reaches SendeMail directly through ReceiveVars, separately from the
        ' slot values.
        Dim vp_Note As String = "Report Number - " & vp_RptNo

        Using f As New SendeMail
            f.ReceiveVars(vp_Note)
            f.TopLevel = True
            f.ShowDialog()
        End Using

        Dim vp_bnext As Boolean = f_ReturnValuesL(5, 1)

        Exit Sub


    End Sub

End Class
