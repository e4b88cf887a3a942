''' <summary>
''' Maintains report header rows in the Master table for either the open list or the closed-history
''' list, chosen by the code passed to ReceiveVars before the form loads. Loading runs on
''' LoadDataThread1, and its completion, error, progress and cancel events are passed to the UI
''' thread with BeginInvoke. There, m_CompleteHandle reads the flag string m_DataTablesUpd to decide
''' whether to merge the header table or the Details rows for one report. Add, apply, delete, close
''' and reopen change only the in-memory GalsaBexDataSet. Save All writes everything through
''' TableAdapterManager, deletes the picture files of deleted reports, and then reloads the list;
''' vp_AllowSaveAll tracks whether unsaved changes exist.
''' </summary>
Public Class SysRptMaster
    ' -----------------------------------------------------------------------------
    ' Module to Maintain table records that will hold the current Reports...
    ' -----------------------------------------------------------------------------
    Dim vp_InputHasChg As Boolean = False
    ''' <summary>
    ''' True while the data set holds unsaved changes. It is set by Apply, Delete and Close/Re-Open,
    ''' and cleared only when TrdMergeTables finishes a reload. It enables Save All and triggers the
    ''' confirmations on Refresh and on closing the form.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = False
    ''' <summary>
    ''' Report number of the record being deleted, closed or reopened. It is passed to the Details
    ''' load and is the match key in p_SubUpdade.
    ''' </summary>
    Dim vp_ShopNo As String = ""
    ''' <summary>
    ''' "O" for the open list and "C" for the history list. Any other value makes TrdLoadTables
    ''' start nothing, so every command stays disabled.
    ''' </summary>
    Dim vp_RptType As String = ""
    ''' <summary>
    ''' Set by CmdAddNewRec_Click so that the next Apply fills default values into the new row's
    ''' unbound columns. Apply always clears it.
    ''' </summary>
    Dim vp_NewAdd As Boolean = False
    ''' <summary>
    ''' Report numbers deleted since the last reload; their picture files are removed after a
    ''' successful save. Only slots 0 to 4 are used, so a sixth deletion in one session is not
    ''' recorded.
    ''' </summary>
    Dim vp_DeletedCodes(5) As String
    ''' <summary>
    ''' Data set handed back by the background load. Tables are merged from it into GalsaBexDataSet
    ''' and then cleared.
    ''' </summary>
    Dim m_DataSetClone1 As System.Data.DataSet
    Dim m_DataSetClone2 As System.Data.DataSet
    ''' <summary>
    ''' Flag string read by position: 3 "y" = merge Details, 4 or 6 "y" = merge Master, 13 "T" =
    ''' first load (apply the sort), 14 "L" = header load or "S" = details load. For example,
    ''' TrdLoadTables with type "O" turns "1234567890ABTL" into "123y56789012TL".
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"

    ' -----------------------------------------------------------------------------
    Public Sub ReceiveVars(ByVal cRptType As String)
        ' Receive Calling Vars
        vp_RptType = cRptType
    End Sub
    ''' <summary>
    ''' Starts the first background load of the header list with all inputs and commands disabled.
    ''' They are enabled again only when TrdMergeTables completes.
    ''' </summary>
    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_FormatBindings(Me)
        ' ------------------------------------------------------
        ' Check for any processes running... ///
        ' ------------------------------------------------------
        If v_cThreadRunning(1) = True Then
            ' Another background load is marked as running in the shared flag, so the form refuses
            ' to open rather than start a second one.
            v_Msg = v_ThreadRunMessage : v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' ------------------------------------------------------
        Me.FormHeader.Text = "Open Reports Master File"
        ' The history list reuses the same form; only the captions change, and the "C" value later
        ' reverses the direction of Close/Re-Open.
        If vp_RptType = "C" Then
            Me.FormHeader.Text = "Closed Reports History File"
            Me.CmdClearList.Text = "Re-Open Reports"
            Me.CmdEditRpt.Text = "View Reports"
        End If
        ' Everything stays disabled until the load completes, so the user cannot act on an empty
        ' or half-merged table.
        InputsOnOff(False)
        CmdsOnOff(False, False, False, False)
        ' "T" in position 13 marks this as the first load, so TrdMergeTables applies the c_rptno
        ' sort; Save All and Refresh pass "F" instead.
        m_DataTablesUpd = "1234567890ABTL"
        TrdLoadTables()
    End Sub
    ''' <summary>
    ''' The status, key and closed-date boxes are hidden but stay bound, so code can still read and
    ''' write those columns of the current row through them.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        C_statcodeTextBox.Visible = False
        C_keyidTextBox.Visible = False
        C_dteclosedTextBox.Visible = False
    End Sub
    ''' <summary>
    ''' Writes every pending insert, update and delete to the database, then reloads the list from
    ''' disk whether or not the save succeeded.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage : v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                ' Shows progress for the save; it is turned off again after UpdateAll and hidden
                ' again after the Catch.
                p_ProGressBar(True, "Updating Data Tables...", 1)
                ' (1) First, end current edit so last change gets saved...
                Me.Validate()
                ' Validate and EndEdit push any value still being edited in a bound control into
                ' its row; without them the last typed change would miss UpdateAll.
                p_WriteBoundValues(Me, Me.MasterBindingSource)
                Me.MasterBindingSource.EndEdit()
                ' (2) Then save changes to data table...
                Me.TableAdapterManager.UpdateAll(Me.GalsaBexDataSet)
                ' UpdateAll has run by this point and applies inserts, updates and deletes in that
                ' order, as set on TableAdapterManager.
                p_ProGressBar(False, "Updating Data Tables...", 0)
                ' Picture files are removed only after UpdateAll returns; if it throws, the Catch
                ' skips this step and the files stay.
                f_UpdDelete()
            Catch ex As Exception
                ' On failure the in-memory changes are discarded by the reload below, which is why
                ' the message warns that session changes may be lost.
                MsgBox(ex.Message, , MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Commands stay off until the reload's completion handler turns them back on.
            CmdsOnOff(False, False, False, False)
            v_WorkProGressBar.Hide()
            ' Clear any Data in datatables to make sure any other changes are update...
            m_DataTablesUpd = "1234567890ABFL"
            ' "F" in position 13 means this reload does not set the sort again.
            TrdLoadTables()
        End If
    End Sub
    ''' <summary>
    ''' OnOff drives Save All, Refresh and the position box; OnOffEdit drives navigation, Add,
    ''' Delete, Process and the grid; the last two drive Apply and Cancel. The three report buttons
    ''' are always switched off here, so StartEdit has to enable them after calling this.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, _
                          ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        ' Navigation Buttons Active only if Edit Mode is not on...
        Me.CmdMoveFirstRec.Enabled = OnOffEdit
        Me.CmdMovePrvRec.Enabled = OnOffEdit
        Me.CmdMoveLastRec.Enabled = OnOffEdit
        Me.CmdMoveNextRec.Enabled = OnOffEdit
        ' main buttons in tools, Active only is not in edit mode and Save Button must have something to save...
        Me.CmdAddNewRec.Enabled = OnOffEdit
        Me.CmdDeleteRec.Enabled = OnOffEdit
        ' Save All also requires vp_AllowSaveAll, so with nothing pending it stays disabled even
        ' when OnOff is True.
        Me.CmdSaveAll.Enabled = OnOff
        Me.CmdRefresh.Enabled = OnOff
        If vp_AllowSaveAll = False Then
            Me.CmdSaveAll.Enabled = False
        End If
        Me.BindingNavigatorPositionItem.Enabled = OnOff
        ' Main Buttons when not in edit mode...
        Me.CmdEdit.Enabled = OnOffEdit
        Me.CmdApply.Enabled = OnOffApply
        Me.CmdCancelEdit.Enabled = OnOffCancel
        ' Other Buttons...
        Me.CmdEditRpt.Enabled = False
        ' The report buttons act on one selected report, so only StartEdit turns them on.
        Me.CmdPrintList.Enabled = False
        Me.CmdClearList.Enabled = False
        ' Edit grid
        Me.MasterDataGridView.Enabled = OnOffEdit
        ' If no current data, keep buttons off...
        If BindingNavigatorPositionItem.Text = 0 Then
            ' The navigator position text is "0" when the list is empty; with no current row,
            ' Delete and Process are forced off whatever OnOffEdit says.
            Me.CmdDeleteRec.Enabled = False
            Me.CmdEdit.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Key and report number are never editable: both come from counters when a record is added.
    ''' The change flag follows the input state, so text updates are tracked only while inputs are
    ''' enabled.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        ' Input Boxes Active if in Edit Mode...
        Me.C_keyidTextBox.Enabled = False
        Me.C_rptnoTextBox.Enabled = False
        Me.C_escrownoTextBox.Enabled = OnOff
        Me.C_bnameTextBox.Enabled = OnOff
        Me.C_srvaddr1TextBox.Enabled = OnOff
        Me.C_dteaddedDateTimePicker.Enabled = OnOff
        ' Input Change Flag...
        vp_InputHasChg = OnOff
    End Sub
    ''' <summary>
    ''' Rolls back the current row's pending bound edit and drops any Details loaded for it, then
    ''' returns to browse mode.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        vp_InputHasChg = False
        Me.MasterBindingSource.CancelEdit()
        ' Details rows are loaded only for delete or close work on one report, so none are kept
        ' once editing is cancelled.
        Me.GalsaBexDataSet.Details.Clear()
        Call CmdsOnOff(True, True, False, False)
        Call InputsOnOff(False)
    End Sub
    ''' <summary>
    ''' Commits the edited or added row to the Master table in memory only; Save All is still needed
    ''' to write it to the database.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        vp_AllowSaveAll = True
        ' Disable Apply Button...(Not Used in Add or Edit mode)...
        vp_InputHasChg = False
        ' Browse mode is restored with Save All now allowed, because vp_AllowSaveAll was set first
        ' and CmdsOnOff reads it.
        Call CmdsOnOff(True, False, False, False)
        Call InputsOnOff(False)
        ' ------------------------------------------------------------------
        ' Get Current Key...
        Dim lc_keyid As String = ""
        lc_keyid = Me.C_keyidTextBox.Text
        ' The key is read before EndEdit so the row can be found again afterwards; EndEdit commits
        ' the bound values into the row.
        p_WriteBoundValues(Me, Me.MasterBindingSource)
        Me.MasterBindingSource.EndEdit()
        ' ------------------------------------------------------------------
        '   Finalize Data for Detail Line Items...
        ' ------------------------------------------------------------------
        If vp_NewAdd Then
            ' A new row gets values only for the bound columns. The loop finds it by c_keyid and
            ' fills every other column with an empty string, zero, False or the create date, so
            ' the row can be saved.
            With Me.GalsaBexDataSet.Master
                For Each drw As DataRow In .Rows
                    If drw.RowState <> DataRowState.Deleted Then
                        ' Rows already marked Deleted are skipped, because reading their items
                        ' would throw.
                        If Trim(drw.Item("c_keyid")) = Trim(lc_keyid) Then
                            ' Numeric, date and flag columns are given explicit defaults the same
                            ' way as text columns, so none is left unset.
                            drw.Item("c_acctno") = "DEF000"
                            drw.Item("c_esccompany") = ""
                            drw.Item("c_escoffice") = ""
                            drw.Item("c_escaddress") = ""
                            drw.Item("c_escphones") = ""
                            drw.Item("c_vacaseno") = ""
                            drw.Item("c_fhacaseno") = ""
                            drw.Item("c_caseno1") = ""
                            drw.Item("c_caseno2") = ""
                            drw.Item("c_tag1") = ""
                            drw.Item("c_tag2") = ""
                            drw.Item("c_tag3") = ""
                            drw.Item("c_estamt1") = "0.00"
                            drw.Item("c_estamt2") = "0.00"
                            drw.Item("c_estamt3") = "0.00"
                            drw.Item("c_costamt1") = "0.00"
                            drw.Item("c_costamt2") = "0.00"
                            drw.Item("c_costamt3") = "0.00"
                            drw.Item("c_costamt4") = "0.00"
                            drw.Item("c_costamt5") = "0.00"
                            ' The updated, worked and done dates all start equal to the create
                            ' date chosen in the picker.
                            drw.Item("c_dteupdated") = Me.C_dteaddedDateTimePicker.Value
                            drw.Item("c_dteworked") = Me.C_dteaddedDateTimePicker.Value
                            drw.Item("c_dtedone") = Me.C_dteaddedDateTimePicker.Value
                            drw.Item("c_compnote1") = ""
                            drw.Item("c_compnote2") = ""
                            drw.Item("c_compnote3") = ""
                            drw.Item("c_scompnote1") = ""
                            drw.Item("c_scompnote2") = ""
                            drw.Item("c_scompnote3") = ""
                            drw.Item("c_ncompnote1") = ""
                            drw.Item("c_ncompnote2") = ""
                            drw.Item("c_ncompnote3") = ""
                            drw.Item("c_remarks1") = ""
                            drw.Item("c_remarks2") = ""
                            drw.Item("c_remarks3") = ""
                            drw.Item("c_cntycode") = ""
                            drw.Item("c_buildno") = ""
                            drw.Item("c_srvaddr2") = ""
                            drw.Item("c_srvcity") = ""
                            drw.Item("c_srvstate") = ""
                            drw.Item("c_srvzip") = ""
                            drw.Item("c_srvaddress") = ""
                            drw.Item("c_baddr1") = ""
                            drw.Item("c_baddr2") = ""
                            drw.Item("c_baddr3") = ""
                            drw.Item("c_oname") = ""
                            drw.Item("c_oaddr1") = ""
                            drw.Item("c_oaddr2") = ""
                            drw.Item("c_oaddr3") = ""
                            drw.Item("c_sname") = ""
                            drw.Item("c_saddr1") = ""
                            drw.Item("c_saddr2") = ""
                            drw.Item("c_saddr3") = ""
                            drw.Item("c_pdescrip1") = ""
                            drw.Item("c_pdescrip2") = ""
                            drw.Item("c_pdescrip3") = ""
                            drw.Item("c_typerpt1") = True
                            drw.Item("c_typerpt2") = False
                            drw.Item("c_typerpt3") = False
                            drw.Item("c_typerpt4") = False
                            drw.Item("c_typerpt5") = False
                            drw.Item("c_findings1") = False
                            drw.Item("c_findings2") = False
                            drw.Item("c_findings3") = False
                            drw.Item("c_findings4") = False
                            drw.Item("c_findings5") = False
                            drw.Item("c_findings6") = False
                            drw.Item("c_findings7") = False
                            drw.Item("c_findings8") = False
                            drw.Item("c_notnote1") = ""
                            drw.Item("c_notnote2") = ""
                            drw.Item("c_notnote3") = ""
                            drw.Item("c_notnote4") = ""
                            drw.Item("c_imglocked") = False
                            drw.Item("c_spare1") = ""
                            drw.Item("c_spare2") = ""
                            drw.Item("c_spare3") = ""
                            drw.Item("c_spare4") = ""
                            drw.Item("c_spare5") = ""
                            drw.Item("c_spare6") = ""
                            drw.Item("c_spare7") = ""
                            drw.Item("c_spare8") = ""
                            drw.Item("c_spare9") = ""
                            drw.Item("c_spare10") = ""
                            drw.Item("c_sparenum1") = "0.00"
                            drw.Item("c_sparenum2") = "0.00"
                            drw.Item("c_spareint1") = "0"
                            drw.Item("c_spareint2") = "0"
                            drw.Item("c_spareyes1") = False
                            drw.Item("c_spareyes2") = False
                            drw.Item("c_techname") = ""
                            ' Only one row can match the key, so the loop stops at the first
                            ' match.
                            vp_AllowSaveAll = True
                            Exit For
                        End If
                    End If
                Next
            End With
        End If
        ' Repositions on the applied row by key, because committing the row can move it within the
        ' sorted view. For example, a new report ends up at its c_rptno place rather than at the
        ' end.
        Me.MasterBindingSource.Position = Me.MasterBindingSource.Find("c_keyid", lc_keyid)
        Me.MasterDataGridView.Refresh()
        vp_NewAdd = False
    End Sub
    ''' <summary>
    ''' Discards all unsaved in-memory changes by reloading from disk; the user is asked only when
    ''' changes exist.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        ' Get answer from user...
        If vp_AllowSaveAll = True Then
            v_Msg = v_RefreshMessage : v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If
        ' Disable All Buttons until files have been refreshed...
        CmdsOnOff(False, False, False, False)
        '  Refresh Data from disk...
        m_DataTablesUpd = "1234567890ABFL"
        TrdLoadTables()
    End Sub
    ''' <summary>
    ''' Clears the change flag on record moves, so C_AnyTextChanged ignores the bound text updates.
    ''' </summary>
    Private Sub AllCmdMove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click
        vp_InputHasChg = False
    End Sub
    ''' <summary>
    ''' "Process" selects the current report for the Edit, Print and Close/Re-Open buttons; it does
    ''' not open the fields for typing.
    ''' </summary>
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        StartEdit()
    End Sub
    ''' <summary>
    ''' Double-clicking a row header is treated like Process, but only when Process is enabled,
    ''' which keeps an empty list and edit mode out.
    ''' </summary>
    Private Sub MasterDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles MasterDataGridView.RowHeaderMouseDoubleClick
        ' Double Click sends to Edit...
        If CmdEdit.Enabled = True Then
            StartEdit()
        End If
    End Sub
    ''' <summary>
    ''' Inputs stay locked and only Cancel remains, so the user leaves this mode through Cancel or
    ''' one of the three report actions.
    ''' </summary>
    Private Sub StartEdit()
        ' Get ready to Add/Edit the Record
        InputsOnOff(False)
        CmdsOnOff(False, False, False, True)
        ' These must be enabled after CmdsOnOff, which always switches them off.
        CmdEditRpt.Enabled = True
        CmdPrintList.Enabled = True
        CmdClearList.Enabled = True
    End Sub
    ''' <summary>
    ''' Adds a new header row. A key and a report number are each taken from a counter, the row is
    ''' seeded with defaults, and the inputs are opened for typing.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click
        Dim lc_GetID, lc_ShopNo As String
        ' The dialog is run with the "ShopNo" argument before the key is read; f_ReturnValuesC
        ' then returns its result, or text starting with "NOGOOD" on failure.
        Using MiscUpdate = New GalsaBex.MiscUpdate
            MiscUpdate.ReceiveVars("ShopNo")
            MiscUpdate.TopLevel = True
            MiscUpdate.ShowDialog()
        End Using
        ' Return Key for this Record...
        lc_GetID = f_ReturnValuesC(9, 1)
        ' If the first counter fails, no row has been added yet, so nothing needs to be undone.
        If Mid(lc_GetID, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..." : v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        ' Get Shop Code...
        Using MiscUpdate = New GalsaBex.MiscUpdate
            MiscUpdate.ReceiveVars("InvtNo")
            MiscUpdate.TopLevel = True
            MiscUpdate.ShowDialog()
        End Using
        ' The second dialog run, with "InvtNo", supplies the value used as the report number.
        lc_ShopNo = f_ReturnValuesC(9, 1)
        If Mid(lc_ShopNo, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..." : v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        '  Add the New Record...
        Try
            ' Values are set before InputsOnOff(True), while the change flag is still False, so
            ' these assignments do not enable Apply.
            p_ShowNewRow(Me.MasterBindingSource, Me.MasterBindingSource.AddNew())
            Me.C_keyidTextBox.Text = lc_GetID
            Me.C_rptnoTextBox.Text = lc_ShopNo
            Me.C_dteaddedDateTimePicker.Value = Date.Now
            Me.C_escrownoTextBox.Text = ""
            Me.C_bnameTextBox.Text = ""
            Me.C_srvaddr1TextBox.Text = ""
            ' A new report always starts open, with today's date as its closed-date text.
            Me.C_statcodeTextBox.Text = "O"
            Call f_GetStrDate(True)
            Me.C_dteclosedTextBox.Text = v_StrToDayDate
            ' Turning the inputs on also sets the change flag, so the user's typing now enables
            ' Apply through p_SetApplyButton.
            Call InputsOnOff(True)
            ' Add is disabled here, which is the edit-mode signal p_SetApplyButton checks before
            ' enabling Apply.
            Call CmdsOnOff(False, False, False, True)
            Me.C_escrownoTextBox.Focus()
            ' Tells the next Apply to fill the defaults for the new row's unbound columns.
            vp_NewAdd = True
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Marks a report for deletion in memory. The report number is queued for picture removal, its
    ''' Details are loaded in the background, and TrdMergeSubTables then deletes the Details and
    ''' Master rows; the database changes only on Save All.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click
        ' Deleting Task for a record in Reports Master File....
        Dim lc_ok As Boolean = True
        Dim lc_MsgP1, lc_MsgP2, lc_MsgP3 As String
        lc_MsgP1 = "This will Remove this Report from the system data files..."
        lc_MsgP2 = " After deleting this Report, you will not be able to Retrieve it..."
        lc_MsgP3 = "Are you sure? Continue to Delete this Report..."
        v_Msg = lc_MsgP1 & lc_MsgP2 & Chr(13) & lc_MsgP3 : v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If
        If lc_ok Then
            Try
                ' The number is captured before the buttons change, because the background
                ' completion reads vp_ShopNo after the current row may have moved.
                vp_ShopNo = Me.C_rptnoTextBox.Text
                ' Disable All Buttons until Deletion Process is completed...
                CmdsOnOff(False, False, False, False)
                ' Queues the report number so f_UpdDelete can remove its picture after a
                ' successful save.
                f_SetUpDelete("AddCode")
                m_DataTablesUpd = "1234567890ABFS"
                ' Loads only this report's Details. The status box still holds the current code,
                ' which TrdMergeSubTables reads as "delete" rather than "close".
                TrdLoadSubTables()
                ' Set as soon as the load starts, so Save All and the exit prompt treat the
                ' pending delete as a change.
                vp_AllowSaveAll = True
            Catch ex As Exception
                MsgBox(ex.Message, , MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
    Private Sub c_IsValidInput(ByVal sender As Object, ByVal e As System.EventArgs)
        If vp_InputHasChg = False Then
            Exit Sub
        End If
        ' -----------------------------------------------------------------
        ' Check for sender source...
        Dim lc_sender As System.Windows.Forms.TextBox
        lc_sender = CType(sender, System.Windows.Forms.TextBox)
        Dim lc_senderName As String = lc_sender.Name
        ' ------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Every bound input funnels here; changes count only while the change flag is on, that is,
    ''' after the inputs were enabled for typing.
    ''' </summary>
    Private Sub C_AnyTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_dteaddedDateTimePicker.ValueChanged, C_escrownoTextBox.TextChanged, C_bnameTextBox.TextChanged, C_srvaddr1TextBox.TextChanged
        ' For all fields with no edits on them, just set Apply Button On.
        If vp_InputHasChg = True Then
            Call p_SetApplyButton()
        End If
    End Sub
    ''' <summary>
    ''' Enables Apply and Cancel on the first real change, but only in edit mode.
    ''' </summary>
    Private Sub p_SetApplyButton()
        If vp_InputHasChg = True Then
            ' Make Sure the edit button is disabled (Thus in Edit Mode)...
            Dim lc_ok As Boolean = True
            ' Add is disabled only by Add or StartEdit, so this check keeps text changes that
            ' happen outside edit mode from enabling Apply.
            If Me.CmdAddNewRec.Enabled = False And lc_ok = True Then
                Call f_GetStrDate(True)
                Call CmdsOnOff(False, False, True, True)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only asks; answering Yes closes the form and the in-memory changes are dropped without being
    ''' saved.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage : v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the report's detail editor modally, passing the trimmed report number and the list
    ''' type.
    ''' </summary>
    Private Sub CmdEditRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEditRpt.Click
        ' Load Query to create report file...
        Using SysRptDetails = New GalsaBex.SysRptDetails
            SysRptDetails.ReceiveVars(Trim(Me.C_rptnoTextBox.Text), vp_RptType)
            SysRptDetails.TopLevel = True
            SysRptDetails.ShowDialog()
        End Using
        ' The report screen saves through its own data set, so the list reloads the report from
        ' disk; its old copy would otherwise be written back over those edits by the next Save All.
        CmdRefresh_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Opens the print screen modally for the current report number, without trimming.
    ''' </summary>
    Private Sub CmdPrintList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrintList.Click
        ' Print Reports Lists...
        Using SysPrtReports = New GalsaBex.SysPrtReports
            SysPrtReports.ReceiveVars(Me.C_rptnoTextBox.Text)
            SysPrtReports.TopLevel = True
            SysPrtReports.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' When cClose is True, sets c_statcode on this report's Details rows to cStatCode. When it is
    ''' False, marks every matching Details row and then every matching Master row as deleted. Rows
    ''' are matched on trimmed c_rptno against vp_ShopNo.
    ''' </summary>
    Private Sub p_SubUpdade(ByRef cClose As Boolean, ByRef cStatCode As String)
        p_ProGressBar(False, "Finalizing Findings Details Deletion......", 0)
        ' -----------------------------------------------------------------------------
        ' Process Details...
        ' -----------------------------------------------------------------------------
        Dim lc_DetTable As System.Data.DataTable = Me.GalsaBexDataSet.Details

        ' The Master row's own status was already changed through the bound status box, so only
        ' its Details need the new code.
        If cClose = True Then
            For Each ldRow As DataRow In lc_DetTable.Rows
                If ldRow.RowState <> DataRowState.Deleted Then
                    If Trim(ldRow.Item("c_rptno")) = Trim(vp_ShopNo) Then
                        ldRow.Item("c_statcode") = cStatCode
                    End If
                End If
            Next
        Else
            ' Rows marked Deleted are skipped because their items cannot be read; they stay in the
            ' table until UpdateAll sends the deletes.
            For Each ldRow As DataRow In lc_DetTable.Rows
                If ldRow.RowState <> DataRowState.Deleted Then
                    If Trim(ldRow.Item("c_rptno")) = Trim(vp_ShopNo) Then
                        ' Delete only marks the row; nothing is removed from the database until
                        ' Save All.
                        ldRow.Delete()
                        vp_AllowSaveAll = True
                    End If
                End If
            Next
            ' -----------------------------------------------------------------------------
            ' Process Master...
            ' -----------------------------------------------------------------------------
            Dim lc_MasTable As System.Data.DataTable = Me.GalsaBexDataSet.Master
            ' Master rows are deleted after the Details rows, which is how the in-memory change is
            ' staged before Save All.
            For Each ldRow As DataRow In lc_MasTable.Rows
                If ldRow.RowState <> DataRowState.Deleted Then
                    If Trim(ldRow.Item("c_rptno")) = Trim(vp_ShopNo) Then
                        ldRow.Delete()
                        vp_AllowSaveAll = True
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Moves the selected report between open and closed. For "O" the status becomes "C"; for "C"
    ''' it becomes "O". In both cases the closed-date text is set to today and the report's Details
    ''' are loaded so they can follow.
    ''' </summary>
    Private Sub CmdCloseTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdClearList.Click
        ' Close this Report and move all documents to history.
        If vp_RptType = "O" Then
            Dim lc_MsgP1, lc_MsgP2, lc_MsgP3 As String
            lc_MsgP1 = "This will Close this Report and Findings into the History files..."
            lc_MsgP2 = " You will be able to Reprint any Report from History..."
            lc_MsgP3 = "Are you sure? Continue to Close this Report To History..."
            v_Msg = lc_MsgP1 & lc_MsgP2 & Chr(13) & lc_MsgP3
        End If
        ' With any type other than "O" or "C", v_Msg keeps whatever text it held before the
        ' prompt.
        If vp_RptType = "C" Then
            Dim lc_MsgP1, lc_MsgP2, lc_MsgP3 As String
            lc_MsgP1 = "This will Re-Open this Report and Findings from the History files..."
            lc_MsgP2 = " You will be able to Modify this Report after reopening it from History..."
            lc_MsgP3 = "Are you sure? Continue to Re-Open this Report..."
            v_Msg = lc_MsgP1 & lc_MsgP2 & Chr(13) & lc_MsgP3
        End If
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If
        ' Get Today's Date...
        Call f_GetStrDate(True)
        ' The closed-date text is overwritten with today's date on both close and reopen.
        Me.C_dteclosedTextBox.Text = v_StrToDayDate
        ' Set up new Code...
        If vp_RptType = "O" Then
            ' Flipping the status here is what makes TrdMergeSubTables update the Details instead
            ' of deleting them.
            Me.C_statcodeTextBox.Text = "C"
        End If
        If vp_RptType = "C" Then
            Me.C_statcodeTextBox.Text = "O"
        End If
        ' Get Current ID for this delete...
        vp_ShopNo = Me.C_rptnoTextBox.Text
        ' First, end current edit so last daa is in data table...
        p_WriteBoundValues(Me, Me.MasterBindingSource)
        Me.MasterBindingSource.EndEdit()
        ' Set Up to Save changes
        CmdsOnOff(False, False, False, False)
        ' Start Processing...
        m_DataTablesUpd = "1234567890ABFS"
        ' Same Details load as Delete; only the status change made above selects the close/reopen
        ' path.
        TrdLoadSubTables()
        ' Marks the change as pending before the background load has finished.
        vp_AllowSaveAll = True
    End Sub

    ''' <summary>
    ''' "Empty" clears the queue of report numbers. "AddCode" stores the current report number in
    ''' the first empty slot of 0 to 4, and does nothing when all five are full.
    ''' </summary>
    Private Sub f_SetUpDelete(ByVal v_SetID As String)
        If v_SetID = "Empty" Then
            For i As Integer = 0 To 4
                vp_DeletedCodes(i) = ""
            Next
        End If
        If v_SetID = "AddCode" Then
            For i As Integer = 0 To 4
                ' Filling the first empty slot keeps the queued numbers packed at the front.
                If f_IsStringEmpty(vp_DeletedCodes(i)) Then
                    vp_DeletedCodes(i) = Me.C_rptnoTextBox.Text
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Deletes the picture file of each queued report, if it exists. It runs after UpdateAll
    ''' succeeds and before the reload empties the queue.
    ''' </summary>
    Private Sub f_UpdDelete()
        Dim lc_DefLogo As String
        Dim lc_ProgPath As String
        lc_ProgPath = Application.StartupPath
        lc_DefLogo = ""
        '
        For i As Integer = 0 To 4
            If f_IsStringEmpty(vp_DeletedCodes(i)) = False Then
                ' For example, for code R1 the path is StartupPath & "\JALRATOJpegs\R1.jpg"; the
                ' code is trimmed first.
                lc_DefLogo = Trim(lc_ProgPath) & "\JALRATOJpegs\" & Trim(vp_DeletedCodes(i)) & ".jpg"
                ' If it exists in path, then delete it. 
                If My.Computer.FileSystem.FileExists(lc_DefLogo) Then
                    My.Computer.FileSystem.DeleteFile(lc_DefLogo)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Chooses the Master load argument position by list type and writes the matching flag, keeping
    ''' position 13. For example, "1234567890ABFL" becomes "12345y789012FL" for type "C".
    ''' </summary>
    Private Sub TrdLoadTables()
        '' Start Thread...
        If vp_RptType = "O" Then
            ' Position 4 "y" is the flag TrdMergeTables checks for the open-list load; position 14
            ' "L" sends completion to TrdMergeTables.
            m_DataTablesUpd = "123y56789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Reports Master Header Data...", 4)
            LoadDataThread1.WhatThread("SysRptMaster", "na", "na", "na", "Master", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If
        If vp_RptType = "C" Then
            ' The history load sets position 6 instead of 4; TrdMergeTables handles both the same
            ' way.
            m_DataTablesUpd = "12345y789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Reports Master Header Data...", 4)
            LoadDataThread1.WhatThread("SysRptMaster", "na", "na", "na", "na", "na", "Master", "na", "na", "na", "na", "na", "Load")
        End If
    End Sub
    ''' <summary>
    ''' Loads the Details rows of the report in vp_ShopNo only. Position 3 "y" and position 14 "S"
    ''' route completion to TrdMergeSubTables.
    ''' </summary>
    Private Sub TrdLoadSubTables()
        ' Update Details First if Work To be done...
        m_DataTablesUpd = "12y456789012" & Mid(m_DataTablesUpd, 13, 1) & "S"
        p_ProGressBar(True, "Loading Findings Details Data...", 4)
        ' vp_ShopNo is passed as the report filter, so it must be set before this call.
        LoadDataThread1.WhatThread("SysRptMaster", "na", "na", "Details", "na", "na", "na", "na", "na", "na", "na", vp_ShopNo, "Load")
    End Sub
    ' --------------------------------------------------------------------------------------------
    ' Format of Background Process Thread Load Data Table...
    ' --------------------------------------------------------------------------------------------
    ' Process Completion, Error and Cancel Messages...
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke and uses only the first returned data set.
    ''' Position 14 picks which merge runs, for example "123y56789012TL" merges the header with the
    ''' first-run sort.
    ''' </summary>
    Public Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        ' General Process Handle to finalize the Thread by the controlling module...
        m_DataSetClone1 = t_CloneName1
        ' Position 13 decides the argument passed to TrdMergeTables.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
        ' Merge Detail Line Items...
        If Mid(m_DataTablesUpd, 14, 1) = "S" Then
            ' Used after Delete or Close/Re-Open.
            TrdMergeSubTables()
        End If
        ' Clearing the shared flag lets this form, or another one, start a new load.
        v_cThreadRunning(1) = False
    End Sub
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' A failed load leaves the tables unusable, so the form closes. With unsaved changes,
    ''' All_FormClosing still asks first and can keep the form open.
    ''' </summary>
    Public Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbNewLine & " This program will be closed..." : v_MsgIcon = 1
        p_GetOkOnly()
        ' Goes through All_FormClosing like any other close.
        Me.Close()
    End Sub
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    ''' <summary>
    ''' Updates the progress title text only; the bar stays shown.
    ''' </summary>
    Public Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub
    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' A cancelled load leaves the data incomplete, so the form is closed the same way as on an
    ''' error.
    ''' </summary>
    Public Sub m_CancelHandle()
        ' Cancel requested...
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbNewLine & " This program will be closed..." : v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The event is raised by LoadDataThread1; BeginInvoke queues the handler onto the form's UI
    ''' thread and returns without waiting.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
        ' General Process...
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub
    ''' <summary>
    ''' Errors are passed to the UI thread the same way as completion.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        ' Load Error...
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub
    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub
    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub
    ' --------------------------------------------------------------------------------------------
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        ' Details table is always updated by screen...
        Me.GalsaBexDataSet.Details.Clear()
        ' Update Header Now...
        p_ProGressBar(False, "Finilizing Reports Master Header Load...", 0)
        ' --------------------------------------------------------------------------------------------
        ' Load Header for Reports List...
        ' --------------------------------------------------------------------------------------------
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            ' Details are cleared at the start of every header load, so Details rows are present
            ' only during a delete or close step.
            Me.GalsaBexDataSet.Master.Clear()
            Me.GalsaBexDataSet.Master.Merge(m_DataSetClone1.Tables("Master"))
            m_DataSetClone1.Tables("Master").Clear()
        End If
        ' --------------------------------------------------------------------------------------------
        ' Load Master for Reports List...
        ' --------------------------------------------------------------------------------------------
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            ' The same merge for the history list; only one of positions 4 and 6 is "y" for any
            ' load.
            Me.GalsaBexDataSet.Master.Clear()
            Me.GalsaBexDataSet.Master.Merge(m_DataSetClone1.Tables("Master"))
            m_DataSetClone1.Tables("Master").Clear()
        End If
        ' --------------------------------------------------------------------------------------------
        If Mid(m_DataTablesUpd, 13, 1) = "T" Then
            ' Set Form Binding Source with the Current Data...
            Me.MasterBindingSource.Sort = "c_rptno"
        End If
        '
        p_ProGressBar(False, "Completed Process......", 0)
        ' A finished reload matches the database, so nothing is pending and Save All goes off.
        vp_AllowSaveAll = False
        ' Catch Up on Any Deletions...
        v_WorkProGressBar.Hide()
        ' Emptying the queue here means a Refresh also forgets pictures queued by unsaved deletes.
        f_SetUpDelete("Empty")
        ' Enable Section...
        Me.CmdsOnOff(True, True, False, False)
        Me.InputsOnOff(False)
    End Sub
    ''' <summary>
    ''' Finishes a delete or close/reopen after the report's Details arrive. Comparing the status
    ''' box with the list type tells the two apart, and the result returns to browse mode with Save
    ''' All allowed.
    ''' </summary>
    Private Sub TrdMergeSubTables()
        ' --------------------------------------------------------------------------------------------
        p_ProGressBar(False, "Finilizing Findings Details Load...", 0)
        ' --------------------------------------------------------------------------------------------
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            ' Position 3 "y" is always set by TrdLoadSubTables, so the Details table is replaced
            ' with this report's rows.
            Me.GalsaBexDataSet.Details.Clear()
            Me.GalsaBexDataSet.Details.Merge(m_DataSetClone1.Tables("Details"))
            m_DataSetClone1.Tables("Details").Clear()
        End If
        '
        ' Mark records as Closed in relation to the Report File Closed...
        If vp_RptType = "O" Then
            ' In the open list a status still "O" means no close happened, so this was a delete;
            ' "C" means a close, and the Details get "C".
            If C_statcodeTextBox.Text = "O" Then
                p_SubUpdade(False, "C")
            Else
                p_SubUpdade(True, "C")
            End If
        End If
        '
        If vp_RptType = "C" Then
            ' The reverse for history: a status still "C" means a delete, and "O" means a reopen,
            ' with the Details set back to "O".
            If C_statcodeTextBox.Text = "C" Then
                p_SubUpdade(False, "O")
            Else
                p_SubUpdade(True, "O")
            End If
        End If
        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
        ' Browse-level commands only: Save All and Refresh come back, but Add, Delete and
        ' navigation stay off until the next reload.
        Me.CmdsOnOff(True, False, False, False)
    End Sub

    ' --------------------------------------------------------------------------------------------
End Class
