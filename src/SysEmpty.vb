''' <summary>
''' The form works in three stages: at load a background loader fills Catalog, Address, Details and
''' Master, and the result is merged into GalsaBexDataSet on the form's thread; the delete button
''' only marks rows Deleted in that dataset and records report numbers; the save button sends the
''' deletions to the database and then removes the signature images for the recorded report numbers.
''' </summary>
Public Class SysEmpty
    ''' <summary>
    ''' True from the moment rows are marked deleted until a save succeeds or a fresh merge resets
    ''' it; while it is True, closing the form asks for confirmation first.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = 0
    ''' <summary>
    ''' Report numbers of deleted Master rows, waiting for their signature images to be removed at
    ''' save time; the loops use every slot, the array grows when all are filled, and an empty
    ''' string marks a free slot.
    ''' </summary>
    Dim vp_DeletedCodes(5000) As String
    ''' <summary>
    ''' Set from the first dataset the loader passes back; it is the source of every table merged in
    ''' TrdMergeTables.
    ''' </summary>
    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Flags read by character position: positions 1 to 6 say which tables to merge when they hold
    ''' "y", position 13 chooses the argument to TrdMergeTables ("T" gives 1), and position 14 must
    ''' be "L" for the load result to be merged at all.
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Refuses to open while the shared loader flag at index 1 is set. Otherwise it clears every
    ''' box, keeps save and delete off until a selection and a deletion exist, and starts the
    ''' background load.
    ''' </summary>
    Private Sub SysEmpty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Verify Thread in not running...
        '
        If v_cThreadRunning(1) = True Then
            ' Reached when a load is already in flight, so the form closes before any table is
            ' requested.
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Return
        End If

        ' Setting some options...
        '
        m_Coupons.CheckState = CheckState.Unchecked
        m_Shopping.CheckState = CheckState.Unchecked
        ' The coupon and shopping boxes are disabled here and hidden in Form_Shown, so the user
        ' never sets them directly.
        m_Coupons.Enabled = False
        m_Shopping.Enabled = False

        CmdSaveAll.Enabled = False
        CmdDeleteRec.Enabled = False

        m_Category.CheckState = CheckState.Unchecked
        m_ReportsWDO.CheckState = CheckState.Unchecked
        m_DetailsWDO.CheckState = CheckState.Unchecked
        m_Address.CheckState = CheckState.Unchecked
        m_InstallHead.Text = "The Installation Folder is: " & Trim(v_cCurtAppPath)
        ' Resets the flags before TrdLoadTables rebuilds them; the 13th character "A" is carried
        ' forward there, so the merge later runs as TrdMergeTables(0).
        m_DataTablesUpd = "1234567890ABTL"

        ' Calls thread to load all tables...
        '
        Call TrdLoadTables()

    End Sub

    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The boxes are hidden only once the form is shown; they stay disabled from the load
        ' handler, and AnyCheck_Click still ticks m_Shopping.
        m_Coupons.Visible = False
        m_Shopping.Visible = False

    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Answering "No" cancels the close and keeps the marked rows in memory, so they can still
        ' be saved.
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Return
            End If
        End If

    End Sub

    ''' <summary>
    ''' Recomputes whether the delete button is enabled after any box is clicked. Every ticked
    ''' visible box also ticks the hidden m_Shopping box, which is unticked first on each click, so
    ''' the button is disabled again once all visible boxes are cleared.
    ''' </summary>
    Private Sub AnyCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_Address.Click, m_Category.Click, _
      m_ReportsWDO.Click, m_DetailsWDO.Click, m_Coupons.Click, m_Shopping.Click
        '
        ' If any option is clicked enable delete ability.
        '
        Dim cHoldAnyYes As Boolean = 0
        m_Shopping.CheckState = CheckState.Unchecked
        '
        If m_Address.CheckState = CheckState.Checked Then
            cHoldAnyYes = 1
            m_Shopping.CheckState = CheckState.Checked
        End If
        If m_Category.CheckState = CheckState.Checked Then
            cHoldAnyYes = 1
            m_Shopping.CheckState = CheckState.Checked
        End If
        If m_ReportsWDO.CheckState = CheckState.Checked Then
            cHoldAnyYes = 1
            m_Shopping.CheckState = CheckState.Checked
        End If
        If m_DetailsWDO.CheckState = CheckState.Checked Then
            cHoldAnyYes = 1
            m_Shopping.CheckState = CheckState.Checked
        End If
        If m_Coupons.CheckState = CheckState.Checked Then
            cHoldAnyYes = 1
            m_Shopping.CheckState = CheckState.Checked
        End If
        If m_Shopping.CheckState = CheckState.Checked Then
            cHoldAnyYes = 1
        End If

        ' cHoldAnyYes holds 1 or 0 as a Boolean, so it is compared with True here.
        If cHoldAnyYes = True Then
            If CmdDeleteRec.Enabled = False Then CmdDeleteRec.Enabled = True
        Else
            CmdDeleteRec.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Marks rows Deleted in the in-memory dataset only; nothing reaches the database until
    ''' CmdSaveAll_Click runs UpdateAll, so the user can still abandon the change by closing without
    ''' saving.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click
        '
        ' Verify that user really wants to empty selected table(s) of data.
        '
        Dim cMsg1 As String = "This option will Empty (delete) all data from each selected table..."
        Dim cMsg2 As String = "Are you sure? Continue to Empty selected data from Database."
        v_Msg = cMsg1 & vbCr & cMsg2
        v_MsgIcon = 2
        p_GetYesNo()
        ' Any answer other than "No" goes ahead.
        If v_ans = "No" Then Return

        ' Okay, lets make a run at it...
        ' Turn off all options..
        '
        m_Category.Enabled = False
        ' The boxes are locked so the selection used for marking cannot change; nothing in this
        ' form enables them again, even after a save.
        m_ReportsWDO.Enabled = False
        m_DetailsWDO.Enabled = False
        CmdDeleteRec.Enabled = False
        m_Address.Enabled = False

        ' Now lets set up the Progress Bar here...
        '
        Dim cBarTitle As String = "Deleteing ProWDO Address Data..."
        ' The bar starts at 6, and each later stage passes a lower count, down to 0.
        p_ProGressBar(True, cBarTitle, 6)

        ' Now lets do the work thru subroutine calls and a gauage progressbar...
        ' Step 1 - ADDRESS table:
        '
        Dim v_Result As Integer = 0
        Dim MyRow1 As DataRow
        ' t_Table points to Address first and is reassigned before each later table's loop.
        Dim t_Table As DataTable = Me.GalsaBexDataSet.Address
        If m_Address.CheckState = CheckState.Checked Then
            For Each MyRow1 In t_Table.Rows
                ' Calling Delete on a row already marked Deleted throws, so such rows are skipped;
                ' this also lets the same table be processed twice safely.
                If MyRow1.RowState <> DataRowState.Deleted Then
                    MyRow1.Delete()
                End If
            Next MyRow1
        End If

        ' Step 2 - CATALOG (Findings, Rec, and Notes)
        '
        cBarTitle = "Deleting ProWDO Findings Data..."
        p_ProGressBar(False, cBarTitle, 5)
        Dim MyRow2 As DataRow
        If m_Category.CheckState = CheckState.Checked Then
            t_Table = Me.GalsaBexDataSet.Catalog
            For Each MyRow2 In t_Table.Rows
                If MyRow2.RowState <> DataRowState.Deleted Then
                    MyRow2.Delete()
                End If
            Next MyRow2
        End If

        ' Step 3 - REPORTS-MASTER Table
        '
        cBarTitle = "Deleting ProWDO Report Master Data..."
        p_ProGressBar(False, cBarTitle, 4)
        Dim MyRow3 As DataRow
        If m_ReportsWDO.CheckState = CheckState.Checked Then
            t_Table = Me.GalsaBexDataSet.Master
            For Each MyRow3 In t_Table.Rows
                If MyRow3.RowState <> DataRowState.Deleted Then
                    ' The report number is read before Delete because a row marked Deleted no
                    ' longer exposes its current values; f_SetUpDelete stores the number so the
                    ' matching signature image can be removed after the save.
                    Call f_SetUpDelete("AddCode", MyRow3.Item("c_rptno"))
                    MyRow3.Delete()
                End If
            Next MyRow3
        End If

        ' Step 4 - REPORTS-DETAILS Table
        '
        cBarTitle = "Deleting ProWDO Report Details Data..."
        p_ProGressBar(False, cBarTitle, 3)
        Dim MyRow4 As DataRow
        If m_DetailsWDO.CheckState = CheckState.Checked Then
            ' Details rows are emptied independently of Master, so ticking Master alone leaves its
            ' detail lines in the table.
            t_Table = Me.GalsaBexDataSet.Details
            For Each MyRow4 In t_Table.Rows
                If MyRow4.RowState <> DataRowState.Deleted Then
                    MyRow4.Delete()
                End If
            Next MyRow4
        End If

        ' Final Step - Update all Tables and Issue Save...
        cBarTitle = "Deleting ProWDO Data..."
        ' The counts 2, 1 and 0 only finish the bar; no work runs between these calls.
        p_ProGressBar(False, cBarTitle, 2)
        cBarTitle = "Deleting ProWDO Data..."
        p_ProGressBar(False, cBarTitle, 1)
        cBarTitle = "Finalizing Deletions.............."
        p_ProGressBar(False, cBarTitle, 0)
        v_WorkProGressBar.Hide()

        ' Saving becomes possible only from this point, and vp_AllowSaveAll makes closing ask
        ' first.
        CmdSaveAll.Enabled = True
        vp_AllowSaveAll = True

    End Sub

    ''' <summary>
    ''' Saves only after an explicit "Yes". On success it turns off saving and the close prompt; on
    ''' failure it returns early, leaving save enabled and vp_AllowSaveAll set, so the user can
    ''' retry and is still warned on close.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        '--- First gets you should have expected...
        '
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub

        ' Now we can do the updates....
        '
        Try
            p_ProGressBar(True, "Updating Data Tables...", 2)
            ' Validate commits any pending edit in a bound control before UpdateAll reads the
            ' dataset.
            Me.Validate()
            ' The designer gave the manager adapters for Address, Catalog, Details and Master with
            ' InsertUpdateDelete order, so every marked row in those four tables is sent in this
            ' one call.
            Me.TableAdapterManager.UpdateAll(Me.GalsaBexDataSet)
            p_ProGressBar(False, "Updating Data Tables...", 1)
            ' Runs only after UpdateAll returns without throwing, so images are removed only once
            ' the deletions are saved; if UpdateAll fails, control jumps to Catch and the files
            ' remain.
            f_UpdDelete() ' Update deleted files (Signatures)
            p_ProGressBar(False, "Updating Data Tables...", 0)
        Catch ex As System.Exception
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Return
        End Try

        ' Finished...
        '
        Dim cBarTitle As String = "Finalizing Deletions.............."
        p_ProGressBar(False, cBarTitle, 0)

        v_WorkProGressBar.Hide()

        ' The stored report numbers are not blanked here; a later save walks them again, and the
        ' FileExists check in f_UpdDelete skips files that are already gone.
        CmdSaveAll.Enabled = False
        vp_AllowSaveAll = False

    End Sub

    ''' <summary>
    ''' Works on vp_DeletedCodes with two commands: "Empty" blanks every slot, and "AddCode"
    ''' stores cRptNo in the lowest blank slot, growing the array when none is free; any other
    ''' v_SetID does nothing.
    ''' </summary>
    Private Sub f_SetUpDelete(ByVal v_SetID As String, ByVal cRptNo As String)

        ' Used to mark deleted data entries that
        ' are image attached...Need to delete (if
        ' exists) signature file with report number
        ' as title when SAVE ALL is activated...
        '
        If v_SetID = "Empty" Then
            ' Lets empty the last of them...
            '
            Dim v_Count As Integer = 0
            Do Until v_Count > UBound(vp_DeletedCodes)
                vp_DeletedCodes(v_Count) = ""
                v_Count = v_Count + 1
            Loop
            Return
        End If

        If v_SetID = "AddCode" Then
            ' Add a signature code the next available spot...
            '
            Dim v_Count2 As Integer = 0
            Do Until v_Count2 > UBound(vp_DeletedCodes)
                ' The first blank slot is used, so codes keep the order in which rows were marked;
                ' if every slot is filled, the array grows by one slot to hold cRptNo.
                If f_IsStringEmpty(vp_DeletedCodes(v_Count2)) Then
                    vp_DeletedCodes(v_Count2) = cRptNo
                    Return
                End If
                v_Count2 = v_Count2 + 1
            Loop
            ReDim Preserve vp_DeletedCodes(v_Count2)
            vp_DeletedCodes(v_Count2) = cRptNo
            Return
        End If

    End Sub

    ''' <summary>
    ''' Walks every stored report number and deletes the matching .jpg in the JALRATOJpegs folder
    ''' under the startup path when that file exists; blank slots are skipped.
    ''' </summary>
    Private Sub f_UpdDelete()
        '
        ' Processes "DELETED" entries in the DB, ie: Signature File
        ' if exists must be deleted from the App Path folder "JALRATOJpegs"...
        ' Assumption is that files that are attached to the Catalog via
        ' MBP Master File are addressable and can be deleted again from
        ' the same MBP Master File.
        '
        Dim cJpegPath As String = Application.StartupPath
        Dim cSigName As String = ""
        Dim v_Count As Integer = 0
        Do Until v_Count > UBound(vp_DeletedCodes)
            If Not f_IsStringEmpty(vp_DeletedCodes(v_Count)) Then
                ' Example: for report number " 1024 " the trimmed path is the startup folder
                ' followed by \JALRATOJpegs\1024.jpg.
                cSigName = Trim(cJpegPath) & "\JALRATOJpegs\" & Trim(vp_DeletedCodes(v_Count)) & ".jpg"
                If My.Computer.FileSystem.FileExists(cSigName) Then
                    My.Computer.FileSystem.DeleteFile(cSigName)
                End If
            End If
            v_Count = v_Count + 1
        Loop

    End Sub

#Region "Loading New Data From Threads..."

    ''' <summary>
    ''' Builds the table flags and asks LoadDataThread1 for the tables; this method returns at once,
    ''' and the result arrives later through LoadDataSetComplete.
    ''' </summary>
    Private Sub TrdLoadTables()

        ' Used to load table dataAdapters (DataSet entries)
        ' one time when system starts...wait until all 
        ' table are loaded before allowing operator to come
        ' into system. A percentage bar is displayed during
        ' the table load process...
        '
        Dim cBarTitle As String = "Loading GalsaBex Data Tables..."   ' Progress bar title
        '
        ' ******** Table Load Indicators Below ********
        '           (set to "y" to load table)
        '            3          5      7  ......    12
        ' Last char is muiltiplier of number of tables to load, 'T' = tables were loaded...
        '
        m_DataTablesUpd = "yyy4y6789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        '
        ' Now we loop thru the table indicators above and fill all DB Tables with "y" character
        ' and upon completion do a close to all.
        '
        p_ProGressBar(True, cBarTitle, 6)

        ' After SysEmpty_Load the flags read "yyy4y6789012AL". The "y" at positions 1, 2, 3 and 5
        ' matches the Catalog, Address, Details and Master names passed here in the same order,
        ' and "na" fills the unused positions.
        Me.LoadDataThread1.WhatThread("SysEmpty", "Catalog", "Address", "Details", "na", _
                                            "Master", "na", "na", "na", "na", "na", "na", "Load")

    End Sub

    ''' <summary>
    ''' Runs on the form's thread through BeginInvoke. Only the first dataset is kept and the other
    ''' three are ignored; the running flag is cleared whether or not a merge happens.
    ''' </summary>
    Public Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, _
                               ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        ' Called by Thread delegate to merge data tables into Main System tables work DataSet
        ' and dispose of all the clones and reset the sysData table to "N" for no updates in 
        ' process.

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then

            ' Data has been retreived for the corresponding tables
            ' so lets merge them now to their respective datatables in
            ' the dataset for access...
            '
            m_DataSetClone1 = t_CloneName1
            ' After SysEmpty_Load the 13th character is "A", so this test takes the
            ' TrdMergeTables(0) branch.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(1)
            Else
                TrdMergeTables(0)
            End If
        End If

        v_cThreadRunning(1) = False

    End Sub

    ''' <summary>
    ''' Clears the running flag and hides the bar before the message, then closes the form, because
    ''' the tables it needs were not loaded.
    ''' </summary>
    Public Sub m_ErrorHandle(ByRef t_TableName As String)

        ' Called by Thread delegate for errors...
        '
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the bar's title changes; the count passed is always 0.
    ''' </summary>
    Public Sub m_ProgressBarHandle(ByVal t_Title As String)

        ' Called by Thread delegate for Progress Bar updates...
        '
        p_ProGressBar(False, t_Title, 0)

    End Sub

    ''' <summary>
    ''' Handled like a load error: the flag is cleared, the bar is hidden and the form closes.
    ''' </summary>
    Public Sub m_CancelHandle()

        ' Called by thread delegate for Cancel procedure needed...
        '
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

#Region "Thread Event Handlers..."

    ''' <summary>
    ''' BeginInvoke posts the call to the form's thread and returns without waiting. The ByRef
    ''' arguments are copied into the object array, so nothing m_CompleteHandle assigns to them
    ''' flows back to the loader.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, _
                                       ByRef t_CloneName2 As System.Data.DataSet, _
                                       ByRef t_CloneName3 As System.Data.DataSet, _
                                       ByRef t_CloneName4 As System.Data.DataSet) Handles _
                                          LoadDataThread1.LoadDataSetComplete
        ' This handles when thread is completed with all data loading
        ' for DataSets set dim to global outside of class.
        '
        MyBase.BeginInvoke(New m_CompleteHandler(AddressOf Me.m_CompleteHandle), _
                           New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})

    End Sub

    ''' <summary>
    ''' Passes the failing table name to m_ErrorHandle on the form's thread.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError

        ' This handles when there is an error in thread...
        '
        MyBase.BeginInvoke(New m_ErrorHandler(AddressOf Me.m_ErrorHandle), _
                           New Object() {t_TableName})

    End Sub

    ''' <summary>
    ''' Each loader progress report becomes a title-only bar update on the form's thread.
    ''' </summary>
    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar

        ' This handles the appearance of progress bar...
        '
        MyBase.BeginInvoke(New m_ProgressBarHandler(AddressOf Me.m_ProgressBarHandle), _
                           New Object() {t_Title})

    End Sub

    ''' <summary>
    ''' No arguments are passed; m_CancelHandle closes the form.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel

        ' This handles the cancel setting to the base thread...
        '
        MyBase.BeginInvoke(New m_CancelHandler(AddressOf Me.m_CancelHandle))

    End Sub

#End Region

    ''' <summary>
    ''' Each delegate's signature matches the method it wraps, as the New ... AddressOf expressions
    ''' in the event handlers require.
    ''' </summary>
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, _
                           ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, _
                           ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_CancelHandler()

#End Region

    ''' <summary>
    ''' Replaces each flagged table's contents with the loaded rows: Clear empties the form's table,
    ''' Merge copies the clone's rows, and the clone table is then cleared; positions 4 and 6 merge
    ''' nothing even when flagged. Afterwards vp_AllowSaveAll is set to False and the deleted-code
    ''' slots are blanked, so a fresh load starts with no pending save and no image names from
    ''' before.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        '
        ' This program merges loaded data from thread
        '
        p_ProGressBar(False, "Finilizing GalsaBex Data Tables Load...", 0)
        '
        ' Order of merge will be as follows:
        ' 
        '1-Catalog
        '2-Address
        '3-Details
        '4-SelOptions
        '5-Master
        '6-SysData (very last)
        '
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            '
            ' Catalog
            '
            Me.GalsaBexDataSet.Catalog.Clear()
            ' Merge keeps each clone row's RowState, so the state the loader left on these rows is
            ' what UpdateAll later sees, alongside the Deleted marks added by this form.
            Me.GalsaBexDataSet.Catalog.Merge(m_DataSetClone1.Tables("Catalog"))
            m_DataSetClone1.Tables("Catalog").Clear()
        End If
        '
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            '
            ' Address
            '
            Me.GalsaBexDataSet.Address.Clear()
            Me.GalsaBexDataSet.Address.Merge(m_DataSetClone1.Tables("Address"))
            m_DataSetClone1.Tables("Address").Clear()
        End If
        '
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            '
            ' Details
            '
            Me.GalsaBexDataSet.Details.Clear()
            Me.GalsaBexDataSet.Details.Merge(m_DataSetClone1.Tables("Details"))
            m_DataSetClone1.Tables("Details").Clear()
        End If
        '
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then

            ' NOTHING is currently loaded for this one (WDO)
            '
        End If
        '
        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            '
            ' Master
            '
            Me.GalsaBexDataSet.Master.Clear()
            Me.GalsaBexDataSet.Master.Merge(m_DataSetClone1.Tables("Master"))
            m_DataSetClone1.Tables("Master").Clear()
        End If
        '
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then

            ' NOTHING is currently loaded for this one (WDO)
            '
        End If
        '
        ' End of process...6 = total tables number...
        '
        p_ProGressBar(False, "Completed Process......", 0)
        '
        ' Lets tell common catalog routine that there are no changes yet...
        '
        vp_AllowSaveAll = False
        '
        ' Must set up for delete if no exists...(image attached codes to be deleted)
        '
        Call f_SetUpDelete("Empty", "")
        '
        v_WorkProGressBar.Hide()

    End Sub

End Class
