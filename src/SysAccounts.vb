Option Explicit On

''' <summary>
''' Address maintenance form; the same screen also serves as a lookup. Rows arrive from
''' LoadDataThread1 on a background load, and the results are merged into GalsaBexDataSet.Address.
''' Edits are applied to that in-memory table and reach the database only through CmdSaveAll.
''' </summary>
Public Class SysAccounts

    ''' <summary>
    ''' True only while the input boxes are editable, because InputsOnOff sets it. Programmatic text
    ''' changes made while it is false skip the Apply-button check and the e-mail check.
    ''' </summary>
    Private vp_InputHasChg As Boolean = False
    ''' <summary>
    ''' Becomes true once an applied edit or a delete is pending. It enables Save All and triggers
    ''' the confirm prompts on Refresh and on closing. A fresh load or a completed save clears it.
    ''' </summary>
    Private vp_AllowSaveAll As Boolean = False
    ''' <summary>
    ''' "L" selects lookup mode and "F" makes Save All reload instead of close. It must be set
    ''' through ReceiveVars before the form loads, because MyBase_Load reads it.
    ''' </summary>
    Private vp_RunType As String = ""
    ''' <summary>
    ''' Marks that the pending row came from CmdAddNewRec, so that Apply in lookup mode passes the
    ''' new address back to the caller.
    ''' </summary>
    Private vp_NewAdd As Boolean = False

    ''' <summary>
    ''' Holds the DataSet handed over by the load thread until TrdMergeTables copies its Address
    ''' table.
    ''' </summary>
    Private m_DataSetClone1 As data.DataSet
    Private m_DataSetClone2 As data.DataSet
    ''' <summary>
    ''' The code reads three positions of this flag string. Position 2 "y" means merge Address,
    ''' position 13 "T" means sort by c_acctno after the merge, and position 14 "L" means a load is
    ''' in progress.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' The caller should call this before showing the form, since MyBase_Load branches on the
    ''' value.
    ''' </summary>
    Public Sub ReceiveVars(ByVal cRunType As String)
        vp_RunType = cRunType
        Return
    End Sub

    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_FormatBindings(Me)

        ' Another load is still marked as running in slot 1, so the form refuses to open rather
        ' than start a second load.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        FormHeader.Text = "Master Address File Maintenance"
        If vp_RunType = "L" Then
            FormHeader.Text = "Address Lookup Table"
            CmdEdit.Text = "Select"
        End If

        m_RadioName.Checked = True
        m_RadioAddress.Checked = False

        ' Everything stays disabled until the background load completes; TrdMergeTables re-enables
        ' the commands.
        Call InputsOnOff(False)
        Call CmdsOnOff(False, False, False, False)

        ' Position 13 is "T" here, so the first load ends with the grid sorted by account number.
        ' Refresh and Save All pass "F" instead and keep whatever sort is current.
        m_DataTablesUpd = "1234567890ABTL"
        Call TrdLoadTables()

    End Sub

    ''' <summary>
    ''' These controls stay bound to the row so that CmdAddNewRec can fill their defaults, but they
    ''' are never shown.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        'Hide these fields when the form is first opened
        C_typecodeTextBox.Visible = False
        C_spare1TextBox.Visible = False
        C_spare2TextBox.Visible = False
        C_spare3TextBox.Visible = False
        C_spare4CheckBox.Visible = False
        C_spare5TextBox.Visible = False
        C_spare6TextBox.Visible = False
        C_spare7CheckBox.Visible = False

    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        Call p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                ' Validate pushes any text still sitting in a focused box into the row, EndEdit
                ' commits the row, and only then does UpdateAll write inserts, updates and
                ' deletes.
                Me.Validate()
                Me.AddressBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.GalsaBexDataSet)

            Catch ex As Exception
                ' After a failure the code still falls through to the reload or close below, so
                ' the user is only warned.
                MsgBox(ex.Message, vbCritical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try

            ' In "F" mode the form stays open and reloads so that other users' changes appear.
            ' Every other mode clears the pending flag first so FormClosing does not prompt, then
            ' closes.
            If vp_RunType = "F" Then
                'Reload all of the tables again - get any changes made by others using the files...
                CmdsOnOff(False, False, False, False) : m_DataTablesUpd = "1234567890ABFL" : Call TrdLoadTables()
                Exit Sub
            End If

            vp_AllowSaveAll = False
            Me.Close()
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' OnOff drives Save All, Refresh and the position box. OnOffEdit drives navigation, Add,
    ''' Delete, the filter, Edit, the grid and the radios. Apply and Cancel are set independently.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)

        Me.CmdMoveFirstRec.Enabled = OnOffEdit
        Me.CmdMovePrvRec.Enabled = OnOffEdit
        Me.CmdMoveLastRec.Enabled = OnOffEdit
        Me.CmdMoveNextRec.Enabled = OnOffEdit

        Me.CmdAddNewRec.Enabled = OnOffEdit
        Me.CmdDeleteRec.Enabled = OnOffEdit
        Me.m_AddrFilter.Enabled = OnOffEdit


        Me.CmdSaveAll.Enabled = OnOff
        Me.CmdRefresh.Enabled = OnOff
        ' Save All stays disabled whenever nothing is pending, whatever OnOff says.
        If vp_AllowSaveAll = False Then
            Me.CmdSaveAll.Enabled = False
        End If
        Me.BindingNavigatorPositionItem.Enabled = OnOff

        Me.CmdEdit.Enabled = OnOffEdit
        Me.CmdApply.Enabled = OnOffApply
        Me.CmdCancelEdit.Enabled = OnOffCancel
        AddressDataGridView.Enabled = OnOffEdit
        m_RadioAddress.Enabled = OnOffEdit
        m_RadioName.Enabled = OnOffEdit

        ' The navigator shows position 0 when the bound list is empty, and with no current row
        ' there is nothing to edit or delete.
        If CDbl(Me.BindingNavigatorPositionItem.Text) = 0 Then
            Me.CmdDeleteRec.Enabled = False
            Me.CmdEdit.Enabled = False
        End If

        ' Lookup mode never allows deletes or reloads.
        If vp_RunType = "L" Then
            Me.CmdDeleteRec.Enabled = False
            Me.CmdRefresh.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The account number box is always disabled because the number comes from the counter in
    ''' CmdAddNewRec.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)

        C_acctnoTextBox.Enabled = False
        C_acctnameTextBox.Enabled = OnOff
        C_addr1TextBox.Enabled = OnOff
        C_addr2TextBox.Enabled = OnOff
        C_addr3TextBox.Enabled = OnOff
        C_phone1TextBox.Enabled = OnOff
        C_phone2TextBox.Enabled = OnOff
        C_emailadrTextBox.Enabled = OnOff

        vp_InputHasChg = OnOff
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click

        ' The flag is cleared before CancelEdit, so the TextChanged events raised when bound
        ' values revert do not re-enable Apply.
        vp_InputHasChg = False
        Me.AddressBindingSource.CancelEdit()
        CmdsOnOff(True, True, False, False) : InputsOnOff(False)

    End Sub

    Private Sub CmdApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdApply.Click

        ' This flag is set before CmdsOnOff so that Save All comes up enabled.
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        CmdsOnOff(True, True, False, False) : InputsOnOff(False)

        ' The key is captured before EndEdit because committing the row can move it within the
        ' sorted or filtered view. Find then locates it again by c_acctno.
        Dim Savec_acctno As String = C_acctnoTextBox.Text
        p_WriteBoundValues(Me, Me.AddressBindingSource)
        Me.AddressBindingSource.EndEdit()
        ' A new address added while in lookup mode is handed back in caller slots 5 to 9.
        If vp_NewAdd AndAlso vp_RunType = "L" Then
            p_PassValuesC(5, C_acctnameTextBox.Text)
            p_PassValuesC(6, C_addr1TextBox.Text)
            p_PassValuesC(7, C_addr2TextBox.Text)
            p_PassValuesC(8, C_addr3TextBox.Text)
            p_PassValuesC(9, C_emailadrTextBox.Text)
        End If
        Me.AddressBindingSource.Position = Me.AddressBindingSource.Find("c_acctno", Savec_acctno)
        Me.AddressDataGridView.Refresh()

        vp_NewAdd = False

    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click

        ' A plain reload throws away unapplied edits; with edits pending the user must confirm
        ' first.
        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If

        'Reload all tables again... get rid of any changes not applied
        CmdsOnOff(False, False, False, False) : m_DataTablesUpd = "1234567890ABFL" : Call TrdLoadTables()
        Exit Sub

    End Sub

    Private Sub CmdAddNewRec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click

        Dim cAcctNo As String

        ' The MiscUpdate dialog, run as "ManUPC", supplies the next account number, which is read
        ' back from slot 9.
        Using MiscUpdate As New MiscUpdate
            MiscUpdate.ReceiveVars("ManUPC")
            MiscUpdate.TopLevel = True
            MiscUpdate.ShowDialog()
        End Using

        cAcctNo = f_ReturnValuesC(9, 1)
        ' A value starting with "NOGOOD" means no number could be issued, so no row is added.
        If Mid(cAcctNo, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        Try
            ' The boxes are filled after AddNew so that the values land in the new row. Because
            ' vp_InputHasChg is still false at this point, these assignments do not trigger the
            ' Apply check.
            p_ShowNewRow(AddressBindingSource, AddressBindingSource.AddNew())
            C_acctnoTextBox.Text = cAcctNo
            C_acctnameTextBox.Text = ""
            C_addr1TextBox.Text = ""
            C_addr2TextBox.Text = ""
            C_addr3TextBox.Text = ""
            C_phone2TextBox.Text = ""
            C_phone2TextBox.Text = ""
            ' Typecode "A" matters because an empty filter shows only rows whose c_typecode
            ' matches 'A'. Without it the new row would drop out of the unfiltered view.
            C_typecodeTextBox.Text = "A"
            C_spare1TextBox.Text = "na"
            C_spare2TextBox.Text = "na"
            C_spare3TextBox.Text = "na"
            C_spare4CheckBox.CheckState = CheckState.Unchecked
            C_spare5TextBox.Text = "0.00"
            C_spare6TextBox.Text = "0.00"
            C_spare7CheckBox.CheckState = CheckState.Unchecked

            ' Only Cancel is enabled at first. Apply turns on once p_SetApplyButton sees a name
            ' and two address lines.
            Call InputsOnOff(True)
            Call CmdsOnOff(False, False, False, True)
            C_acctnameTextBox.Focus()
            vp_NewAdd = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub CmdDeleteRec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click

        Dim cDeleteOker = True
        Dim cMesg1 = "This will Remove this Address from the system data files..."
        Dim cMesg2 = " After deleting this Record, you will not be able to Retrieve it..."
        Dim cMesg3 = "Are you sure? Continue to Delete this Address..."

        v_Msg = cMesg1 & cMesg2 & Chr(13) & cMesg3
        v_MsgIcon = 2
        Call p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If

        If cDeleteOker Then
            Try
                ' The row is only marked deleted in the DataSet; it leaves the database when Save
                ' All runs UpdateAll.
                AddressBindingSource.RemoveCurrent()
                vp_AllowSaveAll = True
                CmdsOnOff(True, True, False, False)

            Catch ex As Exception
                MsgBox(ex.Message, vbCritical)
            End Try

        End If

    End Sub

    Private Sub CmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdEdit.Click

        Call StartEdit()

    End Sub

    Private Sub AddressDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles AddressDataGridView.RowHeaderMouseDoubleClick

        ' A double-click follows the same rules as the button, so it does nothing when the list is
        ' empty or editing is already under way.
        If Me.CmdEdit.Enabled = True Then
            Call StartEdit()
        End If

    End Sub

    Private Sub StartEdit()

        ' In lookup mode "Select" returns the current row's fields in slots 5 to 9 and closes the
        ' form. Nothing is edited.
        If vp_RunType = "L" Then
            p_PassValuesC(5, C_acctnameTextBox.Text)
            p_PassValuesC(6, C_addr1TextBox.Text)
            p_PassValuesC(7, C_addr2TextBox.Text)
            p_PassValuesC(8, C_addr3TextBox.Text)
            p_PassValuesC(9, C_emailadrTextBox.Text)
            Me.Close()
            Exit Sub
        End If

        InputsOnOff(True)
        CmdsOnOff(False, False, False, True)
        C_acctnameTextBox.Focus()

    End Sub

    ''' <summary>
    ''' Typing a trailing space does not refilter. For example, "Main " has length 5 and its 5th
    ''' character is a space, so the filter waits for the next word.
    ''' </summary>
    Private Sub m_AddrFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_AddrFilter.TextChanged

        Dim RetrieveChgs As Short = CShort(Len(m_AddrFilter.Text))
        If RetrieveChgs > 0 Then
            If Mid(m_AddrFilter.Text, RetrieveChgs, 1) = " " Then
                Exit Sub
            End If
        End If
        Call SetFilter()

    End Sub

    Private Sub Any_Radio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_RadioName.Click, m_RadioAddress.Click

        Call SetFilter()

    End Sub

    ''' <summary>
    ''' Rebuilds the BindingSource filter from the radio choice and the text box. An empty box falls
    ''' back to type "A" rows only, and a non-empty box searches all types.
    ''' </summary>
    Private Sub SetFilter()

        Try
            Dim cFilter1 As String
            Dim cFilter2 As String = "A"
            Dim cFilter3 As String = Trim(m_AddrFilter.Text)
            ' Single quotes are doubled and "%" is appended, giving a starts-with match. For
            ' example, O'Br becomes (c_acctname LIKE 'O''Br%') when Acct Name is chosen.
            Dim cFilter4 As String = Replace(Trim(m_AddrFilter.Text), "'", "''") + "%"

            cFilter1 = "(c_addr1 LIKE '" & cFilter4 & "')"
            Dim cFilter3b As String = "(c_typecode LIKE '" & cFilter2 & "')"

            If m_RadioName.Checked Then
                cFilter1 = "(c_acctname LIKE '" & cFilter4 & "')"
            End If

            If f_IsStringEmpty(m_AddrFilter.Text) = True Then
                Me.AddressBindingSource.Filter = cFilter3b
            Else
                Me.AddressBindingSource.Filter = cFilter1
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub C_AnyTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles C_acctnameTextBox.TextChanged, C_addr1TextBox.TextChanged, C_addr2TextBox.TextChanged, C_addr3TextBox.TextChanged, C_phone1TextBox.TextChanged, C_phone2TextBox.TextChanged, C_emailadrTextBox.TextChanged

        ' This runs only while the inputs are open for editing.
        If vp_InputHasChg = True Then
            p_SetApplyButton()
        End If

    End Sub

    ''' <summary>
    ''' Apply is allowed only when the account name and address lines one and two are all filled in.
    ''' </summary>
    Private Sub p_SetApplyButton()

        If vp_InputHasChg = True Then
            Dim ApplyOk As Boolean = True
            If f_IsStringEmpty(C_acctnameTextBox.Text) = True Then ApplyOk = False
            If f_IsStringEmpty(C_addr1TextBox.Text) = True Then ApplyOk = False
            If f_IsStringEmpty(C_addr2TextBox.Text) = True Then ApplyOk = False
            If ApplyOk Then
                CmdApply.Enabled = True
            ElseIf CmdApply.Enabled Then
                CmdApply.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' With changes pending the user may cancel the close. In lookup mode a confirmed close blanks
    ''' caller slots 5 to 8.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If

            If vp_RunType = "L" Then
                Dim cBlank As String = ""
                Call p_PassValuesC(5, cBlank)
                Call p_PassValuesC(6, cBlank)
                Call p_PassValuesC(7, cBlank)
                Call p_PassValuesC(8, cBlank)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Runs only on an editable, non-blank entry. The entry is loaded into v_SendToAry, which is
    ''' scanned up to index 75 and stops at the first empty slot. The first entry that
    ''' f_IsValidEmail rejects raises the prompt.
    ''' </summary>
    Private Sub C_emailadrTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_emailadrTextBox.Validated

        Dim vpEmailAdr As Boolean = False
        If vp_InputHasChg AndAlso Len(Trim(C_emailadrTextBox.Text)) > 0 Then
            Call p_LoadEmailArray(C_emailadrTextBox.Text)
            For x As Integer = 0 To 75
                If f_IsStringEmpty(v_SendToAry(x)) Then Exit For
                If f_IsValidEmail(v_SendToAry(x)) = False Then
                    vpEmailAdr = True
                    Exit For
                End If
            Next

            If vpEmailAdr = True Then
                Dim cMesg1 As String = "Check email address... "
                Dim cMesg2 As String = "Continue with what's entered?"
                v_Msg = cMesg1 & Chr(13) & cMesg2
                v_MsgIcon = 3
                Call p_GetYesNo()
                If v_ans = "Yes" Then
                    'Continue with this entry...
                Else
                    ' Answering No returns focus to the box so the entry can be corrected.
                    C_emailadrTextBox.Focus()
                End If
            End If
        End If

    End Sub

    Private Sub TrdLoadTables()

        ' Forces position 2 to "y" and position 14 to "L" while keeping position 13. For example,
        ' "1234567890ABFL" becomes "1y3456789012FL".
        m_DataTablesUpd = "1y3456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"

        Call p_ProGressBar(True, "Loading Master Address Data...", 4)
        ' The load itself runs in LoadDataThread1. Its results come back through the LoadDataSet
        ' events handled below.
        LoadDataThread1.WhatThread("SysAccounts", "na", "Address", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")

    End Sub

    ''' <summary>
    ''' This runs on the UI thread by way of BeginInvoke. It keeps only the first DataSet, merges
    ''' it, and then clears the running flag that MyBase_Load checks.
    ''' </summary>
    Public Sub m_CompleteHandle(ByRef t_CloneName1 As data.DataSet, ByRef t_CloneName2 As data.DataSet, ByRef t_CloneName3 As data.DataSet, ByRef t_CloneName4 As data.DataSet)

        m_DataSetClone1 = t_CloneName1

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If
        End If

        v_cThreadRunning(1) = False
        Return
    End Sub

    ''' <summary>
    ''' A load error or a cancel ends the same way: the running flag is cleared, the progress bar
    ''' hidden, the user told, and the form closed.
    ''' </summary>
    Public Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & " This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub

    Public Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, Nothing)
    End Sub

    Public Sub m_CancelHandle()
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & " This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' These delegates mirror the event signatures so that each event can queue its handler onto
    ''' the form's UI thread with BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As data.DataSet, ByRef t_CloneName2 As data.DataSet, ByRef t_CloneName3 As data.DataSet, ByRef t_CloneName4 As data.DataSet)

    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' BeginInvoke queues the work for the UI thread without blocking the thread that raised the
    ''' event.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThread1.LoadDataSetComplete

        Dim mc As New m_CompleteHandler(AddressOf m_CompleteHandle)
        Me.BeginInvoke(mc, t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)

    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError

        Dim me_ As New m_ErrorHandler(AddressOf m_ErrorHandle)
        Me.BeginInvoke(me_, t_TableName)
        Return

    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar

        Dim mp As New m_ProgressBarHandler(AddressOf m_ProgressBarHandle)
        Me.BeginInvoke(mp, t_Title)
        Return

    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel

        Dim myc As New m_CancelHandler(AddressOf m_CancelHandle)
        Me.BeginInvoke(myc)

    End Sub

    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        ' Clearing the table first means rows from an earlier load cannot survive a reload.
        Me.GalsaBexDataSet.Address.Clear()

        Call p_ProGressBar(False, "Finilizing Master Address Load...", Nothing)

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            Me.GalsaBexDataSet.Address.Clear()
            Me.GalsaBexDataSet.Address.Merge(m_DataSetClone1.Tables("Address"))
            ' The clone's table is emptied once its rows have been copied into the bound DataSet.
            m_DataSetClone1.Tables("Address").Clear()
        End If

        If Mid(m_DataTablesUpd, 13, 1) = "T" Then
            Me.AddressBindingSource.Sort = "c_acctno"
        End If

        Call p_ProGressBar(False, "Completed Process......", Nothing)

        ' Freshly loaded data has nothing pending, so Save All and the exit prompt are switched
        ' off.
        vp_AllowSaveAll = False
        v_WorkProGressBar.Hide()
        Call CmdsOnOff(True, True, False, False) : Call Me.InputsOnOff(False)

        m_AddrFilter.Focus()

    End Sub

End Class
