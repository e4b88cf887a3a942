''' <summary>
''' Maintains the SelOptions table, where level-1 rows with code 000 act as type headers (listed,
''' sorted by type, in the small grid through a c_level = '1' filter) and level-2 rows are the
''' options of each type. Picking or typing a type ID filters the main grid and the bound detail
''' boxes to that type's options. Add, Edit, Apply and Cancel move the form between browse and edit
''' states through CmdsOnOff, InputsOnOff and the vp_ flags. Applied edits stay in the DataSet until
''' Save All writes them through the TableAdapterManager and refills the table.
''' </summary>
Public Class SelOptions

    'Revision History
    ' 3/03/08 -2.0 -Add screen prompts for security- force password entry...
    '                   -Add password entry for user delete - force password entry....
    Dim vp_KeyIDCount As Short = -1
    ''' <summary>
    ''' True only between Add and the next Apply or Cancel, so that Apply advances vp_KeyIDCount
    ''' just for new rows.
    ''' </summary>
    Dim vp_IncMentCounter As Boolean = False
    ''' <summary>
    ''' True from Add until a valid key ID is accepted; while set, the type and option Leave checks
    ''' are skipped.
    ''' </summary>
    Dim vp_AddingNewItem As Boolean = False
    ''' <summary>
    ''' Stays set for the whole new-record edit, so InputsOnOff leaves code, type and level
    ''' editable; existing rows keep them locked.
    ''' </summary>
    Dim vp_AddingNewItem2 As Boolean = False
    ''' <summary>
    ''' Marks that an edit is in progress, which lets C_AnyTextChanged enable Apply.
    ''' </summary>
    Dim vp_InputHasChg As Boolean = False
    ''' <summary>
    ''' Becomes True after an Apply or a delete; it gates the Save All button and the exit prompt,
    ''' and a save clears it.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = False
    ''' <summary>
    ''' Set only when the correct password is entered for the 06 filter; it lets InputsOnOff unlock
    ''' the selection-name box for type 06 rows.
    ''' </summary>
    Dim vp_IsThisNordara As Boolean = False
    Private Sub SelOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
        FormHeader.Text = "Setup System Report and Findings Types"
        C_keyidTextBox.Enabled = False
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        ' The key of the last row in binding order seeds the key counter; with no rows, or a
        ' non-numeric key, TryParse leaves 0, so the first new key is "001".
        SelOptionsBindingSource.MoveLast()
        Dim v_KeyIDCount As Short
        Short.TryParse(C_keyidTextBox.Text, v_KeyIDCount)
        vp_KeyIDCount = v_KeyIDCount
        SelOptionsBindingSource.MoveFirst()
    End Sub
    Private Sub LoadData()
        Me.SelOptionsTableAdapter.Fill(Me.GalsaBexDataSet.SelOptions)
        ' Orders the type-header list; ClearBeforeFill on the adapter means each call replaces any
        ' rows and changes held locally.
        SelOptionsBindingSource1.Sort = "c_typeid"
    End Sub

    ''' <summary>
    ''' Save All is enabled only after Apply or a delete has set vp_AllowSaveAll.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                ' Validate pushes any pending text-box value into the bound row before the filter
                ' changes and the edit is committed.
                Me.Validate()
                ' Clearing the filter text and showing every row means the following CmdsOnOff
                ' call leaves Add and Edit off until a type is filtered again.
                m_TypeIDFilter.Text = ""
                Dim v_sort As String = "(c_typeid NOT LIKE 'XX')"
                Me.SelOptionsBindingSource.Filter = v_sort
                Me.SelOptionsBindingSource.EndEdit() 'Saveing changes before failure is the likely moment.
                Me.TableAdapterManager.UpdateAll(Me.GalsaBexDataSet)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' The refill runs even after a failed update; because the table is cleared first,
            ' unsaved local changes are discarded, which is what the warning above refers to.
            Try
                LoadData()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            C_keyidTextBox.Enabled = False
            vp_AllowSaveAll = False
            CmdsOnOff(True, True, False, False)
            InputsOnOff(False)
        End If
    End Sub

    ''' <summary>
    ''' OnOff drives navigation, Add, Delete and Save All; OnOffEdit drives Edit, the filter and
    ''' both grids. Later checks can override these arguments.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdAddNewRec.Enabled = OnOff
        CmdDeleteRec.Enabled = OnOff
        CmdSaveAll.Enabled = OnOff
        ' Save All stays off while there is nothing applied to save, whatever OnOff says.
        If Not vp_AllowSaveAll Then CmdSaveAll.Enabled = False
        BindingNavigatorPositionItem.Enabled = OnOff

        CmdEdit.Enabled = OnOffEdit
        CmdApply.Enabled = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
        CmdFilter.Enabled = OnOffEdit
        m_TypeIDFilter.Enabled = OnOffEdit
        SelOptionsDataGridView.Enabled = OnOffEdit
        SelOptionsDataGridView1.Enabled = OnOffEdit
        ' New records and edits need a type filter, because Apply and key entry copy the type from
        ' it.
        If m_TypeIDFilter.Text = "" Then
            CmdAddNewRec.Enabled = False
            CmdEdit.Enabled = False
        End If
        ' The position box shows "0" when the filtered view is empty, so there is no current row
        ' to delete or edit.
        If CDbl(BindingNavigatorPositionItem.Text) = 0 Then
            CmdDeleteRec.Enabled = False
            CmdEdit.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Sets the enabled state of the detail inputs. The selection-name box is always read-only
    ''' unless the type-06 unlock below applies, because Apply normally builds its text.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        C_codeidTextBox.Enabled = OnOff
        C_optionTextBox.Enabled = OnOff
        C_typeidTextBox.Enabled = OnOff
        C_activeCheckBox.Enabled = OnOff
        C_levelTextBox.Enabled = OnOff
        C_addcodeCheckBox.Enabled = OnOff
        C_selnameTextBox.Enabled = OnOff
        C_selnameTextBox.ReadOnly = True
        C_selnameTextBox.TabStop = False


        ' For an existing row only option, active and add-code stay editable; code, type and level
        ' are fixed once created.
        If OnOff And Not vp_AddingNewItem2 Then
            C_codeidTextBox.Enabled = False
            C_typeidTextBox.Enabled = False
            C_levelTextBox.Enabled = False
        End If
        ' Type 06 rows either unlock the selection name (correct password given) or allow only the
        ' Active check box to change.
        If (C_typeidTextBox.Text = "06") And (OnOff) Then
            If vp_IsThisNordara Then
                C_selnameTextBox.TabStop = True
                C_selnameTextBox.ReadOnly = False
                C_selnameTextBox.Enabled = True
            Else
                C_codeidTextBox.Enabled = False
                C_optionTextBox.Enabled = False
                C_typeidTextBox.Enabled = False
                C_levelTextBox.Enabled = False
                C_addcodeCheckBox.Enabled = False
            End If
        End If
    End Sub
    Private Sub CmdCancelEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        vp_AddingNewItem2 = False

        vp_InputHasChg = False
        ' CancelEdit discards uncommitted changes to the current row, including a row just created
        ' by AddNew.
        SelOptionsBindingSource.CancelEdit()
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        vp_IncMentCounter = False
    End Sub

    ''' <summary>
    ''' Commits the current edit. For rows other than type 06 the selection name is rebuilt, e.g.
    ''' code "012" with option " Leak " and add-code checked gives "012,Leak"; unchecked gives
    ''' "Leak".
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        If Not C_typeidTextBox.Text = "06" Then
            If C_addcodeCheckBox.CheckState = CheckState.Checked Then
                C_selnameTextBox.Text = C_codeidTextBox.Text & "," & Trim(C_optionTextBox.Text)
            Else
                C_selnameTextBox.Text = Trim(C_optionTextBox.Text)
            End If
        End If
        vp_AddingNewItem2 = False
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        ' The key is captured before EndEdit because committing can move the row within the
        ' filtered, possibly reordered view; Find then puts the cursor back on it.
        Dim v_GetCurrentKey As String = C_keyidTextBox.Text
        p_WriteBoundValues(Me, Me.SelOptionsBindingSource)
        SelOptionsBindingSource.EndEdit()
        Dim v_FoundIndex As Integer = SelOptionsBindingSource.Find("c_keyid", v_GetCurrentKey)
        If v_FoundIndex >= 0 Then SelOptionsBindingSource.Position = v_FoundIndex
        SelOptionsDataGridView.Refresh()
        ' Only a new row consumes a key number, so later adds propose the next one.
        If vp_IncMentCounter Then vp_KeyIDCount += CShort(1)
        vp_IncMentCounter = False
    End Sub

    ''' <summary>
    ''' Navigation keeps the edit flag set only while a new record is pending.
    ''' </summary>
    Private Sub AllCmdMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CmdMoveFirstRec.Click, CmdMoveNextRec.Click, CmdMovePrvRec.Click, CmdMoveLastRec.Click

        If vp_AddingNewItem Then
            vp_InputHasChg = True
        Else
            vp_InputHasChg = False
        End If
    End Sub

    Private Sub CmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        LetUsEdit()
    End Sub
    ''' <summary>
    ''' Shared by the Edit button and a row-header double-click on the main grid; all commands
    ''' except Cancel are locked until Apply or Cancel.
    ''' </summary>
    Private Sub LetUsEdit()
        vp_InputHasChg = True
        InputsOnOff(True)
        CmdsOnOff(False, False, False, True)
        C_typeidTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Runs on Validated for a new record's key: a valid, unused key unlocks the remaining inputs
    ''' and fills in type, code and level.
    ''' </summary>
    Private Sub C_keyidTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_keyidTextBox.Validated
        Dim v_IsValidInput As Boolean = True
        If Not f_IsValidID3d(C_keyidTextBox.Text) Then
            v_Msg = "Invalid Key ID - Must be 0-9"
            v_MsgIcon = 3
            p_GetOkOnly()
            C_keyidTextBox.Focus()
            v_IsValidInput = False
        End If

        If v_IsValidInput Then
            Dim v_Table As DataTable = GalsaBexDataSet.SelOptions
            Dim v_keyid As String = C_keyidTextBox.Text
            For Each v_row As DataRow In v_Table.Rows
                ' Rows removed before saving are skipped, so their keys may be reused.
                If v_row.RowState = DataRowState.Deleted Then Continue For
                If v_row("c_keyid") = v_keyid Then
                    v_Msg = "Key ID already exist.. please enter a unique code from 0-9..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    C_keyidTextBox.Enabled = True
                    C_keyidTextBox.Focus()
                    v_IsValidInput = False
                End If
            Next
        End If

        ' The type comes from the active filter, and the code is one above the highest code already
        ' used in that type, e.g. highest "004" gives "005"; code "000" makes the row a level-1 header.
        If v_IsValidInput Then
            C_keyidTextBox.Enabled = False
            vp_AddingNewItem = False
            vp_InputHasChg = True
            CmdsOnOff(False, False, False, True)
            InputsOnOff(True)
            C_typeidTextBox.Text = m_TypeIDFilter.Text
            f_SetNewKeyID(2)
            C_levelTextBox.Text = "2"
            If C_codeidTextBox.Text = "000" Then C_levelTextBox.Text = "1"
            C_typeidTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Add is reachable only with a type filter set. After the password check, the new row gets a
    ''' proposed key and focus moves to the key box, whose Validated handler continues the flow.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click
        Dim v_passwordID As String = My.Settings.AdminPassword
        Dim prompt As String = "Please enter the Admin Editer Password:"
        Dim title As String = "Admin Security"
        Dim defaultValue As String = ""
        ' InputBox returns an empty string when cancelled, which fails the comparison and ends the
        ' add.
        Dim pword As Object = InputBox(prompt, title, defaultValue)

        If Not pword = v_passwordID Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Most options cannot be added without Administrator password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        Try
            p_ShowNewRow(SelOptionsBindingSource, SelOptionsBindingSource.AddNew())
            vp_InputHasChg = False
            vp_AddingNewItem = True
            vp_AddingNewItem2 = True
            C_keyidTextBox.Enabled = True
            C_activeCheckBox.Checked = True
            CmdsOnOff(False, False, False, True)
            C_keyidTextBox.Focus()
            f_SetNewKeyID(CShort(1))
            vp_IncMentCounter = True
        Catch ex As Exception
            Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Formats a number as three digits by prefixing "000" and keeping the last three characters.
    ''' Mode 1 proposes key vp_KeyIDCount + 1, e.g. 7 becomes "0008", giving "008"; 124 gives "124".
    ''' A count of 999 yields "1000", giving "000".
    ''' </summary>
    Private Sub f_SetNewKeyID(ByVal v_SetID As Short)
        If v_SetID = CShort(1) Then
            Dim v_KeyIDString As String
            v_KeyIDString = CStr(vp_KeyIDCount + 1)
            v_KeyIDString = "000" & Trim(v_KeyIDString)
            Dim v_VarLen As Short = CShort(Len(Trim(v_KeyIDString)))
            C_keyidTextBox.Text = Mid(v_KeyIDString, (v_VarLen - 2), 3)
        ElseIf v_SetID = CShort(2) Then
            Dim v_CodeIDString As String
            Dim v_MaxCode As Integer = 0
            For Each v_row As DataRow In GalsaBexDataSet.SelOptions.Rows
                If v_row.RowState = DataRowState.Deleted Then Continue For
                Dim v_Code As Integer
                If v_row("c_typeid").ToString() = C_typeidTextBox.Text AndAlso _
                        Integer.TryParse(v_row("c_codeid").ToString(), v_Code) AndAlso v_Code > v_MaxCode Then v_MaxCode = v_Code
            Next
            v_CodeIDString = CStr(v_MaxCode + 1)
            v_CodeIDString = "000" & Trim(v_CodeIDString)
            Dim v_VarLen As Short = CShort(Len(Trim(v_CodeIDString)))
            C_codeidTextBox.Text = Mid(v_CodeIDString, (v_VarLen - 2), 3)
        End If
    End Sub

    ''' <summary>
    ''' The user must confirm and enter the password before the current row is removed. The removal
    ''' stays local and marks the session as needing Save All.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click
        Dim v_IsValid As Boolean = True
        v_Msg = "Are you sure? Delete this record.. consider turning Active Off instead.."
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If

        Dim v_passwordID As String = My.Settings.AdminPassword
        Dim prompt As String = "Please enter the Admin Delete Password:"
        Dim title As String = "Admin Security"
        Dim defaultValue As String = ""
        Dim pword As Object = InputBox(prompt, title, defaultValue)

        If Not pword = v_passwordID Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Most options cannot be deleted without Administrator password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        If v_IsValid Then
            Try
                ' For a row already in the table this leaves it marked Deleted until UpdateAll
                ' sends the delete.
                SelOptionsBindingSource.RemoveCurrent()
                vp_AllowSaveAll = True
                CmdsOnOff(True, True, False, False)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Checks the type and option boxes on Leave during an edit; the key-entry phase of a new
    ''' record is skipped.
    ''' </summary>
    Private Sub c_IsValidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_typeidTextBox.Leave, _
            C_optionTextBox.Leave
        'gets invalid input message ready
        If vp_AddingNewItem Then Exit Sub
        Dim v_txtbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim v_name As String = v_txtbox.Name
        v_Msg = "Invalid Input - Must be at least 3 characters long"

        If v_name.StartsWith("C_option") Then
            'Code has change - no longern requires 2 characters for this option
            f_IsInputEmpty(C_optionTextBox.Text)
        End If

        If v_name.StartsWith("C_typeid") Then
            ' The type must pass f_IsInputEmpty2 and equal the current filter, so a row cannot be
            ' moved out of the group being edited.
            If Not f_IsInputEmpty2(C_typeidTextBox.Text) Or Not (C_typeidTextBox.Text = m_TypeIDFilter.Text) Then
                v_Msg = "Invalid Input - Must be at least 2 characters long and must match Group TypeID"
                v_MsgIcon = 3
                p_GetOkOnly()
                C_typeidTextBox.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any change during an edit enables Apply, but only in edit mode (Add disabled) and only while
    ''' neither check box is Indeterminate (CheckState value 2).
    ''' </summary>
    Private Sub C_AnyTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_optionTextBox.TextChanged, _
            C_typeidTextBox.TextChanged, C_codeidTextBox.TextChanged, C_levelTextBox.TextChanged, C_activeCheckBox.Click, _
            C_addcodeCheckBox.Click, C_activeCheckBox.TextChanged, C_addcodeCheckBox.TextChanged

        If vp_InputHasChg Then
            Dim v_ActiveS, v_AddCodeS As Integer
            v_ActiveS = CType(C_activeCheckBox.CheckState, Integer)
            v_AddCodeS = CType(C_addcodeCheckBox.CheckState, Integer)
            If CmdAddNewRec.Enabled = False And v_ActiveS <> 2 And v_AddCodeS <> 2 Then CmdApply.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' A code ID must be unique within its type: the same code under another type, or on the row
    ''' with the same key (the row itself), is allowed.
    ''' </summary>
    Private Sub C_codeidTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_codeidTextBox.Leave
        Dim v_IsValidInput As Boolean = True
        If Not f_IsValidID3d(C_codeidTextBox.Text) Then
            v_Msg = "Invalid Code ID - Must be 0-9"
            v_MsgIcon = 3
            p_GetOkOnly()
            C_codeidTextBox.Focus()
            v_IsValidInput = False
        End If
        If v_IsValidInput Then
            Dim v_Table As DataTable = GalsaBexDataSet.SelOptions
            Dim v_codeid As String = C_codeidTextBox.Text
            Dim v_keyid As String = C_keyidTextBox.Text
            Dim v_typeid As String = C_typeidTextBox.Text
            For Each v_row As DataRow In v_Table.Rows
                If v_row.RowState = DataRowState.Deleted Then Continue For

                ' Each match shows a message and sends focus back to the code box, so the user
                ' cannot move on to the option with a duplicate.
                If v_row("c_codeid") = v_codeid And _
                        Not v_row("c_keyid") = v_keyid And _
                        v_row("c_typeid") = v_typeid Then
                    v_Msg = "Code ID already exist.. please enter a unique code from 0-9..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    C_codeidTextBox.Focus()
                    v_IsValidInput = False
                End If
            Next
        End If
        If v_IsValidInput Then
            C_optionTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Whatever is typed, the level is derived from the code: "000" gives 1 (type header), anything
    ''' else gives 2.
    ''' </summary>
    Private Sub C_levelTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_levelTextBox.Leave
        C_levelTextBox.Text = "2"
        If C_codeidTextBox.Text = "000" Then C_levelTextBox.Text = "1"
    End Sub

    Private Sub CmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFilter.Click
        SetFilter()
    End Sub
    ''' <summary>
    ''' An empty filter shows every row, since any type ID other than XX matches. Otherwise only the
    ''' level-2 options of that type are shown, e.g. "04" gives (c_level LIKE '2' AND c_typeid LIKE
    ''' '04'). Quotes are doubled to keep the filter expression valid.
    ''' </summary>
    Private Sub SetFilter()
        Try
            Dim v_sort As String = "(c_level LIKE '2' AND c_typeid LIKE '" & m_TypeIDFilter.Text.Replace("'", "''") & "')"
            Dim v_nosort As String = "(c_typeid NOT LIKE 'XX')"
            If m_TypeIDFilter.Text = "" Then
                Me.SelOptionsBindingSource.Filter = v_nosort
            Else
                Me.SelOptionsBindingSource.Filter = v_sort
            End If
            CmdsOnOff(True, True, False, False)
        Catch ex As Exception
            Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        ' The type-06 unlock is cleared on every filter change and granted again only through
        ' GetPassword.
        vp_IsThisNordara = False
        If m_TypeIDFilter.Text = "06" Then
            GetPassword()
        End If
    End Sub

    ''' <summary>
    ''' The flag is set before the prompt and cleared again on a wrong or cancelled entry, so it
    ''' stays True only after a correct password.
    ''' </summary>
    Private Sub GetPassword()
        vp_IsThisNordara = True
        Dim v_passwordID As String = My.Settings.AdminPassword
        Dim prompt As String = "Please enter the Admin Editer Password:"
        Dim title As String = "Admin Security"
        Dim defaultValue As String = ""
        Dim pword As Object = InputBox(prompt, title, defaultValue)

        If Not pword = v_passwordID Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... You will only be able to Activate or In-Activate Report Field options..."
            v_MsgIcon = 3
            p_GetOkOnly()
            vp_IsThisNordara = False
        End If
    End Sub
    ''' <summary>
    ''' Clearing the filter box re-applies the command rules so Add and Edit turn off; the grid
    ''' keeps its old filter until Filter is pressed.
    ''' </summary>
    Private Sub m_TypeIDFilter_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.Leave
        If m_TypeIDFilter.Text = "" Then CmdsOnOff(True, True, False, False)
    End Sub

    ''' <summary>
    ''' Double-clicking a row header edits that row, but only when the Edit button itself would be
    ''' allowed.
    ''' </summary>
    Private Sub SelOptionsDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles SelOptionsDataGridView.RowHeaderMouseDoubleClick
        If CmdEdit.Enabled Then LetUsEdit()
    End Sub

    Private Sub SelOptionsDataGridView1_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles SelOptionsDataGridView1.RowHeaderMouseDoubleClick
        ' A row-header click reports ColumnIndex -1, so +1 reads column 0, the type ID, which then
        ' becomes the filter.
        m_TypeIDFilter.Text = CStr(SelOptionsDataGridView1.Item(e.ColumnIndex + 1, e.RowIndex).Value)
        SetFilter()
    End Sub

    ''' <summary>
    ''' Closing is questioned only while applied changes are unsaved; answering No cancels the
    ''' close.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If
    End Sub
End Class
