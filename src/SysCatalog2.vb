''' <summary>
''' Maintains the Catalog table's findings, recommendations and notes, showing only the rows whose
''' c_typecode matches the chosen filter ("F", "R" or "N"). Loading runs on LoadDataThread1:
''' TrdLoadTables writes flags into m_DataTablesUpd and starts the thread, and the thread's events
''' come back through BeginInvoke to m_CompleteHandle, which merges the clone into GalsaBexDataSet
''' and clears v_cThreadRunning(1). Editing follows one cycle: Edit or Add unlocks the inputs, Leave
''' handlers check for blanks and duplicates, and Apply commits to the in-memory table. Save All
''' waits on Timer1 until no load is running, then calls UpdateAll and reloads.
''' </summary>
Public Class SysCatalog2

    ''' <summary>
    ''' True only while an edit or add is open; the Leave validators and the Apply-button logic do
    ''' nothing while it is False.
    ''' </summary>
    Private vp_InputHasChg As Boolean = False
    ''' <summary>
    ''' Set by Apply or Delete and cleared after each reload; it enables Save All and makes Refresh
    ''' and closing ask for confirmation.
    ''' </summary>
    Private vp_AllowSaveAll As Boolean = False
    ''' <summary>
    ''' Indexed as (slot, field) with field 0 the old text, 1 the new text and 2 the type code; only
    ''' slots 0 to 99 are ever read or written.
    ''' </summary>
    Private vp_ChgCodes(100, 3) As String
    ''' <summary>
    ''' Holds the pre-edit text, or "SKIPTHIS" for a new row, for f_SetChgDescrip's "AddCode"
    ''' branch.
    ''' </summary>
    Private vp_OldDescrip As String = ""
    ''' <summary>
    ''' Counts Timer1 ticks spent waiting for the load thread; more than 480 aborts the form.
    ''' </summary>
    Private vp_TimerCounter As Int16 = 0
    ''' <summary>
    ''' Chooses the tick's work: "1" does nothing and "2" runs the database update.
    ''' </summary>
    Private vp_TimerCall As String = "1"
    ''' <summary>
    ''' Lets the tick handler stop the timer by itself if it fires after the polling has been
    ''' switched off.
    ''' </summary>
    Private vp_TimerOnOff As Boolean = False

    ''' <summary>
    ''' Receives the first DataSet from the load thread; the merge routines copy tables out of it
    ''' and then clear them.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Fourteen-character control string: positions 1 to 12 flag with "y" which tables to merge,
    ''' position 13 is "T" on the first load and "F" on reloads, and position 14 is "L" for the
    ''' Catalog load or "S" for the sub-table load.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"
    ''' <summary>
    ''' Refuses to open while another load thread is flagged as running, because both would share
    ''' the same global flag and progress bar.
    ''' </summary>
    Private Sub SysCatalog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----- This Setup section is for one time load when the form is first loaded..

        If DeclareSystemVar.v_cThreadRunning(1) = True Then
            DeclareSystemVar.v_Msg = DeclareSystemVar.v_ThreadRunMessage
            DeclareSystemVar.v_MsgIcon = 1 'Critical
            Main.p_GetOkOnly()
            ' Close runs FormClosing first; vp_AllowSaveAll is still False here, so no save prompt
            ' appears.
            Me.Close()
            Exit Sub
        End If

        ' Inputs and buttons stay locked until TrdMergeTables turns them back on after the data
        ' arrives.
        InputsOnOff(False) 'Turn Off Inputs.
        CmdsOnOff(False, False, False, False) 'Setup Buttons
        ' Keeps "T" at position 13 so the first merge sets the header text and checks the Findings
        ' radio; TrdLoadTables then overwrites the other positions.
        m_DataTablesUpd = "1234567890ABTL"

        TrdLoadTables() 'Main Data Loading.....
    End Sub

    ''' <summary>
    ''' Hides the bookkeeping fields; they stay bound, so CmdAddNewRec can still fill them for a new
    ''' row.
    ''' </summary>
    Private Sub Form_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Me.C_typecodeTextBox.Visible = False
        Me.C_spare1TextBox.Visible = False
        Me.C_spare2TextBox.Visible = False
        Me.C_spare3TextBox.Visible = False
        Me.C_spare4CheckBox.Visible = False
        Exit Sub
    End Sub

    ''' <summary>
    ''' Asks for confirmation, commits pending edits to the DataTable, then hands the database write
    ''' to Timer1, so the write only starts once no load thread is running.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As System.Object, e As System.EventArgs) Handles CmdSaveAll.Click
        '   Save Session Changes back to the Data Store...

        Dim cGoodLookUp As Boolean
        Dim cCodeThere As Boolean

        DeclareSystemVar.v_Msg = DeclareSystemVar.v_SaveMessage
        DeclareSystemVar.v_MsgIcon = 3 'Exclamation
        Main.p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub

        If DeclareSystemVar.v_cThreadRunning(1) = True Then
            DeclareSystemVar.v_Msg = DeclareSystemVar.v_ThreadRunMessage
            DeclareSystemVar.v_MsgIcon = 1 'Critical
            Main.p_GetOkOnly()
            Exit Sub
        End If

        ' Locks every control so nothing can change the data between this point and the update.
        CmdsOnOff(False, False, False, False)       'Turn Off All Controls During Process...
        vp_TimerOnOff = False
        Timer1.Enabled = False

        ' Validate pushes the focused control's text into its binding, and EndEdit then commits
        ' the current row, so UpdateAll sees the last keystrokes.
        Me.Validate()
        CatalogBindingSource.EndEdit()

        cGoodLookUp = False
        cCodeThere = False
        If cGoodLookUp Or cCodeThere = True Then Exit Sub

        ' Case "2" in the tick handler calls CmdSaveAll_SubUpdate3 on the first tick with no
        ' thread running.
        vp_TimerCall = "2"                                          'Setup Timer Process, for next Sub...
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True
        Main.p_ProGressBar(True, "Updating Data Tables...", 1)


    End Sub

    ''' <summary>
    ''' Polls until v_cThreadRunning(1) is False. Timer1 keeps the default 100 ms interval, so 480
    ''' ticks is about 48 seconds before the form gives up and closes.
    ''' </summary>
    Private Sub CmdSaveAll_Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'This is a Polling Timer - does needed/available Processes..

        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter += 1

        If DeclareSystemVar.v_cThreadRunning(1) = True Then
            If vp_TimerCounter > 480 Then 'ABORT.
                vp_TimerOnOff = False
                Timer1.Enabled = False
                DeclareSystemVar.v_Msg = DeclareSystemVar.v_ThreadRunMessage
                DeclareSystemVar.v_MsgIcon = 1 'Critical Abort
                Main.p_GetOkOnly()
                Me.Close()
            End If
            ' Returns on every tick while the thread runs, so the Select below never runs at the
            ' same time as a load.
            Exit Sub
        End If
        'Runs below only when the thread flag is set to False.

        Select Case vp_TimerCall
            Case "1"
            Case "2"
                CmdSaveAll_SubUpdate3()
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Stops the timer first so later ticks cannot start a second update. It then writes all
    ''' changes in the Insert, Update, Delete order set on TableAdapterManager and always reloads
    ''' from the database.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate3()
        vp_TimerOnOff = False
        Timer1.Enabled = False

        Try
            Main.p_ProGressBar(False, "Updating Data Tables..............", 0)
            ' Whole-DataSet write; only CatalogTableAdapter is attached to the manager, so only
            ' Catalog changes are sent.
            Me.TableAdapterManager.UpdateAll(Me.GalsaBexDataSet)
        Catch ex As Exception
            DeclareSystemVar.v_WorkProGressBar.Hide()
            ' The reload below runs even after a failure and replaces the in-memory rows with what
            ' the database holds, which is why the next message warns that changes may be lost.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)

            DeclareSystemVar.v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            DeclareSystemVar.v_MsgIcon = 3 'Exclamation
            Main.p_GetOkOnly()

        End Try
        DeclareSystemVar.v_WorkProGressBar.Hide()

        'Reload Data from the Connected DB Source.....

        m_DataTablesUpd = "1234567890ABFL"
        TrdLoadTables()

    End Sub
    ''' <summary>
    ''' Sets navigation and edit buttons as one group. OnOff drives navigation, Add, Delete, Save,
    ''' Refresh and the position box, and the other three flags drive Edit, Apply and Cancel. The
    ''' grid follows OnOffEdit, so it is locked while a row is being edited.
    ''' </summary>
    Private Sub CmdsOnOff(OnOff As Boolean, OnOffEdit As Boolean, OnOffApply As Boolean, OnOffCancel As Boolean)

        Me.CmdMoveFirstRec.Enabled = OnOff
        Me.CmdMovePrvRec.Enabled = OnOff
        Me.CmdMoveLastRec.Enabled = OnOff
        Me.CmdMoveNextRec.Enabled = OnOff
        Me.CmdAddNewRec.Enabled = OnOff
        Me.CmdDeleteRec.Enabled = OnOff
        Me.CmdSaveAll.Enabled = OnOff
        Me.CmdRefresh.Enabled = OnOff
        Me.mCatalogRadio.Enabled = OnOff
        Me.mManufactureRadio.Enabled = OnOff
        Me.mFindingsRadio.Enabled = OnOff

        ' The Recommendations and Notes radios are always disabled after the lines above, so only
        ' Findings can be chosen.
        Me.mCatalogRadio.Enabled = False
        Me.mManufactureRadio.Enabled = False

        ' Save All stays off until an Apply or Delete has left something to save.
        If vp_AllowSaveAll = False Then
            Me.CmdSaveAll.Enabled = False
        End If

        Me.BindingNavigatorPositionItem.Enabled = OnOff
        Me.CmdEdit.Enabled = OnOffEdit
        Me.CmdApply.Enabled = OnOffApply
        Me.CmdCancelEdit.Enabled = OnOffCancel
        Me.CatalogDataGridView.Enabled = OnOffEdit

        ' The navigator shows position 0 only when the filtered list is empty; with no current
        ' row, Delete and Edit are disabled.
        If Me.BindingNavigatorPositionItem.Text = 0 Then
            Me.CmdDeleteRec.Enabled = False
            Me.CmdEdit.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Enables only the fields that belong to the current filter: both findings parts in Findings
    ''' mode, otherwise only the recommendation or remark box. The key id box is never editable.
    ''' </summary>
    Private Sub InputsOnOff(OnOff As Boolean)
        Me.C_keyidTextBox.Enabled = False

        Me.C_findings1TextBox.Enabled = OnOff
        Me.C_findings2TextBox.Enabled = OnOff
        Me.C_rmdationTextBox.Enabled = OnOff

        If Me.mFindingsRadio.Checked = True Then
            Me.C_rmdationTextBox.Enabled = False
        Else
            Me.C_findings1TextBox.Enabled = False
            Me.C_findings2TextBox.Enabled = False
        End If


        ' Ties the change flag to the input state, so enabling inputs also arms the Leave and
        ' TextChanged handlers.
        vp_InputHasChg = OnOff
    End Sub

    ''' <summary>
    ''' CancelEdit discards the current row's uncommitted values, including a row just added and not
    ''' yet committed.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(sender As System.Object, e As System.EventArgs) Handles CmdCancelEdit.Click

        vp_InputHasChg = False
        CatalogBindingSource.CancelEdit()
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)

    End Sub

    ''' <summary>
    ''' Commits the edited row into the DataTable, not the database, marks the session as having
    ''' unsaved changes, and puts the cursor back on the same row.
    ''' </summary>
    Private Sub CmdApply_Click(sender As System.Object, e As System.EventArgs) Handles CmdApply.Click

        Dim cWhere As String

        vp_OldDescrip = Trim(Me.C_rmdationTextBox.Text)     'Get Old Remark/Description Before Change... if any...

        vp_AllowSaveAll = True
        vp_InputHasChg = False
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)

        ' The key id is taken before EndEdit so the row can be found again once the commit and the
        ' filter have refreshed the view.
        cWhere = Me.C_keyidTextBox.Text

        p_WriteBoundValues(Me, Me.CatalogBindingSource)
        CatalogBindingSource.EndEdit()     'This is the Flush back to the Grid.. and DataTable Memory.

        If ValidationUtilities.f_IsStringEmpty(vp_OldDescrip) = False And vp_OldDescrip <> Trim(Me.C_findings1TextBox.Text) Then
        End If

        ' Find searches the filtered list by c_keyid and returns its index, which becomes the
        ' current position.
        Me.CatalogBindingSource.Position = Me.CatalogBindingSource.Find("c_keyid", cWhere)
        Me.CatalogDataGridView.Refresh()

    End Sub


    ''' <summary>
    ''' Reloads from the database; with unsaved changes the user must confirm, since the reload
    ''' replaces them.
    ''' </summary>
    Private Sub CmdRefresh_Click(sender As System.Object, e As System.EventArgs) Handles CmdRefresh.Click
        If vp_AllowSaveAll = True Then
            DeclareSystemVar.v_Msg = DeclareSystemVar.v_RefreshMessage
            DeclareSystemVar.v_MsgIcon = 2 'Info question
            Main.p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If

        InputsOnOff(False) 'Turn Off Inputs.
        CmdsOnOff(False, False, False, False) 'Setup Buttons
        ' "F" at position 13 keeps the current filter instead of the first-load defaults.
        m_DataTablesUpd = "1234567890ABFL"
        TrdLoadTables()
    End Sub

    Private Sub AllCmdMove_Click(sender As System.Object, e As System.EventArgs) Handles CmdMoveFirstRec.Click, _
                                                                CmdMovePrvRec.Click, _
                                                                CmdMoveNextRec.Click, _
                                                                CmdMoveLastRec.Click
        ' Clears the change flag so moving to another row does not run the validators or the Apply
        ' logic.
        vp_InputHasChg = False
    End Sub
    Private Sub CmdEdit_Click(sender As System.Object, e As System.EventArgs) Handles CmdEdit.Click
        StartEdit()
    End Sub
    ''' <summary>
    ''' Opens an edit only when Edit is enabled, which rules out an empty list or an edit already in
    ''' progress.
    ''' </summary>
    Private Sub CatalogDataGridView_RowHeaderMouseDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles CatalogDataGridView.RowHeaderMouseDoubleClick

        If Me.CmdEdit.Enabled = True Then StartEdit()
    End Sub

    ''' <summary>
    ''' Unlocks the inputs and leaves only Cancel active; Apply comes on later through
    ''' p_SetApplyButton once the required text is present.
    ''' </summary>
    Private Sub StartEdit()
        vp_InputHasChg = True
        InputsOnOff(True)
        ' Disabling Add here is what p_SetApplyButton checks to know an edit is open.
        CmdsOnOff(False, False, False, True)
        vp_OldDescrip = Me.C_findings1TextBox.Text
        If Me.mFindingsRadio.Checked Then
            Me.C_findings1TextBox.Focus()
        Else
            Me.C_rmdationTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Gets a new key number from the MiscUpdate dialog, adds a row, fills its key and default
    ''' fields, and opens it for input just as StartEdit does.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(sender As System.Object, e As System.EventArgs) Handles CmdAddNewRec.Click
        Dim cNewNo As String
        Dim cLastCode As String

        Using vMiscUpdate = New MiscUpdate
            vMiscUpdate.ReceiveVars("CatNo")
            vMiscUpdate.TopLevel = True
            vMiscUpdate.ShowDialog()         'This call will pump out a new CatNo to the Memory Variable block...
        End Using

        ' The dialog leaves the new number in a shared value block that f_ReturnValuesC(9, 1)
        ' reads.
        cNewNo = Main.f_ReturnValuesC(9, 1)

        cLastCode = Main.f_ReturnValuesC(9, 1)              'Need to do a Double Call..

        ' A value starting with "NOGOOD" means no counter was issued, so no row is added.
        If Mid(cNewNo, 1, 6) = "NOGOOD" Then
            DeclareSystemVar.v_Msg = "Counter not found... Check with administrator..."
            DeclareSystemVar.v_MsgIcon = 1 'Can't find Counter... should be there..
            Main.p_GetOkOnly()
            Exit Sub
        End If

        If Me.mManufactureRadio.Checked = True Then
            Using vMiscUpdate = New MiscUpdate
                vMiscUpdate.ReceiveVars("ManUPC")
                vMiscUpdate.TopLevel = True
            End Using
        End If


        Try
            ' AddNew adds an uncommitted row, which p_ShowNewRow makes the current one; the text
            ' assignments below go into that row through the bound controls.
            p_ShowNewRow(Me.CatalogBindingSource, Me.CatalogBindingSource.AddNew())
            Me.C_keyidTextBox.Text = cNewNo
            Me.C_spare1TextBox.Text = "na"
            Me.C_spare2TextBox.Text = "0"
            Me.C_spare3TextBox.Text = "0.00"
            Me.C_spare4CheckBox.CheckState = CheckState.Unchecked
            ' The type code follows the checked radio, and Findings wins if several were true.
            ' With only Findings enabled this gives "F", so the new row stays inside the current
            ' filter.
            If mManufactureRadio.Checked = True Then Me.C_typecodeTextBox.Text = "N"
            If mCatalogRadio.Checked = True Then Me.C_typecodeTextBox.Text = "R"
            If mFindingsRadio.Checked = True Then Me.C_typecodeTextBox.Text = "F"

            InputsOnOff(True)   'Setup for input Immediately...
            CmdsOnOff(False, False, False, True)
            ' Marks the row as new so no old text is on record for it.
            vp_OldDescrip = "SKIPTHIS"
            If mFindingsRadio.Checked Then
                Me.C_findings1TextBox.Focus()
            Else
                Me.C_rmdationTextBox.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the current row from the view after a Yes answer; the delete reaches the database
    ''' only with Save All.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(sender As System.Object, e As System.EventArgs) Handles CmdDeleteRec.Click

        Dim cGoodToGo As Boolean = True


        DeclareSystemVar.v_Msg = "Are you sure? Delete this record.."
        DeclareSystemVar.v_MsgIcon = 2   'Info Question...
        Main.p_GetYesNo()
        If v_ans = "No" Then Exit Sub
        If cGoodToGo = True Then
            Try
                ' RemoveCurrent throws when the list has no current row; the Catch shows that
                ' message.
                CatalogBindingSource.RemoveCurrent()
                vp_AllowSaveAll = True
                CmdsOnOff(True, True, False, False)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs when the user leaves an editable field. It rejects an empty field and warns when
    ''' another row of the same type already has the same trimmed text. The duplicate scan covers
    ''' the whole Catalog table, not just the filtered view.
    ''' </summary>
    Private Sub c_IsValidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_findings1TextBox.Leave, _
                                                                                            C_findings2TextBox.Leave, _
                                                                                            C_rmdationTextBox.Leave
        ' Subroutine for all main input controls that will perform a check on that's entered.. And
        ' create alerts if needed for input errors..

        Dim cDupFind As Boolean        'Duplication Found... 
        Dim v_TextBox As TextBox
        Dim v_AnswerName As String
        Dim cMsg As String
        Dim cMsg1 As String


        ' Outside an edit or add, leaving a field needs no checks.
        If vp_InputHasChg = False Then Exit Sub         'Get out only if it hasn't changed.

        cDupFind = False
        v_TextBox = sender      'Get direct control/text definitions call. Sender sets it to..
        v_AnswerName = v_TextBox.Name

        ' This one message is shown for every empty-field rejection below.
        DeclareSystemVar.v_Msg = "Invalid Input - Must be at least 3 characters long"


        ' Each block runs only for its own field and only in the matching filter mode, so one
        ' Leave event checks one field.
        If v_AnswerName.StartsWith("C_findings1Text") = True And Me.mFindingsRadio.Checked = True Then
            If ValidationUtilities.f_IsStringEmpty(Me.C_findings1TextBox.Text) = True Then
                DeclareSystemVar.v_MsgIcon = 3 'Exclamation Mark
                Main.p_GetOkOnly()
                Me.C_findings1TextBox.Focus()
                Exit Sub
            Else
                For Each myrow As DataRow In Me.GalsaBexDataSet.Catalog.Rows
                    ' Deleted rows are skipped because reading their current values throws.
                    If myrow.RowState <> DataRowState.Deleted Then
                        If Trim(myrow("c_typecode")) = Trim(C_typecodeTextBox.Text) Then
                            ' Rows with the same key id are skipped so the row being edited does
                            ' not match itself. For example, editing key 105 to "Leak at valve"
                            ' matches an "F" row 88 holding "Leak at valve " after trimming, and
                            ' the prompt appears.
                            If Trim(myrow("c_findings1")) = Trim(Me.C_findings1TextBox.Text) And myrow("c_keyid") <> Me.C_keyidTextBox.Text Then
                                cDupFind = True
                                Exit For
                            End If
                        End If
                    End If
                Next

                If cDupFind = True Then
                    cMsg = "This Description (" & Trim(Me.C_findings1TextBox.Text) & ") already exist..."
                    cMsg1 = "Are you sure? Continue with this duplication..."

                    DeclareSystemVar.v_Msg = cMsg & Chr(13) & cMsg1
                    DeclareSystemVar.v_MsgIcon = 2 'Info Question
                    Main.p_GetYesNo()
                    If v_ans = "No" Then
                        ' On No, the change flag is cleared and Apply is disabled, so the only way
                        ' out is Cancel, which gets focus.
                        vp_InputHasChg = False
                        Me.CmdApply.Enabled = False
                        Me.CmdCancelEdit.Enabled = True
                        Me.CmdCancelEdit.Focus()
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' Part two is only checked for being empty; it has no duplicate scan.
        If v_AnswerName.StartsWith("C_findings2Text") = True And Me.mFindingsRadio.Checked = True Then
            If ValidationUtilities.f_IsStringEmpty(Me.C_findings2TextBox.Text) = True Then
                DeclareSystemVar.v_MsgIcon = 3 'Exclamation Mark
                Main.p_GetOkOnly()
                Me.C_findings2TextBox.Focus()
                Exit Sub
            End If
        End If

        ' In Recommendations or Notes mode only the recommendation text is checked, using the same
        ' blank and duplicate rules as above.
        If v_AnswerName.StartsWith("C_rmdationText") = True And Me.mFindingsRadio.Checked = False Then
            If ValidationUtilities.f_IsStringEmpty(Me.C_rmdationTextBox.Text) = True Then
                DeclareSystemVar.v_MsgIcon = 3 'Exclamation Mark
                Main.p_GetOkOnly()
                Me.C_rmdationTextBox.Focus()
                Exit Sub
            Else
                For Each myrow As DataRow In Me.GalsaBexDataSet.Catalog.Rows
                    If myrow.RowState <> DataRowState.Deleted Then
                        If Trim(myrow("c_typecode")) = Trim(C_typecodeTextBox.Text) Then
                            If Trim(myrow("c_rmdation")) = Trim(Me.C_rmdationTextBox.Text) And myrow("c_keyid") <> Me.C_keyidTextBox.Text Then
                                cDupFind = True
                                Exit For
                            End If
                        End If
                    End If
                Next

                If cDupFind = True Then
                    cMsg = "This Description (" & Trim(Me.C_rmdationTextBox.Text) & ") already exist..."
                    cMsg1 = "Are you sure? Continue with this duplication..."

                    DeclareSystemVar.v_Msg = cMsg & Chr(13) & cMsg1
                    DeclareSystemVar.v_MsgIcon = 2 'Info Question
                    Main.p_GetYesNo()
                    If v_ans = "No" Then
                        vp_InputHasChg = False
                        Me.CmdApply.Enabled = False
                        Me.CmdCancelEdit.Enabled = True
                        Me.CmdCancelEdit.Focus()
                        Exit Sub
                    End If
                End If
            End If
        End If
        Exit Sub
    End Sub
    ''' <summary>
    ''' Re-evaluates the Apply button on each keystroke in an editable field while an edit is open.
    ''' </summary>
    Private Sub C_AnyTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_findings1TextBox.TextChanged, _
                                                                                              C_findings2TextBox.TextChanged, _
                                                                                              C_rmdationTextBox.TextChanged
        ' This sub allows the control panel above the grid to turn ON/OFF the APPLY option. This is 
        ' done automatically from the change of a control's text..

        If vp_InputHasChg = False Then Exit Sub

        p_SetApplyButton()
    End Sub

    ''' <summary>
    ''' Turns Apply and Cancel on once every required field for the mode is non-empty. It only ever
    ''' turns Apply on; later clearing a field does not turn it off again.
    ''' </summary>
    Private Sub p_SetApplyButton()
        If vp_InputHasChg = False Then Exit Sub

        Dim cGoodText As Boolean = True


        If Me.mFindingsRadio.Checked = True Then
            If ValidationUtilities.f_IsStringEmpty(Me.C_findings1TextBox.Text) = True Then cGoodText = False
            If ValidationUtilities.f_IsStringEmpty(Me.C_findings2TextBox.Text) = True Then cGoodText = False
        Else
            If ValidationUtilities.f_IsStringEmpty(Me.C_rmdationTextBox.Text) = True Then cGoodText = False
        End If

        ' Add being disabled is the marker for an open edit or add, so text changes outside that
        ' state are ignored.
        If Me.CmdAddNewRec.Enabled = False And cGoodText = True Then
            Main.f_GetStrDate(True)
            CmdsOnOff(False, False, True, True)
        ElseIf Me.CmdAddNewRec.Enabled = False Then
            Me.CmdApply.Enabled = False
        End If
        Exit Sub
    End Sub
    ''' <summary>
    ''' With unsaved Apply or Delete changes, a No answer cancels the close. This also applies when
    ''' the thread's error and cancel handlers close the form.
    ''' </summary>
    Private Sub All_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If vp_AllowSaveAll = True Then
            DeclareSystemVar.v_Msg = DeclareSystemVar.v_ExitMessage
            DeclareSystemVar.v_MsgIcon = 2 'Info Question
            Main.p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Re-filters when a type radio is clicked; it is ignored while the grid is locked for editing.
    ''' </summary>
    Private Sub AnyRadio_Click(sender As System.Object, e As System.EventArgs) Handles mCatalogRadio.Click, mManufactureRadio.Click
        If Me.CatalogDataGridView.Enabled = False Then Exit Sub
        Dim v_RadioButtonName As System.Windows.Forms.RadioButton
        Dim v_AnswerName As String

        v_RadioButtonName = sender      'Get direct control/text definitions call. Sender sets it to..
        v_AnswerName = v_RadioButtonName.Name

        SetFilter()

    End Sub
    ''' <summary>
    ''' Builds the c_typecode filter from the checked radio, starting at "R" with Findings taking
    ''' priority last. For Findings the filter is "(c_typecode LIKE 'F')", which without wildcards
    ''' matches the code exactly.
    ''' </summary>
    Private Sub SetFilter()
        Try
            Dim cFilter As String
            Dim cNewType As String

            cNewType = "R"
            Me.mFilterHeader.Text = "Recommendations Table"
            Me.mFilterHeader2.Text = "Recommendations:"

            If mManufactureRadio.Checked = True Then
                cNewType = "N"
                Me.mFilterHeader.Text = "Notes (Remarks) Table"
                Me.mFilterHeader2.Text = "Notes (Remarks):"
            End If
            If mFindingsRadio.Checked = True Then
                cNewType = "F"
                Me.mFilterHeader.Text = "Findings Table"
                ' Findings mode has no recommendation text, so the second header shows n/a.
                Me.mFilterHeader2.Text = "n/a"
            End If

            cFilter = "(c_typecode LIKE '" & cNewType & "')" 'Filter Plan for the Catalog...

            Me.CatalogBindingSource.Filter = cFilter

            Me.mFilterHeader.Refresh()
            Me.mFilterHeader2.Refresh()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' "Empty" clears the old-text column of slots 0 to 99. "AddCode" stores old text, new findings
    ''' text and type code in the first slot whose old text is empty; when all 100 are used it
    ''' stores nothing.
    ''' </summary>
    Private Sub f_SetChgDescrip(v_SetID As String)

        If v_SetID = "Empty" Then
            For x = 0 To 99
                vp_ChgCodes(x, 0) = ""
            Next
            Exit Sub
        End If

        If v_SetID = "AddCode" Then
            For x = 0 To 99
                If ValidationUtilities.f_IsStringEmpty(vp_ChgCodes(x, 0)) = True Then
                    vp_ChgCodes(x, 0) = vp_OldDescrip       'Old Description..
                    vp_ChgCodes(x, 1) = Me.C_findings1TextBox.Text      'It should already be flushed..
                    vp_ChgCodes(x, 2) = Me.C_typecodeTextBox.Text
                    Exit Sub
                End If
            Next
        End If

    End Sub

    Private Sub TrdLoadTables() 'Main Data Loading.....

        ' A "y" at position 1 makes TrdMergeTables copy the Catalog table. Position 13 is carried
        ' over, so "1234567890ABTL" becomes "y23456789012TL".
        m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        Main.p_ProGressBar(True, "Loading System Lookup Data...", 3)
        ' Starts the background load for the Catalog table only; the other table slots are passed
        ' as "na".
        LoadDataThread1.WhatThread("SysCatalog", "Catalog", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        Exit Sub
    End Sub

    Private Sub TrdLoadSubTables()

        ' Flags positions 2, 3 and 5 and ends with "S", so the completion handler sends the result
        ' to TrdMergeSubTables instead.
        m_DataTablesUpd = "1yy4y6789012" & Mid(m_DataTablesUpd, 13, 1) & "S"
        Main.p_ProGressBar(True, "Loading Products/Coupon Data...", 5)
        LoadDataThread1.WhatThread("SysCatalog", "na", "Coupon", "Details", "na", "Product", "na", "na", "na", "na", "na", "na", "Load")


        Exit Sub
    End Sub

#Region "Thread Handles"

    '  Handles/CallBacks from the Load Thread.. This setups the instructions used when
    '  the thread returns, and to do a controlled shutdown, even on fatal errors..

    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet,
                                    ByRef t_CloneName2 As DataSet,
                                    ByRef t_CloneName3 As DataSet,
                                    ByRef t_CloneName4 As DataSet)

    ''' <summary>
    ''' These delegate types let BeginInvoke run the handlers below on the form's UI thread.
    ''' </summary>
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

    Private Delegate Sub m_CancelHandler()


    ''' <summary>
    ''' Runs on the UI thread. It keeps only the first DataSet, picks the merge routine from
    ''' position 14 and the first-run flag from position 13, then clears the running flag that
    ''' Timer1 and the Load check wait on.
    ''' </summary>
    Public Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet,
                                    ByRef t_CloneName2 As DataSet,
                                    ByRef t_CloneName3 As DataSet,
                                    ByRef t_CloneName4 As DataSet)

        m_DataSetClone1 = t_CloneName1

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then 'Load Tables..

            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If

        If Mid(m_DataTablesUpd, 14, 1) = "S" Then TrdMergeSubTables() 'This handles the sub tables Merges...

        ' Cleared only after the merge has finished, so a pending Save All never writes while the
        ' merge is still running.
        v_cThreadRunning(1) = False 'Flag Thread Done! 
    End Sub

    ''' <summary>
    ''' A failed load leaves the DataSet incomplete, so the form reports the table name and closes.
    ''' </summary>
    Public Sub m_ErrorHandle(ByRef t_TableName As String)

        v_cThreadRunning(1) = False 'Flag Thread Done!
        DeclareSystemVar.v_WorkProGressBar.Hide()
        DeclareSystemVar.v_Msg = "Error trying to load table - " & Trim(t_TableName) & Chr(13) & Chr(10) &
                                    "This program will be closed..."
        DeclareSystemVar.v_MsgIcon = 1 'Critical Abort
        Main.p_GetOkOnly()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Updates the shared progress bar text with a step of 0.
    ''' </summary>
    Public Sub m_ProgressBarHandle(ByVal t_Title As String)

        Main.p_ProGressBar(False, t_Title, 0)
        Exit Sub
    End Sub

    ''' <summary>
    ''' A cancelled load also closes the form, after clearing the flag so other screens are not
    ''' blocked.
    ''' </summary>
    Public Sub m_CancelHandle()

        DeclareSystemVar.v_cThreadRunning(1) = False 'Flag Thread Done!
        DeclareSystemVar.v_WorkProGressBar.Hide()
        DeclareSystemVar.v_Msg = "This operation has been cancelled..." & Chr(13) & Chr(10) &
                                    "This program will be closed..."
        DeclareSystemVar.v_MsgIcon = 1 'Critical Abort
        Main.p_GetOkOnly()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Raised by the load thread; BeginInvoke queues the call to the UI thread and returns at once,
    ''' because the DataSet and controls must only be touched there.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub
#End Region

    '   Merge Handles, when the Thread has completed a Main Table Load..

    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        ' Clears the bound Catalog table and merges in the fresh copy. On the first load it also
        ' selects the Findings filter and header, then resets the unsaved-change state and unlocks
        ' navigation.
        Main.p_ProGressBar(False, "Finilizing System Lookup Load...", 0)



        ' The clone's table is cleared after the merge so its rows are not held twice in memory.
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Me.GalsaBexDataSet.Catalog.Clear()
            Me.GalsaBexDataSet.Catalog.Merge(m_DataSetClone1.Tables("Catalog"))
            m_DataSetClone1.Tables("Catalog").Clear()
        End If

        Main.p_ProGressBar(False, "Completed Process......", 0)
        vp_AllowSaveAll = False
        ' On reloads the radio is left as it was, so the user stays on the same filter.
        If cFirstRun = True Then
            FormHeader.Text = "Global Findings File Maintenance"
            mFindingsRadio.Checked = True
        End If
        ' The filter must be applied after the merge and radio change so the view and headers
        ' match the new data.
        SetFilter()
        f_SetChgDescrip("Empty")        'Clear any Working Descrips.. 
        vp_AllowSaveAll = False

        DeclareSystemVar.v_WorkProGressBar.Hide()
        ' Edit and navigation come back on and Apply and Cancel stay off; CmdsOnOff still disables
        ' Delete and Edit if the filtered list is empty.
        CmdsOnOff(True, True, False, False)     'Turn ON Buttons, except Canceledit/Apply, they're Off..
        InputsOnOff(False)
        Exit Sub
    End Sub

    '   Merge Handles, when the Thread has completed a Sub Table Load..

    Private Sub TrdMergeSubTables()

        Main.p_ProGressBar(False, "Finilizing Products/Coupon Load...", 0)
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
        End If

        ' Only the Details table is copied in; positions 2 and 5 are checked but nothing is merged
        ' for them.
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            Me.GalsaBexDataSet.Details.Clear()
            Me.GalsaBexDataSet.Details.Merge(m_DataSetClone1.Tables("Details"))
            m_DataSetClone1.Tables("Details").Clear()
        End If

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
        End If

        Main.p_ProGressBar(False, "Completed Process......", 0)
        DeclareSystemVar.v_WorkProGressBar.Hide()
        Exit Sub
    End Sub

End Class
