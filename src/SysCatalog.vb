Option Strict Off
Option Explicit On
Option Infer Off

Imports System.ComponentModel
Imports System.Threading
Imports System.Data

Public Class SysCatalog

#Region "Form Level Variables"
    ''' <summary>
    ''' Set True by StartEdit, CmdAddNewRec and InputsOnOff(True), and cleared by Apply, Cancel,
    ''' navigation and a declined duplicate. While it is False, the Leave validation and the
    ''' TextChanged check for the Apply button do nothing.
    ''' </summary>
    Private vp_InputHasChg As Boolean = False       '' If user changed any Input data...
    ''' <summary>
    ''' Marks that the in-memory Catalog table holds changes not yet written to the database. Apply
    ''' and Delete set it, and a completed reload in TrdMergeTables clears it. It drives the Save
    ''' All button, the Refresh prompt and the prompt on closing.
    ''' </summary>
    Private vp_AllowSaveAll As Boolean = False      '' This turns on / off SaveAll button...
    ''' <summary>
    ''' Indices run 0 to 100 by 0 to 3, but f_SetChgDescrip only uses rows 0 to 99. In each row,
    ''' column 0 holds the old text, column 1 the new text and column 2 the type code.
    ''' </summary>
    Private vp_ChgCodes(100, 3) As String           '' Array to work with changing codes in a table
    Private vp_OldDescrip As String = ""            '' Holds the Previous value of data entry TextBox...
    ''' <summary>
    ''' Counts Timer1 ticks while a save waits for the background load to finish. The wait gives up
    ''' after 480 ticks.
    ''' </summary>
    Private vp_TimerCounter As Short = 0
    ''' <summary>
    ''' Chooses what Timer1_Tick does once no load is running: "1" only waits, and "2" runs the
    ''' database update.
    ''' </summary>
    Private vp_TimerCall As String = "1"
    Private vp_TimerOnOff As Boolean = False
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' A flag string read by position. Character 1 equal to "y" allows the merge. Character 13 is
    ''' "T" on the first load and "F" on later loads. Character 14 equal to "L" means a load result
    ''' should be merged.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"
#End Region

#Region " Form Load and Show "
    ''' <summary>
    ''' Opening is refused while a background load is flagged in v_cThreadRunning(1), so two loads
    ''' never share the form.
    ''' </summary>
    Private Sub SysCatalog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '' 1-----check if any other process is running...
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Me.Close()
            Exit Sub
        Else
            ' Inputs and commands stay disabled until TrdMergeTables re-enables them after the
            ' Catalog rows arrive.
            Call InputsOnOff(False)
            Call CmdsOnOff(False, False, False, False)
            '' Call .... to fill the dataset with table data (Catalog)...
            m_DataTablesUpd = "1234567890ABTL"
            ' Character 13 is "T" here, so the completed load runs TrdMergeTables(True). That sets
            ' the header and selects the Recommendations filter.
            Call TrdLoadTables()
        End If
    End Sub

    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        '' 4----Setup to have certain controls invisible...
        C_typecodeTextBox.Visible = False
        C_spare1TextBox.Visible = False          '' Use to count the number of Reports that uses this entry
        C_spare2TextBox.Visible = False          '' Use this to calculate the average (c_spare3) of amount being used in days
        C_spare3TextBox.Visible = False
        C_spare4CheckBox.Visible = False         '' Use for future use...
    End Sub
#End Region

#Region " Save All "
    ''' <summary>
    ''' A save has two stages: this handler commits the current edit and starts Timer1, and the tick
    ''' calls CmdSaveAll_SubUpdate3 once no background load is running.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        '' 1-----Check if any writing updates
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        ' The answer is read from v_ans after p_GetYesNo returns; any answer other than "Yes"
        ' leaves the data untouched.
        Call p_GetYesNo()
        If v_ans = "Yes" Then
            If v_cThreadRunning(1) Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                Call p_GetOkOnly()
                Exit Sub
            Else
                '' 2------Turn Off all buttons and Disabled Timer1
                Call CmdsOnOff(False, False, False, False)
                vp_TimerOnOff = False
                Timer1.Enabled = False
                '' 3------End any current edit...
                Me.Validate()
                CatalogBindingSource.EndEdit()

                Dim vT_CatalogToUpd, vT_SysdataToUpd As Boolean
                vT_CatalogToUpd = False
                vT_SysdataToUpd = False
                If vT_CatalogToUpd Or vT_SysdataToUpd Then
                    Exit Sub
                End If

                '' 3 Now call Timer tick event that will .walk thru each table and update / merge
                vp_TimerCall = "2"
                vp_TimerCounter = 0
                vp_TimerOnOff = True
                Timer1.Enabled = True
                Call p_ProGressBar(True, "Updating Data Tables...", 1)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread, so it can touch controls directly. The vp_TimerOnOff check stops any
    ''' tick that is still queued after the save has been switched off.
    ''' </summary>
    Private Sub CmdSaveAll_Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        '' Add to counter... to check for time out..
        vp_TimerCounter = CType(vp_TimerCounter + 1, Short)
        If v_cThreadRunning(1) Then
            '' Wait up to 4 minutes...
            If vp_TimerCounter > 480 Then
                vp_TimerOnOff = False
                Timer1.Enabled = False
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                Call p_GetOkOnly()
                Me.Close()
                Exit Sub
            End If
        Else
            Select Case vp_TimerCall
                Case "1"    '' Close the Timer and proceed with update...
                    '' Kept this step as empty so the program will wait for Main Search form to complete..
                Case "2"
                    Call CmdSaveAll_SubUpdate3()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Timer1 is stopped first so that no further tick can start a second UpdateAll while this one
    ''' runs. The message boxes below keep the message loop running while they are open.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate3()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        '' 1---- Display pro bar...
        '' 2----Update Catalog Table
        Try
            Call p_ProGressBar(False, "Updating Data Tables..............", 0)
            ' UpdateAll writes the Catalog changes with UpdateOrder InsertUpdateDelete, as set in
            ' the designer.
            Me.TableAdapterManager.UpdateAll(Me.GalsaBexDataSet)

        Catch ex As Exception
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure " _
                    & "no other user is working in this process..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
        End Try

        '' 3----Final restore and releause...
        v_WorkProGressBar.Hide()
        ' Whether the update succeeded or failed, the table is reloaded from the database with
        ' character 13 set to "F". The reload replaces the in-memory rows, so any unsaved edits
        ' are dropped.
        m_DataTablesUpd = "1234567890ABFL"
        Call TrdLoadTables()
    End Sub
#End Region

#Region " Other Command Buttions "
    ''' <summary>
    ''' The first argument covers navigation, Add, Delete, Save All, Refresh and the radios. The
    ''' other three drive Edit, Apply and Cancel. The grid follows the Edit argument, so it is
    ''' disabled while editing or adding, and AnyRadio_Click then ignores clicks.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdAddNewRec.Enabled = OnOff
        CmdDeleteRec.Enabled = OnOff
        CmdSaveAll.Enabled = OnOff
        CmdRefresh.Enabled = OnOff
        mCatalogRadio.Enabled = OnOff
        mManufactureRadio.Enabled = OnOff
        mFindingsRadio.Enabled = OnOff
        mFindingsRadio.Enabled = False
        '' Only enabled if the Undo button is enabled...
        If vp_AllowSaveAll = False Then
            CmdSaveAll.Enabled = False
        End If
        BindingNavigatorPositionItem.Enabled = OnOff

        CmdEdit.Enabled = OnOffEdit
        CmdApply.Enabled = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
        CatalogDataGridView.Enabled = OnOffEdit
        '' If no records then can't edit or delete...
        If CDbl(BindingNavigatorPositionItem.Text) = 0 Then
            CmdDeleteRec.Enabled = False
            CmdEdit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' In Findings mode only the two findings boxes can be edited; otherwise only the
    ''' recommendation/remark box can. The key box is always disabled because the key comes from the
    ''' counter in CmdAddNewRec.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        C_keyidTextBox.Enabled = False
        C_findings1TextBox.Enabled = OnOff
        C_findings2TextBox.Enabled = OnOff
        C_rmdationTextBox.Enabled = OnOff
        If mFindingsRadio.Checked Then
            C_rmdationTextBox.Enabled = False
        Else
            C_findings1TextBox.Enabled = False
            C_findings2TextBox.Enabled = False
        End If
        ' Ties the validation flag to input state, so turning inputs off also stops the Leave and
        ' TextChanged checks.
        vp_InputHasChg = OnOff
    End Sub
#End Region

#Region "Cancel Edit - On Screen Command Button"
    ''' <summary>
    ''' CancelEdit drops the uncommitted changes of the current row. For a row just added by AddNew,
    ''' it removes that row.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        '' 2----Turn off Input flag
        vp_InputHasChg = False
        '' 3----Tell the Binding Source to end the edit..
        CatalogBindingSource.CancelEdit()
        '' 4----Hide all data entry line...
        Call CmdsOnOff(True, True, False, False)
        Call InputsOnOff(False)
    End Sub

#End Region

#Region " Apply Changes "
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        ' The trimmed recommendation text is stored in vp_OldDescrip when Apply is clicked.
        vp_OldDescrip = Trim(C_rmdationTextBox.Text)
        '' 2----Turn input flag off so we don't do additional validate checks...
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        Call CmdsOnOff(True, True, False, False)
        Call InputsOnOff(False)
        ' The key is captured before EndEdit because committing under the active filter can move
        ' the row within the view. The Find below uses the key to put the position back on the row
        ' just edited.
        Dim v_KeyValue As String = C_keyidTextBox.Text
        '' 3----Tell the Binding Source to end the edit..
        p_WriteBoundValues(Me, Me.CatalogBindingSource)
        CatalogBindingSource.EndEdit()
        '' 5-----Set Pointer back to the current Binding Position
        If f_IsStringEmpty(vp_OldDescrip) = False And vp_OldDescrip <> Trim(C_findings1TextBox.Text) Then
        End If
        CatalogBindingSource.Position() = CatalogBindingSource.Find("c_keyid", v_KeyValue)

        ' Refresh repaints the grid with the committed values.
        CatalogDataGridView.Refresh()
    End Sub
#End Region

#Region " Refresh Form "
    ''' <summary>
    ''' Refresh reloads from the database and discards unsaved changes. If any exist, the user must
    ''' confirm, and answering "No" keeps the current data.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        '' 1---- Check to see if records has been updated...
        If vp_AllowSaveAll Then    '' At least one record was updated by front form...
            '' 2------Ask user if they want to save their changes..
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub      '' return and don't refresh...
            End If
        End If
        Call InputsOnOff(False)
        Call CmdsOnOff(False, False, False, False)
        '' Call .... to fill the dataset with table data (Catalog)...
        m_DataTablesUpd = "1234567890ABFL"
        Call TrdLoadTables()
    End Sub
#End Region

#Region " Move form Row to Row "
    ''' <summary>
    ''' Moving to another row ends input-checking mode, so leaving a text box on the new row
    ''' triggers no validation message.
    ''' </summary>
    Private Sub AllCmdMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click
        vp_InputHasChg = False
    End Sub
#End Region

#Region "Add-Edit-Delete Buttons & Datagrid Double Click Event"
    '' User clicked Edit button...
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        Call StartEdit()
    End Sub

    ''' <summary>
    ''' A double-click on a row header starts an edit only when Edit is enabled. Edit is disabled
    ''' when the view is empty or an edit is already in progress.
    ''' </summary>
    Private Sub CatalogDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles CatalogDataGridView.RowHeaderMouseDoubleClick
        If CmdEdit.Enabled = False Then Exit Sub
        Call StartEdit()
    End Sub

    ''' <summary>
    ''' Enables the inputs for the current filter and turns off everything except Cancel. Apply
    ''' comes on later through p_SetApplyButton once the required fields are filled.
    ''' </summary>
    Private Sub StartEdit()
        vp_InputHasChg = True
        Call InputsOnOff(True)
        Call CmdsOnOff(False, False, False, True)
        ' The original findings text is kept in vp_OldDescrip, the field f_SetChgDescrip reads as
        ' the old value.
        vp_OldDescrip = C_findings1TextBox.Text
        If mFindingsRadio.Checked Then
            C_findings1TextBox.Focus()
        Else
            C_rmdationTextBox.Focus()
        End If
    End Sub
#End Region

#Region "Record Add / Delete Command Buttons"
    ''' <summary>
    ''' The MiscUpdate dialog receives "CatNo" before it is shown. After it closes, the next key
    ''' value is read back through f_ReturnValuesC with arguments 9 and 1.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click
        Dim vT_MisscNo As String
        Dim tcounter As String
        Using objMisc As New MiscUpdate
            objMisc.ReceiveVars("CatNo")
            objMisc.TopLevel = True
            objMisc.ShowDialog()
        End Using
        vT_MisscNo = f_ReturnValuesC(New String() {CStr(9), CStr(1)})
        tcounter = f_ReturnValuesC(New String() {CStr(9), CStr(1)})
        ' A returned value beginning with "NOGOOD" means no counter was found. The add stops
        ' before any row is created.
        If Mid(vT_MisscNo, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Exit Sub
        End If

        If mManufactureRadio.Checked Then
            Using objMisc2 As New MiscUpdate
                objMisc2.ReceiveVars("ManUPC")
                objMisc2.TopLevel = True
            End Using
        End If

        Try
            ' AddNew creates the row and makes it current, so the bound text boxes set below refer
            ' to the new row.
            p_ShowNewRow(CatalogBindingSource, CatalogBindingSource.AddNew())
            C_keyidTextBox.Text = vT_MisscNo
            ' The spare columns get fixed starting values of "na", "0", "0.00" and unchecked.
            C_spare1TextBox.Text = "na"
            C_spare2TextBox.Text = "0"
            C_spare3TextBox.Text = "0.00"
            C_spare4CheckBox.CheckState = CheckState.Unchecked
            ' The type code follows the selected radio, using the same letters as SetFilter: N for
            ' Notes (Remarks), R for Recommendations and F for Findings. This keeps the new row
            ' visible under the active filter.
            If mManufactureRadio.Checked Then
                C_typecodeTextBox.Text = "N"
            End If
            If mCatalogRadio.Checked Then
                C_typecodeTextBox.Text = "R"
            End If
            If mFindingsRadio.Checked Then
                C_typecodeTextBox.Text = "F"
            End If
            Call InputsOnOff(True)
            ' Only Cancel stays enabled, so the new row is either committed through Apply or
            ' dropped through CancelEdit.
            Call CmdsOnOff(False, False, False, True)
            vp_OldDescrip = "SKIPTHIS"
            If mFindingsRadio.Checked Then
                C_findings1TextBox.Focus()
            Else
                C_rmdationTextBox.Focus()
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' RemoveCurrent deletes the current row of the filtered view. A row loaded from the database
    ''' is only marked Deleted and is removed from the database at the next Save All; a row that was
    ''' never saved disappears at once.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click
        Dim cConfirmNumberMatch As Boolean = True
        v_Msg = "Are you sure? Delete this record.."
        v_MsgIcon = 2
        Call p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If
        If cConfirmNumberMatch Then
            Try
                CatalogBindingSource.RemoveCurrent()
                vp_AllowSaveAll = True
                Call CmdsOnOff(True, True, False, False)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub
#End Region

#Region " Code Checks "
    ''' <summary>
    ''' Runs when any of the three input boxes loses focus while vp_InputHasChg is True. Each box is
    ''' checked only when it is editable under the current filter.
    ''' </summary>
    Private Sub c_IsValidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                            C_rmdationTextBox.Leave, C_findings2TextBox.Leave, C_findings1TextBox.Leave
        If vp_InputHasChg = True Then
            Dim cDuplicate, cCheckThis As Boolean
            Dim v_doo1 As TextBox = CType(sender, TextBox)
            Dim vT_TabName As String = v_doo1.Name
            v_Msg = "Invalid Input - Must be at least 3 characters long"
            cDuplicate = False
            ' An empty findings part 1 is rejected, and focus goes back to the box so the user
            ' cannot leave it.
            If vT_TabName.StartsWith("C_findings1Text") And mFindingsRadio.Checked Then
                '' 1---- Check Input data entry....
                cCheckThis = True
                If f_IsStringEmpty(C_findings1TextBox.Text) Then cCheckThis = False
                If cCheckThis = False Then  '' Input lenght must be 3
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    C_findings1TextBox.Focus()
                    Exit Sub
                End If

                ' The scan covers the whole Catalog table, not just the filtered view, and
                ' compares rows only within the same type code. Rows marked Deleted are skipped
                ' because reading their values throws.
                Dim table As DataTable = Me.GalsaBexDataSet.Catalog
                For Each row As DataRow In table.Rows
                    If row.RowState <> DataRowState.Deleted Then
                        If Trim(CType(row("c_typecode"), String)) = Trim(CType((C_typecodeTextBox.Text), String)) Then
                            ' Text is compared after trimming, and the row being edited is
                            ' excluded by key. Example: editing key 105 to "Loose wire" matches
                            ' row 87 of the same type holding "Loose wire ", so cDuplicate becomes
                            ' True.
                            If Trim(CType(row("c_findings1"), String)) = Trim(CType(C_findings1TextBox.Text, String)) And row("c_keyid") <> C_keyidTextBox.Text Then
                                cDuplicate = True
                                Exit For
                            End If
                        End If
                    End If
                Next
                '' If found duplicate...let the user make that final decision...
                If cDuplicate = True Then
                    Dim cMsg1 As String = "This Description (" & Trim(C_findings1TextBox.Text) & ") already exist..."
                    Dim cMsg2 As String = "Are you sure? Continue with this duplication..."
                    v_Msg = cMsg1 & vbCr & cMsg2
                    v_MsgIcon = 2
                    Call p_GetYesNo()
                    If v_ans = "No" Then
                        vp_InputHasChg = False
                        CmdApply.Enabled = False
                        CmdCancelEdit.Enabled = True
                        CmdCancelEdit.Focus()
                        Exit Sub
                    End If
                End If
            End If

            ' Part 2 of a finding is checked only for being empty; it has no duplicate scan.
            If vT_TabName.StartsWith("C_findings2Text") And mFindingsRadio.Checked Then
                '' 1---- Check Input data entry....
                If f_IsStringEmpty(C_findings2TextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    C_findings2TextBox.Focus()
                    Exit Sub
                End If
            End If

            ' The recommendation/remark text follows the same rules as findings part 1: it must
            ' not be empty, and its duplicates are searched within the same type code.
            If vT_TabName.StartsWith("C_rmdationText") And mFindingsRadio.Checked = False Then
                '' 1---- Check Input data entry....
                cCheckThis = True
                If f_IsStringEmpty(C_rmdationTextBox.Text) Then cCheckThis = False
                If cCheckThis = False Then  '' Input lenght must be 3
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    C_rmdationTextBox.Focus()
                    Exit Sub
                End If


                Dim table As DataTable = Me.GalsaBexDataSet.Catalog
                For Each row As DataRow In table.Rows
                    If row.RowState <> DataRowState.Deleted Then
                        If Trim(CType(row("c_typecode"), String)) = Trim(CType((C_typecodeTextBox.Text), String)) Then
                            If Trim(CType(row("c_rmdation"), String)) = Trim(CType(C_rmdationTextBox.Text, String)) And row("c_keyid") <> C_keyidTextBox.Text Then
                                cDuplicate = True
                                Exit For
                            End If
                        End If
                    End If
                Next
                '' If found duplicate...let the user make that final decision...
                If cDuplicate = True Then
                    Dim cMsg1 As String = "This Description (" & Trim(C_rmdationTextBox.Text) & ") already exist..."
                    Dim cMsg2 As String = "Are you sure? Continue with this duplication..."
                    v_Msg = cMsg1 & vbCr & cMsg2
                    v_MsgIcon = 2
                    Call p_GetYesNo()
                    If v_ans = "No" Then
                        vp_InputHasChg = False
                        CmdApply.Enabled = False
                        CmdCancelEdit.Enabled = True
                        CmdCancelEdit.Focus()
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub
#End Region

#Region " Input box Input Changes check "
    ''' <summary>
    ''' Any keystroke in an input box during an edit re-checks whether Apply can be enabled.
    ''' </summary>
    Private Sub C_AnyTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                            C_rmdationTextBox.TextChanged, C_findings2TextBox.TextChanged, C_findings1TextBox.TextChanged
        If vp_InputHasChg = True Then
            Call p_SetApplyButton()
        End If
    End Sub

    ''' <summary>
    ''' All required fields for the current mode must be non-empty: both findings parts in Findings
    ''' mode, otherwise the recommendation text. CmdAddNewRec is disabled only during an add or an
    ''' edit, so nothing is enabled while merely browsing.
    ''' </summary>
    Private Sub p_SetApplyButton()
        Dim cInputCheck As Boolean
        If vp_InputHasChg = True Then
            cInputCheck = True
            If mFindingsRadio.Checked Then
                If f_IsStringEmpty(C_findings1TextBox.Text) Then cInputCheck = False
                If f_IsStringEmpty(C_findings2TextBox.Text) Then cInputCheck = False
            Else
                If f_IsStringEmpty(C_rmdationTextBox.Text) Then cInputCheck = False
            End If

            If CmdAddNewRec.Enabled = False And cInputCheck = True Then
                Call f_GetStrDate(True)
                ' Only Apply and Cancel are enabled, so the edit cannot be left by navigation
                ' while it is still pending.
                Call CmdsOnOff(False, False, True, True)
            ElseIf CmdAddNewRec.Enabled = False Then
                CmdApply.Enabled = False
            End If
        End If
    End Sub
#End Region

#Region " Form Control Closing check save "
    ''' <summary>
    ''' The close is cancelled only when unsaved changes exist and the user answers "No". The forced
    ''' closes in the error, cancel and timeout paths also pass through this prompt.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If
    End Sub
#End Region

#Region " OnClick Radio Options "
    ''' <summary>
    ''' Only the Recommendations and Notes radios are wired here. The grid is disabled while loading
    ''' or editing, and clicks then are ignored so the filter cannot change under an open edit.
    ''' </summary>
    Private Sub AnyRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mCatalogRadio.Click, mManufactureRadio.Click
        '' When loading DataGrid can't use default...special process...
        If CatalogDataGridView.Enabled = False Then Exit Sub
        Dim MySender As RadioButton = CType(sender, RadioButton)
        Dim vT_MyRadio As String = MySender.Name
        Call SetFilter()
    End Sub

    ''' <summary>
    ''' Recommendations is the default. Notes overrides it, and Findings, checked last, overrides
    ''' both.
    ''' </summary>
    Private Sub SetFilter()
        Try
            Dim vT_Filter As String
            Dim vT_TypeCode As String = "R"
            mFilterHeader.Text = "Recommendations Table"
            mFilterHeader2.Text = "Recommendations:"
            If mManufactureRadio.Checked Then
                vT_TypeCode = "N"
                mFilterHeader.Text = "Notes (Remarks) Table"
                mFilterHeader2.Text = "Notes (Remarks):"
            End If
            If mFindingsRadio.Checked Then
                vT_TypeCode = "F"
                mFilterHeader.Text = "Findings Table"
                mFilterHeader2.Text = "n/a"
            End If
            ' The pattern has no wildcard, so LIKE acts as equality. Example: with Notes checked,
            ' the filter becomes (c_typecode LIKE 'N') and shows only N rows.
            vT_Filter = "(c_typecode LIKE '" & vT_TypeCode & "')"
            CatalogBindingSource.Filter = vT_Filter
            mFilterHeader.Refresh()
            mFilterHeader2.Refresh()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region " Change Codes Array "
    ''' <summary>
    ''' "Empty" clears column 0 of slots 0 to 99, which marks every slot free. "AddCode" records the
    ''' old text, the current findings text and the type code in the first free slot, and records
    ''' nothing if all 100 slots are in use.
    ''' </summary>
    Private Sub f_SetChgDescrip(ByVal v_SetID As String)
        If v_SetID = "Empty" Then
            For i As Integer = 0 To 99
                vp_ChgCodes(i, 0) = ""
            Next
            Exit Sub
        End If
        If v_SetID = "AddCode" Then
            For i As Integer = 0 To 99
                If f_IsStringEmpty(vp_ChgCodes(i, 0)) Then
                    vp_ChgCodes(i, 0) = vp_OldDescrip
                    vp_ChgCodes(i, 1) = C_findings1TextBox.Text
                    vp_ChgCodes(i, 2) = C_typecodeTextBox.Text
                    Exit For
                End If
            Next
        End If
    End Sub
#End Region

#Region " Thread Load Tables "
    ''' <summary>
    ''' Keeps character 13 (first-run flag) from the caller and forces character 1 to "y" and
    ''' character 14 to "L". Example: "1234567890ABTL" becomes "y23456789012TL". The load itself
    ''' runs in LoadDataThread1 and reports back through its events.
    ''' </summary>
    Private Sub TrdLoadTables()
        m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        Call p_ProGressBar(True, "Loading System Lookup Data...", 3)
        LoadDataThread1.WhatThread("SysCatalog", "Catalog", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. Only the first DataSet is kept, because only the
    ''' Catalog table is loaded. Clearing v_cThreadRunning(1) last lets a waiting save proceed only
    ''' after the merge has finished.
    ''' </summary>
    Public Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If
        End If
        v_cThreadRunning(1) = False
    End Sub

    ''' <summary>
    ''' A load failure clears the running flag and hides the progress bar before telling the user,
    ''' then closes the form.
    ''' </summary>
    Public Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub

    Public Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' Like a failed load, a cancelled load leaves the form without data, so it is closed.
    ''' </summary>
    Public Sub m_CancelHandle()
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' BeginInvoke queues the handler onto the form's UI thread, so the merge and every control
    ''' change run there, whichever thread raised the event.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub

    ''' <summary>
    ''' The bound Catalog table is cleared before the merge, so it ends up holding exactly the
    ''' freshly loaded rows. The clone is emptied afterwards so its rows are not kept a second time.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Call p_ProGressBar(False, "Finilizing System Lookup Load...", 0)
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Me.GalsaBexDataSet.Catalog.Clear()
            Me.GalsaBexDataSet.Catalog.Merge(m_DataSetClone1.Tables("Catalog"))
            m_DataSetClone1.Tables("Catalog").Clear()
        End If
        Call p_ProGressBar(False, "Completed Process......", 0)
        vp_AllowSaveAll = False
        ' Only the first load sets the header and selects Recommendations. Setting Checked in code
        ' does not raise Click, so SetFilter is called directly below.
        If cFirstRun Then
            FormHeader.Text = "Global Recommendations and Notes File Maintenance"
            mCatalogRadio.Checked = True
        End If
        Call SetFilter()
        Call f_SetChgDescrip("Empty")
        vp_AllowSaveAll = False
        v_WorkProGressBar.Hide()
        ' Commands come back on before InputsOnOff(False). CmdsOnOff reads the navigator position
        ' of the newly filtered view to decide whether Edit and Delete are allowed.
        Call CmdsOnOff(True, True, False, False)
        Call InputsOnOff(False)
    End Sub

    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' The parameter lists match the LoadDataThread1 events, including ByRef, so the event
    ''' arguments can be passed straight through BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
#End Region

End Class
